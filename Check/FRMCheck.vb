Partial Public Class FRMCheck
    Inherits System.Windows.Forms.Form
    '====================================================================================================
    ' Layout Function
    '====================================================================================================

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn92 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn93 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn94 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn95 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn96 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn97 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn98 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn99 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn100 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn101 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.ComboBox6 = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.sar_vosolshode = New System.Windows.Forms.TabPage()
        Me.sar_batelshode = New System.Windows.Forms.TabPage()
        Me.sar_naghdshode = New System.Windows.Forms.TabPage()
        Me.sar_vagozarshode = New System.Windows.Forms.TabPage()
        Me.sar_kharjshode = New System.Windows.Forms.TabPage()
        Me.sar_bargashti = New System.Windows.Forms.TabPage()
        Me.sar_mojod = New System.Windows.Forms.TabPage()
        Me.sar_koli = New System.Windows.Forms.TabPage()
        Me.CMA = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CMACheck = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMAPreviewReception = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMAPreviewPardakht = New System.Windows.Forms.ToolStripMenuItem()
        Me.SP1 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMAPardazandeInfo = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMAGirandeInfo = New System.Windows.Forms.ToolStripMenuItem()
        Me.SP2 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMAKharjKardan = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMAAddNewAvale2re = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMAAddNewCheck = New System.Windows.Forms.ToolStripMenuItem()
        Me.SP3 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMAVagozar = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMABargasht = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMANaghd = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMABatel = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMAVosool = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMAOdat = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMAConvertBargashty2Ghabl = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMAConvertVagozar2Mojood = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMAConvertNaghd2Mojood = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMAConvertBatel2Mojood = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMAConvertVosol2Vagozar = New System.Windows.Forms.ToolStripMenuItem()
        Me.sp4 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMA_CheckM_GroupSelection = New System.Windows.Forms.ToolStripMenuItem()
        Me.CM_CheckM_SelectAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.CM_CheckM_DESelectAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.CM_CheckM_SelectInvert = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMAPayamak_Send = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMSabeghe = New System.Windows.Forms.ToolStripMenuItem()
        Me.TCCheckM = New System.Windows.Forms.TabControl()
        Me.TCCheckKoli = New System.Windows.Forms.TabControl()
        Me.TPCheckA = New System.Windows.Forms.TabPage()
        Me.DGCheckM = New System.Windows.Forms.DataGridView()
        Me.CheckMSelected = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.IDCheckM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGCheckMPoshtNomreh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NumberDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateCheck = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateCheckM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateSanadCheckM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGSTCheckM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustomerFullname = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CheckMDateBargashtORVosol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CheckMDateToPlace = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CheckMPlace = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BankNameDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGCheckMPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VCheckMBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS = New Check.DSCheck2()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.BTNVagozar = New System.Windows.Forms.Button()
        Me.BTNBargasht = New System.Windows.Forms.Button()
        Me.BTNNaghd = New System.Windows.Forms.Button()
        Me.BTNBatel = New System.Windows.Forms.Button()
        Me.BTNVosool = New System.Windows.Forms.Button()
        Me.BTNOdat = New System.Windows.Forms.Button()
        Me.BTNBargasht2Ghabl = New System.Windows.Forms.Button()
        Me.BTNVagozar2Mojood = New System.Windows.Forms.Button()
        Me.BTNNaghd2Mojood = New System.Windows.Forms.Button()
        Me.BTNBatel2Mojood = New System.Windows.Forms.Button()
        Me.BTNVosool2Vagozar = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.CHBToDate = New System.Windows.Forms.CheckBox()
        Me.ChbFromdate = New System.Windows.Forms.CheckBox()
        Me.TXTCheckDateYear2 = New System.Windows.Forms.NumericUpDown()
        Me.TXTCheckDateMonth2 = New System.Windows.Forms.NumericUpDown()
        Me.TXTCheckDateDay2 = New System.Windows.Forms.NumericUpDown()
        Me.TXTCheckDateYear1 = New System.Windows.Forms.NumericUpDown()
        Me.TXTCheckDateMonth1 = New System.Windows.Forms.NumericUpDown()
        Me.TXTCheckDateDay1 = New System.Windows.Forms.NumericUpDown()
        Me.BTNPrintCheckM = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TXTCheckMSearch = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LBLRas = New System.Windows.Forms.LinkLabel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.LBLMCountOFAll = New System.Windows.Forms.Label()
        Me.LBLMCountOFSelected = New System.Windows.Forms.Label()
        Me.LBLMTotalSum = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.LBLMSelectedSum = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TPCheckSH = New System.Windows.Forms.TabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.BTNPrintCheckSH = New System.Windows.Forms.Button()
        Me.TXTCheckSHSearch = New System.Windows.Forms.TextBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.BTNSHPardakht = New System.Windows.Forms.Button()
        Me.BTNSHEbtal = New System.Windows.Forms.Button()
        Me.BTNSHBargasht = New System.Windows.Forms.Button()
        Me.BTNSHPardakhtShode2Pardakhtani = New System.Windows.Forms.Button()
        Me.BTNSHBatel2Pardakhtani = New System.Windows.Forms.Button()
        Me.BTNSHBargashty2Pardakhtani = New System.Windows.Forms.Button()
        Me.LBLSanadNO = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.LBLSHSelectedSum = New System.Windows.Forms.Label()
        Me.LBLSHSumOFAll = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.LBLSHCountOFAll = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.LBLSHCountOFSelected = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.DGCheckSH = New System.Windows.Forms.DataGridView()
        Me.CheckSDID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGCheckSH_Check = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DGCheckSHIDSanad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NumberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateSarresidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PardakhtDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BankNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CheckSHStatuse = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustomerFullNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGCheckshPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CMASH = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Send_SMS = New System.Windows.Forms.ToolStripMenuItem()
        Me.View_SanadNO = New System.Windows.Forms.ToolStripMenuItem()
        Me.VCheckSHBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TCCheckSH = New System.Windows.Forms.TabControl()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.CMCheckM = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMCheckSH = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMAddCheckSH = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMAddCheckSHA2re = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMCheckSHViewSanad = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMPardakhtCheckSH = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMEbtalCheckSH = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMBargashtCheckSH = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMPardakhtShode2PardakhtaniCheckSH = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMBatelToPardakhtaniCheckSH = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMBargashtyTpPardakhtaniCheckSH = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.BTNPint_FormCheck = New System.Windows.Forms.Button()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.CMA.SuspendLayout()
        Me.TCCheckM.SuspendLayout()
        Me.TCCheckKoli.SuspendLayout()
        Me.TPCheckA.SuspendLayout()
        CType(Me.DGCheckM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VCheckMBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.TXTCheckDateYear2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TXTCheckDateMonth2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TXTCheckDateDay2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TXTCheckDateYear1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TXTCheckDateMonth1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TXTCheckDateDay1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.TPCheckSH.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DGCheckSH, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CMASH.SuspendLayout()
        CType(Me.VCheckSHBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TCCheckSH.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(6, 14)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 3
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"شماره سند", "شماره چک", "بانک", "مبلغ"})
        Me.ComboBox1.Location = New System.Drawing.Point(-182, 14)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox1.TabIndex = 2
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"هرکجا ", "ابتدا", "انتها", "همسان"})
        Me.ComboBox2.Location = New System.Drawing.Point(-71, 14)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox2.TabIndex = 1
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(40, 17)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(100, 23)
        Me.Label9.TabIndex = 0
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(6, 14)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(100, 20)
        Me.TextBox2.TabIndex = 3
        '
        'ComboBox3
        '
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"شماره سند", "شماره چک", "بانک", "مبلغ"})
        Me.ComboBox3.Location = New System.Drawing.Point(-182, 14)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox3.TabIndex = 2
        '
        'ComboBox4
        '
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"هرکجا ", "ابتدا", "انتها", "همسان"})
        Me.ComboBox4.Location = New System.Drawing.Point(-71, 14)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox4.TabIndex = 1
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(40, 17)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(100, 23)
        Me.Label10.TabIndex = 0
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn92, Me.DataGridViewTextBoxColumn93, Me.DataGridViewTextBoxColumn94, Me.DataGridViewTextBoxColumn95, Me.DataGridViewTextBoxColumn96, Me.DataGridViewTextBoxColumn97, Me.DataGridViewTextBoxColumn98, Me.DataGridViewTextBoxColumn99, Me.DataGridViewTextBoxColumn100, Me.DataGridViewTextBoxColumn101})
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridView1.Location = New System.Drawing.Point(150, 64)
        Me.DataGridView1.Name = "DataGridView1"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowTemplate.Height = 24
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(240, 150)
        Me.DataGridView1.TabIndex = 3
        '
        'DataGridViewTextBoxColumn92
        '
        Me.DataGridViewTextBoxColumn92.DataPropertyName = "id"
        Me.DataGridViewTextBoxColumn92.HeaderText = "کد"
        Me.DataGridViewTextBoxColumn92.Name = "DataGridViewTextBoxColumn92"
        '
        'DataGridViewTextBoxColumn93
        '
        Me.DataGridViewTextBoxColumn93.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn93.DataPropertyName = "Number"
        Me.DataGridViewTextBoxColumn93.HeaderText = "ش چک"
        Me.DataGridViewTextBoxColumn93.Name = "DataGridViewTextBoxColumn93"
        '
        'DataGridViewTextBoxColumn94
        '
        Me.DataGridViewTextBoxColumn94.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn94.DataPropertyName = "CustomerFullname"
        Me.DataGridViewTextBoxColumn94.HeaderText = "مشتري"
        Me.DataGridViewTextBoxColumn94.Name = "DataGridViewTextBoxColumn94"
        Me.DataGridViewTextBoxColumn94.ReadOnly = True
        '
        'DataGridViewTextBoxColumn95
        '
        Me.DataGridViewTextBoxColumn95.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn95.DataPropertyName = "BankName"
        Me.DataGridViewTextBoxColumn95.HeaderText = "بانک"
        Me.DataGridViewTextBoxColumn95.Name = "DataGridViewTextBoxColumn95"
        '
        'DataGridViewTextBoxColumn96
        '
        Me.DataGridViewTextBoxColumn96.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn96.DataPropertyName = "DateSanad"
        Me.DataGridViewTextBoxColumn96.HeaderText = "ت سند"
        Me.DataGridViewTextBoxColumn96.Name = "DataGridViewTextBoxColumn96"
        Me.DataGridViewTextBoxColumn96.ReadOnly = True
        '
        'DataGridViewTextBoxColumn97
        '
        Me.DataGridViewTextBoxColumn97.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn97.DataPropertyName = "DateCheck"
        Me.DataGridViewTextBoxColumn97.HeaderText = "ت چک"
        Me.DataGridViewTextBoxColumn97.Name = "DataGridViewTextBoxColumn97"
        Me.DataGridViewTextBoxColumn97.ReadOnly = True
        '
        'DataGridViewTextBoxColumn98
        '
        Me.DataGridViewTextBoxColumn98.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn98.DataPropertyName = "STName"
        Me.DataGridViewTextBoxColumn98.HeaderText = "وضعيت"
        Me.DataGridViewTextBoxColumn98.Name = "DataGridViewTextBoxColumn98"
        '
        'DataGridViewTextBoxColumn99
        '
        Me.DataGridViewTextBoxColumn99.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn99.DataPropertyName = "DateToPlace"
        Me.DataGridViewTextBoxColumn99.HeaderText = "ت نقد يا واگذار يا برگشت شدن"
        Me.DataGridViewTextBoxColumn99.Name = "DataGridViewTextBoxColumn99"
        Me.DataGridViewTextBoxColumn99.ReadOnly = True
        '
        'DataGridViewTextBoxColumn100
        '
        Me.DataGridViewTextBoxColumn100.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn100.DataPropertyName = "Place"
        Me.DataGridViewTextBoxColumn100.HeaderText = "محل"
        Me.DataGridViewTextBoxColumn100.Name = "DataGridViewTextBoxColumn100"
        Me.DataGridViewTextBoxColumn100.ReadOnly = True
        '
        'DataGridViewTextBoxColumn101
        '
        Me.DataGridViewTextBoxColumn101.DataPropertyName = "Price"
        Me.DataGridViewTextBoxColumn101.HeaderText = "مبلغ"
        Me.DataGridViewTextBoxColumn101.Name = "DataGridViewTextBoxColumn101"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.RadioButton1)
        Me.GroupBox6.Controls.Add(Me.RadioButton2)
        Me.GroupBox6.Controls.Add(Me.RadioButton3)
        Me.GroupBox6.Controls.Add(Me.RadioButton4)
        Me.GroupBox6.Controls.Add(Me.Button1)
        Me.GroupBox6.Location = New System.Drawing.Point(15, 102)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(200, 100)
        Me.GroupBox6.TabIndex = 2
        Me.GroupBox6.TabStop = False
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(44, 43)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton1.TabIndex = 10
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(58, 66)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton2.TabIndex = 11
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.Location = New System.Drawing.Point(52, 89)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton3.TabIndex = 12
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.Location = New System.Drawing.Point(47, 20)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton4.TabIndex = 9
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(6, 146)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 2
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.TextBox3)
        Me.GroupBox7.Controls.Add(Me.ComboBox5)
        Me.GroupBox7.Controls.Add(Me.ComboBox6)
        Me.GroupBox7.Controls.Add(Me.Label11)
        Me.GroupBox7.Location = New System.Drawing.Point(150, 6)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(200, 100)
        Me.GroupBox7.TabIndex = 1
        Me.GroupBox7.TabStop = False
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(6, 20)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(100, 20)
        Me.TextBox3.TabIndex = 3
        '
        'ComboBox5
        '
        Me.ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {"شماره سند", "شماره چک", "بانک", "مبلغ"})
        Me.ComboBox5.Location = New System.Drawing.Point(332, 20)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox5.TabIndex = 2
        '
        'ComboBox6
        '
        Me.ComboBox6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Items.AddRange(New Object() {"هرکجا ", "ابتدا", "انتها", "همسان"})
        Me.ComboBox6.Location = New System.Drawing.Point(443, 20)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox6.TabIndex = 1
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(554, 23)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(100, 23)
        Me.Label11.TabIndex = 0
        '
        'sar_vosolshode
        '
        Me.sar_vosolshode.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.sar_vosolshode.Location = New System.Drawing.Point(4, 22)
        Me.sar_vosolshode.Name = "sar_vosolshode"
        Me.sar_vosolshode.Size = New System.Drawing.Size(737, 6)
        Me.sar_vosolshode.TabIndex = 7
        Me.sar_vosolshode.Text = "وصول شده"
        '
        'sar_batelshode
        '
        Me.sar_batelshode.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.sar_batelshode.Location = New System.Drawing.Point(4, 22)
        Me.sar_batelshode.Name = "sar_batelshode"
        Me.sar_batelshode.Size = New System.Drawing.Size(737, 6)
        Me.sar_batelshode.TabIndex = 6
        Me.sar_batelshode.Text = "باطل شده"
        '
        'sar_naghdshode
        '
        Me.sar_naghdshode.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.sar_naghdshode.Location = New System.Drawing.Point(4, 22)
        Me.sar_naghdshode.Name = "sar_naghdshode"
        Me.sar_naghdshode.Size = New System.Drawing.Size(737, 6)
        Me.sar_naghdshode.TabIndex = 5
        Me.sar_naghdshode.Text = "نقد شده"
        '
        'sar_vagozarshode
        '
        Me.sar_vagozarshode.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.sar_vagozarshode.Location = New System.Drawing.Point(4, 22)
        Me.sar_vagozarshode.Name = "sar_vagozarshode"
        Me.sar_vagozarshode.Size = New System.Drawing.Size(737, 6)
        Me.sar_vagozarshode.TabIndex = 4
        Me.sar_vagozarshode.Text = "واگذار شده"
        '
        'sar_kharjshode
        '
        Me.sar_kharjshode.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.sar_kharjshode.Location = New System.Drawing.Point(4, 22)
        Me.sar_kharjshode.Name = "sar_kharjshode"
        Me.sar_kharjshode.Size = New System.Drawing.Size(737, 6)
        Me.sar_kharjshode.TabIndex = 3
        Me.sar_kharjshode.Text = "خرج شده"
        '
        'sar_bargashti
        '
        Me.sar_bargashti.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.sar_bargashti.Location = New System.Drawing.Point(4, 22)
        Me.sar_bargashti.Name = "sar_bargashti"
        Me.sar_bargashti.Padding = New System.Windows.Forms.Padding(3)
        Me.sar_bargashti.Size = New System.Drawing.Size(737, 6)
        Me.sar_bargashti.TabIndex = 2
        Me.sar_bargashti.Text = "برگشتي"
        '
        'sar_mojod
        '
        Me.sar_mojod.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.sar_mojod.Location = New System.Drawing.Point(4, 22)
        Me.sar_mojod.Name = "sar_mojod"
        Me.sar_mojod.Padding = New System.Windows.Forms.Padding(3)
        Me.sar_mojod.Size = New System.Drawing.Size(737, 6)
        Me.sar_mojod.TabIndex = 1
        Me.sar_mojod.Text = "موجود"
        '
        'sar_koli
        '
        Me.sar_koli.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.sar_koli.Location = New System.Drawing.Point(4, 22)
        Me.sar_koli.Name = "sar_koli"
        Me.sar_koli.Padding = New System.Windows.Forms.Padding(3)
        Me.sar_koli.Size = New System.Drawing.Size(737, 6)
        Me.sar_koli.TabIndex = 0
        Me.sar_koli.Text = "کليه چک ها"
        '
        'CMA
        '
        Me.CMA.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CMACheck, Me.CMAPreviewReception, Me.CMAPreviewPardakht, Me.SP1, Me.CMAPardazandeInfo, Me.CMAGirandeInfo, Me.SP2, Me.CMAKharjKardan, Me.CMAAddNewAvale2re, Me.CMAAddNewCheck, Me.SP3, Me.CMAVagozar, Me.CMABargasht, Me.CMANaghd, Me.CMABatel, Me.CMAVosool, Me.CMAOdat, Me.CMAConvertBargashty2Ghabl, Me.CMAConvertVagozar2Mojood, Me.CMAConvertNaghd2Mojood, Me.CMAConvertBatel2Mojood, Me.CMAConvertVosol2Vagozar, Me.sp4, Me.CMA_CheckM_GroupSelection, Me.CMAPayamak_Send, Me.CMSabeghe})
        Me.CMA.Name = "CMA"
        Me.CMA.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CMA.Size = New System.Drawing.Size(235, 512)
        '
        'CMACheck
        '
        Me.CMACheck.Name = "CMACheck"
        Me.CMACheck.Size = New System.Drawing.Size(234, 22)
        Me.CMACheck.Text = "مشاهده چك"
        '
        'CMAPreviewReception
        '
        Me.CMAPreviewReception.Name = "CMAPreviewReception"
        Me.CMAPreviewReception.Size = New System.Drawing.Size(234, 22)
        Me.CMAPreviewReception.Text = "مشاهده سند دريافت"
        '
        'CMAPreviewPardakht
        '
        Me.CMAPreviewPardakht.Name = "CMAPreviewPardakht"
        Me.CMAPreviewPardakht.Size = New System.Drawing.Size(234, 22)
        Me.CMAPreviewPardakht.Text = "مشاهده سند پرداخت"
        '
        'SP1
        '
        Me.SP1.Name = "SP1"
        Me.SP1.Size = New System.Drawing.Size(231, 6)
        '
        'CMAPardazandeInfo
        '
        Me.CMAPardazandeInfo.Name = "CMAPardazandeInfo"
        Me.CMAPardazandeInfo.Size = New System.Drawing.Size(234, 22)
        Me.CMAPardazandeInfo.Text = "مشاهده مشخصات پردازنده"
        '
        'CMAGirandeInfo
        '
        Me.CMAGirandeInfo.Name = "CMAGirandeInfo"
        Me.CMAGirandeInfo.Size = New System.Drawing.Size(234, 22)
        Me.CMAGirandeInfo.Text = "مشاهده مشخصات گيرنده"
        '
        'SP2
        '
        Me.SP2.Name = "SP2"
        Me.SP2.Size = New System.Drawing.Size(231, 6)
        '
        'CMAKharjKardan
        '
        Me.CMAKharjKardan.Name = "CMAKharjKardan"
        Me.CMAKharjKardan.Size = New System.Drawing.Size(234, 22)
        Me.CMAKharjKardan.Text = "خرج كردن"
        '
        'CMAAddNewAvale2re
        '
        Me.CMAAddNewAvale2re.Name = "CMAAddNewAvale2re"
        Me.CMAAddNewAvale2re.Size = New System.Drawing.Size(234, 22)
        Me.CMAAddNewAvale2re.Text = "ثبت چك دريافتي اول دوره"
        '
        'CMAAddNewCheck
        '
        Me.CMAAddNewCheck.Name = "CMAAddNewCheck"
        Me.CMAAddNewCheck.Size = New System.Drawing.Size(234, 22)
        Me.CMAAddNewCheck.Text = "ثبت چك دريافتي جديد"
        '
        'SP3
        '
        Me.SP3.Name = "SP3"
        Me.SP3.Size = New System.Drawing.Size(231, 6)
        '
        'CMAVagozar
        '
        Me.CMAVagozar.Name = "CMAVagozar"
        Me.CMAVagozar.Size = New System.Drawing.Size(234, 22)
        Me.CMAVagozar.Text = "واگذار كردن"
        '
        'CMABargasht
        '
        Me.CMABargasht.Name = "CMABargasht"
        Me.CMABargasht.Size = New System.Drawing.Size(234, 22)
        Me.CMABargasht.Text = "برگشت زدن"
        '
        'CMANaghd
        '
        Me.CMANaghd.Name = "CMANaghd"
        Me.CMANaghd.Size = New System.Drawing.Size(234, 22)
        Me.CMANaghd.Text = "نقد كردن"
        '
        'CMABatel
        '
        Me.CMABatel.Name = "CMABatel"
        Me.CMABatel.Size = New System.Drawing.Size(234, 22)
        Me.CMABatel.Text = "باطل كردن"
        '
        'CMAVosool
        '
        Me.CMAVosool.Name = "CMAVosool"
        Me.CMAVosool.Size = New System.Drawing.Size(234, 22)
        Me.CMAVosool.Text = "وصول كردن"
        '
        'CMAOdat
        '
        Me.CMAOdat.Name = "CMAOdat"
        Me.CMAOdat.Size = New System.Drawing.Size(234, 22)
        Me.CMAOdat.Text = "عودت كردن"
        '
        'CMAConvertBargashty2Ghabl
        '
        Me.CMAConvertBargashty2Ghabl.Name = "CMAConvertBargashty2Ghabl"
        Me.CMAConvertBargashty2Ghabl.Size = New System.Drawing.Size(234, 22)
        Me.CMAConvertBargashty2Ghabl.Text = "تبديل چك برگشتي به وضعيت قبل"
        '
        'CMAConvertVagozar2Mojood
        '
        Me.CMAConvertVagozar2Mojood.Name = "CMAConvertVagozar2Mojood"
        Me.CMAConvertVagozar2Mojood.Size = New System.Drawing.Size(234, 22)
        Me.CMAConvertVagozar2Mojood.Text = "تبديل چك واگذار شده به موجود"
        '
        'CMAConvertNaghd2Mojood
        '
        Me.CMAConvertNaghd2Mojood.Name = "CMAConvertNaghd2Mojood"
        Me.CMAConvertNaghd2Mojood.Size = New System.Drawing.Size(234, 22)
        Me.CMAConvertNaghd2Mojood.Text = "تبديل چك نقد شده به موجود"
        '
        'CMAConvertBatel2Mojood
        '
        Me.CMAConvertBatel2Mojood.Name = "CMAConvertBatel2Mojood"
        Me.CMAConvertBatel2Mojood.Size = New System.Drawing.Size(234, 22)
        Me.CMAConvertBatel2Mojood.Text = "تبديل چك باطل شده به موجود"
        '
        'CMAConvertVosol2Vagozar
        '
        Me.CMAConvertVosol2Vagozar.Name = "CMAConvertVosol2Vagozar"
        Me.CMAConvertVosol2Vagozar.Size = New System.Drawing.Size(234, 22)
        Me.CMAConvertVosol2Vagozar.Text = "تبديل چك وصول شده به واگذار شده"
        '
        'sp4
        '
        Me.sp4.Name = "sp4"
        Me.sp4.Size = New System.Drawing.Size(231, 6)
        '
        'CMA_CheckM_GroupSelection
        '
        Me.CMA_CheckM_GroupSelection.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CM_CheckM_SelectAll, Me.CM_CheckM_DESelectAll, Me.CM_CheckM_SelectInvert})
        Me.CMA_CheckM_GroupSelection.Name = "CMA_CheckM_GroupSelection"
        Me.CMA_CheckM_GroupSelection.Size = New System.Drawing.Size(234, 22)
        Me.CMA_CheckM_GroupSelection.Text = "انتخاب گروهی چکها"
        '
        'CM_CheckM_SelectAll
        '
        Me.CM_CheckM_SelectAll.Name = "CM_CheckM_SelectAll"
        Me.CM_CheckM_SelectAll.Size = New System.Drawing.Size(171, 22)
        Me.CM_CheckM_SelectAll.Text = "انتخاب کلیه چکها"
        '
        'CM_CheckM_DESelectAll
        '
        Me.CM_CheckM_DESelectAll.Name = "CM_CheckM_DESelectAll"
        Me.CM_CheckM_DESelectAll.Size = New System.Drawing.Size(171, 22)
        Me.CM_CheckM_DESelectAll.Text = "عدم انتخاب کلیه چکها"
        '
        'CM_CheckM_SelectInvert
        '
        Me.CM_CheckM_SelectInvert.Name = "CM_CheckM_SelectInvert"
        Me.CM_CheckM_SelectInvert.Size = New System.Drawing.Size(171, 22)
        Me.CM_CheckM_SelectInvert.Text = "معکوس کردن انتخاب"
        '
        'CMAPayamak_Send
        '
        Me.CMAPayamak_Send.Name = "CMAPayamak_Send"
        Me.CMAPayamak_Send.Size = New System.Drawing.Size(234, 22)
        Me.CMAPayamak_Send.Text = "ارسال پیامک سررسید"
        '
        'CMSabeghe
        '
        Me.CMSabeghe.Name = "CMSabeghe"
        Me.CMSabeghe.Size = New System.Drawing.Size(234, 22)
        Me.CMSabeghe.Text = "مشــاهـــده ســـابـقــه ی چـــک"
        '
        'TCCheckM
        '
        Me.TCCheckM.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TCCheckM.Controls.Add(Me.sar_koli)
        Me.TCCheckM.Controls.Add(Me.sar_mojod)
        Me.TCCheckM.Controls.Add(Me.sar_bargashti)
        Me.TCCheckM.Controls.Add(Me.sar_kharjshode)
        Me.TCCheckM.Controls.Add(Me.sar_vagozarshode)
        Me.TCCheckM.Controls.Add(Me.sar_naghdshode)
        Me.TCCheckM.Controls.Add(Me.sar_batelshode)
        Me.TCCheckM.Controls.Add(Me.sar_vosolshode)
        Me.TCCheckM.Location = New System.Drawing.Point(150, 67)
        Me.TCCheckM.Name = "TCCheckM"
        Me.TCCheckM.RightToLeftLayout = True
        Me.TCCheckM.SelectedIndex = 0
        Me.TCCheckM.Size = New System.Drawing.Size(745, 32)
        Me.TCCheckM.TabIndex = 0
        Me.TCCheckM.TabStop = False
        '
        'TCCheckKoli
        '
        Me.TCCheckKoli.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TCCheckKoli.Controls.Add(Me.TPCheckA)
        Me.TCCheckKoli.Controls.Add(Me.TPCheckSH)
        Me.TCCheckKoli.Location = New System.Drawing.Point(12, 27)
        Me.TCCheckKoli.Name = "TCCheckKoli"
        Me.TCCheckKoli.RightToLeftLayout = True
        Me.TCCheckKoli.SelectedIndex = 0
        Me.TCCheckKoli.Size = New System.Drawing.Size(904, 579)
        Me.TCCheckKoli.TabIndex = 4
        Me.TCCheckKoli.TabStop = False
        '
        'TPCheckA
        '
        Me.TPCheckA.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TPCheckA.Controls.Add(Me.DGCheckM)
        Me.TPCheckA.Controls.Add(Me.FlowLayoutPanel1)
        Me.TPCheckA.Controls.Add(Me.GroupBox3)
        Me.TPCheckA.Controls.Add(Me.GroupBox1)
        Me.TPCheckA.Controls.Add(Me.TCCheckM)
        Me.TPCheckA.Location = New System.Drawing.Point(4, 22)
        Me.TPCheckA.Name = "TPCheckA"
        Me.TPCheckA.Padding = New System.Windows.Forms.Padding(3)
        Me.TPCheckA.Size = New System.Drawing.Size(896, 553)
        Me.TPCheckA.TabIndex = 0
        Me.TPCheckA.Text = "چكهاي دريافتي (مشتريان)"
        '
        'DGCheckM
        '
        Me.DGCheckM.AllowUserToAddRows = False
        Me.DGCheckM.AllowUserToDeleteRows = False
        Me.DGCheckM.AllowUserToResizeRows = False
        Me.DGCheckM.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGCheckM.AutoGenerateColumns = False
        Me.DGCheckM.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGCheckM.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CheckMSelected, Me.IDCheckM, Me.DGCheckMPoshtNomreh, Me.NumberDataGridViewTextBoxColumn1, Me.DateCheck, Me.DateCheckM, Me.DateSanadCheckM, Me.DGSTCheckM, Me.CustomerFullname, Me.CheckMDateBargashtORVosol, Me.CheckMDateToPlace, Me.CheckMPlace, Me.BankNameDataGridViewTextBoxColumn1, Me.DGCheckMPrice})
        Me.DGCheckM.ContextMenuStrip = Me.CMA
        Me.DGCheckM.DataSource = Me.VCheckMBindingSource
        Me.DGCheckM.Location = New System.Drawing.Point(149, 89)
        Me.DGCheckM.MultiSelect = False
        Me.DGCheckM.Name = "DGCheckM"
        Me.DGCheckM.ReadOnly = True
        Me.DGCheckM.RowHeadersVisible = False
        Me.DGCheckM.RowTemplate.Height = 29
        Me.DGCheckM.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGCheckM.Size = New System.Drawing.Size(745, 362)
        Me.DGCheckM.TabIndex = 4
        '
        'CheckMSelected
        '
        Me.CheckMSelected.HeaderText = ""
        Me.CheckMSelected.Name = "CheckMSelected"
        Me.CheckMSelected.ReadOnly = True
        Me.CheckMSelected.Width = 20
        '
        'IDCheckM
        '
        Me.IDCheckM.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.IDCheckM.DataPropertyName = "ID"
        Me.IDCheckM.HeaderText = "ردیف"
        Me.IDCheckM.Name = "IDCheckM"
        Me.IDCheckM.ReadOnly = True
        Me.IDCheckM.Visible = False
        '
        'DGCheckMPoshtNomreh
        '
        Me.DGCheckMPoshtNomreh.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DGCheckMPoshtNomreh.DataPropertyName = "PoshtNomreh"
        Me.DGCheckMPoshtNomreh.HeaderText = "پ نمره"
        Me.DGCheckMPoshtNomreh.Name = "DGCheckMPoshtNomreh"
        Me.DGCheckMPoshtNomreh.ReadOnly = True
        Me.DGCheckMPoshtNomreh.Visible = False
        '
        'NumberDataGridViewTextBoxColumn1
        '
        Me.NumberDataGridViewTextBoxColumn1.DataPropertyName = "Number"
        Me.NumberDataGridViewTextBoxColumn1.HeaderText = "شماره"
        Me.NumberDataGridViewTextBoxColumn1.MinimumWidth = 70
        Me.NumberDataGridViewTextBoxColumn1.Name = "NumberDataGridViewTextBoxColumn1"
        Me.NumberDataGridViewTextBoxColumn1.ReadOnly = True
        Me.NumberDataGridViewTextBoxColumn1.Width = 70
        '
        'DateCheck
        '
        Me.DateCheck.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DateCheck.DataPropertyName = "DateCheck"
        Me.DateCheck.HeaderText = "سررسيد"
        Me.DateCheck.Name = "DateCheck"
        Me.DateCheck.ReadOnly = True
        Me.DateCheck.Width = 73
        '
        'DateCheckM
        '
        Me.DateCheckM.DataPropertyName = "DateCheckM"
        Me.DateCheckM.HeaderText = "DateCheckM"
        Me.DateCheckM.Name = "DateCheckM"
        Me.DateCheckM.ReadOnly = True
        Me.DateCheckM.Visible = False
        '
        'DateSanadCheckM
        '
        Me.DateSanadCheckM.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DateSanadCheckM.DataPropertyName = "DateSanad"
        Me.DateSanadCheckM.HeaderText = "ت دریافت"
        Me.DateSanadCheckM.Name = "DateSanadCheckM"
        Me.DateSanadCheckM.ReadOnly = True
        Me.DateSanadCheckM.Width = 74
        '
        'DGSTCheckM
        '
        Me.DGSTCheckM.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DGSTCheckM.DataPropertyName = "STName"
        Me.DGSTCheckM.HeaderText = "وضعيت"
        Me.DGSTCheckM.Name = "DGSTCheckM"
        Me.DGSTCheckM.ReadOnly = True
        Me.DGSTCheckM.Width = 66
        '
        'CustomerFullname
        '
        Me.CustomerFullname.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.CustomerFullname.DataPropertyName = "CustomerFullname"
        Me.CustomerFullname.HeaderText = "پردازنده"
        Me.CustomerFullname.Name = "CustomerFullname"
        Me.CustomerFullname.ReadOnly = True
        Me.CustomerFullname.Width = 66
        '
        'CheckMDateBargashtORVosol
        '
        Me.CheckMDateBargashtORVosol.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.CheckMDateBargashtORVosol.DataPropertyName = "DateBargashtORVosol"
        Me.CheckMDateBargashtORVosol.HeaderText = "DateBargashtORVosol"
        Me.CheckMDateBargashtORVosol.Name = "CheckMDateBargashtORVosol"
        Me.CheckMDateBargashtORVosol.ReadOnly = True
        Me.CheckMDateBargashtORVosol.Visible = False
        '
        'CheckMDateToPlace
        '
        Me.CheckMDateToPlace.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.CheckMDateToPlace.DataPropertyName = "DateToPlace"
        Me.CheckMDateToPlace.HeaderText = "DateToPlace"
        Me.CheckMDateToPlace.Name = "CheckMDateToPlace"
        Me.CheckMDateToPlace.ReadOnly = True
        Me.CheckMDateToPlace.Visible = False
        '
        'CheckMPlace
        '
        Me.CheckMPlace.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.CheckMPlace.DataPropertyName = "Place"
        Me.CheckMPlace.HeaderText = "Place"
        Me.CheckMPlace.MinimumWidth = 30
        Me.CheckMPlace.Name = "CheckMPlace"
        Me.CheckMPlace.ReadOnly = True
        Me.CheckMPlace.Visible = False
        '
        'BankNameDataGridViewTextBoxColumn1
        '
        Me.BankNameDataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.BankNameDataGridViewTextBoxColumn1.DataPropertyName = "BankName"
        Me.BankNameDataGridViewTextBoxColumn1.HeaderText = "بانک"
        Me.BankNameDataGridViewTextBoxColumn1.MinimumWidth = 120
        Me.BankNameDataGridViewTextBoxColumn1.Name = "BankNameDataGridViewTextBoxColumn1"
        Me.BankNameDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DGCheckMPrice
        '
        Me.DGCheckMPrice.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DGCheckMPrice.DataPropertyName = "Price"
        DataGridViewCellStyle9.Format = "N0"
        Me.DGCheckMPrice.DefaultCellStyle = DataGridViewCellStyle9
        Me.DGCheckMPrice.HeaderText = "مبلغ"
        Me.DGCheckMPrice.MinimumWidth = 100
        Me.DGCheckMPrice.Name = "DGCheckMPrice"
        Me.DGCheckMPrice.ReadOnly = True
        '
        'VCheckMBindingSource
        '
        Me.VCheckMBindingSource.DataMember = "VCheckM"
        Me.VCheckMBindingSource.DataSource = Me.DS
        '
        'DS
        '
        Me.DS.DataSetName = "DSHesabdariHesabdari"
        Me.DS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.FlowLayoutPanel1.AutoScroll = True
        Me.FlowLayoutPanel1.Controls.Add(Me.BTNVagozar)
        Me.FlowLayoutPanel1.Controls.Add(Me.BTNBargasht)
        Me.FlowLayoutPanel1.Controls.Add(Me.BTNNaghd)
        Me.FlowLayoutPanel1.Controls.Add(Me.BTNBatel)
        Me.FlowLayoutPanel1.Controls.Add(Me.BTNVosool)
        Me.FlowLayoutPanel1.Controls.Add(Me.BTNOdat)
        Me.FlowLayoutPanel1.Controls.Add(Me.BTNBargasht2Ghabl)
        Me.FlowLayoutPanel1.Controls.Add(Me.BTNVagozar2Mojood)
        Me.FlowLayoutPanel1.Controls.Add(Me.BTNNaghd2Mojood)
        Me.FlowLayoutPanel1.Controls.Add(Me.BTNBatel2Mojood)
        Me.FlowLayoutPanel1.Controls.Add(Me.BTNVosool2Vagozar)
        Me.FlowLayoutPanel1.Controls.Add(Me.BTNPint_FormCheck)
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(3, 67)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(139, 384)
        Me.FlowLayoutPanel1.TabIndex = 8
        '
        'BTNVagozar
        '
        Me.BTNVagozar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTNVagozar.Location = New System.Drawing.Point(3, 3)
        Me.BTNVagozar.Name = "BTNVagozar"
        Me.BTNVagozar.Size = New System.Drawing.Size(133, 23)
        Me.BTNVagozar.TabIndex = 0
        Me.BTNVagozar.Text = "واگذار کردن"
        Me.BTNVagozar.UseVisualStyleBackColor = True
        Me.BTNVagozar.Visible = False
        '
        'BTNBargasht
        '
        Me.BTNBargasht.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTNBargasht.Location = New System.Drawing.Point(3, 32)
        Me.BTNBargasht.Name = "BTNBargasht"
        Me.BTNBargasht.Size = New System.Drawing.Size(133, 23)
        Me.BTNBargasht.TabIndex = 1
        Me.BTNBargasht.Text = "برگشت زدن"
        Me.BTNBargasht.UseVisualStyleBackColor = True
        Me.BTNBargasht.Visible = False
        '
        'BTNNaghd
        '
        Me.BTNNaghd.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTNNaghd.Location = New System.Drawing.Point(3, 61)
        Me.BTNNaghd.Name = "BTNNaghd"
        Me.BTNNaghd.Size = New System.Drawing.Size(133, 23)
        Me.BTNNaghd.TabIndex = 2
        Me.BTNNaghd.Text = "نقد کردن"
        Me.BTNNaghd.UseVisualStyleBackColor = True
        Me.BTNNaghd.Visible = False
        '
        'BTNBatel
        '
        Me.BTNBatel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTNBatel.Location = New System.Drawing.Point(3, 90)
        Me.BTNBatel.Name = "BTNBatel"
        Me.BTNBatel.Size = New System.Drawing.Size(133, 23)
        Me.BTNBatel.TabIndex = 3
        Me.BTNBatel.Text = "باطل کردن"
        Me.BTNBatel.UseVisualStyleBackColor = True
        Me.BTNBatel.Visible = False
        '
        'BTNVosool
        '
        Me.BTNVosool.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTNVosool.Location = New System.Drawing.Point(3, 119)
        Me.BTNVosool.Name = "BTNVosool"
        Me.BTNVosool.Size = New System.Drawing.Size(133, 23)
        Me.BTNVosool.TabIndex = 4
        Me.BTNVosool.Text = "وصول کردن"
        Me.BTNVosool.UseVisualStyleBackColor = True
        '
        'BTNOdat
        '
        Me.BTNOdat.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTNOdat.Location = New System.Drawing.Point(3, 148)
        Me.BTNOdat.Name = "BTNOdat"
        Me.BTNOdat.Size = New System.Drawing.Size(133, 23)
        Me.BTNOdat.TabIndex = 5
        Me.BTNOdat.Text = "عودت کردن"
        Me.BTNOdat.UseVisualStyleBackColor = True
        '
        'BTNBargasht2Ghabl
        '
        Me.BTNBargasht2Ghabl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTNBargasht2Ghabl.Location = New System.Drawing.Point(3, 177)
        Me.BTNBargasht2Ghabl.Name = "BTNBargasht2Ghabl"
        Me.BTNBargasht2Ghabl.Size = New System.Drawing.Size(133, 23)
        Me.BTNBargasht2Ghabl.TabIndex = 6
        Me.BTNBargasht2Ghabl.Text = "برگشتی به وضعیت قبل"
        Me.BTNBargasht2Ghabl.UseVisualStyleBackColor = True
        '
        'BTNVagozar2Mojood
        '
        Me.BTNVagozar2Mojood.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTNVagozar2Mojood.Location = New System.Drawing.Point(3, 206)
        Me.BTNVagozar2Mojood.Name = "BTNVagozar2Mojood"
        Me.BTNVagozar2Mojood.Size = New System.Drawing.Size(133, 23)
        Me.BTNVagozar2Mojood.TabIndex = 7
        Me.BTNVagozar2Mojood.Text = "واگذار شده به موجود"
        Me.BTNVagozar2Mojood.UseVisualStyleBackColor = True
        '
        'BTNNaghd2Mojood
        '
        Me.BTNNaghd2Mojood.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTNNaghd2Mojood.Location = New System.Drawing.Point(3, 235)
        Me.BTNNaghd2Mojood.Name = "BTNNaghd2Mojood"
        Me.BTNNaghd2Mojood.Size = New System.Drawing.Size(133, 23)
        Me.BTNNaghd2Mojood.TabIndex = 8
        Me.BTNNaghd2Mojood.Text = "نقد شده به موجود"
        Me.BTNNaghd2Mojood.UseVisualStyleBackColor = True
        '
        'BTNBatel2Mojood
        '
        Me.BTNBatel2Mojood.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTNBatel2Mojood.Location = New System.Drawing.Point(3, 264)
        Me.BTNBatel2Mojood.Name = "BTNBatel2Mojood"
        Me.BTNBatel2Mojood.Size = New System.Drawing.Size(133, 23)
        Me.BTNBatel2Mojood.TabIndex = 9
        Me.BTNBatel2Mojood.Text = "باطل شده به موجود"
        Me.BTNBatel2Mojood.UseVisualStyleBackColor = True
        '
        'BTNVosool2Vagozar
        '
        Me.BTNVosool2Vagozar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTNVosool2Vagozar.Location = New System.Drawing.Point(3, 293)
        Me.BTNVosool2Vagozar.Name = "BTNVosool2Vagozar"
        Me.BTNVosool2Vagozar.Size = New System.Drawing.Size(133, 23)
        Me.BTNVosool2Vagozar.TabIndex = 10
        Me.BTNVosool2Vagozar.Text = "وصول شده به واگذار"
        Me.BTNVosool2Vagozar.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.CHBToDate)
        Me.GroupBox3.Controls.Add(Me.ChbFromdate)
        Me.GroupBox3.Controls.Add(Me.TXTCheckDateYear2)
        Me.GroupBox3.Controls.Add(Me.TXTCheckDateMonth2)
        Me.GroupBox3.Controls.Add(Me.TXTCheckDateDay2)
        Me.GroupBox3.Controls.Add(Me.TXTCheckDateYear1)
        Me.GroupBox3.Controls.Add(Me.TXTCheckDateMonth1)
        Me.GroupBox3.Controls.Add(Me.TXTCheckDateDay1)
        Me.GroupBox3.Controls.Add(Me.BTNPrintCheckM)
        Me.GroupBox3.Controls.Add(Me.PictureBox1)
        Me.GroupBox3.Controls.Add(Me.TXTCheckMSearch)
        Me.GroupBox3.Location = New System.Drawing.Point(3, 5)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(883, 50)
        Me.GroupBox3.TabIndex = 7
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "جستجو"
        '
        'CHBToDate
        '
        Me.CHBToDate.AutoSize = True
        Me.CHBToDate.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CHBToDate.Location = New System.Drawing.Point(319, 22)
        Me.CHBToDate.Name = "CHBToDate"
        Me.CHBToDate.Size = New System.Drawing.Size(67, 18)
        Me.CHBToDate.TabIndex = 5
        Me.CHBToDate.Text = "تا تاریخ :"
        Me.CHBToDate.UseVisualStyleBackColor = True
        '
        'ChbFromdate
        '
        Me.ChbFromdate.AutoSize = True
        Me.ChbFromdate.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChbFromdate.Location = New System.Drawing.Point(528, 22)
        Me.ChbFromdate.Name = "ChbFromdate"
        Me.ChbFromdate.Size = New System.Drawing.Size(67, 18)
        Me.ChbFromdate.TabIndex = 1
        Me.ChbFromdate.Text = "از تاریخ :"
        Me.ChbFromdate.UseVisualStyleBackColor = True
        '
        'TXTCheckDateYear2
        '
        Me.TXTCheckDateYear2.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTCheckDateYear2.Location = New System.Drawing.Point(184, 15)
        Me.TXTCheckDateYear2.Maximum = New Decimal(New Integer() {1500, 0, 0, 0})
        Me.TXTCheckDateYear2.Minimum = New Decimal(New Integer() {1387, 0, 0, 0})
        Me.TXTCheckDateYear2.Name = "TXTCheckDateYear2"
        Me.TXTCheckDateYear2.Size = New System.Drawing.Size(60, 29)
        Me.TXTCheckDateYear2.TabIndex = 8
        Me.TXTCheckDateYear2.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        Me.TXTCheckDateYear2.Value = New Decimal(New Integer() {1387, 0, 0, 0})
        '
        'TXTCheckDateMonth2
        '
        Me.TXTCheckDateMonth2.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTCheckDateMonth2.Location = New System.Drawing.Point(233, 15)
        Me.TXTCheckDateMonth2.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.TXTCheckDateMonth2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.TXTCheckDateMonth2.Name = "TXTCheckDateMonth2"
        Me.TXTCheckDateMonth2.Size = New System.Drawing.Size(48, 29)
        Me.TXTCheckDateMonth2.TabIndex = 7
        Me.TXTCheckDateMonth2.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        Me.TXTCheckDateMonth2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'TXTCheckDateDay2
        '
        Me.TXTCheckDateDay2.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTCheckDateDay2.Location = New System.Drawing.Point(272, 15)
        Me.TXTCheckDateDay2.Maximum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.TXTCheckDateDay2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.TXTCheckDateDay2.Name = "TXTCheckDateDay2"
        Me.TXTCheckDateDay2.Size = New System.Drawing.Size(45, 29)
        Me.TXTCheckDateDay2.TabIndex = 6
        Me.TXTCheckDateDay2.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        Me.TXTCheckDateDay2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'TXTCheckDateYear1
        '
        Me.TXTCheckDateYear1.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTCheckDateYear1.Location = New System.Drawing.Point(392, 17)
        Me.TXTCheckDateYear1.Maximum = New Decimal(New Integer() {1500, 0, 0, 0})
        Me.TXTCheckDateYear1.Minimum = New Decimal(New Integer() {1387, 0, 0, 0})
        Me.TXTCheckDateYear1.Name = "TXTCheckDateYear1"
        Me.TXTCheckDateYear1.Size = New System.Drawing.Size(60, 29)
        Me.TXTCheckDateYear1.TabIndex = 4
        Me.TXTCheckDateYear1.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        Me.TXTCheckDateYear1.Value = New Decimal(New Integer() {1387, 0, 0, 0})
        '
        'TXTCheckDateMonth1
        '
        Me.TXTCheckDateMonth1.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTCheckDateMonth1.Location = New System.Drawing.Point(440, 17)
        Me.TXTCheckDateMonth1.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.TXTCheckDateMonth1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.TXTCheckDateMonth1.Name = "TXTCheckDateMonth1"
        Me.TXTCheckDateMonth1.Size = New System.Drawing.Size(48, 29)
        Me.TXTCheckDateMonth1.TabIndex = 3
        Me.TXTCheckDateMonth1.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        Me.TXTCheckDateMonth1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'TXTCheckDateDay1
        '
        Me.TXTCheckDateDay1.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTCheckDateDay1.Location = New System.Drawing.Point(480, 17)
        Me.TXTCheckDateDay1.Maximum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.TXTCheckDateDay1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.TXTCheckDateDay1.Name = "TXTCheckDateDay1"
        Me.TXTCheckDateDay1.Size = New System.Drawing.Size(45, 29)
        Me.TXTCheckDateDay1.TabIndex = 2
        Me.TXTCheckDateDay1.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        Me.TXTCheckDateDay1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'BTNPrintCheckM
        '
        Me.BTNPrintCheckM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BTNPrintCheckM.Location = New System.Drawing.Point(50, 12)
        Me.BTNPrintCheckM.Name = "BTNPrintCheckM"
        Me.BTNPrintCheckM.Size = New System.Drawing.Size(35, 32)
        Me.BTNPrintCheckM.TabIndex = 9
        Me.BTNPrintCheckM.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Location = New System.Drawing.Point(3, -2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'TXTCheckMSearch
        '
        Me.TXTCheckMSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXTCheckMSearch.Location = New System.Drawing.Point(723, 20)
        Me.TXTCheckMSearch.Name = "TXTCheckMSearch"
        Me.TXTCheckMSearch.Size = New System.Drawing.Size(148, 21)
        Me.TXTCheckMSearch.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LBLRas)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.LBLMCountOFAll)
        Me.GroupBox1.Controls.Add(Me.LBLMCountOFSelected)
        Me.GroupBox1.Controls.Add(Me.LBLMTotalSum)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.LBLMSelectedSum)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBox1.Location = New System.Drawing.Point(3, 454)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(890, 96)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        '
        'LBLRas
        '
        Me.LBLRas.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LBLRas.BackColor = System.Drawing.Color.Transparent
        Me.LBLRas.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LBLRas.ForeColor = System.Drawing.Color.Blue
        Me.LBLRas.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LBLRas.Location = New System.Drawing.Point(451, 7)
        Me.LBLRas.Name = "LBLRas"
        Me.LBLRas.Size = New System.Drawing.Size(269, 30)
        Me.LBLRas.TabIndex = 16
        Me.LBLRas.TabStop = True
        Me.LBLRas.Text = "--"
        Me.LBLRas.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label17.Location = New System.Drawing.Point(726, 9)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(928, 24)
        Me.Label17.TabIndex = 15
        Me.Label17.Text = "راس چکهای انتخاب شده :"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LBLMCountOFAll
        '
        Me.LBLMCountOFAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LBLMCountOFAll.BackColor = System.Drawing.Color.Transparent
        Me.LBLMCountOFAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LBLMCountOFAll.ForeColor = System.Drawing.Color.Blue
        Me.LBLMCountOFAll.Location = New System.Drawing.Point(595, 65)
        Me.LBLMCountOFAll.Name = "LBLMCountOFAll"
        Me.LBLMCountOFAll.Size = New System.Drawing.Size(125, 30)
        Me.LBLMCountOFAll.TabIndex = 12
        Me.LBLMCountOFAll.Text = "--"
        Me.LBLMCountOFAll.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBLMCountOFSelected
        '
        Me.LBLMCountOFSelected.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LBLMCountOFSelected.BackColor = System.Drawing.Color.Transparent
        Me.LBLMCountOFSelected.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LBLMCountOFSelected.ForeColor = System.Drawing.Color.Blue
        Me.LBLMCountOFSelected.Location = New System.Drawing.Point(595, 37)
        Me.LBLMCountOFSelected.Name = "LBLMCountOFSelected"
        Me.LBLMCountOFSelected.Size = New System.Drawing.Size(125, 30)
        Me.LBLMCountOFSelected.TabIndex = 8
        Me.LBLMCountOFSelected.Text = "--"
        Me.LBLMCountOFSelected.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBLMTotalSum
        '
        Me.LBLMTotalSum.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LBLMTotalSum.BackColor = System.Drawing.Color.Transparent
        Me.LBLMTotalSum.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LBLMTotalSum.ForeColor = System.Drawing.Color.Blue
        Me.LBLMTotalSum.Location = New System.Drawing.Point(-18, 65)
        Me.LBLMTotalSum.Name = "LBLMTotalSum"
        Me.LBLMTotalSum.Size = New System.Drawing.Size(487, 30)
        Me.LBLMTotalSum.TabIndex = 14
        Me.LBLMTotalSum.Text = "-"
        Me.LBLMTotalSum.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label6.Location = New System.Drawing.Point(470, 65)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(175, 30)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "جمع  كل چكها :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label8.Location = New System.Drawing.Point(726, 67)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(928, 24)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "تعداد كل چكها :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LBLMSelectedSum
        '
        Me.LBLMSelectedSum.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LBLMSelectedSum.BackColor = System.Drawing.Color.Transparent
        Me.LBLMSelectedSum.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LBLMSelectedSum.ForeColor = System.Drawing.Color.Blue
        Me.LBLMSelectedSum.Location = New System.Drawing.Point(-15, 36)
        Me.LBLMSelectedSum.Name = "LBLMSelectedSum"
        Me.LBLMSelectedSum.Size = New System.Drawing.Size(484, 30)
        Me.LBLMSelectedSum.TabIndex = 10
        Me.LBLMSelectedSum.Text = "-"
        Me.LBLMSelectedSum.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label4.Location = New System.Drawing.Point(470, 36)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(187, 30)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "جمع چكهاي انتخاب شده :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label1.Location = New System.Drawing.Point(726, 39)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(928, 24)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "تعداد چكهاي انتخاب شده :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TPCheckSH
        '
        Me.TPCheckSH.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TPCheckSH.Controls.Add(Me.GroupBox4)
        Me.TPCheckSH.Controls.Add(Me.FlowLayoutPanel2)
        Me.TPCheckSH.Controls.Add(Me.GroupBox2)
        Me.TPCheckSH.Controls.Add(Me.DGCheckSH)
        Me.TPCheckSH.Controls.Add(Me.TCCheckSH)
        Me.TPCheckSH.Location = New System.Drawing.Point(4, 22)
        Me.TPCheckSH.Name = "TPCheckSH"
        Me.TPCheckSH.Padding = New System.Windows.Forms.Padding(3)
        Me.TPCheckSH.Size = New System.Drawing.Size(896, 553)
        Me.TPCheckSH.TabIndex = 1
        Me.TPCheckSH.Text = "چكهاي پرداختني (شخصي)"
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.Controls.Add(Me.BTNPrintCheckSH)
        Me.GroupBox4.Controls.Add(Me.TXTCheckSHSearch)
        Me.GroupBox4.Controls.Add(Me.PictureBox2)
        Me.GroupBox4.Location = New System.Drawing.Point(6, 11)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(883, 50)
        Me.GroupBox4.TabIndex = 10
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "جستجو"
        '
        'BTNPrintCheckSH
        '
        Me.BTNPrintCheckSH.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BTNPrintCheckSH.Location = New System.Drawing.Point(50, 12)
        Me.BTNPrintCheckSH.Name = "BTNPrintCheckSH"
        Me.BTNPrintCheckSH.Size = New System.Drawing.Size(35, 32)
        Me.BTNPrintCheckSH.TabIndex = 2
        Me.BTNPrintCheckSH.UseVisualStyleBackColor = True
        '
        'TXTCheckSHSearch
        '
        Me.TXTCheckSHSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXTCheckSHSearch.Location = New System.Drawing.Point(723, 20)
        Me.TXTCheckSHSearch.Name = "TXTCheckSHSearch"
        Me.TXTCheckSHSearch.Size = New System.Drawing.Size(148, 21)
        Me.TXTCheckSHSearch.TabIndex = 0
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Location = New System.Drawing.Point(3, -2)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 1
        Me.PictureBox2.TabStop = False
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.FlowLayoutPanel2.AutoScroll = True
        Me.FlowLayoutPanel2.Controls.Add(Me.BTNSHPardakht)
        Me.FlowLayoutPanel2.Controls.Add(Me.BTNSHEbtal)
        Me.FlowLayoutPanel2.Controls.Add(Me.BTNSHBargasht)
        Me.FlowLayoutPanel2.Controls.Add(Me.BTNSHPardakhtShode2Pardakhtani)
        Me.FlowLayoutPanel2.Controls.Add(Me.BTNSHBatel2Pardakhtani)
        Me.FlowLayoutPanel2.Controls.Add(Me.BTNSHBargashty2Pardakhtani)
        Me.FlowLayoutPanel2.Controls.Add(Me.LBLSanadNO)
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(6, 77)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(139, 377)
        Me.FlowLayoutPanel2.TabIndex = 9
        '
        'BTNSHPardakht
        '
        Me.BTNSHPardakht.Dock = System.Windows.Forms.DockStyle.Top
        Me.BTNSHPardakht.Location = New System.Drawing.Point(3, 3)
        Me.BTNSHPardakht.Name = "BTNSHPardakht"
        Me.BTNSHPardakht.Size = New System.Drawing.Size(133, 23)
        Me.BTNSHPardakht.TabIndex = 0
        Me.BTNSHPardakht.Text = "اعلام پرداخت"
        Me.BTNSHPardakht.UseVisualStyleBackColor = True
        Me.BTNSHPardakht.Visible = False
        '
        'BTNSHEbtal
        '
        Me.BTNSHEbtal.Dock = System.Windows.Forms.DockStyle.Top
        Me.BTNSHEbtal.Location = New System.Drawing.Point(3, 32)
        Me.BTNSHEbtal.Name = "BTNSHEbtal"
        Me.BTNSHEbtal.Size = New System.Drawing.Size(133, 23)
        Me.BTNSHEbtal.TabIndex = 1
        Me.BTNSHEbtal.Text = "باطل کردن"
        Me.BTNSHEbtal.UseVisualStyleBackColor = True
        Me.BTNSHEbtal.Visible = False
        '
        'BTNSHBargasht
        '
        Me.BTNSHBargasht.Dock = System.Windows.Forms.DockStyle.Top
        Me.BTNSHBargasht.Location = New System.Drawing.Point(3, 61)
        Me.BTNSHBargasht.Name = "BTNSHBargasht"
        Me.BTNSHBargasht.Size = New System.Drawing.Size(133, 23)
        Me.BTNSHBargasht.TabIndex = 2
        Me.BTNSHBargasht.Text = "برگشت زدن"
        Me.BTNSHBargasht.UseVisualStyleBackColor = True
        Me.BTNSHBargasht.Visible = False
        '
        'BTNSHPardakhtShode2Pardakhtani
        '
        Me.BTNSHPardakhtShode2Pardakhtani.Dock = System.Windows.Forms.DockStyle.Top
        Me.BTNSHPardakhtShode2Pardakhtani.Location = New System.Drawing.Point(3, 90)
        Me.BTNSHPardakhtShode2Pardakhtani.Name = "BTNSHPardakhtShode2Pardakhtani"
        Me.BTNSHPardakhtShode2Pardakhtani.Size = New System.Drawing.Size(133, 23)
        Me.BTNSHPardakhtShode2Pardakhtani.TabIndex = 3
        Me.BTNSHPardakhtShode2Pardakhtani.Text = "پرداخت شده به پرداختنی"
        Me.BTNSHPardakhtShode2Pardakhtani.UseVisualStyleBackColor = True
        Me.BTNSHPardakhtShode2Pardakhtani.Visible = False
        '
        'BTNSHBatel2Pardakhtani
        '
        Me.BTNSHBatel2Pardakhtani.Dock = System.Windows.Forms.DockStyle.Top
        Me.BTNSHBatel2Pardakhtani.Location = New System.Drawing.Point(3, 119)
        Me.BTNSHBatel2Pardakhtani.Name = "BTNSHBatel2Pardakhtani"
        Me.BTNSHBatel2Pardakhtani.Size = New System.Drawing.Size(133, 23)
        Me.BTNSHBatel2Pardakhtani.TabIndex = 4
        Me.BTNSHBatel2Pardakhtani.Text = "باطل شده به پرداختنی"
        Me.BTNSHBatel2Pardakhtani.UseVisualStyleBackColor = True
        '
        'BTNSHBargashty2Pardakhtani
        '
        Me.BTNSHBargashty2Pardakhtani.Dock = System.Windows.Forms.DockStyle.Top
        Me.BTNSHBargashty2Pardakhtani.Location = New System.Drawing.Point(3, 148)
        Me.BTNSHBargashty2Pardakhtani.Name = "BTNSHBargashty2Pardakhtani"
        Me.BTNSHBargashty2Pardakhtani.Size = New System.Drawing.Size(133, 23)
        Me.BTNSHBargashty2Pardakhtani.TabIndex = 5
        Me.BTNSHBargashty2Pardakhtani.Text = "برگشتی به پرداختنی"
        Me.BTNSHBargashty2Pardakhtani.UseVisualStyleBackColor = True
        '
        'LBLSanadNO
        '
        Me.LBLSanadNO.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBLSanadNO.ForeColor = System.Drawing.Color.Red
        Me.LBLSanadNO.Location = New System.Drawing.Point(16, 174)
        Me.LBLSanadNO.Name = "LBLSanadNO"
        Me.LBLSanadNO.Size = New System.Drawing.Size(120, 38)
        Me.LBLSanadNO.TabIndex = 3
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.LBLSHSelectedSum)
        Me.GroupBox2.Controls.Add(Me.LBLSHSumOFAll)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.LBLSHCountOFAll)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.LBLSHCountOFSelected)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBox2.Location = New System.Drawing.Point(3, 464)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(890, 86)
        Me.GroupBox2.TabIndex = 8
        Me.GroupBox2.TabStop = False
        '
        'LBLSHSelectedSum
        '
        Me.LBLSHSelectedSum.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LBLSHSelectedSum.BackColor = System.Drawing.Color.Transparent
        Me.LBLSHSelectedSum.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LBLSHSelectedSum.ForeColor = System.Drawing.Color.Blue
        Me.LBLSHSelectedSum.Location = New System.Drawing.Point(6, 17)
        Me.LBLSHSelectedSum.Name = "LBLSHSelectedSum"
        Me.LBLSHSelectedSum.Size = New System.Drawing.Size(427, 30)
        Me.LBLSHSelectedSum.TabIndex = 14
        Me.LBLSHSelectedSum.Text = "-"
        Me.LBLSHSelectedSum.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBLSHSumOFAll
        '
        Me.LBLSHSumOFAll.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LBLSHSumOFAll.BackColor = System.Drawing.Color.Transparent
        Me.LBLSHSumOFAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LBLSHSumOFAll.ForeColor = System.Drawing.Color.Blue
        Me.LBLSHSumOFAll.Location = New System.Drawing.Point(-122, 47)
        Me.LBLSHSumOFAll.Name = "LBLSHSumOFAll"
        Me.LBLSHSumOFAll.Size = New System.Drawing.Size(559, 30)
        Me.LBLSHSumOFAll.TabIndex = 14
        Me.LBLSHSumOFAll.Text = "-"
        Me.LBLSHSumOFAll.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label19.Location = New System.Drawing.Point(439, 47)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(114, 30)
        Me.Label19.TabIndex = 13
        Me.Label19.Text = "جمع  كل چكها :"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label20.Location = New System.Drawing.Point(704, 47)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(111, 30)
        Me.Label20.TabIndex = 11
        Me.Label20.Text = "تعداد كل چكها :"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LBLSHCountOFAll
        '
        Me.LBLSHCountOFAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LBLSHCountOFAll.BackColor = System.Drawing.Color.Transparent
        Me.LBLSHCountOFAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LBLSHCountOFAll.ForeColor = System.Drawing.Color.Blue
        Me.LBLSHCountOFAll.Location = New System.Drawing.Point(622, 47)
        Me.LBLSHCountOFAll.Name = "LBLSHCountOFAll"
        Me.LBLSHCountOFAll.Size = New System.Drawing.Size(79, 30)
        Me.LBLSHCountOFAll.TabIndex = 12
        Me.LBLSHCountOFAll.Text = "--"
        Me.LBLSHCountOFAll.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label18.Location = New System.Drawing.Point(704, 17)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(206, 30)
        Me.Label18.TabIndex = 11
        Me.Label18.Text = "تعداد كل چكهای انتخاب شده :"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LBLSHCountOFSelected
        '
        Me.LBLSHCountOFSelected.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LBLSHCountOFSelected.BackColor = System.Drawing.Color.Transparent
        Me.LBLSHCountOFSelected.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LBLSHCountOFSelected.ForeColor = System.Drawing.Color.Blue
        Me.LBLSHCountOFSelected.Location = New System.Drawing.Point(622, 17)
        Me.LBLSHCountOFSelected.Name = "LBLSHCountOFSelected"
        Me.LBLSHCountOFSelected.Size = New System.Drawing.Size(79, 30)
        Me.LBLSHCountOFSelected.TabIndex = 12
        Me.LBLSHCountOFSelected.Text = "--"
        Me.LBLSHCountOFSelected.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label21.Location = New System.Drawing.Point(439, 17)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(258, 30)
        Me.Label21.TabIndex = 13
        Me.Label21.Text = "جمع  كل چكهای انتخاب شده :"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DGCheckSH
        '
        Me.DGCheckSH.AllowUserToAddRows = False
        Me.DGCheckSH.AllowUserToDeleteRows = False
        Me.DGCheckSH.AllowUserToResizeRows = False
        Me.DGCheckSH.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGCheckSH.AutoGenerateColumns = False
        Me.DGCheckSH.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DGCheckSH.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGCheckSH.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CheckSDID, Me.DGCheckSH_Check, Me.DGCheckSHIDSanad, Me.NumberDataGridViewTextBoxColumn, Me.DateSarresidDataGridViewTextBoxColumn, Me.PardakhtDateDataGridViewTextBoxColumn, Me.DataGridViewTextBoxColumn4, Me.BankNameDataGridViewTextBoxColumn, Me.CheckSHStatuse, Me.CustomerFullNameDataGridViewTextBoxColumn, Me.DGCheckshPrice})
        Me.DGCheckSH.ContextMenuStrip = Me.CMASH
        Me.DGCheckSH.DataSource = Me.VCheckSHBindingSource
        Me.DGCheckSH.Location = New System.Drawing.Point(148, 89)
        Me.DGCheckSH.MultiSelect = False
        Me.DGCheckSH.Name = "DGCheckSH"
        Me.DGCheckSH.ReadOnly = True
        Me.DGCheckSH.RowHeadersVisible = False
        Me.DGCheckSH.RowTemplate.Height = 29
        Me.DGCheckSH.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGCheckSH.Size = New System.Drawing.Size(745, 365)
        Me.DGCheckSH.TabIndex = 6
        '
        'CheckSDID
        '
        Me.CheckSDID.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.CheckSDID.DataPropertyName = "ID"
        Me.CheckSDID.HeaderText = "ID"
        Me.CheckSDID.Name = "CheckSDID"
        Me.CheckSDID.ReadOnly = True
        Me.CheckSDID.Visible = False
        '
        'DGCheckSH_Check
        '
        Me.DGCheckSH_Check.DataPropertyName = "Check"
        Me.DGCheckSH_Check.HeaderText = ""
        Me.DGCheckSH_Check.Name = "DGCheckSH_Check"
        Me.DGCheckSH_Check.ReadOnly = True
        Me.DGCheckSH_Check.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGCheckSH_Check.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DGCheckSH_Check.Width = 19
        '
        'DGCheckSHIDSanad
        '
        Me.DGCheckSHIDSanad.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DGCheckSHIDSanad.DataPropertyName = "IDSanad"
        Me.DGCheckSHIDSanad.HeaderText = "ش سند"
        Me.DGCheckSHIDSanad.MinimumWidth = 80
        Me.DGCheckSHIDSanad.Name = "DGCheckSHIDSanad"
        Me.DGCheckSHIDSanad.ReadOnly = True
        Me.DGCheckSHIDSanad.Visible = False
        '
        'NumberDataGridViewTextBoxColumn
        '
        Me.NumberDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.NumberDataGridViewTextBoxColumn.DataPropertyName = "Number"
        Me.NumberDataGridViewTextBoxColumn.HeaderText = "شماره"
        Me.NumberDataGridViewTextBoxColumn.MinimumWidth = 80
        Me.NumberDataGridViewTextBoxColumn.Name = "NumberDataGridViewTextBoxColumn"
        Me.NumberDataGridViewTextBoxColumn.ReadOnly = True
        Me.NumberDataGridViewTextBoxColumn.Width = 80
        '
        'DateSarresidDataGridViewTextBoxColumn
        '
        Me.DateSarresidDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DateSarresidDataGridViewTextBoxColumn.DataPropertyName = "DateSarresid"
        Me.DateSarresidDataGridViewTextBoxColumn.HeaderText = "سررسيد"
        Me.DateSarresidDataGridViewTextBoxColumn.MinimumWidth = 80
        Me.DateSarresidDataGridViewTextBoxColumn.Name = "DateSarresidDataGridViewTextBoxColumn"
        Me.DateSarresidDataGridViewTextBoxColumn.ReadOnly = True
        Me.DateSarresidDataGridViewTextBoxColumn.Width = 80
        '
        'PardakhtDateDataGridViewTextBoxColumn
        '
        Me.PardakhtDateDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.PardakhtDateDataGridViewTextBoxColumn.DataPropertyName = "PardakhtDate"
        Me.PardakhtDateDataGridViewTextBoxColumn.HeaderText = "ت پرداخت"
        Me.PardakhtDateDataGridViewTextBoxColumn.MinimumWidth = 80
        Me.PardakhtDateDataGridViewTextBoxColumn.Name = "PardakhtDateDataGridViewTextBoxColumn"
        Me.PardakhtDateDataGridViewTextBoxColumn.ReadOnly = True
        Me.PardakhtDateDataGridViewTextBoxColumn.Width = 80
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Statuse"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Statuse"
        Me.DataGridViewTextBoxColumn4.MinimumWidth = 100
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Visible = False
        '
        'BankNameDataGridViewTextBoxColumn
        '
        Me.BankNameDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.BankNameDataGridViewTextBoxColumn.DataPropertyName = "BankName"
        Me.BankNameDataGridViewTextBoxColumn.HeaderText = "بانك"
        Me.BankNameDataGridViewTextBoxColumn.MinimumWidth = 200
        Me.BankNameDataGridViewTextBoxColumn.Name = "BankNameDataGridViewTextBoxColumn"
        Me.BankNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CheckSHStatuse
        '
        Me.CheckSHStatuse.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.CheckSHStatuse.DataPropertyName = "ST"
        Me.CheckSHStatuse.HeaderText = "وضعيت"
        Me.CheckSHStatuse.MinimumWidth = 60
        Me.CheckSHStatuse.Name = "CheckSHStatuse"
        Me.CheckSHStatuse.ReadOnly = True
        Me.CheckSHStatuse.Width = 66
        '
        'CustomerFullNameDataGridViewTextBoxColumn
        '
        Me.CustomerFullNameDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.CustomerFullNameDataGridViewTextBoxColumn.DataPropertyName = "CustomerFullName"
        Me.CustomerFullNameDataGridViewTextBoxColumn.HeaderText = "گيرنده"
        Me.CustomerFullNameDataGridViewTextBoxColumn.MinimumWidth = 80
        Me.CustomerFullNameDataGridViewTextBoxColumn.Name = "CustomerFullNameDataGridViewTextBoxColumn"
        Me.CustomerFullNameDataGridViewTextBoxColumn.ReadOnly = True
        Me.CustomerFullNameDataGridViewTextBoxColumn.Width = 80
        '
        'DGCheckshPrice
        '
        Me.DGCheckshPrice.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DGCheckshPrice.DataPropertyName = "Price"
        DataGridViewCellStyle10.Format = "N0"
        Me.DGCheckshPrice.DefaultCellStyle = DataGridViewCellStyle10
        Me.DGCheckshPrice.HeaderText = "مبلغ"
        Me.DGCheckshPrice.MinimumWidth = 120
        Me.DGCheckshPrice.Name = "DGCheckshPrice"
        Me.DGCheckshPrice.ReadOnly = True
        Me.DGCheckshPrice.Width = 120
        '
        'CMASH
        '
        Me.CMASH.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Send_SMS, Me.View_SanadNO})
        Me.CMASH.Name = "CMASH"
        Me.CMASH.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CMASH.Size = New System.Drawing.Size(223, 48)
        '
        'Send_SMS
        '
        Me.Send_SMS.Name = "Send_SMS"
        Me.Send_SMS.Size = New System.Drawing.Size(222, 22)
        Me.Send_SMS.Text = "ارسال پیامک"
        '
        'View_SanadNO
        '
        Me.View_SanadNO.Name = "View_SanadNO"
        Me.View_SanadNO.Size = New System.Drawing.Size(222, 22)
        Me.View_SanadNO.Text = "مشاهده شماره سند اعلام پرداخت"
        '
        'VCheckSHBindingSource
        '
        Me.VCheckSHBindingSource.DataMember = "VCheckSH"
        Me.VCheckSHBindingSource.DataSource = Me.DS
        '
        'TCCheckSH
        '
        Me.TCCheckSH.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TCCheckSH.Controls.Add(Me.TabPage10)
        Me.TCCheckSH.Controls.Add(Me.TabPage1)
        Me.TCCheckSH.Controls.Add(Me.TabPage2)
        Me.TCCheckSH.Controls.Add(Me.TabPage3)
        Me.TCCheckSH.Controls.Add(Me.TabPage4)
        Me.TCCheckSH.Location = New System.Drawing.Point(148, 67)
        Me.TCCheckSH.Name = "TCCheckSH"
        Me.TCCheckSH.RightToLeftLayout = True
        Me.TCCheckSH.SelectedIndex = 0
        Me.TCCheckSH.Size = New System.Drawing.Size(745, 23)
        Me.TCCheckSH.TabIndex = 5
        Me.TCCheckSH.TabStop = False
        '
        'TabPage10
        '
        Me.TabPage10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(737, 0)
        Me.TabPage10.TabIndex = 1
        Me.TabPage10.Text = "کليه چکها"
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(737, 0)
        Me.TabPage1.TabIndex = 2
        Me.TabPage1.Text = "پــرداختني"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(737, 0)
        Me.TabPage2.TabIndex = 3
        Me.TabPage2.Text = "پــرداخت شـده"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(737, 0)
        Me.TabPage3.TabIndex = 4
        Me.TabPage3.Text = "بــاطل شـده"
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(737, 0)
        Me.TabPage4.TabIndex = 5
        Me.TabPage4.Text = "بــرگـشتـي"
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(621, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(125, 30)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "--"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(621, 14)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(125, 30)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "--"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Blue
        Me.Label5.Location = New System.Drawing.Point(-3, 43)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(487, 30)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "-"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label7.Location = New System.Drawing.Point(485, 43)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(148, 30)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "جمع  كل چكها :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label12.Location = New System.Drawing.Point(743, 43)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(148, 30)
        Me.Label12.TabIndex = 11
        Me.Label12.Text = "تعداد كل چكها :"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Blue
        Me.Label13.Location = New System.Drawing.Point(0, 14)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(484, 30)
        Me.Label13.TabIndex = 10
        Me.Label13.Text = "-"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label14.Location = New System.Drawing.Point(485, 14)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(148, 30)
        Me.Label14.TabIndex = 9
        Me.Label14.Text = "جمع چكهاي انتخاب شده :"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label15.Location = New System.Drawing.Point(743, 14)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(148, 30)
        Me.Label15.TabIndex = 7
        Me.Label15.Text = "تعداد چكهاي انتخاب شده :"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CMCheckM, Me.CMCheckSH})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(928, 24)
        Me.MenuStrip1.TabIndex = 5
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'CMCheckM
        '
        Me.CMCheckM.BackColor = System.Drawing.SystemColors.Control
        Me.CMCheckM.Name = "CMCheckM"
        Me.CMCheckM.Size = New System.Drawing.Size(122, 20)
        Me.CMCheckM.Text = "عمليات اسناد دريافتني"
        '
        'CMCheckSH
        '
        Me.CMCheckSH.BackColor = System.Drawing.SystemColors.Control
        Me.CMCheckSH.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CMAddCheckSH, Me.CMAddCheckSHA2re, Me.ToolStripSeparator3, Me.CMCheckSHViewSanad, Me.ToolStripSeparator2, Me.CMPardakhtCheckSH, Me.CMEbtalCheckSH, Me.CMBargashtCheckSH, Me.CMPardakhtShode2PardakhtaniCheckSH, Me.CMBatelToPardakhtaniCheckSH, Me.CMBargashtyTpPardakhtaniCheckSH, Me.ToolStripSeparator4})
        Me.CMCheckSH.Name = "CMCheckSH"
        Me.CMCheckSH.Size = New System.Drawing.Size(124, 20)
        Me.CMCheckSH.Text = "عمليات اسناد پرداختني"
        '
        'CMAddCheckSH
        '
        Me.CMAddCheckSH.BackColor = System.Drawing.SystemColors.Control
        Me.CMAddCheckSH.Name = "CMAddCheckSH"
        Me.CMAddCheckSH.Size = New System.Drawing.Size(233, 22)
        Me.CMAddCheckSH.Text = "صدور چك پرداختني"
        '
        'CMAddCheckSHA2re
        '
        Me.CMAddCheckSHA2re.BackColor = System.Drawing.SystemColors.Control
        Me.CMAddCheckSHA2re.Name = "CMAddCheckSHA2re"
        Me.CMAddCheckSHA2re.Size = New System.Drawing.Size(233, 22)
        Me.CMAddCheckSHA2re.Text = "صدور چك پرداختني ابتداي دوره"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(230, 6)
        '
        'CMCheckSHViewSanad
        '
        Me.CMCheckSHViewSanad.Name = "CMCheckSHViewSanad"
        Me.CMCheckSHViewSanad.Size = New System.Drawing.Size(233, 22)
        Me.CMCheckSHViewSanad.Text = "مشاهده سند پرداخت"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(230, 6)
        '
        'CMPardakhtCheckSH
        '
        Me.CMPardakhtCheckSH.BackColor = System.Drawing.SystemColors.Control
        Me.CMPardakhtCheckSH.Name = "CMPardakhtCheckSH"
        Me.CMPardakhtCheckSH.Size = New System.Drawing.Size(233, 22)
        Me.CMPardakhtCheckSH.Text = "اعلام پرداخت چك شخصي"
        '
        'CMEbtalCheckSH
        '
        Me.CMEbtalCheckSH.BackColor = System.Drawing.SystemColors.Control
        Me.CMEbtalCheckSH.Name = "CMEbtalCheckSH"
        Me.CMEbtalCheckSH.Size = New System.Drawing.Size(233, 22)
        Me.CMEbtalCheckSH.Text = "ابطال چك شخصي"
        '
        'CMBargashtCheckSH
        '
        Me.CMBargashtCheckSH.BackColor = System.Drawing.SystemColors.Control
        Me.CMBargashtCheckSH.Name = "CMBargashtCheckSH"
        Me.CMBargashtCheckSH.Size = New System.Drawing.Size(233, 22)
        Me.CMBargashtCheckSH.Text = "اعلام برگشت چك شخصي"
        '
        'CMPardakhtShode2PardakhtaniCheckSH
        '
        Me.CMPardakhtShode2PardakhtaniCheckSH.BackColor = System.Drawing.SystemColors.Control
        Me.CMPardakhtShode2PardakhtaniCheckSH.Name = "CMPardakhtShode2PardakhtaniCheckSH"
        Me.CMPardakhtShode2PardakhtaniCheckSH.Size = New System.Drawing.Size(233, 22)
        Me.CMPardakhtShode2PardakhtaniCheckSH.Text = "تبديل چك پرداخت شده به پرداختني"
        '
        'CMBatelToPardakhtaniCheckSH
        '
        Me.CMBatelToPardakhtaniCheckSH.BackColor = System.Drawing.SystemColors.Control
        Me.CMBatelToPardakhtaniCheckSH.Name = "CMBatelToPardakhtaniCheckSH"
        Me.CMBatelToPardakhtaniCheckSH.Size = New System.Drawing.Size(233, 22)
        Me.CMBatelToPardakhtaniCheckSH.Text = "تبديل چك باطل شده به پرداختني"
        '
        'CMBargashtyTpPardakhtaniCheckSH
        '
        Me.CMBargashtyTpPardakhtaniCheckSH.BackColor = System.Drawing.SystemColors.Control
        Me.CMBargashtyTpPardakhtaniCheckSH.Name = "CMBargashtyTpPardakhtaniCheckSH"
        Me.CMBargashtyTpPardakhtaniCheckSH.Size = New System.Drawing.Size(233, 22)
        Me.CMBargashtyTpPardakhtaniCheckSH.Text = "تبديل چك برگشتي به پرداختني"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(230, 6)
        '
        'BTNPint_FormCheck
        '
        Me.BTNPint_FormCheck.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTNPint_FormCheck.Location = New System.Drawing.Point(3, 322)
        Me.BTNPint_FormCheck.Name = "BTNPint_FormCheck"
        Me.BTNPint_FormCheck.Size = New System.Drawing.Size(133, 23)
        Me.BTNPint_FormCheck.TabIndex = 11
        Me.BTNPint_FormCheck.Text = "چاپ فرم واگذاری چک به بانک"
        Me.BTNPint_FormCheck.UseVisualStyleBackColor = True
        '
        'FRMCheck
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.ClientSize = New System.Drawing.Size(928, 618)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.TCCheckKoli)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MinimumSize = New System.Drawing.Size(588, 314)
        Me.Name = "FRMCheck"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "چک ها"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.CMA.ResumeLayout(False)
        Me.TCCheckM.ResumeLayout(False)
        Me.TCCheckKoli.ResumeLayout(False)
        Me.TPCheckA.ResumeLayout(False)
        CType(Me.DGCheckM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VCheckMBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.TXTCheckDateYear2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TXTCheckDateMonth2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TXTCheckDateDay2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TXTCheckDateYear1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TXTCheckDateMonth1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TXTCheckDateDay1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.TPCheckSH.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.DGCheckSH, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMASH.ResumeLayout(False)
        CType(Me.VCheckSHBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TCCheckSH.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
