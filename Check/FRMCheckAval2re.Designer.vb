Partial Class FRMCheckAval2re
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRMCheckAval2re))
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TCCheckKoli = New System.Windows.Forms.TabControl()
        Me.TPCheckA = New System.Windows.Forms.TabPage()
        Me.DGCheckM = New System.Windows.Forms.DataGridView()
        Me.DGID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatusDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NumberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateSanadDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateCheckDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.STNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustomerFullNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BankNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PriceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateSanadMDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateCheckMDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateBargashtORVosolDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateBargashtORVosolMDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateToPlaceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PlaceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescriptionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IDSanadDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PardakhtIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PersonalDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.HesabNumDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VCheckMBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSCheck2 = New Check.DSCheck2()
        Me.TPCheckSH = New System.Windows.Forms.TabPage()
        Me.DGCheckSH = New System.Windows.Forms.DataGridView()
        Me.BTNUpdate = New System.Windows.Forms.Button()
        Me.BTNInsert = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn3 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn57 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.DataGridView4 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn58 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn59 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn60 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn61 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn62 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn63 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn64 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn65 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn66 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn67 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn68 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn69 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn70 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn71 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn72 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn73 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn74 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn75 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn4 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn76 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TXTSearch = New System.Windows.Forms.TextBox()
        Me.VCheckSHBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NumberDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PardakhtDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateSarresidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.STDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustomerFullNameDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BankNameDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PriceDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGRID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatuseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IDSanadDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Aval2reDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DateSarresidMDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TCCheckKoli.SuspendLayout()
        Me.TPCheckA.SuspendLayout()
        CType(Me.DGCheckM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VCheckMBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSCheck2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TPCheckSH.SuspendLayout()
        CType(Me.DGCheckSH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VCheckSHBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TCCheckKoli
        '
        Me.TCCheckKoli.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TCCheckKoli.Controls.Add(Me.TPCheckA)
        Me.TCCheckKoli.Controls.Add(Me.TPCheckSH)
        Me.TCCheckKoli.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.TCCheckKoli.Location = New System.Drawing.Point(12, 73)
        Me.TCCheckKoli.Name = "TCCheckKoli"
        Me.TCCheckKoli.RightToLeftLayout = True
        Me.TCCheckKoli.SelectedIndex = 0
        Me.TCCheckKoli.Size = New System.Drawing.Size(843, 421)
        Me.TCCheckKoli.TabIndex = 5
        Me.TCCheckKoli.TabStop = False
        '
        'TPCheckA
        '
        Me.TPCheckA.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TPCheckA.Controls.Add(Me.DGCheckM)
        Me.TPCheckA.Location = New System.Drawing.Point(4, 22)
        Me.TPCheckA.Name = "TPCheckA"
        Me.TPCheckA.Padding = New System.Windows.Forms.Padding(3)
        Me.TPCheckA.Size = New System.Drawing.Size(835, 395)
        Me.TPCheckA.TabIndex = 0
        Me.TPCheckA.Text = "اسناد دريافتني ابتداي دوره"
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
        Me.DGCheckM.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DGID, Me.StatusDataGridViewTextBoxColumn, Me.NumberDataGridViewTextBoxColumn, Me.DateSanadDataGridViewTextBoxColumn, Me.DateCheckDataGridViewTextBoxColumn, Me.STNameDataGridViewTextBoxColumn, Me.CustomerFullNameDataGridViewTextBoxColumn, Me.BankNameDataGridViewTextBoxColumn, Me.PriceDataGridViewTextBoxColumn, Me.DateSanadMDataGridViewTextBoxColumn, Me.DateCheckMDataGridViewTextBoxColumn, Me.DateBargashtORVosolDataGridViewTextBoxColumn, Me.DateBargashtORVosolMDataGridViewTextBoxColumn, Me.DateToPlaceDataGridViewTextBoxColumn, Me.PlaceDataGridViewTextBoxColumn, Me.DescriptionDataGridViewTextBoxColumn, Me.IDSanadDataGridViewTextBoxColumn, Me.PardakhtIDDataGridViewTextBoxColumn, Me.PersonalDataGridViewCheckBoxColumn, Me.HesabNumDataGridViewTextBoxColumn})
        Me.DGCheckM.DataSource = Me.VCheckMBindingSource
        Me.DGCheckM.Location = New System.Drawing.Point(6, 5)
        Me.DGCheckM.Name = "DGCheckM"
        Me.DGCheckM.ReadOnly = True
        Me.DGCheckM.RowHeadersVisible = False
        Me.DGCheckM.RowTemplate.Height = 24
        Me.DGCheckM.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGCheckM.Size = New System.Drawing.Size(823, 382)
        Me.DGCheckM.TabIndex = 4
        '
        'DGID
        '
        Me.DGID.DataPropertyName = "ID"
        Me.DGID.HeaderText = "ID"
        Me.DGID.Name = "DGID"
        Me.DGID.ReadOnly = True
        Me.DGID.Visible = False
        '
        'StatusDataGridViewTextBoxColumn
        '
        Me.StatusDataGridViewTextBoxColumn.DataPropertyName = "Status"
        Me.StatusDataGridViewTextBoxColumn.HeaderText = "Status"
        Me.StatusDataGridViewTextBoxColumn.Name = "StatusDataGridViewTextBoxColumn"
        Me.StatusDataGridViewTextBoxColumn.ReadOnly = True
        Me.StatusDataGridViewTextBoxColumn.Visible = False
        '
        'NumberDataGridViewTextBoxColumn
        '
        Me.NumberDataGridViewTextBoxColumn.DataPropertyName = "Number"
        Me.NumberDataGridViewTextBoxColumn.HeaderText = "شماره"
        Me.NumberDataGridViewTextBoxColumn.Name = "NumberDataGridViewTextBoxColumn"
        Me.NumberDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DateSanadDataGridViewTextBoxColumn
        '
        Me.DateSanadDataGridViewTextBoxColumn.DataPropertyName = "DateSanad"
        Me.DateSanadDataGridViewTextBoxColumn.HeaderText = "تاريخ دريافت"
        Me.DateSanadDataGridViewTextBoxColumn.Name = "DateSanadDataGridViewTextBoxColumn"
        Me.DateSanadDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DateCheckDataGridViewTextBoxColumn
        '
        Me.DateCheckDataGridViewTextBoxColumn.DataPropertyName = "DateCheck"
        Me.DateCheckDataGridViewTextBoxColumn.HeaderText = "سررسيد"
        Me.DateCheckDataGridViewTextBoxColumn.Name = "DateCheckDataGridViewTextBoxColumn"
        Me.DateCheckDataGridViewTextBoxColumn.ReadOnly = True
        '
        'STNameDataGridViewTextBoxColumn
        '
        Me.STNameDataGridViewTextBoxColumn.DataPropertyName = "STName"
        Me.STNameDataGridViewTextBoxColumn.HeaderText = "وضعيت"
        Me.STNameDataGridViewTextBoxColumn.Name = "STNameDataGridViewTextBoxColumn"
        Me.STNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CustomerFullNameDataGridViewTextBoxColumn
        '
        Me.CustomerFullNameDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.CustomerFullNameDataGridViewTextBoxColumn.DataPropertyName = "CustomerFullName"
        Me.CustomerFullNameDataGridViewTextBoxColumn.HeaderText = "پردازنده"
        Me.CustomerFullNameDataGridViewTextBoxColumn.Name = "CustomerFullNameDataGridViewTextBoxColumn"
        Me.CustomerFullNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'BankNameDataGridViewTextBoxColumn
        '
        Me.BankNameDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.BankNameDataGridViewTextBoxColumn.DataPropertyName = "BankName"
        Me.BankNameDataGridViewTextBoxColumn.HeaderText = "بانك"
        Me.BankNameDataGridViewTextBoxColumn.Name = "BankNameDataGridViewTextBoxColumn"
        Me.BankNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PriceDataGridViewTextBoxColumn
        '
        Me.PriceDataGridViewTextBoxColumn.DataPropertyName = "Price"
        DataGridViewCellStyle18.Format = "N0"
        Me.PriceDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle18
        Me.PriceDataGridViewTextBoxColumn.HeaderText = "مبلغ"
        Me.PriceDataGridViewTextBoxColumn.MinimumWidth = 100
        Me.PriceDataGridViewTextBoxColumn.Name = "PriceDataGridViewTextBoxColumn"
        Me.PriceDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DateSanadMDataGridViewTextBoxColumn
        '
        Me.DateSanadMDataGridViewTextBoxColumn.DataPropertyName = "DateSanadM"
        Me.DateSanadMDataGridViewTextBoxColumn.HeaderText = "DateSanadM"
        Me.DateSanadMDataGridViewTextBoxColumn.Name = "DateSanadMDataGridViewTextBoxColumn"
        Me.DateSanadMDataGridViewTextBoxColumn.ReadOnly = True
        Me.DateSanadMDataGridViewTextBoxColumn.Visible = False
        '
        'DateCheckMDataGridViewTextBoxColumn
        '
        Me.DateCheckMDataGridViewTextBoxColumn.DataPropertyName = "DateCheckM"
        Me.DateCheckMDataGridViewTextBoxColumn.HeaderText = "DateCheckM"
        Me.DateCheckMDataGridViewTextBoxColumn.Name = "DateCheckMDataGridViewTextBoxColumn"
        Me.DateCheckMDataGridViewTextBoxColumn.ReadOnly = True
        Me.DateCheckMDataGridViewTextBoxColumn.Visible = False
        '
        'DateBargashtORVosolDataGridViewTextBoxColumn
        '
        Me.DateBargashtORVosolDataGridViewTextBoxColumn.DataPropertyName = "DateBargashtORVosol"
        Me.DateBargashtORVosolDataGridViewTextBoxColumn.HeaderText = "DateBargashtORVosol"
        Me.DateBargashtORVosolDataGridViewTextBoxColumn.Name = "DateBargashtORVosolDataGridViewTextBoxColumn"
        Me.DateBargashtORVosolDataGridViewTextBoxColumn.ReadOnly = True
        Me.DateBargashtORVosolDataGridViewTextBoxColumn.Visible = False
        '
        'DateBargashtORVosolMDataGridViewTextBoxColumn
        '
        Me.DateBargashtORVosolMDataGridViewTextBoxColumn.DataPropertyName = "DateBargashtORVosolM"
        Me.DateBargashtORVosolMDataGridViewTextBoxColumn.HeaderText = "DateBargashtORVosolM"
        Me.DateBargashtORVosolMDataGridViewTextBoxColumn.Name = "DateBargashtORVosolMDataGridViewTextBoxColumn"
        Me.DateBargashtORVosolMDataGridViewTextBoxColumn.ReadOnly = True
        Me.DateBargashtORVosolMDataGridViewTextBoxColumn.Visible = False
        '
        'DateToPlaceDataGridViewTextBoxColumn
        '
        Me.DateToPlaceDataGridViewTextBoxColumn.DataPropertyName = "DateToPlace"
        Me.DateToPlaceDataGridViewTextBoxColumn.HeaderText = "DateToPlace"
        Me.DateToPlaceDataGridViewTextBoxColumn.Name = "DateToPlaceDataGridViewTextBoxColumn"
        Me.DateToPlaceDataGridViewTextBoxColumn.ReadOnly = True
        Me.DateToPlaceDataGridViewTextBoxColumn.Visible = False
        '
        'PlaceDataGridViewTextBoxColumn
        '
        Me.PlaceDataGridViewTextBoxColumn.DataPropertyName = "Place"
        Me.PlaceDataGridViewTextBoxColumn.HeaderText = "Place"
        Me.PlaceDataGridViewTextBoxColumn.Name = "PlaceDataGridViewTextBoxColumn"
        Me.PlaceDataGridViewTextBoxColumn.ReadOnly = True
        Me.PlaceDataGridViewTextBoxColumn.Visible = False
        '
        'DescriptionDataGridViewTextBoxColumn
        '
        Me.DescriptionDataGridViewTextBoxColumn.DataPropertyName = "Description"
        Me.DescriptionDataGridViewTextBoxColumn.HeaderText = "Description"
        Me.DescriptionDataGridViewTextBoxColumn.Name = "DescriptionDataGridViewTextBoxColumn"
        Me.DescriptionDataGridViewTextBoxColumn.ReadOnly = True
        Me.DescriptionDataGridViewTextBoxColumn.Visible = False
        '
        'IDSanadDataGridViewTextBoxColumn
        '
        Me.IDSanadDataGridViewTextBoxColumn.DataPropertyName = "IDSanad"
        Me.IDSanadDataGridViewTextBoxColumn.HeaderText = "IDSanad"
        Me.IDSanadDataGridViewTextBoxColumn.Name = "IDSanadDataGridViewTextBoxColumn"
        Me.IDSanadDataGridViewTextBoxColumn.ReadOnly = True
        Me.IDSanadDataGridViewTextBoxColumn.Visible = False
        '
        'PardakhtIDDataGridViewTextBoxColumn
        '
        Me.PardakhtIDDataGridViewTextBoxColumn.DataPropertyName = "PardakhtID"
        Me.PardakhtIDDataGridViewTextBoxColumn.HeaderText = "PardakhtID"
        Me.PardakhtIDDataGridViewTextBoxColumn.Name = "PardakhtIDDataGridViewTextBoxColumn"
        Me.PardakhtIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.PardakhtIDDataGridViewTextBoxColumn.Visible = False
        '
        'PersonalDataGridViewCheckBoxColumn
        '
        Me.PersonalDataGridViewCheckBoxColumn.DataPropertyName = "Personal"
        Me.PersonalDataGridViewCheckBoxColumn.HeaderText = "Personal"
        Me.PersonalDataGridViewCheckBoxColumn.Name = "PersonalDataGridViewCheckBoxColumn"
        Me.PersonalDataGridViewCheckBoxColumn.ReadOnly = True
        Me.PersonalDataGridViewCheckBoxColumn.Visible = False
        '
        'HesabNumDataGridViewTextBoxColumn
        '
        Me.HesabNumDataGridViewTextBoxColumn.DataPropertyName = "HesabNum"
        Me.HesabNumDataGridViewTextBoxColumn.HeaderText = "HesabNum"
        Me.HesabNumDataGridViewTextBoxColumn.Name = "HesabNumDataGridViewTextBoxColumn"
        Me.HesabNumDataGridViewTextBoxColumn.ReadOnly = True
        Me.HesabNumDataGridViewTextBoxColumn.Visible = False
        '
        'VCheckMBindingSource
        '
        Me.VCheckMBindingSource.DataMember = "VCheckM"
        Me.VCheckMBindingSource.DataSource = Me.DSCheck2
        '
        'DSCheck2
        '
        Me.DSCheck2.DataSetName = "DSCheck2"
        Me.DSCheck2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TPCheckSH
        '
        Me.TPCheckSH.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TPCheckSH.Controls.Add(Me.DGCheckSH)
        Me.TPCheckSH.Location = New System.Drawing.Point(4, 22)
        Me.TPCheckSH.Name = "TPCheckSH"
        Me.TPCheckSH.Padding = New System.Windows.Forms.Padding(3)
        Me.TPCheckSH.Size = New System.Drawing.Size(835, 395)
        Me.TPCheckSH.TabIndex = 1
        Me.TPCheckSH.Text = "اسناد پرداختني ابتداي دوره"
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
        Me.DGCheckSH.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NumberDataGridViewTextBoxColumn1, Me.PardakhtDateDataGridViewTextBoxColumn, Me.DateSarresidDataGridViewTextBoxColumn, Me.STDataGridViewTextBoxColumn, Me.CustomerFullNameDataGridViewTextBoxColumn1, Me.BankNameDataGridViewTextBoxColumn1, Me.PriceDataGridViewTextBoxColumn1, Me.DGRID, Me.StatuseDataGridViewTextBoxColumn, Me.IDSanadDataGridViewTextBoxColumn1, Me.Aval2reDataGridViewCheckBoxColumn, Me.DateSarresidMDataGridViewTextBoxColumn})
        Me.DGCheckSH.DataSource = Me.VCheckSHBindingSource
        Me.DGCheckSH.Location = New System.Drawing.Point(6, 6)
        Me.DGCheckSH.Name = "DGCheckSH"
        Me.DGCheckSH.ReadOnly = True
        Me.DGCheckSH.RowHeadersVisible = False
        Me.DGCheckSH.RowTemplate.Height = 24
        Me.DGCheckSH.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGCheckSH.Size = New System.Drawing.Size(823, 383)
        Me.DGCheckSH.TabIndex = 6
        '
        'BTNUpdate
        '
        Me.BTNUpdate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BTNUpdate.Image = CType(resources.GetObject("BTNUpdate.Image"), System.Drawing.Image)
        Me.BTNUpdate.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BTNUpdate.Location = New System.Drawing.Point(12, 47)
        Me.BTNUpdate.Name = "BTNUpdate"
        Me.BTNUpdate.Size = New System.Drawing.Size(87, 42)
        Me.BTNUpdate.TabIndex = 18
        Me.BTNUpdate.TabStop = False
        Me.BTNUpdate.Text = "ويرايش       "
        Me.BTNUpdate.UseVisualStyleBackColor = True
        '
        'BTNInsert
        '
        Me.BTNInsert.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BTNInsert.Image = CType(resources.GetObject("BTNInsert.Image"), System.Drawing.Image)
        Me.BTNInsert.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BTNInsert.Location = New System.Drawing.Point(12, 5)
        Me.BTNInsert.Name = "BTNInsert"
        Me.BTNInsert.Size = New System.Drawing.Size(87, 40)
        Me.BTNInsert.TabIndex = 17
        Me.BTNInsert.TabStop = False
        Me.BTNInsert.Text = "اضافه       "
        Me.BTNInsert.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.Location = New System.Drawing.Point(10, 94)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(92, 38)
        Me.Button1.TabIndex = 18
        Me.Button1.TabStop = False
        Me.Button1.Text = "ويرايش       "
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.Location = New System.Drawing.Point(10, 50)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(92, 38)
        Me.Button2.TabIndex = 17
        Me.Button2.TabStop = False
        Me.Button2.Text = "اضافه       "
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button3.Image = CType(resources.GetObject("Button3.Image"), System.Drawing.Image)
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button3.Location = New System.Drawing.Point(10, 6)
        Me.Button3.Name = "Button3"
        Me.Button3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Button3.Size = New System.Drawing.Size(92, 38)
        Me.Button3.TabIndex = 16
        Me.Button3.TabStop = False
        Me.Button3.Text = " ابطال       "
        Me.Button3.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewTextBoxColumn19})
        Me.DataGridView1.DataSource = Me.VCheckMBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(108, 5)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowTemplate.Height = 24
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(721, 443)
        Me.DataGridView1.TabIndex = 4
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Status"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Status"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Visible = False
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Number"
        Me.DataGridViewTextBoxColumn3.HeaderText = "شماره"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "DateSanad"
        Me.DataGridViewTextBoxColumn4.HeaderText = "تاريخ دريافت"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "DateCheck"
        Me.DataGridViewTextBoxColumn5.HeaderText = "سررسيد"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "STName"
        Me.DataGridViewTextBoxColumn6.HeaderText = "وضعيت"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "CustomerFullName"
        Me.DataGridViewTextBoxColumn7.HeaderText = "پردازنده"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "BankName"
        Me.DataGridViewTextBoxColumn8.HeaderText = "بانك"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Price"
        DataGridViewCellStyle19.Format = "N0"
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle19
        Me.DataGridViewTextBoxColumn9.HeaderText = "مبلغ"
        Me.DataGridViewTextBoxColumn9.MinimumWidth = 100
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "DateSanadM"
        Me.DataGridViewTextBoxColumn10.HeaderText = "DateSanadM"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Visible = False
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "DateCheckM"
        Me.DataGridViewTextBoxColumn11.HeaderText = "DateCheckM"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Visible = False
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "DateBargashtORVosol"
        Me.DataGridViewTextBoxColumn12.HeaderText = "DateBargashtORVosol"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Visible = False
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "DateBargashtORVosolM"
        Me.DataGridViewTextBoxColumn13.HeaderText = "DateBargashtORVosolM"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Visible = False
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "DateToPlace"
        Me.DataGridViewTextBoxColumn14.HeaderText = "DateToPlace"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Visible = False
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "Place"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Place"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Visible = False
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "Description"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Visible = False
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "IDSanad"
        Me.DataGridViewTextBoxColumn17.HeaderText = "IDSanad"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.Visible = False
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "PardakhtID"
        Me.DataGridViewTextBoxColumn18.HeaderText = "PardakhtID"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        Me.DataGridViewTextBoxColumn18.Visible = False
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "Personal"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "Personal"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.ReadOnly = True
        Me.DataGridViewCheckBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "HesabNum"
        Me.DataGridViewTextBoxColumn19.HeaderText = "HesabNum"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        Me.DataGridViewTextBoxColumn19.Visible = False
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button4.Image = CType(resources.GetObject("Button4.Image"), System.Drawing.Image)
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button4.Location = New System.Drawing.Point(10, 94)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(92, 38)
        Me.Button4.TabIndex = 18
        Me.Button4.TabStop = False
        Me.Button4.Text = "ويرايش       "
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button5.Image = CType(resources.GetObject("Button5.Image"), System.Drawing.Image)
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button5.Location = New System.Drawing.Point(10, 50)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(92, 38)
        Me.Button5.TabIndex = 17
        Me.Button5.TabStop = False
        Me.Button5.Text = "اضافه       "
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button6.Image = CType(resources.GetObject("Button6.Image"), System.Drawing.Image)
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button6.Location = New System.Drawing.Point(10, 6)
        Me.Button6.Name = "Button6"
        Me.Button6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Button6.Size = New System.Drawing.Size(92, 38)
        Me.Button6.TabIndex = 16
        Me.Button6.TabStop = False
        Me.Button6.Text = " ابطال       "
        Me.Button6.UseVisualStyleBackColor = True
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AllowUserToResizeRows = False
        Me.DataGridView2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewCheckBoxColumn2, Me.DataGridViewTextBoxColumn38})
        Me.DataGridView2.DataSource = Me.VCheckMBindingSource
        Me.DataGridView2.Location = New System.Drawing.Point(108, 5)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.RowHeadersVisible = False
        Me.DataGridView2.RowTemplate.Height = 24
        Me.DataGridView2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView2.Size = New System.Drawing.Size(721, 443)
        Me.DataGridView2.TabIndex = 4
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn20.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        Me.DataGridViewTextBoxColumn20.Visible = False
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "Status"
        Me.DataGridViewTextBoxColumn21.HeaderText = "Status"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        Me.DataGridViewTextBoxColumn21.Visible = False
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "Number"
        Me.DataGridViewTextBoxColumn22.HeaderText = "شماره"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "DateSanad"
        Me.DataGridViewTextBoxColumn23.HeaderText = "تاريخ دريافت"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "DateCheck"
        Me.DataGridViewTextBoxColumn24.HeaderText = "سررسيد"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "STName"
        Me.DataGridViewTextBoxColumn25.HeaderText = "وضعيت"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "CustomerFullName"
        Me.DataGridViewTextBoxColumn26.HeaderText = "پردازنده"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "BankName"
        Me.DataGridViewTextBoxColumn27.HeaderText = "بانك"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "Price"
        DataGridViewCellStyle20.Format = "N0"
        Me.DataGridViewTextBoxColumn28.DefaultCellStyle = DataGridViewCellStyle20
        Me.DataGridViewTextBoxColumn28.HeaderText = "مبلغ"
        Me.DataGridViewTextBoxColumn28.MinimumWidth = 100
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.ReadOnly = True
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "DateSanadM"
        Me.DataGridViewTextBoxColumn29.HeaderText = "DateSanadM"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ReadOnly = True
        Me.DataGridViewTextBoxColumn29.Visible = False
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "DateCheckM"
        Me.DataGridViewTextBoxColumn30.HeaderText = "DateCheckM"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.ReadOnly = True
        Me.DataGridViewTextBoxColumn30.Visible = False
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "DateBargashtORVosol"
        Me.DataGridViewTextBoxColumn31.HeaderText = "DateBargashtORVosol"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.ReadOnly = True
        Me.DataGridViewTextBoxColumn31.Visible = False
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "DateBargashtORVosolM"
        Me.DataGridViewTextBoxColumn32.HeaderText = "DateBargashtORVosolM"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.ReadOnly = True
        Me.DataGridViewTextBoxColumn32.Visible = False
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "DateToPlace"
        Me.DataGridViewTextBoxColumn33.HeaderText = "DateToPlace"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.ReadOnly = True
        Me.DataGridViewTextBoxColumn33.Visible = False
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "Place"
        Me.DataGridViewTextBoxColumn34.HeaderText = "Place"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.ReadOnly = True
        Me.DataGridViewTextBoxColumn34.Visible = False
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "Description"
        Me.DataGridViewTextBoxColumn35.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.ReadOnly = True
        Me.DataGridViewTextBoxColumn35.Visible = False
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "IDSanad"
        Me.DataGridViewTextBoxColumn36.HeaderText = "IDSanad"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.ReadOnly = True
        Me.DataGridViewTextBoxColumn36.Visible = False
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "PardakhtID"
        Me.DataGridViewTextBoxColumn37.HeaderText = "PardakhtID"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.ReadOnly = True
        Me.DataGridViewTextBoxColumn37.Visible = False
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.DataPropertyName = "Personal"
        Me.DataGridViewCheckBoxColumn2.HeaderText = "Personal"
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        Me.DataGridViewCheckBoxColumn2.ReadOnly = True
        Me.DataGridViewCheckBoxColumn2.Visible = False
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "HesabNum"
        Me.DataGridViewTextBoxColumn38.HeaderText = "HesabNum"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.ReadOnly = True
        Me.DataGridViewTextBoxColumn38.Visible = False
        '
        'Button7
        '
        Me.Button7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button7.Image = CType(resources.GetObject("Button7.Image"), System.Drawing.Image)
        Me.Button7.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button7.Location = New System.Drawing.Point(10, 94)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(92, 38)
        Me.Button7.TabIndex = 18
        Me.Button7.TabStop = False
        Me.Button7.Text = "ويرايش       "
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button8.Image = CType(resources.GetObject("Button8.Image"), System.Drawing.Image)
        Me.Button8.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button8.Location = New System.Drawing.Point(10, 50)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(92, 38)
        Me.Button8.TabIndex = 17
        Me.Button8.TabStop = False
        Me.Button8.Text = "اضافه       "
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button9.Image = CType(resources.GetObject("Button9.Image"), System.Drawing.Image)
        Me.Button9.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button9.Location = New System.Drawing.Point(10, 6)
        Me.Button9.Name = "Button9"
        Me.Button9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Button9.Size = New System.Drawing.Size(92, 38)
        Me.Button9.TabIndex = 16
        Me.Button9.TabStop = False
        Me.Button9.Text = " ابطال       "
        Me.Button9.UseVisualStyleBackColor = True
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.AllowUserToDeleteRows = False
        Me.DataGridView3.AllowUserToResizeRows = False
        Me.DataGridView3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView3.AutoGenerateColumns = False
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn53, Me.DataGridViewTextBoxColumn54, Me.DataGridViewTextBoxColumn55, Me.DataGridViewTextBoxColumn56, Me.DataGridViewCheckBoxColumn3, Me.DataGridViewTextBoxColumn57})
        Me.DataGridView3.DataSource = Me.VCheckMBindingSource
        Me.DataGridView3.Location = New System.Drawing.Point(108, 5)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.ReadOnly = True
        Me.DataGridView3.RowHeadersVisible = False
        Me.DataGridView3.RowTemplate.Height = 24
        Me.DataGridView3.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView3.Size = New System.Drawing.Size(721, 443)
        Me.DataGridView3.TabIndex = 4
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn39.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.ReadOnly = True
        Me.DataGridViewTextBoxColumn39.Visible = False
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "Status"
        Me.DataGridViewTextBoxColumn40.HeaderText = "Status"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.ReadOnly = True
        Me.DataGridViewTextBoxColumn40.Visible = False
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "Number"
        Me.DataGridViewTextBoxColumn41.HeaderText = "شماره"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn41.ReadOnly = True
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "DateSanad"
        Me.DataGridViewTextBoxColumn42.HeaderText = "تاريخ دريافت"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.ReadOnly = True
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "DateCheck"
        Me.DataGridViewTextBoxColumn43.HeaderText = "سررسيد"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn43.ReadOnly = True
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "STName"
        Me.DataGridViewTextBoxColumn44.HeaderText = "وضعيت"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.ReadOnly = True
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "CustomerFullName"
        Me.DataGridViewTextBoxColumn45.HeaderText = "پردازنده"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        Me.DataGridViewTextBoxColumn45.ReadOnly = True
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "BankName"
        Me.DataGridViewTextBoxColumn46.HeaderText = "بانك"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        Me.DataGridViewTextBoxColumn46.ReadOnly = True
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "Price"
        DataGridViewCellStyle21.Format = "N0"
        Me.DataGridViewTextBoxColumn47.DefaultCellStyle = DataGridViewCellStyle21
        Me.DataGridViewTextBoxColumn47.HeaderText = "مبلغ"
        Me.DataGridViewTextBoxColumn47.MinimumWidth = 100
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.ReadOnly = True
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "DateSanadM"
        Me.DataGridViewTextBoxColumn48.HeaderText = "DateSanadM"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        Me.DataGridViewTextBoxColumn48.ReadOnly = True
        Me.DataGridViewTextBoxColumn48.Visible = False
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "DateCheckM"
        Me.DataGridViewTextBoxColumn49.HeaderText = "DateCheckM"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        Me.DataGridViewTextBoxColumn49.ReadOnly = True
        Me.DataGridViewTextBoxColumn49.Visible = False
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "DateBargashtORVosol"
        Me.DataGridViewTextBoxColumn50.HeaderText = "DateBargashtORVosol"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        Me.DataGridViewTextBoxColumn50.ReadOnly = True
        Me.DataGridViewTextBoxColumn50.Visible = False
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "DateBargashtORVosolM"
        Me.DataGridViewTextBoxColumn51.HeaderText = "DateBargashtORVosolM"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        Me.DataGridViewTextBoxColumn51.ReadOnly = True
        Me.DataGridViewTextBoxColumn51.Visible = False
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "DateToPlace"
        Me.DataGridViewTextBoxColumn52.HeaderText = "DateToPlace"
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        Me.DataGridViewTextBoxColumn52.ReadOnly = True
        Me.DataGridViewTextBoxColumn52.Visible = False
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "Place"
        Me.DataGridViewTextBoxColumn53.HeaderText = "Place"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        Me.DataGridViewTextBoxColumn53.ReadOnly = True
        Me.DataGridViewTextBoxColumn53.Visible = False
        '
        'DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "Description"
        Me.DataGridViewTextBoxColumn54.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        Me.DataGridViewTextBoxColumn54.ReadOnly = True
        Me.DataGridViewTextBoxColumn54.Visible = False
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "IDSanad"
        Me.DataGridViewTextBoxColumn55.HeaderText = "IDSanad"
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        Me.DataGridViewTextBoxColumn55.ReadOnly = True
        Me.DataGridViewTextBoxColumn55.Visible = False
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "PardakhtID"
        Me.DataGridViewTextBoxColumn56.HeaderText = "PardakhtID"
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        Me.DataGridViewTextBoxColumn56.ReadOnly = True
        Me.DataGridViewTextBoxColumn56.Visible = False
        '
        'DataGridViewCheckBoxColumn3
        '
        Me.DataGridViewCheckBoxColumn3.DataPropertyName = "Personal"
        Me.DataGridViewCheckBoxColumn3.HeaderText = "Personal"
        Me.DataGridViewCheckBoxColumn3.Name = "DataGridViewCheckBoxColumn3"
        Me.DataGridViewCheckBoxColumn3.ReadOnly = True
        Me.DataGridViewCheckBoxColumn3.Visible = False
        '
        'DataGridViewTextBoxColumn57
        '
        Me.DataGridViewTextBoxColumn57.DataPropertyName = "HesabNum"
        Me.DataGridViewTextBoxColumn57.HeaderText = "HesabNum"
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        Me.DataGridViewTextBoxColumn57.ReadOnly = True
        Me.DataGridViewTextBoxColumn57.Visible = False
        '
        'Button10
        '
        Me.Button10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button10.Image = CType(resources.GetObject("Button10.Image"), System.Drawing.Image)
        Me.Button10.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button10.Location = New System.Drawing.Point(10, 94)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(92, 38)
        Me.Button10.TabIndex = 18
        Me.Button10.TabStop = False
        Me.Button10.Text = "ويرايش       "
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button11.Image = CType(resources.GetObject("Button11.Image"), System.Drawing.Image)
        Me.Button11.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button11.Location = New System.Drawing.Point(10, 50)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(92, 38)
        Me.Button11.TabIndex = 17
        Me.Button11.TabStop = False
        Me.Button11.Text = "اضافه       "
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button12.Image = CType(resources.GetObject("Button12.Image"), System.Drawing.Image)
        Me.Button12.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button12.Location = New System.Drawing.Point(10, 6)
        Me.Button12.Name = "Button12"
        Me.Button12.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Button12.Size = New System.Drawing.Size(92, 38)
        Me.Button12.TabIndex = 16
        Me.Button12.TabStop = False
        Me.Button12.Text = " ابطال       "
        Me.Button12.UseVisualStyleBackColor = True
        '
        'DataGridView4
        '
        Me.DataGridView4.AllowUserToAddRows = False
        Me.DataGridView4.AllowUserToDeleteRows = False
        Me.DataGridView4.AllowUserToResizeRows = False
        Me.DataGridView4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView4.AutoGenerateColumns = False
        Me.DataGridView4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView4.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn58, Me.DataGridViewTextBoxColumn59, Me.DataGridViewTextBoxColumn60, Me.DataGridViewTextBoxColumn61, Me.DataGridViewTextBoxColumn62, Me.DataGridViewTextBoxColumn63, Me.DataGridViewTextBoxColumn64, Me.DataGridViewTextBoxColumn65, Me.DataGridViewTextBoxColumn66, Me.DataGridViewTextBoxColumn67, Me.DataGridViewTextBoxColumn68, Me.DataGridViewTextBoxColumn69, Me.DataGridViewTextBoxColumn70, Me.DataGridViewTextBoxColumn71, Me.DataGridViewTextBoxColumn72, Me.DataGridViewTextBoxColumn73, Me.DataGridViewTextBoxColumn74, Me.DataGridViewTextBoxColumn75, Me.DataGridViewCheckBoxColumn4, Me.DataGridViewTextBoxColumn76})
        Me.DataGridView4.DataSource = Me.VCheckMBindingSource
        Me.DataGridView4.Location = New System.Drawing.Point(108, 5)
        Me.DataGridView4.Name = "DataGridView4"
        Me.DataGridView4.ReadOnly = True
        Me.DataGridView4.RowHeadersVisible = False
        Me.DataGridView4.RowTemplate.Height = 24
        Me.DataGridView4.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView4.Size = New System.Drawing.Size(721, 443)
        Me.DataGridView4.TabIndex = 4
        '
        'DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn58.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        Me.DataGridViewTextBoxColumn58.ReadOnly = True
        Me.DataGridViewTextBoxColumn58.Visible = False
        '
        'DataGridViewTextBoxColumn59
        '
        Me.DataGridViewTextBoxColumn59.DataPropertyName = "Status"
        Me.DataGridViewTextBoxColumn59.HeaderText = "Status"
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        Me.DataGridViewTextBoxColumn59.ReadOnly = True
        Me.DataGridViewTextBoxColumn59.Visible = False
        '
        'DataGridViewTextBoxColumn60
        '
        Me.DataGridViewTextBoxColumn60.DataPropertyName = "Number"
        Me.DataGridViewTextBoxColumn60.HeaderText = "شماره"
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        Me.DataGridViewTextBoxColumn60.ReadOnly = True
        '
        'DataGridViewTextBoxColumn61
        '
        Me.DataGridViewTextBoxColumn61.DataPropertyName = "DateSanad"
        Me.DataGridViewTextBoxColumn61.HeaderText = "تاريخ دريافت"
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        Me.DataGridViewTextBoxColumn61.ReadOnly = True
        '
        'DataGridViewTextBoxColumn62
        '
        Me.DataGridViewTextBoxColumn62.DataPropertyName = "DateCheck"
        Me.DataGridViewTextBoxColumn62.HeaderText = "سررسيد"
        Me.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        Me.DataGridViewTextBoxColumn62.ReadOnly = True
        '
        'DataGridViewTextBoxColumn63
        '
        Me.DataGridViewTextBoxColumn63.DataPropertyName = "STName"
        Me.DataGridViewTextBoxColumn63.HeaderText = "وضعيت"
        Me.DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63"
        Me.DataGridViewTextBoxColumn63.ReadOnly = True
        '
        'DataGridViewTextBoxColumn64
        '
        Me.DataGridViewTextBoxColumn64.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn64.DataPropertyName = "CustomerFullName"
        Me.DataGridViewTextBoxColumn64.HeaderText = "پردازنده"
        Me.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
        Me.DataGridViewTextBoxColumn64.ReadOnly = True
        '
        'DataGridViewTextBoxColumn65
        '
        Me.DataGridViewTextBoxColumn65.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn65.DataPropertyName = "BankName"
        Me.DataGridViewTextBoxColumn65.HeaderText = "بانك"
        Me.DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65"
        Me.DataGridViewTextBoxColumn65.ReadOnly = True
        '
        'DataGridViewTextBoxColumn66
        '
        Me.DataGridViewTextBoxColumn66.DataPropertyName = "Price"
        DataGridViewCellStyle22.Format = "N0"
        Me.DataGridViewTextBoxColumn66.DefaultCellStyle = DataGridViewCellStyle22
        Me.DataGridViewTextBoxColumn66.HeaderText = "مبلغ"
        Me.DataGridViewTextBoxColumn66.MinimumWidth = 100
        Me.DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66"
        Me.DataGridViewTextBoxColumn66.ReadOnly = True
        '
        'DataGridViewTextBoxColumn67
        '
        Me.DataGridViewTextBoxColumn67.DataPropertyName = "DateSanadM"
        Me.DataGridViewTextBoxColumn67.HeaderText = "DateSanadM"
        Me.DataGridViewTextBoxColumn67.Name = "DataGridViewTextBoxColumn67"
        Me.DataGridViewTextBoxColumn67.ReadOnly = True
        Me.DataGridViewTextBoxColumn67.Visible = False
        '
        'DataGridViewTextBoxColumn68
        '
        Me.DataGridViewTextBoxColumn68.DataPropertyName = "DateCheckM"
        Me.DataGridViewTextBoxColumn68.HeaderText = "DateCheckM"
        Me.DataGridViewTextBoxColumn68.Name = "DataGridViewTextBoxColumn68"
        Me.DataGridViewTextBoxColumn68.ReadOnly = True
        Me.DataGridViewTextBoxColumn68.Visible = False
        '
        'DataGridViewTextBoxColumn69
        '
        Me.DataGridViewTextBoxColumn69.DataPropertyName = "DateBargashtORVosol"
        Me.DataGridViewTextBoxColumn69.HeaderText = "DateBargashtORVosol"
        Me.DataGridViewTextBoxColumn69.Name = "DataGridViewTextBoxColumn69"
        Me.DataGridViewTextBoxColumn69.ReadOnly = True
        Me.DataGridViewTextBoxColumn69.Visible = False
        '
        'DataGridViewTextBoxColumn70
        '
        Me.DataGridViewTextBoxColumn70.DataPropertyName = "DateBargashtORVosolM"
        Me.DataGridViewTextBoxColumn70.HeaderText = "DateBargashtORVosolM"
        Me.DataGridViewTextBoxColumn70.Name = "DataGridViewTextBoxColumn70"
        Me.DataGridViewTextBoxColumn70.ReadOnly = True
        Me.DataGridViewTextBoxColumn70.Visible = False
        '
        'DataGridViewTextBoxColumn71
        '
        Me.DataGridViewTextBoxColumn71.DataPropertyName = "DateToPlace"
        Me.DataGridViewTextBoxColumn71.HeaderText = "DateToPlace"
        Me.DataGridViewTextBoxColumn71.Name = "DataGridViewTextBoxColumn71"
        Me.DataGridViewTextBoxColumn71.ReadOnly = True
        Me.DataGridViewTextBoxColumn71.Visible = False
        '
        'DataGridViewTextBoxColumn72
        '
        Me.DataGridViewTextBoxColumn72.DataPropertyName = "Place"
        Me.DataGridViewTextBoxColumn72.HeaderText = "Place"
        Me.DataGridViewTextBoxColumn72.Name = "DataGridViewTextBoxColumn72"
        Me.DataGridViewTextBoxColumn72.ReadOnly = True
        Me.DataGridViewTextBoxColumn72.Visible = False
        '
        'DataGridViewTextBoxColumn73
        '
        Me.DataGridViewTextBoxColumn73.DataPropertyName = "Description"
        Me.DataGridViewTextBoxColumn73.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn73.Name = "DataGridViewTextBoxColumn73"
        Me.DataGridViewTextBoxColumn73.ReadOnly = True
        Me.DataGridViewTextBoxColumn73.Visible = False
        '
        'DataGridViewTextBoxColumn74
        '
        Me.DataGridViewTextBoxColumn74.DataPropertyName = "IDSanad"
        Me.DataGridViewTextBoxColumn74.HeaderText = "IDSanad"
        Me.DataGridViewTextBoxColumn74.Name = "DataGridViewTextBoxColumn74"
        Me.DataGridViewTextBoxColumn74.ReadOnly = True
        Me.DataGridViewTextBoxColumn74.Visible = False
        '
        'DataGridViewTextBoxColumn75
        '
        Me.DataGridViewTextBoxColumn75.DataPropertyName = "PardakhtID"
        Me.DataGridViewTextBoxColumn75.HeaderText = "PardakhtID"
        Me.DataGridViewTextBoxColumn75.Name = "DataGridViewTextBoxColumn75"
        Me.DataGridViewTextBoxColumn75.ReadOnly = True
        Me.DataGridViewTextBoxColumn75.Visible = False
        '
        'DataGridViewCheckBoxColumn4
        '
        Me.DataGridViewCheckBoxColumn4.DataPropertyName = "Personal"
        Me.DataGridViewCheckBoxColumn4.HeaderText = "Personal"
        Me.DataGridViewCheckBoxColumn4.Name = "DataGridViewCheckBoxColumn4"
        Me.DataGridViewCheckBoxColumn4.ReadOnly = True
        Me.DataGridViewCheckBoxColumn4.Visible = False
        '
        'DataGridViewTextBoxColumn76
        '
        Me.DataGridViewTextBoxColumn76.DataPropertyName = "HesabNum"
        Me.DataGridViewTextBoxColumn76.HeaderText = "HesabNum"
        Me.DataGridViewTextBoxColumn76.Name = "DataGridViewTextBoxColumn76"
        Me.DataGridViewTextBoxColumn76.ReadOnly = True
        Me.DataGridViewTextBoxColumn76.Visible = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.PictureBox1)
        Me.GroupBox3.Controls.Add(Me.TXTSearch)
        Me.GroupBox3.Location = New System.Drawing.Point(114, 12)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(741, 50)
        Me.GroupBox3.TabIndex = 19
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "جستجو"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Location = New System.Drawing.Point(3, 7)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(41, 43)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'TXTSearch
        '
        Me.TXTSearch.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXTSearch.Location = New System.Drawing.Point(582, 20)
        Me.TXTSearch.Name = "TXTSearch"
        Me.TXTSearch.Size = New System.Drawing.Size(149, 20)
        Me.TXTSearch.TabIndex = 0
        '
        'VCheckSHBindingSource
        '
        Me.VCheckSHBindingSource.DataMember = "VCheckSH"
        Me.VCheckSHBindingSource.DataSource = Me.DSCheck2
        '
        'NumberDataGridViewTextBoxColumn1
        '
        Me.NumberDataGridViewTextBoxColumn1.DataPropertyName = "Number"
        Me.NumberDataGridViewTextBoxColumn1.HeaderText = "شماره"
        Me.NumberDataGridViewTextBoxColumn1.Name = "NumberDataGridViewTextBoxColumn1"
        Me.NumberDataGridViewTextBoxColumn1.ReadOnly = True
        Me.NumberDataGridViewTextBoxColumn1.Width = 62
        '
        'PardakhtDateDataGridViewTextBoxColumn
        '
        Me.PardakhtDateDataGridViewTextBoxColumn.DataPropertyName = "PardakhtDate"
        Me.PardakhtDateDataGridViewTextBoxColumn.HeaderText = "تاریخ پرداخت"
        Me.PardakhtDateDataGridViewTextBoxColumn.Name = "PardakhtDateDataGridViewTextBoxColumn"
        Me.PardakhtDateDataGridViewTextBoxColumn.ReadOnly = True
        Me.PardakhtDateDataGridViewTextBoxColumn.Width = 89
        '
        'DateSarresidDataGridViewTextBoxColumn
        '
        Me.DateSarresidDataGridViewTextBoxColumn.DataPropertyName = "DateSarresid"
        Me.DateSarresidDataGridViewTextBoxColumn.HeaderText = "سررسید"
        Me.DateSarresidDataGridViewTextBoxColumn.Name = "DateSarresidDataGridViewTextBoxColumn"
        Me.DateSarresidDataGridViewTextBoxColumn.ReadOnly = True
        Me.DateSarresidDataGridViewTextBoxColumn.Width = 73
        '
        'STDataGridViewTextBoxColumn
        '
        Me.STDataGridViewTextBoxColumn.DataPropertyName = "ST"
        Me.STDataGridViewTextBoxColumn.HeaderText = "وضعیت"
        Me.STDataGridViewTextBoxColumn.Name = "STDataGridViewTextBoxColumn"
        Me.STDataGridViewTextBoxColumn.ReadOnly = True
        Me.STDataGridViewTextBoxColumn.Width = 66
        '
        'CustomerFullNameDataGridViewTextBoxColumn1
        '
        Me.CustomerFullNameDataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.CustomerFullNameDataGridViewTextBoxColumn1.DataPropertyName = "CustomerFullName"
        Me.CustomerFullNameDataGridViewTextBoxColumn1.HeaderText = "گیرنده"
        Me.CustomerFullNameDataGridViewTextBoxColumn1.Name = "CustomerFullNameDataGridViewTextBoxColumn1"
        Me.CustomerFullNameDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'BankNameDataGridViewTextBoxColumn1
        '
        Me.BankNameDataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.BankNameDataGridViewTextBoxColumn1.DataPropertyName = "BankName"
        Me.BankNameDataGridViewTextBoxColumn1.HeaderText = "بانک"
        Me.BankNameDataGridViewTextBoxColumn1.Name = "BankNameDataGridViewTextBoxColumn1"
        Me.BankNameDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'PriceDataGridViewTextBoxColumn1
        '
        Me.PriceDataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.PriceDataGridViewTextBoxColumn1.DataPropertyName = "Price"
        Me.PriceDataGridViewTextBoxColumn1.HeaderText = "مبلغ"
        Me.PriceDataGridViewTextBoxColumn1.Name = "PriceDataGridViewTextBoxColumn1"
        Me.PriceDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DGRID
        '
        Me.DGRID.DataPropertyName = "ID"
        Me.DGRID.HeaderText = "ID"
        Me.DGRID.Name = "DGRID"
        Me.DGRID.ReadOnly = True
        Me.DGRID.Visible = False
        Me.DGRID.Width = 43
        '
        'StatuseDataGridViewTextBoxColumn
        '
        Me.StatuseDataGridViewTextBoxColumn.DataPropertyName = "Statuse"
        Me.StatuseDataGridViewTextBoxColumn.HeaderText = "Statuse"
        Me.StatuseDataGridViewTextBoxColumn.Name = "StatuseDataGridViewTextBoxColumn"
        Me.StatuseDataGridViewTextBoxColumn.ReadOnly = True
        Me.StatuseDataGridViewTextBoxColumn.Visible = False
        Me.StatuseDataGridViewTextBoxColumn.Width = 69
        '
        'IDSanadDataGridViewTextBoxColumn1
        '
        Me.IDSanadDataGridViewTextBoxColumn1.DataPropertyName = "IDSanad"
        Me.IDSanadDataGridViewTextBoxColumn1.HeaderText = "IDSanad"
        Me.IDSanadDataGridViewTextBoxColumn1.Name = "IDSanadDataGridViewTextBoxColumn1"
        Me.IDSanadDataGridViewTextBoxColumn1.ReadOnly = True
        Me.IDSanadDataGridViewTextBoxColumn1.Visible = False
        Me.IDSanadDataGridViewTextBoxColumn1.Width = 73
        '
        'Aval2reDataGridViewCheckBoxColumn
        '
        Me.Aval2reDataGridViewCheckBoxColumn.DataPropertyName = "Aval2re"
        Me.Aval2reDataGridViewCheckBoxColumn.HeaderText = "Aval2re"
        Me.Aval2reDataGridViewCheckBoxColumn.Name = "Aval2reDataGridViewCheckBoxColumn"
        Me.Aval2reDataGridViewCheckBoxColumn.ReadOnly = True
        Me.Aval2reDataGridViewCheckBoxColumn.Visible = False
        Me.Aval2reDataGridViewCheckBoxColumn.Width = 50
        '
        'DateSarresidMDataGridViewTextBoxColumn
        '
        Me.DateSarresidMDataGridViewTextBoxColumn.DataPropertyName = "DateSarresidM"
        Me.DateSarresidMDataGridViewTextBoxColumn.HeaderText = "DateSarresidM"
        Me.DateSarresidMDataGridViewTextBoxColumn.Name = "DateSarresidMDataGridViewTextBoxColumn"
        Me.DateSarresidMDataGridViewTextBoxColumn.ReadOnly = True
        Me.DateSarresidMDataGridViewTextBoxColumn.Visible = False
        Me.DateSarresidMDataGridViewTextBoxColumn.Width = 102
        '
        'FRMCheckAval2re
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(867, 506)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.BTNUpdate)
        Me.Controls.Add(Me.TCCheckKoli)
        Me.Controls.Add(Me.BTNInsert)
        Me.KeyPreview = True
        Me.Name = "FRMCheckAval2re"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "اسناد دريافتني / پرداختني ابتداي دوره"
        Me.TCCheckKoli.ResumeLayout(False)
        Me.TPCheckA.ResumeLayout(False)
        CType(Me.DGCheckM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VCheckMBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSCheck2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TPCheckSH.ResumeLayout(False)
        CType(Me.DGCheckSH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VCheckSHBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
