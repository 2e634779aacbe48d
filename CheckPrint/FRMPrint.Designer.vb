<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRMPrint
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TXTDate = New CurrencyTextBox.FarsiDate()
        Me.TXTDarVajhe = New System.Windows.Forms.ComboBox()
        Me.DarVajheBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSCheckPrint = New CheckPrint.DSCheckPrint()
        Me.TXTPrice = New CurrencyTextBox.CurrencyTextBox()
        Me.BTNPrint = New System.Windows.Forms.Button()
        Me.BTNCancel = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DropDownIMG = New System.Windows.Forms.PictureBox()
        Me.CMPrint = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CMPrintPreview = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMPrint2Printer = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.DarVajheBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSCheckPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DropDownIMG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CMPrint.SuspendLayout()
        Me.SuspendLayout()
        '
        'TXTDate
        '
        Me.TXTDate.AllowNull = False
        Me.TXTDate.BackcolorTooltip = System.Drawing.Color.Red
        Me.TXTDate.Day = CType(26, Short)
        Me.TXTDate.FarsyDateStyle = CurrencyTextBox.FarsiDate.ENFarsyDateStyle.numbers
        Me.TXTDate.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXTDate.Location = New System.Drawing.Point(241, 19)
        Me.TXTDate.MiladiDate = New Date(2010, 3, 17, 1, 1, 1, 1)
        Me.TXTDate.Month = CType(12, Short)
        Me.TXTDate.Name = "TXTDate"
        Me.TXTDate.ShamsiDate = "1388/12/26"
        Me.TXTDate.Size = New System.Drawing.Size(100, 23)
        Me.TXTDate.TabIndex = 1
        Me.TXTDate.Text = "1388/12/26"
        Me.TXTDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TXTDate.ToolTipDelay = 500
        Me.TXTDate.year = CType(1388, Short)
        '
        'TXTDarVajhe
        '
        Me.TXTDarVajhe.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TXTDarVajhe.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.TXTDarVajhe.DataSource = Me.DarVajheBindingSource
        Me.TXTDarVajhe.DisplayMember = "Name"
        Me.TXTDarVajhe.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXTDarVajhe.FormattingEnabled = True
        Me.TXTDarVajhe.Location = New System.Drawing.Point(6, 48)
        Me.TXTDarVajhe.Name = "TXTDarVajhe"
        Me.TXTDarVajhe.Size = New System.Drawing.Size(335, 24)
        Me.TXTDarVajhe.TabIndex = 3
        Me.TXTDarVajhe.ValueMember = "Name"
        '
        'DarVajheBindingSource
        '
        Me.DarVajheBindingSource.DataMember = "DarVajhe"
        Me.DarVajheBindingSource.DataSource = Me.DSCheckPrint
        '
        'DSCheckPrint
        '
        Me.DSCheckPrint.DataSetName = "DSCheckPrint"
        Me.DSCheckPrint.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TXTPrice
        '
        Me.TXTPrice.AllowEmpty = True
        Me.TXTPrice.BackColorTextBoxWhenFocus = System.Drawing.Color.Yellow
        Me.TXTPrice.BackColorTextBoxWhenLostFocus = System.Drawing.Color.White
        Me.TXTPrice.BackcolorTooltip = System.Drawing.Color.Red
        Me.TXTPrice.CurrencyFormat = ""
        Me.TXTPrice.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXTPrice.ForeColorTooltip = System.Drawing.Color.Black
        Me.TXTPrice.GetColoresFromSettingDLL = True
        Me.TXTPrice.HandleKeydown = True
        Me.TXTPrice.Location = New System.Drawing.Point(241, 78)
        Me.TXTPrice.MaxLength = 19
        Me.TXTPrice.Name = "TXTPrice"
        Me.TXTPrice.SendShiftTabAfterDown = True
        Me.TXTPrice.SendShiftTabAfterEnter = True
        Me.TXTPrice.SendTabAfterEnter = True
        Me.TXTPrice.SendTabAfterUP = True
        Me.TXTPrice.ShowHorofi = CurrencyTextBox.CurrencyTextBox.ENShowHorofi.EnglishDark
        Me.TXTPrice.ShowToolTipText = True
        Me.TXTPrice.Size = New System.Drawing.Size(100, 23)
        Me.TXTPrice.TabIndex = 5
        Me.TXTPrice.ToolTipDelay = 1000
        Me.TXTPrice.Value = ""
        '
        'BTNPrint
        '
        Me.BTNPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BTNPrint.Location = New System.Drawing.Point(12, 123)
        Me.BTNPrint.Name = "BTNPrint"
        Me.BTNPrint.Size = New System.Drawing.Size(143, 37)
        Me.BTNPrint.TabIndex = 1
        Me.BTNPrint.Text = "چاپ"
        Me.BTNPrint.UseVisualStyleBackColor = True
        '
        'BTNCancel
        '
        Me.BTNCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BTNCancel.Location = New System.Drawing.Point(161, 123)
        Me.BTNCancel.Name = "BTNCancel"
        Me.BTNCancel.Size = New System.Drawing.Size(143, 37)
        Me.BTNCancel.TabIndex = 2
        Me.BTNCancel.Text = "خروج"
        Me.BTNCancel.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.TXTPrice)
        Me.GroupBox1.Controls.Add(Me.TXTDarVajhe)
        Me.GroupBox1.Controls.Add(Me.TXTDate)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(441, 112)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label3.Location = New System.Drawing.Point(347, 78)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 23)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "مبلغ :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label2.Location = New System.Drawing.Point(347, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 23)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "در وجه / بابت :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label1.Location = New System.Drawing.Point(347, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 23)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "سررسید :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DropDownIMG
        '
        Me.DropDownIMG.BackColor = System.Drawing.Color.Transparent
        Me.DropDownIMG.Image = Global.CheckPrint.My.Resources.Resources.DropDown
        Me.DropDownIMG.Location = New System.Drawing.Point(16, 127)
        Me.DropDownIMG.Name = "DropDownIMG"
        Me.DropDownIMG.Size = New System.Drawing.Size(28, 28)
        Me.DropDownIMG.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.DropDownIMG.TabIndex = 12
        Me.DropDownIMG.TabStop = False
        '
        'CMPrint
        '
        Me.CMPrint.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CMPrintPreview, Me.CMPrint2Printer})
        Me.CMPrint.Name = "CMPrint"
        Me.CMPrint.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CMPrint.Size = New System.Drawing.Size(181, 48)
        '
        'CMPrintPreview
        '
        Me.CMPrintPreview.Name = "CMPrintPreview"
        Me.CMPrintPreview.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CMPrintPreview.Size = New System.Drawing.Size(180, 22)
        Me.CMPrintPreview.Text = "پيش نمايش چاپ"
        '
        'CMPrint2Printer
        '
        Me.CMPrint2Printer.Name = "CMPrint2Printer"
        Me.CMPrint2Printer.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CMPrint2Printer.Size = New System.Drawing.Size(180, 22)
        Me.CMPrint2Printer.Text = "ارسال گزارش به پرينتر"
        '
        'FRMPrint
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(468, 172)
        Me.Controls.Add(Me.DropDownIMG)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.BTNCancel)
        Me.Controls.Add(Me.BTNPrint)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FRMPrint"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "چاپ چک"
        CType(Me.DarVajheBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSCheckPrint, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.DropDownIMG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMPrint.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TXTDate As CurrencyTextBox.FarsiDate
    Friend WithEvents TXTDarVajhe As System.Windows.Forms.ComboBox
    Friend WithEvents TXTPrice As CurrencyTextBox.CurrencyTextBox
    Friend WithEvents BTNPrint As System.Windows.Forms.Button
    Friend WithEvents BTNCancel As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents DarVajheBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DSCheckPrint As CheckPrint.DSCheckPrint
    Friend WithEvents DropDownIMG As System.Windows.Forms.PictureBox
    Friend WithEvents CMPrint As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CMPrintPreview As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMPrint2Printer As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
