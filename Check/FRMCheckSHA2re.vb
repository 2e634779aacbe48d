''' <summary>
''' An issued cheque of the opening balance: New() adds one, New(ID) edits it. OK saves through
''' CLSCheckSHA2re and closes with OK.
''' </summary>
Public Class FRMCheckSHA2re
    Private _ID As Integer = 0
    ''' <summary>
    ''' A new cheque is saved as Pardakhtani. An edited one gets the status it was loaded with, so
    ''' OK writes that status back unchanged.
    ''' </summary>
    Private _Status As ENCheckSH = ENCheckSH.Pardakhtani

    Public Sub New()
        InitializeComponent()
        For Each T As Hesab.HesabType In [Enum].GetValues(GetType(Hesab.HesabType))
            CMBHType.Items.Add(T)
        Next
        CMBHType.SelectedIndex = 0
    End Sub

    Public Sub New(ByVal ID As Integer)
        Me.New()
        _ID = ID
    End Sub

    Private Sub FRMCheckSHA2re_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The bank account list is filled in both modes, before the early exit for a new
            ' cheque. The stored bank can then be selected by SelectedValue below.
            Dim CN As New SqlClient.SqlConnection(Settings.APPSettings.DefaultCN)
            Dim DA As New SqlClient.SqlDataAdapter("[sp_Bank_hesab_SelectAll]", CN)
            DA.SelectCommand.CommandType = CommandType.StoredProcedure
            DA.Fill(DS.Bank_hesab)
            If _ID = 0 Then Exit Sub

            Dim Check As STRPardakhtCheckSH = (New CLSCheckSH).GetInfo(_ID)
            _Status = Check.Status
            TXTNumber.Text = Check.Number
            ' This works only because DS.Bank_hesab was filled above.
            CMBBank.SelectedValue = Check.IDBank
            NUDPrice.Value = Check.Price
            ' A failure at any step stops the filling. Earlier fields keep their values, and the
            ' form stays open.
            TXTDate.MiladiDate = Check.DateSarresid
            TXTPardakhtDate.MiladiDate = Check.PardakhtDate
            NUDHID.Value = Check.GirandeID
            CMBHType.SelectedItem = CType(Check.GirandeType, Hesab.HesabType)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "پیغام سیستم")
        End Try
    End Sub

    Private Sub BTNOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNOK.Click
        ' No bank selected means nothing is built or saved, and the form stays open.
        If IsNothing(CMBBank.SelectedValue) Then
            MessageBox.Show("بانک مشخص نشده است.", "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign)
            Exit Sub
        End If
        Dim str As New STRPardakhtCheckSH
        str.ID = _ID
        str.Number = TXTNumber.Text
        str.IDBank = CMBBank.SelectedValue
        str.Price = NUDPrice.Value
        str.DateSarresid = TXTDate.MiladiDate
        ' This is the stored status when editing, or Pardakhtani for a new cheque.
        str.Status = _Status
        str.Aval2re = True
        str.STRA2re.PardakhtDate = TXTPardakhtDate.MiladiDate
        str.STRA2re.HID = NUDHID.Value
        str.STRA2re.HType = CMBHType.SelectedItem

        Dim Cls As New CLSCheckSHA2re
        Try
            ' A False result is shown as a missing payee account. Focus moves to NUDHID, and no
            ' DialogResult is set.
            If If(_ID = 0, Cls.Insert(str), Cls.Update(str)) Then
                Me.DialogResult = Windows.Forms.DialogResult.OK
                Me.Close()
            Else
                MessageBox.Show("حساب گیرنده مشخص نشده است.", "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign)
                NUDHID.Focus()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "پیغام سیستم")
        End Try
    End Sub
End Class
