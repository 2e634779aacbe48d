<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRMPrintCheck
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRMPrintCheck))
        Me.groupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.BtnCancel = New DevComponents.DotNetBar.ButtonX()
        Me.BtnAccept = New DevComponents.DotNetBar.ButtonX()
        Me.BtnPreview = New DevComponents.DotNetBar.ButtonItem()
        Me.BtnReport = New DevComponents.DotNetBar.ButtonItem()
        Me.groupPanel2 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.TXTPrice = New CurrencyTextBox.CurrencyTextBox()
        Me.TXTDate = New CurrencyTextBox.FarsiDate()
        Me.CmbDarVajhe = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.labelX1 = New DevComponents.DotNetBar.LabelX()
        Me.labelX2 = New DevComponents.DotNetBar.LabelX()
        Me.labelX3 = New DevComponents.DotNetBar.LabelX()
        Me.BtnPrintPreview = New DevComponents.DotNetBar.ButtonX()
        Me.groupPanel1.SuspendLayout()
        Me.groupPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'groupPanel1
        '
        Me.groupPanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.groupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.groupPanel1.Controls.Add(Me.BtnPrintPreview)
        Me.groupPanel1.Controls.Add(Me.BtnCancel)
        Me.groupPanel1.Controls.Add(Me.BtnAccept)
        Me.groupPanel1.Controls.Add(Me.groupPanel2)
        Me.groupPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.groupPanel1.Location = New System.Drawing.Point(0, 0)
        Me.groupPanel1.Name = "groupPanel1"
        Me.groupPanel1.Size = New System.Drawing.Size(357, 160)
        '
        '
        '
        Me.groupPanel1.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.groupPanel1.Style.BackColorGradientAngle = 90
        Me.groupPanel1.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.groupPanel1.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.groupPanel1.Style.BorderBottomWidth = 1
        Me.groupPanel1.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.groupPanel1.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.groupPanel1.Style.BorderLeftWidth = 1
        Me.groupPanel1.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.groupPanel1.Style.BorderRightWidth = 1
        Me.groupPanel1.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.groupPanel1.Style.BorderTopWidth = 1
        Me.groupPanel1.Style.Class = ""
        Me.groupPanel1.Style.CornerDiameter = 4
        Me.groupPanel1.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.groupPanel1.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.groupPanel1.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.groupPanel1.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.groupPanel1.StyleMouseDown.Class = ""
        Me.groupPanel1.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.groupPanel1.StyleMouseOver.Class = ""
        Me.groupPanel1.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.groupPanel1.TabIndex = 0
        '
        'BtnCancel
        '
        Me.BtnCancel.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtnCancel.ColorTable = CType(6, DevComponents.DotNetBar.eButtonColor)
        Me.BtnCancel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCancel.Image = CType(resources.GetObject("BtnCancel.Image"), System.Drawing.Image)
        Me.BtnCancel.ImagePosition = CType(1, DevComponents.DotNetBar.eImagePosition)
        Me.BtnCancel.Location = New System.Drawing.Point(3, 109)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(43, 36)
        Me.BtnCancel.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnCancel.TabIndex = 3
        Me.BtnCancel.TextAlignment = CType(0, DevComponents.DotNetBar.eButtonTextAlignment)
        Me.BtnCancel.Tooltip = "خروج"
        '
        'BtnAccept
        '
        Me.BtnAccept.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnAccept.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtnAccept.ColorTable = CType(6, DevComponents.DotNetBar.eButtonColor)
        Me.BtnAccept.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAccept.Image = CType(resources.GetObject("BtnAccept.Image"), System.Drawing.Image)
        Me.BtnAccept.ImagePosition = CType(1, DevComponents.DotNetBar.eImagePosition)
        Me.BtnAccept.Location = New System.Drawing.Point(52, 109)
        Me.BtnAccept.Name = "BtnAccept"
        Me.BtnAccept.ShowSubItems = False
        Me.BtnAccept.Size = New System.Drawing.Size(111, 36)
        Me.BtnAccept.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnAccept.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.BtnPreview, Me.BtnReport})
        Me.BtnAccept.TabIndex = 2
        Me.BtnAccept.Text = "چاپ"
        '
        'BtnPreview
        '
        Me.BtnPreview.Name = "BtnPreview"
        Me.BtnPreview.Text = "پیش نمایش چاپ"
        '
        'BtnReport
        '
        Me.BtnReport.Name = "BtnReport"
        Me.BtnReport.Text = "ارسال گزارش به پرینتر"
        '
        'groupPanel2
        '
        Me.groupPanel2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.groupPanel2.BackColor = System.Drawing.Color.Transparent
        Me.groupPanel2.CanvasColor = System.Drawing.SystemColors.Control
        Me.groupPanel2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.groupPanel2.Controls.Add(Me.TXTPrice)
        Me.groupPanel2.Controls.Add(Me.TXTDate)
        Me.groupPanel2.Controls.Add(Me.CmbDarVajhe)
        Me.groupPanel2.Controls.Add(Me.labelX1)
        Me.groupPanel2.Controls.Add(Me.labelX2)
        Me.groupPanel2.Controls.Add(Me.labelX3)
        Me.groupPanel2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.groupPanel2.Location = New System.Drawing.Point(3, 8)
        Me.groupPanel2.Name = "groupPanel2"
        Me.groupPanel2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.groupPanel2.Size = New System.Drawing.Size(339, 95)
        '
        '
        '
        Me.groupPanel2.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.groupPanel2.Style.BackColorGradientAngle = 90
        Me.groupPanel2.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.groupPanel2.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.groupPanel2.Style.BorderBottomWidth = 3
        Me.groupPanel2.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.groupPanel2.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.groupPanel2.Style.BorderLeftWidth = 3
        Me.groupPanel2.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.groupPanel2.Style.BorderRightWidth = 3
        Me.groupPanel2.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.groupPanel2.Style.BorderTopWidth = 3
        Me.groupPanel2.Style.Class = ""
        Me.groupPanel2.Style.CornerDiameter = 4
        Me.groupPanel2.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.groupPanel2.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.groupPanel2.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.groupPanel2.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.groupPanel2.StyleMouseDown.Class = ""
        Me.groupPanel2.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.groupPanel2.StyleMouseOver.Class = ""
        Me.groupPanel2.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.groupPanel2.TabIndex = 0
        '
        'TXTPrice
        '
        Me.TXTPrice.AllowEmpty = True
        Me.TXTPrice.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXTPrice.BackColorTextBoxWhenFocus = System.Drawing.Color.Yellow
        Me.TXTPrice.BackColorTextBoxWhenLostFocus = System.Drawing.Color.White
        Me.TXTPrice.BackcolorTooltip = System.Drawing.Color.Red
        Me.TXTPrice.CurrencyFormat = ""
        Me.TXTPrice.ForeColorTooltip = System.Drawing.Color.Black
        Me.TXTPrice.GetColoresFromSettingDLL = True
        Me.TXTPrice.HandleKeydown = True
        Me.TXTPrice.Location = New System.Drawing.Point(89, 54)
        Me.TXTPrice.MaxLength = 19
        Me.TXTPrice.Name = "TXTPrice"
        Me.TXTPrice.SendShiftTabAfterDown = True
        Me.TXTPrice.SendShiftTabAfterEnter = True
        Me.TXTPrice.SendTabAfterEnter = True
        Me.TXTPrice.SendTabAfterUP = True
        Me.TXTPrice.ShowHorofi = CurrencyTextBox.CurrencyTextBox.ENShowHorofi.IranCurrency
        Me.TXTPrice.ShowToolTipText = True
        Me.TXTPrice.Size = New System.Drawing.Size(142, 22)
        Me.TXTPrice.TabIndex = 1
        Me.TXTPrice.ToolTipDelay = 1000
        Me.TXTPrice.Value = ""
        '
        'TXTDate
        '
        Me.TXTDate.AllowNull = False
        Me.TXTDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXTDate.BackcolorTooltip = System.Drawing.Color.Red
        Me.TXTDate.Day = CType(14, Short)
        Me.TXTDate.FarsyDateStyle = CurrencyTextBox.FarsiDate.ENFarsyDateStyle.Isoformat
        Me.TXTDate.Location = New System.Drawing.Point(89, 3)
        Me.TXTDate.MiladiDate = New Date(2012, 8, 4, 1, 1, 1, 0)
        Me.TXTDate.Month = CType(5, Short)
        Me.TXTDate.Name = "TXTDate"
        Me.TXTDate.ShamsiDate = "1391/05/14"
        Me.TXTDate.Size = New System.Drawing.Size(142, 22)
        Me.TXTDate.TabIndex = 3
        Me.TXTDate.Text = "1391/05/14"
        Me.TXTDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TXTDate.ToolTipDelay = 500
        Me.TXTDate.year = CType(1391, Short)
        '
        'CmbDarVajhe
        '
        Me.CmbDarVajhe.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CmbDarVajhe.DisplayMember = "Name"
        Me.CmbDarVajhe.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.CmbDarVajhe.FormattingEnabled = True
        Me.CmbDarVajhe.ItemHeight = 16
        Me.CmbDarVajhe.Location = New System.Drawing.Point(10, 29)
        Me.CmbDarVajhe.Name = "CmbDarVajhe"
        Me.CmbDarVajhe.Size = New System.Drawing.Size(221, 22)
        Me.CmbDarVajhe.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CmbDarVajhe.TabIndex = 5
        Me.CmbDarVajhe.ValueMember = "ID"
        '
        'labelX1
        '
        Me.labelX1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.labelX1.BackgroundStyle.Class = ""
        Me.labelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.labelX1.Location = New System.Drawing.Point(233, 3)
        Me.labelX1.Name = "labelX1"
        Me.labelX1.Size = New System.Drawing.Size(61, 23)
        Me.labelX1.TabIndex = 2
        Me.labelX1.Text = "سررسید  :"
        '
        'labelX2
        '
        Me.labelX2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.labelX2.BackgroundStyle.Class = ""
        Me.labelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.labelX2.Location = New System.Drawing.Point(225, 52)
        Me.labelX2.Name = "labelX2"
        Me.labelX2.Size = New System.Drawing.Size(39, 23)
        Me.labelX2.TabIndex = 0
        Me.labelX2.Text = "مبلغ :"
        '
        'labelX3
        '
        Me.labelX3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.labelX3.BackgroundStyle.Class = ""
        Me.labelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.labelX3.Location = New System.Drawing.Point(228, 28)
        Me.labelX3.Name = "labelX3"
        Me.labelX3.Size = New System.Drawing.Size(90, 23)
        Me.labelX3.TabIndex = 4
        Me.labelX3.Text = "در وجه / بابت :"
        '
        'BtnPrintPreview
        '
        Me.BtnPrintPreview.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnPrintPreview.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtnPrintPreview.ColorTable = CType(6, DevComponents.DotNetBar.eButtonColor)
        Me.BtnPrintPreview.Image = CType(resources.GetObject("BtnPrintPreview.Image"), System.Drawing.Image)
        Me.BtnPrintPreview.ImagePosition = CType(1, DevComponents.DotNetBar.eImagePosition)
        Me.BtnPrintPreview.Location = New System.Drawing.Point(169, 109)
        Me.BtnPrintPreview.Name = "BtnPrintPreview"
        Me.BtnPrintPreview.Size = New System.Drawing.Size(111, 36)
        Me.BtnPrintPreview.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnPrintPreview.TabIndex = 1
        Me.BtnPrintPreview.Text = "پیش نمایش چاپ"
        Me.BtnPrintPreview.Tooltip = "پیش نمایش چاپ"
        '
        'FRMPrintCheck
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(357, 160)
        Me.Controls.Add(Me.groupPanel1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FRMPrintCheck"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.Text = "پرینت"
        Me.groupPanel1.ResumeLayout(False)
        Me.groupPanel2.ResumeLayout(False)
        Me.groupPanel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents groupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    Private WithEvents BtnCancel As DevComponents.DotNetBar.ButtonX
    Private WithEvents BtnAccept As DevComponents.DotNetBar.ButtonX
    Private WithEvents BtnPreview As DevComponents.DotNetBar.ButtonItem
    Private WithEvents BtnReport As DevComponents.DotNetBar.ButtonItem
    Private WithEvents groupPanel2 As DevComponents.DotNetBar.Controls.GroupPanel
    Private WithEvents TXTPrice As CurrencyTextBox.CurrencyTextBox
    Private WithEvents TXTDate As CurrencyTextBox.FarsiDate
    Private WithEvents CmbDarVajhe As DevComponents.DotNetBar.Controls.ComboBoxEx
    Private WithEvents labelX1 As DevComponents.DotNetBar.LabelX
    Private WithEvents labelX2 As DevComponents.DotNetBar.LabelX
    Private WithEvents labelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PhoneBookTitleBindingSource As BindingSource
    Private WithEvents BtnPrintPreview As DevComponents.DotNetBar.ButtonX
End Class
