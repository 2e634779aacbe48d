namespace CheckMain.UI
{
    partial class UCCheckPar
    {
        /// <summary>
        /// Required designer variable.
        /// </summary>
        private System.ComponentModel.IContainer components = null;

        /// <summary>
        /// Clean up any resources being used.
        /// </summary>
        /// <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        #region Component Designer generated code

        /// <summary> 
        /// Required method for Designer support - do not modify 
        /// the contents of this method with the code editor.
        /// </summary>
        private void InitializeComponent()
        {
            this.components = new System.ComponentModel.Container();
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(UCCheckPar));
            System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle1 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle2 = new System.Windows.Forms.DataGridViewCellStyle();
            this.groupPanel4 = new DevComponents.DotNetBar.Controls.GroupPanel();
            this.BtnParbePar = new System.Windows.Forms.Button();
            this.BtnBargashti = new System.Windows.Forms.Button();
            this.BtnPrintP = new DevComponents.DotNetBar.ButtonX();
            this.BtnAddp = new DevComponents.DotNetBar.ButtonX();
            this.BtnExit = new DevComponents.DotNetBar.ButtonX();
            this.btnEditP = new DevComponents.DotNetBar.ButtonX();
            this.groupPanel5 = new DevComponents.DotNetBar.Controls.GroupPanel();
            this.LBLPriceAll = new DevComponents.DotNetBar.LabelX();
            this.LBLPriceSelect = new DevComponents.DotNetBar.LabelX();
            this.LBLCountALL = new DevComponents.DotNetBar.LabelX();
            this.labelX14 = new DevComponents.DotNetBar.LabelX();
            this.labelX15 = new DevComponents.DotNetBar.LabelX();
            this.LBLCountSelect = new DevComponents.DotNetBar.LabelX();
            this.labelX22 = new DevComponents.DotNetBar.LabelX();
            this.labelX19 = new DevComponents.DotNetBar.LabelX();
            this.BtnBatel = new System.Windows.Forms.Button();
            this.BtnBargasht = new System.Windows.Forms.Button();
            this.BtnElamPardakht = new System.Windows.Forms.Button();
            this.BtnBatelP = new System.Windows.Forms.Button();
            this.panel4 = new System.Windows.Forms.Panel();
            this.DGridPardakhtani = new DevComponents.DotNetBar.Controls.DataGridViewX();
            this.DGChecked = new System.Windows.Forms.DataGridViewCheckBoxColumn();
            this.DGID = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.number = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.sarresidSHDataGridViewTextBoxColumn = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.pardakhtDateSHDataGridViewTextBoxColumn = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.girandeNameDataGridViewTextBoxColumn = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.BankName = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DGPrice = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.girandeIDDataGridViewTextBoxColumn = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.bankIDDataGridViewTextBoxColumn = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.sTDataGridViewTextBoxColumn = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.sTNameDataGridViewTextBoxColumn = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.pardakhtDateMDataGridViewTextBoxColumn = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.date2MDataGridViewTextBoxColumn = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.date2SHDataGridViewTextBoxColumn = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.sarresidMDataGridViewTextBoxColumn = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.descriptionDataGridViewTextBoxColumn = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.printCountDataGridViewTextBoxColumn = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.checkSHBindingSource = new System.Windows.Forms.BindingSource(this.components);
            this.dS = new CheckMain.DS();
            this.TCCheckSH = new System.Windows.Forms.TabControl();
            this.kol = new System.Windows.Forms.TabPage();
            this.pardakhtani = new System.Windows.Forms.TabPage();
            this.pardakht = new System.Windows.Forms.TabPage();
            this.batel = new System.Windows.Forms.TabPage();
            this.bargashti = new System.Windows.Forms.TabPage();
            this.groupPanel6 = new DevComponents.DotNetBar.Controls.GroupPanel();
            this.labelX12 = new DevComponents.DotNetBar.LabelX();
            this.TxtSearch = new DevComponents.DotNetBar.Controls.TextBoxX();
            this.groupPanel4.SuspendLayout();
            this.groupPanel5.SuspendLayout();
            this.panel4.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.DGridPardakhtani)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.checkSHBindingSource)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.dS)).BeginInit();
            this.TCCheckSH.SuspendLayout();
            this.groupPanel6.SuspendLayout();
            this.SuspendLayout();
            // 
            // groupPanel4
            // 
            this.groupPanel4.BackColor = System.Drawing.Color.Transparent;
            this.groupPanel4.CanvasColor = System.Drawing.SystemColors.Control;
            this.groupPanel4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007;
            this.groupPanel4.Controls.Add(this.BtnParbePar);
            this.groupPanel4.Controls.Add(this.BtnBargashti);
            this.groupPanel4.Controls.Add(this.BtnPrintP);
            this.groupPanel4.Controls.Add(this.BtnAddp);
            this.groupPanel4.Controls.Add(this.BtnExit);
            this.groupPanel4.Controls.Add(this.btnEditP);
            this.groupPanel4.Controls.Add(this.groupPanel5);
            this.groupPanel4.Controls.Add(this.BtnBatel);
            this.groupPanel4.Controls.Add(this.BtnBargasht);
            this.groupPanel4.Controls.Add(this.BtnElamPardakht);
            this.groupPanel4.Controls.Add(this.BtnBatelP);
            this.groupPanel4.Controls.Add(this.panel4);
            this.groupPanel4.Controls.Add(this.TCCheckSH);
            this.groupPanel4.Controls.Add(this.groupPanel6);
            this.groupPanel4.Dock = System.Windows.Forms.DockStyle.Fill;
            // 
            // 
            // 
            this.groupPanel4.DrawTitleBox = false;
            this.groupPanel4.Font = new System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.groupPanel4.Location = new System.Drawing.Point(0, 0);
            this.groupPanel4.Name = "groupPanel4";
            this.groupPanel4.Size = new System.Drawing.Size(955, 442);
            // 
            // 
            // 
            this.groupPanel4.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2;
            this.groupPanel4.Style.BackColorGradientAngle = 90;
            this.groupPanel4.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground;
            this.groupPanel4.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid;
            this.groupPanel4.Style.BorderBottomWidth = 1;
            this.groupPanel4.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder;
            this.groupPanel4.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid;
            this.groupPanel4.Style.BorderLeftWidth = 1;
            this.groupPanel4.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid;
            this.groupPanel4.Style.BorderRightWidth = 1;
            this.groupPanel4.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid;
            this.groupPanel4.Style.BorderTopWidth = 1;
            this.groupPanel4.Style.Class = "";
            this.groupPanel4.Style.CornerDiameter = 4;
            this.groupPanel4.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded;
            this.groupPanel4.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText;
            this.groupPanel4.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near;
            // 
            // 
            // 
            this.groupPanel4.StyleMouseDown.Class = "";
            this.groupPanel4.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            // 
            // 
            // 
            this.groupPanel4.StyleMouseOver.Class = "";
            this.groupPanel4.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.groupPanel4.TabIndex = 3;
            // 
            // BtnParbePar
            // 
            this.BtnParbePar.BackColor = System.Drawing.Color.White;
            this.BtnParbePar.Location = new System.Drawing.Point(0, 93);
            this.BtnParbePar.Name = "BtnParbePar";
            this.BtnParbePar.Size = new System.Drawing.Size(140, 39);
            this.BtnParbePar.TabIndex = 22;
            this.BtnParbePar.Text = "پرداخت شده به پرداختنی";
            this.BtnParbePar.UseVisualStyleBackColor = false;
            this.BtnParbePar.Visible = false;
            this.BtnParbePar.Click += new System.EventHandler(this.BtnParbePar_Click);
            // 
            // BtnBargashti
            // 
            this.BtnBargashti.BackColor = System.Drawing.Color.White;
            this.BtnBargashti.Location = new System.Drawing.Point(0, 93);
            this.BtnBargashti.Name = "BtnBargashti";
            this.BtnBargashti.Size = new System.Drawing.Size(140, 23);
            this.BtnBargashti.TabIndex = 21;
            this.BtnBargashti.Text = "برگشتی به پرداختنی";
            this.BtnBargashti.UseVisualStyleBackColor = false;
            this.BtnBargashti.Click += new System.EventHandler(this.BtnBargashti_Click);
            // 
            // BtnPrintP
            // 
            this.BtnPrintP.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton;
            this.BtnPrintP.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Right)));
            this.BtnPrintP.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground;
            this.BtnPrintP.Image = ((System.Drawing.Image)(resources.GetObject("BtnPrintP.Image")));
            this.BtnPrintP.Location = new System.Drawing.Point(788, 397);
            this.BtnPrintP.Name = "BtnPrintP";
            this.BtnPrintP.Size = new System.Drawing.Size(48, 36);
            this.BtnPrintP.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled;
            this.BtnPrintP.TabIndex = 20;
            this.BtnPrintP.Tooltip = "چاپ";
            this.BtnPrintP.Click += new System.EventHandler(this.BtnPrintP_Click);
            // 
            // BtnAddp
            // 
            this.BtnAddp.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton;
            this.BtnAddp.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Right)));
            this.BtnAddp.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground;
            this.BtnAddp.Image = ((System.Drawing.Image)(resources.GetObject("BtnAddp.Image")));
            this.BtnAddp.Location = new System.Drawing.Point(897, 397);
            this.BtnAddp.Name = "BtnAddp";
            this.BtnAddp.Size = new System.Drawing.Size(48, 36);
            this.BtnAddp.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled;
            this.BtnAddp.TabIndex = 19;
            this.BtnAddp.Tooltip = "صدور چک پرداختنی";
            this.BtnAddp.Click += new System.EventHandler(this.BtnAddp_Click);
            // 
            // BtnExit
            // 
            this.BtnExit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton;
            this.BtnExit.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left)));
            this.BtnExit.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground;
            this.BtnExit.Image = ((System.Drawing.Image)(resources.GetObject("BtnExit.Image")));
            this.BtnExit.Location = new System.Drawing.Point(0, 392);
            this.BtnExit.Name = "BtnExit";
            this.BtnExit.Size = new System.Drawing.Size(48, 41);
            this.BtnExit.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled;
            this.BtnExit.TabIndex = 16;
            this.BtnExit.Tooltip = "خروج";
            this.BtnExit.Click += new System.EventHandler(this.BtnExit_Click);
            // 
            // btnEditP
            // 
            this.btnEditP.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton;
            this.btnEditP.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Right)));
            this.btnEditP.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground;
            this.btnEditP.Image = ((System.Drawing.Image)(resources.GetObject("btnEditP.Image")));
            this.btnEditP.Location = new System.Drawing.Point(843, 397);
            this.btnEditP.Name = "btnEditP";
            this.btnEditP.Size = new System.Drawing.Size(48, 36);
            this.btnEditP.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled;
            this.btnEditP.TabIndex = 18;
            this.btnEditP.Tooltip = "ویرایش چک پرداختنی";
            this.btnEditP.Click += new System.EventHandler(this.btnEditP_Click);
            // 
            // groupPanel5
            // 
            this.groupPanel5.Anchor = ((System.Windows.Forms.AnchorStyles)(((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right)));
            // 
            // 
            // 
            this.groupPanel5.CanvasColor = System.Drawing.SystemColors.Control;
            this.groupPanel5.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007;
            this.groupPanel5.Controls.Add(this.LBLPriceAll);
            this.groupPanel5.Controls.Add(this.LBLPriceSelect);
            this.groupPanel5.Controls.Add(this.LBLCountALL);
            this.groupPanel5.Controls.Add(this.labelX14);
            this.groupPanel5.Controls.Add(this.labelX15);
            this.groupPanel5.Controls.Add(this.LBLCountSelect);
            this.groupPanel5.Controls.Add(this.labelX22);
            this.groupPanel5.Controls.Add(this.labelX19);
            this.groupPanel5.Location = new System.Drawing.Point(147, 326);
            this.groupPanel5.Name = "groupPanel5";
            this.groupPanel5.Size = new System.Drawing.Size(799, 65);
            // 
            // 
            // 
            this.groupPanel5.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2;
            this.groupPanel5.Style.BackColorGradientAngle = 90;
            this.groupPanel5.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground;
            this.groupPanel5.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid;
            this.groupPanel5.Style.BorderBottomWidth = 3;
            this.groupPanel5.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder;
            this.groupPanel5.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid;
            this.groupPanel5.Style.BorderLeftWidth = 3;
            this.groupPanel5.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid;
            this.groupPanel5.Style.BorderRightWidth = 3;
            this.groupPanel5.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid;
            this.groupPanel5.Style.BorderTopWidth = 3;
            this.groupPanel5.Style.Class = "";
            this.groupPanel5.Style.CornerDiameter = 4;
            this.groupPanel5.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded;
            this.groupPanel5.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center;
            this.groupPanel5.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText;
            this.groupPanel5.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near;
            // 
            // 
            // 
            this.groupPanel5.StyleMouseDown.Class = "";
            this.groupPanel5.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            // 
            // 
            // 
            this.groupPanel5.StyleMouseOver.Class = "";
            this.groupPanel5.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.groupPanel5.TabIndex = 7;
            // 
            // LBLPriceAll
            // 
            this.LBLPriceAll.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Right)));
            this.LBLPriceAll.BackColor = System.Drawing.Color.Transparent;
            // 
            // 
            // 
            this.LBLPriceAll.BackgroundStyle.Class = "";
            this.LBLPriceAll.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.LBLPriceAll.ForeColor = System.Drawing.Color.DarkRed;
            this.LBLPriceAll.Location = new System.Drawing.Point(111, 30);
            this.LBLPriceAll.Name = "LBLPriceAll";
            this.LBLPriceAll.Size = new System.Drawing.Size(162, 23);
            this.LBLPriceAll.TabIndex = 11;
            this.LBLPriceAll.Text = "__ __ __ ";
            // 
            // LBLPriceSelect
            // 
            this.LBLPriceSelect.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Right)));
            this.LBLPriceSelect.BackColor = System.Drawing.Color.Transparent;
            // 
            // 
            // 
            this.LBLPriceSelect.BackgroundStyle.Class = "";
            this.LBLPriceSelect.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.LBLPriceSelect.ForeColor = System.Drawing.Color.DarkRed;
            this.LBLPriceSelect.Location = new System.Drawing.Point(111, 2);
            this.LBLPriceSelect.Name = "LBLPriceSelect";
            this.LBLPriceSelect.Size = new System.Drawing.Size(162, 23);
            this.LBLPriceSelect.TabIndex = 10;
            this.LBLPriceSelect.Text = "__ __ __ ";
            // 
            // LBLCountALL
            // 
            this.LBLCountALL.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Right)));
            this.LBLCountALL.BackColor = System.Drawing.Color.Transparent;
            // 
            // 
            // 
            this.LBLCountALL.BackgroundStyle.Class = "";
            this.LBLCountALL.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.LBLCountALL.ForeColor = System.Drawing.Color.DarkRed;
            this.LBLCountALL.Location = new System.Drawing.Point(451, 31);
            this.LBLCountALL.Name = "LBLCountALL";
            this.LBLCountALL.Size = new System.Drawing.Size(161, 23);
            this.LBLCountALL.TabIndex = 9;
            this.LBLCountALL.Text = "__ __ __ ";
            // 
            // labelX14
            // 
            this.labelX14.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Right)));
            this.labelX14.BackColor = System.Drawing.Color.Transparent;
            // 
            // 
            // 
            this.labelX14.BackgroundStyle.Class = "";
            this.labelX14.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.labelX14.Font = new System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.labelX14.ForeColor = System.Drawing.SystemColors.ActiveCaptionText;
            this.labelX14.Location = new System.Drawing.Point(618, 32);
            this.labelX14.Name = "labelX14";
            this.labelX14.Size = new System.Drawing.Size(98, 23);
            this.labelX14.TabIndex = 8;
            this.labelX14.Text = "تعداد کل چک ها  :";
            // 
            // labelX15
            // 
            this.labelX15.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Right)));
            this.labelX15.BackColor = System.Drawing.Color.Transparent;
            // 
            // 
            // 
            this.labelX15.BackgroundStyle.Class = "";
            this.labelX15.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.labelX15.Font = new System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.labelX15.ForeColor = System.Drawing.SystemColors.ActiveCaptionText;
            this.labelX15.Location = new System.Drawing.Point(279, 32);
            this.labelX15.Name = "labelX15";
            this.labelX15.Size = new System.Drawing.Size(102, 23);
            this.labelX15.TabIndex = 7;
            this.labelX15.Text = "جمع کل چک ها  :";
            // 
            // LBLCountSelect
            // 
            this.LBLCountSelect.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Right)));
            this.LBLCountSelect.BackColor = System.Drawing.Color.Transparent;
            // 
            // 
            // 
            this.LBLCountSelect.BackgroundStyle.Class = "";
            this.LBLCountSelect.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.LBLCountSelect.ForeColor = System.Drawing.Color.DarkRed;
            this.LBLCountSelect.Location = new System.Drawing.Point(453, 1);
            this.LBLCountSelect.Name = "LBLCountSelect";
            this.LBLCountSelect.Size = new System.Drawing.Size(157, 23);
            this.LBLCountSelect.TabIndex = 4;
            this.LBLCountSelect.Text = "__ __ __ ";
            // 
            // labelX22
            // 
            this.labelX22.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Right)));
            this.labelX22.BackColor = System.Drawing.Color.Transparent;
            // 
            // 
            // 
            this.labelX22.BackgroundStyle.Class = "";
            this.labelX22.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.labelX22.Font = new System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.labelX22.ForeColor = System.Drawing.SystemColors.ActiveCaptionText;
            this.labelX22.Location = new System.Drawing.Point(618, 3);
            this.labelX22.Name = "labelX22";
            this.labelX22.Size = new System.Drawing.Size(172, 23);
            this.labelX22.TabIndex = 0;
            this.labelX22.Text = "تعداد  کل چک های انتخاب شده  :";
            // 
            // labelX19
            // 
            this.labelX19.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Right)));
            this.labelX19.BackColor = System.Drawing.Color.Transparent;
            // 
            // 
            // 
            this.labelX19.BackgroundStyle.Class = "";
            this.labelX19.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.labelX19.Font = new System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.labelX19.ForeColor = System.Drawing.SystemColors.ActiveCaptionText;
            this.labelX19.Location = new System.Drawing.Point(279, 3);
            this.labelX19.Name = "labelX19";
            this.labelX19.Size = new System.Drawing.Size(174, 23);
            this.labelX19.TabIndex = 3;
            this.labelX19.Text = "جمع کل چک های انتخاب شده  :";
            // 
            // BtnBatel
            // 
            this.BtnBatel.BackColor = System.Drawing.Color.White;
            this.BtnBatel.Location = new System.Drawing.Point(0, 121);
            this.BtnBatel.Name = "BtnBatel";
            this.BtnBatel.Size = new System.Drawing.Size(140, 23);
            this.BtnBatel.TabIndex = 10;
            this.BtnBatel.Text = "باطل کردن";
            this.BtnBatel.UseVisualStyleBackColor = false;
            this.BtnBatel.Click += new System.EventHandler(this.BtnBatel_Click);
            // 
            // BtnBargasht
            // 
            this.BtnBargasht.BackColor = System.Drawing.Color.White;
            this.BtnBargasht.Location = new System.Drawing.Point(0, 150);
            this.BtnBargasht.Name = "BtnBargasht";
            this.BtnBargasht.Size = new System.Drawing.Size(140, 23);
            this.BtnBargasht.TabIndex = 9;
            this.BtnBargasht.Text = "برگشت زدن";
            this.BtnBargasht.UseVisualStyleBackColor = false;
            this.BtnBargasht.Click += new System.EventHandler(this.BtnBargasht_Click);
            // 
            // BtnElamPardakht
            // 
            this.BtnElamPardakht.BackColor = System.Drawing.Color.White;
            this.BtnElamPardakht.Location = new System.Drawing.Point(0, 93);
            this.BtnElamPardakht.Name = "BtnElamPardakht";
            this.BtnElamPardakht.Size = new System.Drawing.Size(140, 23);
            this.BtnElamPardakht.TabIndex = 8;
            this.BtnElamPardakht.Text = "اعلام پرداخت";
            this.BtnElamPardakht.UseVisualStyleBackColor = false;
            this.BtnElamPardakht.Click += new System.EventHandler(this.BtnElamPardakht_Click);
            // 
            // BtnBatelP
            // 
            this.BtnBatelP.BackColor = System.Drawing.Color.White;
            this.BtnBatelP.Location = new System.Drawing.Point(1, 92);
            this.BtnBatelP.Name = "BtnBatelP";
            this.BtnBatelP.Size = new System.Drawing.Size(140, 23);
            this.BtnBatelP.TabIndex = 7;
            this.BtnBatelP.Text = "باطل شده به پرداختنی";
            this.BtnBatelP.UseVisualStyleBackColor = false;
            this.BtnBatelP.Click += new System.EventHandler(this.BtnBatelP_Click);
            // 
            // panel4
            // 
            this.panel4.Anchor = ((System.Windows.Forms.AnchorStyles)((((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Bottom) 
            | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right)));
            this.panel4.Controls.Add(this.DGridPardakhtani);
            this.panel4.Location = new System.Drawing.Point(147, 92);
            this.panel4.Name = "panel4";
            this.panel4.Size = new System.Drawing.Size(799, 228);
            this.panel4.TabIndex = 6;
            // 
            // DGridPardakhtani
            // 
            this.DGridPardakhtani.AllowUserToAddRows = false;
            this.DGridPardakhtani.AllowUserToDeleteRows = false;
            this.DGridPardakhtani.AllowUserToResizeColumns = false;
            this.DGridPardakhtani.AllowUserToResizeRows = false;
            dataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
            this.DGridPardakhtani.AlternatingRowsDefaultCellStyle = dataGridViewCellStyle1;
            this.DGridPardakhtani.AutoGenerateColumns = false;
            this.DGridPardakhtani.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells;
            this.DGridPardakhtani.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCellsExceptHeaders;
            this.DGridPardakhtani.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            this.DGridPardakhtani.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] {
            this.DGChecked,
            this.number,
            this.sarresidSHDataGridViewTextBoxColumn,
            this.pardakhtDateSHDataGridViewTextBoxColumn,
            this.girandeNameDataGridViewTextBoxColumn,
            this.BankName,
            this.DGPrice,
            this.DGID,
            this.girandeIDDataGridViewTextBoxColumn,
            this.bankIDDataGridViewTextBoxColumn,
            this.sTDataGridViewTextBoxColumn,
            this.sTNameDataGridViewTextBoxColumn,
            this.pardakhtDateMDataGridViewTextBoxColumn,
            this.date2MDataGridViewTextBoxColumn,
            this.date2SHDataGridViewTextBoxColumn,
            this.sarresidMDataGridViewTextBoxColumn,
            this.descriptionDataGridViewTextBoxColumn,
            this.printCountDataGridViewTextBoxColumn});
            this.DGridPardakhtani.DataSource = this.checkSHBindingSource;
            dataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
            dataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window;
            dataGridViewCellStyle2.Font = new System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            dataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText;
            dataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight;
            dataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.ControlText;
            dataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.False;
            this.DGridPardakhtani.DefaultCellStyle = dataGridViewCellStyle2;
            this.DGridPardakhtani.Dock = System.Windows.Forms.DockStyle.Fill;
            this.DGridPardakhtani.GridColor = System.Drawing.Color.FromArgb(((int)(((byte)(208)))), ((int)(((byte)(215)))), ((int)(((byte)(229)))));
            this.DGridPardakhtani.Location = new System.Drawing.Point(0, 0);
            this.DGridPardakhtani.Name = "DGridPardakhtani";
            this.DGridPardakhtani.ReadOnly = true;
            this.DGridPardakhtani.RowHeadersVisible = false;
            this.DGridPardakhtani.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect;
            this.DGridPardakhtani.Size = new System.Drawing.Size(799, 228);
            this.DGridPardakhtani.TabIndex = 0;
            this.DGridPardakhtani.CellBeginEdit += new System.Windows.Forms.DataGridViewCellCancelEventHandler(this.DGridPardakhtani_CellBeginEdit);
            this.DGridPardakhtani.DoubleClick += new System.EventHandler(this.DGridPardakhtani_DoubleClick);
            this.DGridPardakhtani.CellClick += new System.Windows.Forms.DataGridViewCellEventHandler(this.DGridPardakhtani_CellClick);
            this.DGridPardakhtani.KeyDown += new System.Windows.Forms.KeyEventHandler(this.DGridPardakhtani_KeyDown);
            this.DGridPardakhtani.KeyPress += new System.Windows.Forms.KeyPressEventHandler(this.DGridPardakhtani_KeyPress);
            this.DGridPardakhtani.Click += new System.EventHandler(this.DGridPardakhtani_Click);
            // 
            // DGChecked
            // 
            this.DGChecked.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None;
            this.DGChecked.DataPropertyName = "Checked";
            this.DGChecked.HeaderText = "";
            this.DGChecked.Name = "DGChecked";
            this.DGChecked.ReadOnly = true;
            this.DGChecked.Width = 20;
            // 
            // DGID
            // 
            this.DGID.DataPropertyName = "ID";
            this.DGID.HeaderText = "ID";
            this.DGID.Name = "DGID";
            this.DGID.ReadOnly = true;
            this.DGID.Visible = false;
            // 
            // number
            // 
            this.number.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells;
            this.number.DataPropertyName = "Number";
            this.number.HeaderText = "سریال";
            this.number.Name = "number";
            this.number.ReadOnly = true;
            this.number.Width = 66;
            // 
            // sarresidSHDataGridViewTextBoxColumn
            // 
            this.sarresidSHDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells;
            this.sarresidSHDataGridViewTextBoxColumn.DataPropertyName = "SarresidSH";
            this.sarresidSHDataGridViewTextBoxColumn.HeaderText = "سررسید";
            this.sarresidSHDataGridViewTextBoxColumn.Name = "sarresidSHDataGridViewTextBoxColumn";
            this.sarresidSHDataGridViewTextBoxColumn.ReadOnly = true;
            this.sarresidSHDataGridViewTextBoxColumn.Width = 77;
            // 
            // pardakhtDateSHDataGridViewTextBoxColumn
            // 
            this.pardakhtDateSHDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells;
            this.pardakhtDateSHDataGridViewTextBoxColumn.DataPropertyName = "PardakhtDateSH";
            this.pardakhtDateSHDataGridViewTextBoxColumn.HeaderText = "تاریخ پرداخت";
            this.pardakhtDateSHDataGridViewTextBoxColumn.Name = "pardakhtDateSHDataGridViewTextBoxColumn";
            this.pardakhtDateSHDataGridViewTextBoxColumn.ReadOnly = true;
            // 
            // girandeNameDataGridViewTextBoxColumn
            // 
            this.girandeNameDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells;
            this.girandeNameDataGridViewTextBoxColumn.DataPropertyName = "GirandeName";
            this.girandeNameDataGridViewTextBoxColumn.HeaderText = "گیرنده";
            this.girandeNameDataGridViewTextBoxColumn.Name = "girandeNameDataGridViewTextBoxColumn";
            this.girandeNameDataGridViewTextBoxColumn.ReadOnly = true;
            this.girandeNameDataGridViewTextBoxColumn.Width = 64;
            // 
            // BankName
            // 
            this.BankName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill;
            this.BankName.DataPropertyName = "BankName";
            this.BankName.HeaderText = "بانک";
            this.BankName.MinimumWidth = 8;
            this.BankName.Name = "BankName";
            this.BankName.ReadOnly = true;
            // 
            // DGPrice
            // 
            this.DGPrice.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells;
            this.DGPrice.DataPropertyName = "Price";
            this.DGPrice.HeaderText = "مبلغ";
            this.DGPrice.Name = "DGPrice";
            this.DGPrice.ReadOnly = true;
            this.DGPrice.Width = 54;
            // 
            // girandeIDDataGridViewTextBoxColumn
            // 
            this.girandeIDDataGridViewTextBoxColumn.DataPropertyName = "GirandeID";
            this.girandeIDDataGridViewTextBoxColumn.HeaderText = "GirandeID";
            this.girandeIDDataGridViewTextBoxColumn.Name = "girandeIDDataGridViewTextBoxColumn";
            this.girandeIDDataGridViewTextBoxColumn.ReadOnly = true;
            this.girandeIDDataGridViewTextBoxColumn.Visible = false;
            // 
            // bankIDDataGridViewTextBoxColumn
            // 
            this.bankIDDataGridViewTextBoxColumn.DataPropertyName = "BankID";
            this.bankIDDataGridViewTextBoxColumn.HeaderText = "BankID";
            this.bankIDDataGridViewTextBoxColumn.Name = "bankIDDataGridViewTextBoxColumn";
            this.bankIDDataGridViewTextBoxColumn.ReadOnly = true;
            this.bankIDDataGridViewTextBoxColumn.Visible = false;
            // 
            // sTDataGridViewTextBoxColumn
            // 
            this.sTDataGridViewTextBoxColumn.DataPropertyName = "ST";
            this.sTDataGridViewTextBoxColumn.HeaderText = "ST";
            this.sTDataGridViewTextBoxColumn.Name = "sTDataGridViewTextBoxColumn";
            this.sTDataGridViewTextBoxColumn.ReadOnly = true;
            this.sTDataGridViewTextBoxColumn.Visible = false;
            // 
            // sTNameDataGridViewTextBoxColumn
            // 
            this.sTNameDataGridViewTextBoxColumn.DataPropertyName = "STName";
            this.sTNameDataGridViewTextBoxColumn.HeaderText = "STName";
            this.sTNameDataGridViewTextBoxColumn.Name = "sTNameDataGridViewTextBoxColumn";
            this.sTNameDataGridViewTextBoxColumn.ReadOnly = true;
            this.sTNameDataGridViewTextBoxColumn.Visible = false;
            // 
            // pardakhtDateMDataGridViewTextBoxColumn
            // 
            this.pardakhtDateMDataGridViewTextBoxColumn.DataPropertyName = "PardakhtDateM";
            this.pardakhtDateMDataGridViewTextBoxColumn.HeaderText = "PardakhtDateM";
            this.pardakhtDateMDataGridViewTextBoxColumn.Name = "pardakhtDateMDataGridViewTextBoxColumn";
            this.pardakhtDateMDataGridViewTextBoxColumn.ReadOnly = true;
            this.pardakhtDateMDataGridViewTextBoxColumn.Visible = false;
            // 
            // date2MDataGridViewTextBoxColumn
            // 
            this.date2MDataGridViewTextBoxColumn.DataPropertyName = "Date2M";
            this.date2MDataGridViewTextBoxColumn.HeaderText = "Date2M";
            this.date2MDataGridViewTextBoxColumn.Name = "date2MDataGridViewTextBoxColumn";
            this.date2MDataGridViewTextBoxColumn.ReadOnly = true;
            this.date2MDataGridViewTextBoxColumn.Visible = false;
            // 
            // date2SHDataGridViewTextBoxColumn
            // 
            this.date2SHDataGridViewTextBoxColumn.DataPropertyName = "Date2SH";
            this.date2SHDataGridViewTextBoxColumn.HeaderText = "Date2SH";
            this.date2SHDataGridViewTextBoxColumn.Name = "date2SHDataGridViewTextBoxColumn";
            this.date2SHDataGridViewTextBoxColumn.ReadOnly = true;
            this.date2SHDataGridViewTextBoxColumn.Visible = false;
            // 
            // sarresidMDataGridViewTextBoxColumn
            // 
            this.sarresidMDataGridViewTextBoxColumn.DataPropertyName = "SarresidM";
            this.sarresidMDataGridViewTextBoxColumn.HeaderText = "SarresidM";
            this.sarresidMDataGridViewTextBoxColumn.Name = "sarresidMDataGridViewTextBoxColumn";
            this.sarresidMDataGridViewTextBoxColumn.ReadOnly = true;
            this.sarresidMDataGridViewTextBoxColumn.Visible = false;
            // 
            // descriptionDataGridViewTextBoxColumn
            // 
            this.descriptionDataGridViewTextBoxColumn.DataPropertyName = "Description";
            this.descriptionDataGridViewTextBoxColumn.HeaderText = "Description";
            this.descriptionDataGridViewTextBoxColumn.Name = "descriptionDataGridViewTextBoxColumn";
            this.descriptionDataGridViewTextBoxColumn.ReadOnly = true;
            this.descriptionDataGridViewTextBoxColumn.Visible = false;
            // 
            // printCountDataGridViewTextBoxColumn
            // 
            this.printCountDataGridViewTextBoxColumn.DataPropertyName = "PrintCount";
            this.printCountDataGridViewTextBoxColumn.HeaderText = "PrintCount";
            this.printCountDataGridViewTextBoxColumn.Name = "printCountDataGridViewTextBoxColumn";
            this.printCountDataGridViewTextBoxColumn.ReadOnly = true;
            this.printCountDataGridViewTextBoxColumn.Visible = false;
            // 
            // checkSHBindingSource
            // 
            this.checkSHBindingSource.DataMember = "CheckSH";
            this.checkSHBindingSource.DataSource = this.dS;
            // 
            // dS
            // 
            this.dS.DataSetName = "DS";
            this.dS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema;
            // 
            // TCCheckSH
            // 
            this.TCCheckSH.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Right)));
            this.TCCheckSH.Controls.Add(this.kol);
            this.TCCheckSH.Controls.Add(this.pardakhtani);
            this.TCCheckSH.Controls.Add(this.pardakht);
            this.TCCheckSH.Controls.Add(this.batel);
            this.TCCheckSH.Controls.Add(this.bargashti);
            this.TCCheckSH.Location = new System.Drawing.Point(601, 71);
            this.TCCheckSH.Name = "TCCheckSH";
            this.TCCheckSH.RightToLeftLayout = true;
            this.TCCheckSH.SelectedIndex = 0;
            this.TCCheckSH.Size = new System.Drawing.Size(345, 45);
            this.TCCheckSH.TabIndex = 5;
            this.TCCheckSH.Click += new System.EventHandler(this.TCCheckSH_Click);
            this.TCCheckSH.SelectedIndexChanged += new System.EventHandler(this.TCCheckSH_SelectedIndexChanged);
            // 
            // kol
            // 
            this.kol.Location = new System.Drawing.Point(4, 22);
            this.kol.Name = "kol";
            this.kol.Padding = new System.Windows.Forms.Padding(3);
            this.kol.Size = new System.Drawing.Size(337, 19);
            this.kol.TabIndex = 0;
            this.kol.Text = "کلیه چک ها";
            this.kol.UseVisualStyleBackColor = true;
            // 
            // pardakhtani
            // 
            this.pardakhtani.Location = new System.Drawing.Point(4, 22);
            this.pardakhtani.Name = "pardakhtani";
            this.pardakhtani.Padding = new System.Windows.Forms.Padding(3);
            this.pardakhtani.Size = new System.Drawing.Size(337, 19);
            this.pardakhtani.TabIndex = 1;
            this.pardakhtani.Text = "پرداختنی";
            this.pardakhtani.UseVisualStyleBackColor = true;
            // 
            // pardakht
            // 
            this.pardakht.Location = new System.Drawing.Point(4, 22);
            this.pardakht.Name = "pardakht";
            this.pardakht.Padding = new System.Windows.Forms.Padding(3);
            this.pardakht.Size = new System.Drawing.Size(337, 19);
            this.pardakht.TabIndex = 2;
            this.pardakht.Text = "پرداخت شده";
            this.pardakht.UseVisualStyleBackColor = true;
            // 
            // batel
            // 
            this.batel.Location = new System.Drawing.Point(4, 22);
            this.batel.Name = "batel";
            this.batel.Padding = new System.Windows.Forms.Padding(3);
            this.batel.Size = new System.Drawing.Size(337, 19);
            this.batel.TabIndex = 3;
            this.batel.Text = "باطل شده";
            this.batel.UseVisualStyleBackColor = true;
            // 
            // bargashti
            // 
            this.bargashti.Location = new System.Drawing.Point(4, 22);
            this.bargashti.Name = "bargashti";
            this.bargashti.Padding = new System.Windows.Forms.Padding(3);
            this.bargashti.Size = new System.Drawing.Size(337, 19);
            this.bargashti.TabIndex = 4;
            this.bargashti.Text = "برگشتی";
            this.bargashti.UseVisualStyleBackColor = true;
            // 
            // groupPanel6
            // 
            this.groupPanel6.Anchor = ((System.Windows.Forms.AnchorStyles)(((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right)));
            this.groupPanel6.BackColor = System.Drawing.Color.Transparent;
            // 
            // 
            // 
            this.groupPanel6.CanvasColor = System.Drawing.SystemColors.Control;
            this.groupPanel6.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007;
            this.groupPanel6.Controls.Add(this.labelX12);
            this.groupPanel6.Controls.Add(this.TxtSearch);
            this.groupPanel6.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.groupPanel6.Location = new System.Drawing.Point(0, 3);
            this.groupPanel6.Name = "groupPanel6";
            this.groupPanel6.Size = new System.Drawing.Size(946, 61);
            // 
            // 
            // 
            this.groupPanel6.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2;
            this.groupPanel6.Style.BackColorGradientAngle = 90;
            this.groupPanel6.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground;
            this.groupPanel6.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid;
            this.groupPanel6.Style.BorderBottomWidth = 3;
            this.groupPanel6.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder;
            this.groupPanel6.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid;
            this.groupPanel6.Style.BorderLeftWidth = 3;
            this.groupPanel6.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid;
            this.groupPanel6.Style.BorderRightWidth = 3;
            this.groupPanel6.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid;
            this.groupPanel6.Style.BorderTopWidth = 3;
            this.groupPanel6.Style.Class = "";
            this.groupPanel6.Style.CornerDiameter = 4;
            this.groupPanel6.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded;
            this.groupPanel6.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Far;
            this.groupPanel6.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText;
            this.groupPanel6.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near;
            // 
            // 
            // 
            this.groupPanel6.StyleMouseDown.Class = "";
            this.groupPanel6.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            // 
            // 
            // 
            this.groupPanel6.StyleMouseOver.Class = "";
            this.groupPanel6.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.groupPanel6.TabIndex = 4;
            this.groupPanel6.Text = "جسـتجـو";
            // 
            // 
            // 
            this.groupPanel6.TitleImage = ((System.Drawing.Image)(resources.GetObject("groupPanel6.TitleImage")));
            // 
            // labelX12
            // 
            this.labelX12.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Right)));
            this.labelX12.BackColor = System.Drawing.Color.Transparent;
            // 
            // 
            // 
            this.labelX12.BackgroundStyle.Class = "";
            this.labelX12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.labelX12.ForeColor = System.Drawing.SystemColors.ActiveCaptionText;
            this.labelX12.Location = new System.Drawing.Point(882, 3);
            this.labelX12.Name = "labelX12";
            this.labelX12.Size = new System.Drawing.Size(55, 23);
            this.labelX12.TabIndex = 5;
            this.labelX12.Text = "جستجو  :";
            // 
            // TxtSearch
            // 
            this.TxtSearch.Anchor = System.Windows.Forms.AnchorStyles.Top|System.Windows.Forms.AnchorStyles.Left|System.Windows.Forms.AnchorStyles.Right;
            // 
            // 
            // 
            this.TxtSearch.Border.Class = "TextBoxBorder";
            this.TxtSearch.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.TxtSearch.Location = new System.Drawing.Point(3, 3);
            this.TxtSearch.Name = "TxtSearch";
            this.TxtSearch.Size = new System.Drawing.Size(873, 22);
            this.TxtSearch.TabIndex = 0;
            this.TxtSearch.KeyDown += new System.Windows.Forms.KeyEventHandler(this.TxtSearch_KeyDown);
            this.TxtSearch.Leave += new System.EventHandler(this.TxtSearch_Leave);
            this.TxtSearch.Enter += new System.EventHandler(this.TxtSearch_Enter);
            this.TxtSearch.TextChanged += new System.EventHandler(this.TxtSearch_TextChanged);
            // 
            // UCCheckPar
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(7F, 13F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.Controls.Add(this.groupPanel4);
            this.Font = new System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Name = "UCCheckPar";
            this.RightToLeft = System.Windows.Forms.RightToLeft.Yes;
            this.Size = new System.Drawing.Size(955, 442);
            this.groupPanel4.ResumeLayout(false);
            this.groupPanel5.ResumeLayout(false);
            this.panel4.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.DGridPardakhtani)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.checkSHBindingSource)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.dS)).EndInit();
            this.TCCheckSH.ResumeLayout(false);
            this.groupPanel6.ResumeLayout(false);
            this.ResumeLayout(false);

        }

        #endregion

        private DevComponents.DotNetBar.Controls.GroupPanel groupPanel4;
        private DevComponents.DotNetBar.ButtonX BtnExit;
        private DevComponents.DotNetBar.Controls.GroupPanel groupPanel5;
        private DevComponents.DotNetBar.LabelX labelX14;
        private DevComponents.DotNetBar.LabelX labelX15;
        private DevComponents.DotNetBar.LabelX LBLCountSelect;
        private DevComponents.DotNetBar.LabelX labelX19;
        private DevComponents.DotNetBar.LabelX labelX22;
        private System.Windows.Forms.Button BtnBatel;
        private System.Windows.Forms.Button BtnBargasht;
        private System.Windows.Forms.Button BtnElamPardakht;
        private System.Windows.Forms.Button BtnBatelP;
        private System.Windows.Forms.Panel panel4;
        private DevComponents.DotNetBar.Controls.DataGridViewX DGridPardakhtani;
        private System.Windows.Forms.TabControl TCCheckSH;
        private System.Windows.Forms.TabPage kol;
        private System.Windows.Forms.TabPage pardakhtani;
        private System.Windows.Forms.TabPage pardakht;
        private System.Windows.Forms.TabPage batel;
        private System.Windows.Forms.TabPage bargashti;
        private DevComponents.DotNetBar.Controls.GroupPanel groupPanel6;
        private DevComponents.DotNetBar.ButtonX BtnPrintP;
        private DevComponents.DotNetBar.ButtonX BtnAddp;
        private DevComponents.DotNetBar.ButtonX btnEditP;
        private DevComponents.DotNetBar.LabelX labelX12;
        private DevComponents.DotNetBar.Controls.TextBoxX TxtSearch;
        private DevComponents.DotNetBar.LabelX LBLPriceAll;
        private DevComponents.DotNetBar.LabelX LBLPriceSelect;
        private DevComponents.DotNetBar.LabelX LBLCountALL;
        private System.Windows.Forms.BindingSource checkSHBindingSource;
        private DS dS;
        private System.Windows.Forms.DataGridViewCheckBoxColumn DGChecked;
        private System.Windows.Forms.DataGridViewTextBoxColumn DGID;
        private System.Windows.Forms.DataGridViewTextBoxColumn number;
        private System.Windows.Forms.DataGridViewTextBoxColumn sarresidSHDataGridViewTextBoxColumn;
        private System.Windows.Forms.DataGridViewTextBoxColumn pardakhtDateSHDataGridViewTextBoxColumn;
        private System.Windows.Forms.DataGridViewTextBoxColumn girandeNameDataGridViewTextBoxColumn;
        private System.Windows.Forms.DataGridViewTextBoxColumn BankName;
        private System.Windows.Forms.DataGridViewTextBoxColumn DGPrice;
        private System.Windows.Forms.DataGridViewTextBoxColumn girandeIDDataGridViewTextBoxColumn;
        private System.Windows.Forms.DataGridViewTextBoxColumn bankIDDataGridViewTextBoxColumn;
        private System.Windows.Forms.DataGridViewTextBoxColumn sTDataGridViewTextBoxColumn;
        private System.Windows.Forms.DataGridViewTextBoxColumn sTNameDataGridViewTextBoxColumn;
        private System.Windows.Forms.DataGridViewTextBoxColumn pardakhtDateMDataGridViewTextBoxColumn;
        private System.Windows.Forms.DataGridViewTextBoxColumn date2MDataGridViewTextBoxColumn;
        private System.Windows.Forms.DataGridViewTextBoxColumn date2SHDataGridViewTextBoxColumn;
        private System.Windows.Forms.DataGridViewTextBoxColumn sarresidMDataGridViewTextBoxColumn;
        private System.Windows.Forms.DataGridViewTextBoxColumn descriptionDataGridViewTextBoxColumn;
        private System.Windows.Forms.DataGridViewTextBoxColumn printCountDataGridViewTextBoxColumn;
        private System.Windows.Forms.Button BtnBargashti;
        private System.Windows.Forms.Button BtnParbePar;
    }
}
