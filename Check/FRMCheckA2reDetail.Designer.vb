<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRMCheckA2reDetail
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TXTNumber = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TXTBank = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TXTHesab = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TXTPoshtNomre = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.NUDPrice = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TXTDate = New CurrencyTextBox.FarsiDate()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TXTReceptionDate = New CurrencyTextBox.FarsiDate()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.CMBHType = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.NUDHID = New System.Windows.Forms.NumericUpDown()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.CHBPersonal = New System.Windows.Forms.CheckBox()
        Me.BTNOK = New System.Windows.Forms.Button()
        Me.BTNCancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(300, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(170, 18)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "شماره چک :"
        '
        'TXTNumber
        '
        Me.TXTNumber.Location = New System.Drawing.Point(150, 12)
        Me.TXTNumber.Name = "TXTNumber"
        Me.TXTNumber.Size = New System.Drawing.Size(150, 24)
        Me.TXTNumber.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(300, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(170, 18)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "بانک :"
        '
        'TXTBank
        '
        Me.TXTBank.Location = New System.Drawing.Point(150, 44)
        Me.TXTBank.Name = "TXTBank"
        Me.TXTBank.Size = New System.Drawing.Size(150, 24)
        Me.TXTBank.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(300, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(170, 18)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "شماره حساب :"
        '
        'TXTHesab
        '
        Me.TXTHesab.Location = New System.Drawing.Point(150, 76)
        Me.TXTHesab.Name = "TXTHesab"
        Me.TXTHesab.Size = New System.Drawing.Size(150, 24)
        Me.TXTHesab.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(300, 112)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(170, 18)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "پشت نمره :"
        '
        'TXTPoshtNomre
        '
        Me.TXTPoshtNomre.Location = New System.Drawing.Point(150, 108)
        Me.TXTPoshtNomre.Name = "TXTPoshtNomre"
        Me.TXTPoshtNomre.Size = New System.Drawing.Size(150, 24)
        Me.TXTPoshtNomre.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(300, 144)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(170, 18)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "مبلغ :"
        '
        'NUDPrice
        '
        Me.NUDPrice.Location = New System.Drawing.Point(150, 140)
        Me.NUDPrice.Name = "NUDPrice"
        Me.NUDPrice.Size = New System.Drawing.Size(150, 24)
        Me.NUDPrice.TabIndex = 9
        Me.NUDPrice.Maximum = New Decimal(New Integer() {-1486618625, 232830643, 0, 0})
        Me.NUDPrice.ThousandsSeparator = True
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(300, 176)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(170, 18)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "تاریخ سررسید :"
        '
        'TXTDate
        '
        Me.TXTDate.Location = New System.Drawing.Point(200, 172)
        Me.TXTDate.Name = "TXTDate"
        Me.TXTDate.Size = New System.Drawing.Size(100, 24)
        Me.TXTDate.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(300, 208)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(170, 18)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "تاریخ دریافت :"
        '
        'TXTReceptionDate
        '
        Me.TXTReceptionDate.Location = New System.Drawing.Point(200, 204)
        Me.TXTReceptionDate.Name = "TXTReceptionDate"
        Me.TXTReceptionDate.Size = New System.Drawing.Size(100, 24)
        Me.TXTReceptionDate.TabIndex = 13
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(300, 240)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(170, 18)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "نوع حساب پرداخت کننده :"
        '
        'CMBHType
        '
        Me.CMBHType.Location = New System.Drawing.Point(150, 236)
        Me.CMBHType.Name = "CMBHType"
        Me.CMBHType.Size = New System.Drawing.Size(150, 24)
        Me.CMBHType.TabIndex = 15
        Me.CMBHType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(300, 272)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(170, 18)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "کد حساب پرداخت کننده :"
        '
        'NUDHID
        '
        Me.NUDHID.Location = New System.Drawing.Point(200, 268)
        Me.NUDHID.Name = "NUDHID"
        Me.NUDHID.Size = New System.Drawing.Size(100, 24)
        Me.NUDHID.TabIndex = 17
        Me.NUDHID.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(300, 304)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(170, 18)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "چک شخصی :"
        '
        'CHBPersonal
        '
        Me.CHBPersonal.Location = New System.Drawing.Point(280, 300)
        Me.CHBPersonal.Name = "CHBPersonal"
        Me.CHBPersonal.Size = New System.Drawing.Size(20, 24)
        Me.CHBPersonal.TabIndex = 19
        '
        'BTNOK
        '
        Me.BTNOK.Location = New System.Drawing.Point(206, 340)
        Me.BTNOK.Name = "BTNOK"
        Me.BTNOK.Size = New System.Drawing.Size(90, 30)
        Me.BTNOK.TabIndex = 20
        Me.BTNOK.Text = "تایید"
        Me.BTNOK.UseVisualStyleBackColor = True
        '
        'BTNCancel
        '
        Me.BTNCancel.Location = New System.Drawing.Point(110, 340)
        Me.BTNCancel.Name = "BTNCancel"
        Me.BTNCancel.Size = New System.Drawing.Size(90, 30)
        Me.BTNCancel.TabIndex = 21
        Me.BTNCancel.Text = "انصراف"
        Me.BTNCancel.UseVisualStyleBackColor = True
        Me.BTNCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        '
        'FRMCheckA2reDetail
        '
        Me.AcceptButton = Me.BTNOK
        Me.CancelButton = Me.BTNCancel
        Me.ClientSize = New System.Drawing.Size(484, 382)
        Me.Controls.Add(Me.BTNCancel)
        Me.Controls.Add(Me.BTNOK)
        Me.Controls.Add(Me.CHBPersonal)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.NUDHID)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.CMBHType)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TXTReceptionDate)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TXTDate)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.NUDPrice)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TXTPoshtNomre)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TXTHesab)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TXTBank)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TXTNumber)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FRMCheckA2reDetail"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "چک دریافتنی ابتدای دوره"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TXTNumber As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TXTBank As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TXTHesab As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TXTPoshtNomre As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents NUDPrice As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TXTDate As CurrencyTextBox.FarsiDate
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TXTReceptionDate As CurrencyTextBox.FarsiDate
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents CMBHType As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents NUDHID As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents CHBPersonal As System.Windows.Forms.CheckBox
    Friend WithEvents BTNOK As System.Windows.Forms.Button
    Friend WithEvents BTNCancel As System.Windows.Forms.Button
End Class
