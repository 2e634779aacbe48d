''' <summary>
''' A received cheque of the opening balance: New() adds one, New(ID) edits it. OK saves through
''' CLSCheckA2re and closes with OK.
''' </summary>
Public Class FRMCheckA2reDetail
    ''' <summary>
    ''' Zero means a new cheque: Load then reads nothing, and OK calls Insert instead of Update. Any
    ''' other value is read on Load and saved with Update.
    ''' </summary>
    Private _ID As Integer = 0

    Public Sub New()
        InitializeComponent()
        ' The combo holds the boxed HesabType values themselves, so a value read back can be
        ' selected by casting it to HesabType.
        For Each T As Hesab.HesabType In [Enum].GetValues(GetType(Hesab.HesabType))
            CMBHType.Items.Add(T)
        Next
        CMBHType.SelectedIndex = 0
    End Sub

    Public Sub New(ByVal ID As Integer)
        ' The parameterless constructor fills the combo first. _ID is only read in Load, which
        ' runs when the form is shown, after it has been set.
        Me.New()
        _ID = ID
    End Sub

    Private Sub FRMCheckA2reDetail_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If _ID = 0 Then Exit Sub
        ' A failure stops filling at that point. Fields filled before it keep their values, and
        ' the form stays open.
        Try
            Dim Check As STRCheck = (New CLSCheckM).GetInfo(_ID)
            TXTNumber.Text = Check.Number
            TXTBank.Text = Check.BankName
            TXTHesab.Text = Check.Hesab
            TXTPoshtNomre.Text = Check.PoshtNomreh
            ' Setting NumericUpDown.Value outside its Minimum and Maximum throws, and that ends up
            ' in the Catch below.
            NUDPrice.Value = Check.Price
            CHBPersonal.Checked = Check.Personal
            TXTDate.MiladiDate = CDate(Check.DateCheck)
            TXTReceptionDate.MiladiDate = Check.ReceptionDate
            NUDHID.Value = Check.PardazandeID
            CMBHType.SelectedItem = CType(Check.PardazandeType, Hesab.HesabType)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "پیغام سیستم")
        End Try
    End Sub

    Private Sub BTNOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNOK.Click
        Dim str As New Reception.ReceptionCheck
        str.ID = _ID
        str.Number = TXTNumber.Text
        str.Bank = TXTBank.Text
        str.Hesab = TXTHesab.Text
        str.PoshtNomre = TXTPoshtNomre.Text
        str.Price = NUDPrice.Value
        str.Personal = CHBPersonal.Checked
        str.DateM = TXTDate.MiladiDate
        ' Each save writes status Mojod, whatever status the cheque had when it was loaded.
        str.Status = ENUMCheck.Mojod
        str.Aval2re = True
        str.STRA2re.ReceptionDate = TXTReceptionDate.MiladiDate
        str.STRA2re.HID = NUDHID.Value
        str.STRA2re.HType = CMBHType.SelectedItem

        Dim Cls As New CLSCheckA2re
        Try
            ' A False result is taken to mean the payer account is missing. The form then stays
            ' open with no DialogResult, and focus moves to the account field.
            If If(_ID = 0, Cls.Insert(str), Cls.Update(str)) Then
                Me.DialogResult = Windows.Forms.DialogResult.OK
                Me.Close()
            Else
                MessageBox.Show("حساب پرداخت کننده مشخص نشده است.", "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign)
                NUDHID.Focus()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "پیغام سیستم")
        End Try
    End Sub
End Class
