Imports System.Data.SqlClient
Imports Settings.APPSettings
''' <summary>
''' Received cheques: their details and status, and the status changes of the cheque window. Each
''' change asks the user first, then changes every cheque of the list that is in a status it starts
''' from, in one transaction; cheques in another status are skipped.
''' </summary>
Public Class CLSCheckM

    ''' <summary>
    ''' Reads the cheque from VCheckM. DateCheck holds the Gregorian due date as text, so that CDate
    ''' and Date.Parse read it back. A missing ID returns an empty structure.
    ''' </summary>
    Public Function GetInfo(ByVal ID As Integer) As STRCheck
        Dim CN As New SqlConnection(DefaultCN)
        Dim DA As New SqlDataAdapter("SELECT * FROM VCheckM WHERE ID=@ID", CN)
        Dim DS As New DSCheck2
        Dim Result As STRCheck

        DA.SelectCommand.Parameters.Add("@ID", SqlDbType.Int).Value = ID
        CN.Open()
        DA.Fill(DS.VCheckM)
        CN.Close()

        If DS.VCheckM.Count = 1 Then
            With DS.VCheckM(0)
                Result.ID = .ID
                Result.BankName = .BankName
                Result.Price = .Price
                Result.Status = .Status
                Result.DateCheck = .DateCheckM.ToString
                If Not .IsDateToPlaceNull Then Result.DateToPalce = .DateToPlace
                If Not .IsDescriptionNull Then Result.Description = .Description
                Result.Number = .Number
                If Not .IsIDSanadNull Then Result.IdSanad = .IDSanad
                If Not .IsDateBargashtORVosolMNull Then Result.DataBargashtOrAnother = .DateBargashtORVosolM
                If Not .IsHesabNumNull Then Result.Hesab = .HesabNum
                Result.Personal = .Personal
                Result.Aval2re = .Aval2re
                If Not .IsPoshtNomrehNull Then Result.PoshtNomreh = .PoshtNomreh
            End With
        End If
        Return Result
    End Function

    Public Function GetCheckST(ByVal ID As Integer) As Short
        Dim CN As New SqlConnection(DefaultCN)
        Dim CMD As New SqlCommand("SELECT Status FROM ReceptionCheck WHERE ID=@ID", CN)
        CMD.Parameters.Add("@ID", SqlDbType.Int).Value = ID
        CN.Open()
        GetCheckST = CMD.ExecuteScalar
        CN.Close()
    End Function

    Public Shared Function VagozarKardan(ByVal List As List(Of STRCheck), ByVal BankID As Integer) As Boolean
        Return Change(List, {ENUMCheck.Mojod}, "مايل به واگذاري چك (یا چکهای) انتخاب شده به بانک هستيد ؟", _
            "UPDATE ReceptionCheck SET Status=4 WHERE ID=@ID; INSERT INTO BankCheck (IDCheck, IDBank) VALUES (@ID, @Value)", BankID) <> "False"
    End Function

    Public Shared Function BargashtZadan(ByVal List As List(Of STRCheck)) As String
        Return Change(List, {ENUMCheck.Mojod, ENUMCheck.kharjshode, ENUMCheck.vagozarshode}, "مايل به اعلام برگشت چك (یا چکهای) انتخاب شده هستيد ؟", _
            "UPDATE ReceptionCheck SET Status=2 WHERE ID=@ID", 0, True)
    End Function

    ''' <summary>The cash box is kept by the host's voucher; no table of the module holds it.</summary>
    Public Shared Function NaghdKardan(ByVal List As List(Of STRCheck), ByVal SandoghID As Integer) As String
        Return Change(List, {ENUMCheck.Mojod}, "مايل به نقد كردن چك (یا چکهای) انتخاب شده هستيد ؟", _
            "UPDATE ReceptionCheck SET Status=5 WHERE ID=@ID", 0, True)
    End Function

    Public Shared Function Ebtal(ByVal List As List(Of STRCheck)) As Boolean
        Return Change(List, {ENUMCheck.Mojod}, "مايل به ابطال چك (یا چکهای) انتخاب شده هستيد ؟", _
            "UPDATE ReceptionCheck SET Status=6 WHERE ID=@ID") <> "False"
    End Function

    Public Shared Function VosolKardan(ByVal List As List(Of STRCheck)) As String
        Return Change(List, {ENUMCheck.vagozarshode}, "مايل به اعلام وصول چك (یا چکهای) انتخاب شده هستيد ؟", _
            "UPDATE ReceptionCheck SET Status=7 WHERE ID=@ID", 0, True)
    End Function

    ''' <summary>A spent cheque that comes back is in hand again and no longer tied to the payment.</summary>
    Public Shared Function OdatKardan(ByVal List As List(Of STRCheck)) As Boolean
        Return Change(List, {ENUMCheck.kharjshode}, "مايل به اعلام عودت چك (یا چکهای) خرج شده هستيد ؟", _
            "UPDATE ReceptionCheck SET Status=1 WHERE ID=@ID; DELETE FROM PardakhtCheckM WHERE IDCheck=@ID") <> "False"
    End Function

    ''' <summary>
    ''' A bounced cheque goes back to where it was: deposited if it has a bank, spent if it is tied
    ''' to a payment, otherwise in hand.
    ''' </summary>
    Public Shared Function Bargashty2Ghabl(ByVal List As List(Of STRCheck)) As Boolean
        Return Change(List, {ENUMCheck.bargashti}, "مايل به تبديل چك (یا چکهای) برگشتي به وضعيت قبل هستيد ؟", _
            "UPDATE ReceptionCheck SET Status=CASE WHEN EXISTS (SELECT * FROM BankCheck WHERE IDCheck=@ID) THEN 4 " & _
            "WHEN EXISTS (SELECT * FROM PardakhtCheckM WHERE IDCheck=@ID) THEN 3 ELSE 1 END WHERE ID=@ID") <> "False"
    End Function

    Public Shared Function Vagozar2Mojood(ByVal List As List(Of STRCheck)) As Boolean
        Return Change(List, {ENUMCheck.vagozarshode}, "مايل به تبديل چك (یا چکهای) واگذار شده به موجود هستيد ؟", _
            "UPDATE ReceptionCheck SET Status=1 WHERE ID=@ID; DELETE FROM BankCheck WHERE IDCheck=@ID") <> "False"
    End Function

    Public Shared Function Naghd2Mojood(ByVal List As List(Of STRCheck)) As Boolean
        Return Change(List, {ENUMCheck.naghdshode}, "مايل به تبديل چك (یا چکهای) نقد شده به موجود هستيد ؟", _
            "UPDATE ReceptionCheck SET Status=1 WHERE ID=@ID") <> "False"
    End Function

    Public Shared Function Batel2Mojood(ByVal List As List(Of STRCheck)) As Boolean
        Return Change(List, {ENUMCheck.batelshode}, "مايل به تبديل چك (یا چکهای) باطل شده به موجود هستيد ؟", _
            "UPDATE ReceptionCheck SET Status=1 WHERE ID=@ID") <> "False"
    End Function

    Public Shared Function Vosol2Vagozar(ByVal List As List(Of STRCheck)) As Boolean
        Return Change(List, {ENUMCheck.vosolshode}, "مايل به تبديل چك (یا چکهای) وصول شده به واگذار شده هستيد ؟", _
            "UPDATE ReceptionCheck SET Status=4 WHERE ID=@ID") <> "False"
    End Function

    ''' <summary>
    ''' Runs SQL (with @ID, and @Value) for each cheque of the list in one of the statuses FromST.
    ''' Returns the voucher number when Sanad is True, else "True"; "False" when no cheque qualifies,
    ''' the user declines or the database refuses, and then nothing is changed.
    ''' </summary>
    Private Shared Function Change(ByVal List As List(Of STRCheck), ByVal FromST() As ENUMCheck, ByVal Question As String, ByVal SQL As String, Optional ByVal Value As Integer = 0, Optional ByVal Sanad As Boolean = False) As String
        If IsNothing(List) Then Return "False"
        Dim Items As List(Of STRCheck) = List.FindAll(Function(C) FromST.Contains(C.Status))
        If Items.Count = 0 Then Return "False"
        If MessageBox.Show(Question, "هشدار", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign) = Windows.Forms.DialogResult.No Then
            Return "False"
        End If

        Dim Cn As New SqlConnection(DefaultCN)
        Dim Cm As New SqlCommand(SQL, Cn)
        Cm.Parameters.Add("@ID", SqlDbType.Int)
        Cm.Parameters.Add("@Value", SqlDbType.Int).Value = Value

        Cn.Open()
        Dim tr As SqlTransaction = Cn.BeginTransaction
        Cm.Transaction = tr
        Try
            Dim Result As String = "True"
            ' One voucher covers the whole batch.
            If Sanad Then Result = Global.Sanad.CLSSanad.NextID(tr).ToString
            For Each item As STRCheck In Items
                Cm.Parameters("@ID").Value = item.ID
                Cm.ExecuteNonQuery()
            Next
            tr.Commit()
            Cn.Close()
            Return Result

        Catch Ex As Exception
            tr.Rollback()
            Cn.Close()
            MessageBox.Show(Ex.Message, "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign)
            Return "False"
        End Try
    End Function
End Class
