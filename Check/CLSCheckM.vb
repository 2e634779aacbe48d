Imports System.Data.SqlClient
Imports Settings.APPSettings
''' <summary>
''' Received cheques: their details and status, and the status changes of the cheque window, made as
''' CLSCheckChangeSHST makes those of issued cheques: after the user confirms, one stored procedure of
''' the host's database runs for each cheque of the list that is in a status the change starts from,
''' all in one transaction; cheques in another status are skipped.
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
        Try
            DA.Fill(DS.VCheckM)
        Finally
            CN.Close()
        End Try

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
        Try
            GetCheckST = CMD.ExecuteScalar
        Finally
            CN.Close()
        End Try
    End Function

    Public Shared Function VagozarKardan(ByVal List As List(Of STRCheck), ByVal BankID As Integer) As Boolean
        Return Change(List, {ENUMCheck.Mojod}, "مايل به واگذاري چك (یا چکهای) انتخاب شده به بانک هستيد ؟", _
            "sp_CheckMVagozar_Insert", Sanad.SanadST.VagozarCheckM, "@BankID", BankID) <> "False"
    End Function

    Public Shared Function BargashtZadan(ByVal List As List(Of STRCheck)) As String
        Return Change(List, {ENUMCheck.Mojod, ENUMCheck.kharjshode, ENUMCheck.vagozarshode}, "مايل به اعلام برگشت چك (یا چکهای) انتخاب شده هستيد ؟", _
            "sp_CheckMBargasht_Insert", Sanad.SanadST.BargashtCheckM)
    End Function

    Public Shared Function NaghdKardan(ByVal List As List(Of STRCheck), ByVal SandoghID As Integer) As String
        Return Change(List, {ENUMCheck.Mojod}, "مايل به نقد كردن چك (یا چکهای) انتخاب شده هستيد ؟", _
            "sp_CheckMNaghd_Insert", Sanad.SanadST.NaghdCheckM, "@SandoghID", SandoghID)
    End Function

    ''' <summary>As sp_CheckSHEbtal_Insert, voiding takes the user and the date but no voucher.</summary>
    Public Shared Function Ebtal(ByVal List As List(Of STRCheck)) As Boolean
        Return Change(List, {ENUMCheck.Mojod}, "مايل به ابطال چك (یا چکهای) انتخاب شده هستيد ؟", _
            "sp_CheckMEbtal_Insert") <> "False"
    End Function

    Public Shared Function VosolKardan(ByVal List As List(Of STRCheck)) As String
        Return Change(List, {ENUMCheck.vagozarshode}, "مايل به اعلام وصول چك (یا چکهای) انتخاب شده هستيد ؟", _
            "sp_CheckMVosol_Insert", Sanad.SanadST.VosolCheckM)
    End Function

    Public Shared Function OdatKardan(ByVal List As List(Of STRCheck)) As Boolean
        Return Change(List, {ENUMCheck.kharjshode}, "مايل به اعلام عودت چك (یا چکهای) خرج شده هستيد ؟", _
            "sp_CheckMOdat_Insert", Sanad.SanadST.OdatCheckM) <> "False"
    End Function

    Public Shared Function Bargashty2Ghabl(ByVal List As List(Of STRCheck)) As Boolean
        Return Change(List, {ENUMCheck.bargashti}, "مايل به تبديل چك (یا چکهای) برگشتي به وضعيت قبل هستيد ؟", _
            "sp_CheckMBargasht_DeleteRow") <> "False"
    End Function

    Public Shared Function Vagozar2Mojood(ByVal List As List(Of STRCheck)) As Boolean
        Return Change(List, {ENUMCheck.vagozarshode}, "مايل به تبديل چك (یا چکهای) واگذار شده به موجود هستيد ؟", _
            "sp_CheckMVagozar_DeleteRow") <> "False"
    End Function

    Public Shared Function Naghd2Mojood(ByVal List As List(Of STRCheck)) As Boolean
        Return Change(List, {ENUMCheck.naghdshode}, "مايل به تبديل چك (یا چکهای) نقد شده به موجود هستيد ؟", _
            "sp_CheckMNaghd_DeleteRow") <> "False"
    End Function

    Public Shared Function Batel2Mojood(ByVal List As List(Of STRCheck)) As Boolean
        Return Change(List, {ENUMCheck.batelshode}, "مايل به تبديل چك (یا چکهای) باطل شده به موجود هستيد ؟", _
            "sp_CheckMEbtal_DeleteRow") <> "False"
    End Function

    Public Shared Function Vosol2Vagozar(ByVal List As List(Of STRCheck)) As Boolean
        Return Change(List, {ENUMCheck.vosolshode}, "مايل به تبديل چك (یا چکهای) وصول شده به واگذار شده هستيد ؟", _
            "sp_CheckMVosol_DeleteRow") <> "False"
    End Function

    ''' <summary>
    ''' Runs the stored procedure once for each cheque of the list in one of the statuses FromST.
    ''' An _Insert asks for the date of the change (FRMDateTime) and sends @UserID and @Date; with a
    ''' voucher type it also sends @SanadNO, one number for the whole list, and @SanadST, and returns
    ''' that number, else "True". ValueName (@BankID, @SandoghID) goes with Value. A _DeleteRow asks
    ''' Yes/No and sends only @ID. "False" when no cheque qualifies, the user declines or the
    ''' database refuses, and then nothing is changed.
    ''' </summary>
    Private Shared Function Change(ByVal List As List(Of STRCheck), ByVal FromST() As ENUMCheck, ByVal Question As String, ByVal Procedure As String, Optional ByVal SanadST As Sanad.SanadST = 0, Optional ByVal ValueName As String = "", Optional ByVal Value As Integer = 0) As String
        If IsNothing(List) Then Return "False"
        Dim Items As List(Of STRCheck) = List.FindAll(Function(C) FromST.Contains(C.Status))
        If Items.Count = 0 Then Return "False"

        Dim Cn As New SqlConnection(DefaultCN)
        Dim Cm As New SqlCommand("[" & Procedure & "]", Cn)
        Cm.CommandType = CommandType.StoredProcedure
        If Procedure.EndsWith("_Insert") Then
            Dim Fm As New FRMDateTime(Question, "هشدار")
            If Not Fm.ShowDialog = Windows.Forms.DialogResult.OK Then
                Return "False"
            End If
            Cm.Parameters.Add("@UserID", SqlDbType.SmallInt).Value = User.CLSUser.UserID
            Cm.Parameters.Add("@Date", SqlDbType.DateTime).Value = Fm.DateM
            If SanadST <> 0 Then
                Cm.Parameters.Add("@SanadNO", SqlDbType.Int)
                Cm.Parameters.Add("@SanadST", SqlDbType.SmallInt).Value = SanadST
            End If
            If ValueName <> "" Then Cm.Parameters.Add(ValueName, SqlDbType.Int).Value = Value
        ElseIf MessageBox.Show(Question, "هشدار", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign) = Windows.Forms.DialogResult.No Then
            Return "False"
        End If
        Cm.Parameters.Add("@ID", SqlDbType.Int)

        Cn.Open()
        Dim tr As SqlTransaction = Cn.BeginTransaction
        Cm.Transaction = tr
        Try
            Dim Result As String = "True"
            If SanadST <> 0 Then
                ' One voucher covers the list; its number is the one the cheque window shows.
                Cm.Parameters("@SanadNO").Value = Sanad.CLSSanad.NextID(tr)
                Result = Cm.Parameters("@SanadNO").Value.ToString
            End If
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
