<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRMCheckSHA2re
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
        Me.components = New System.ComponentModel.Container()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TXTNumber = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CMBBank = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.NUDPrice = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TXTDate = New CurrencyTextBox.FarsiDate()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TXTPardakhtDate = New CurrencyTextBox.FarsiDate()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CMBHType = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.NUDHID = New System.Windows.Forms.NumericUpDown()
        Me.BTNOK = New System.Windows.Forms.Button()
        Me.BTNCancel = New System.Windows.Forms.Button()
        Me.BankhesabBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS = New Check.DSCheck2()
        CType(Me.BankhesabBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'BankhesabBindingSource
        '
        Me.BankhesabBindingSource.DataMember = "Bank_hesab"
        Me.BankhesabBindingSource.DataSource = Me.DS
        '
        'DS
        '
        Me.DS.DataSetName = "DSCheck2"
        Me.DS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.Label2.Text = "حساب بانکی :"
        '
        'CMBBank
        '
        Me.CMBBank.Location = New System.Drawing.Point(150, 44)
        Me.CMBBank.Name = "CMBBank"
        Me.CMBBank.Size = New System.Drawing.Size(150, 24)
        Me.CMBBank.TabIndex = 3
        Me.CMBBank.DataSource = Me.BankhesabBindingSource
        Me.CMBBank.DisplayMember = "Name"
        Me.CMBBank.ValueMember = "ID"
        Me.CMBBank.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(300, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(170, 18)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "مبلغ :"
        '
        'NUDPrice
        '
        Me.NUDPrice.Location = New System.Drawing.Point(150, 76)
        Me.NUDPrice.Name = "NUDPrice"
        Me.NUDPrice.Size = New System.Drawing.Size(150, 24)
        Me.NUDPrice.TabIndex = 5
        Me.NUDPrice.Maximum = New Decimal(New Integer() {-1486618625, 232830643, 0, 0})
        Me.NUDPrice.ThousandsSeparator = True
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(300, 112)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(170, 18)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "تاریخ سررسید :"
        '
        'TXTDate
        '
        Me.TXTDate.Location = New System.Drawing.Point(200, 108)
        Me.TXTDate.Name = "TXTDate"
        Me.TXTDate.Size = New System.Drawing.Size(100, 24)
        Me.TXTDate.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(300, 144)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(170, 18)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "تاریخ پرداخت :"
        '
        'TXTPardakhtDate
        '
        Me.TXTPardakhtDate.Location = New System.Drawing.Point(200, 140)
        Me.TXTPardakhtDate.Name = "TXTPardakhtDate"
        Me.TXTPardakhtDate.Size = New System.Drawing.Size(100, 24)
        Me.TXTPardakhtDate.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(300, 176)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(170, 18)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "نوع حساب گیرنده :"
        '
        'CMBHType
        '
        Me.CMBHType.Location = New System.Drawing.Point(150, 172)
        Me.CMBHType.Name = "CMBHType"
        Me.CMBHType.Size = New System.Drawing.Size(150, 24)
        Me.CMBHType.TabIndex = 11
        Me.CMBHType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(300, 208)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(170, 18)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "کد حساب گیرنده :"
        '
        'NUDHID
        '
        Me.NUDHID.Location = New System.Drawing.Point(200, 204)
        Me.NUDHID.Name = "NUDHID"
        Me.NUDHID.Size = New System.Drawing.Size(100, 24)
        Me.NUDHID.TabIndex = 13
        Me.NUDHID.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        '
        'BTNOK
        '
        Me.BTNOK.Location = New System.Drawing.Point(206, 244)
        Me.BTNOK.Name = "BTNOK"
        Me.BTNOK.Size = New System.Drawing.Size(90, 30)
        Me.BTNOK.TabIndex = 14
        Me.BTNOK.Text = "تایید"
        Me.BTNOK.UseVisualStyleBackColor = True
        '
        'BTNCancel
        '
        Me.BTNCancel.Location = New System.Drawing.Point(110, 244)
        Me.BTNCancel.Name = "BTNCancel"
        Me.BTNCancel.Size = New System.Drawing.Size(90, 30)
        Me.BTNCancel.TabIndex = 15
        Me.BTNCancel.Text = "انصراف"
        Me.BTNCancel.UseVisualStyleBackColor = True
        Me.BTNCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        '
        'FRMCheckSHA2re
        '
        Me.AcceptButton = Me.BTNOK
        Me.CancelButton = Me.BTNCancel
        Me.ClientSize = New System.Drawing.Size(484, 286)
        Me.Controls.Add(Me.BTNCancel)
        Me.Controls.Add(Me.BTNOK)
        Me.Controls.Add(Me.NUDHID)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.CMBHType)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TXTPardakhtDate)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TXTDate)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.NUDPrice)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.CMBBank)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TXTNumber)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FRMCheckSHA2re"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "چک پرداختنی ابتدای دوره"
        CType(Me.BankhesabBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TXTNumber As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CMBBank As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents NUDPrice As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TXTDate As CurrencyTextBox.FarsiDate
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TXTPardakhtDate As CurrencyTextBox.FarsiDate
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CMBHType As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents NUDHID As System.Windows.Forms.NumericUpDown
    Friend WithEvents BTNOK As System.Windows.Forms.Button
    Friend WithEvents BTNCancel As System.Windows.Forms.Button
    Friend WithEvents BankhesabBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DS As Check.DSCheck2
End Class
