namespace CheckMain
{
    partial class FRMMain
    {
        private System.ComponentModel.IContainer components = null;

        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        private void InitializeComponent()
        {
            this.components = new System.ComponentModel.Container();
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(FRMMain));
            this.toolStripStatusLabel1 = new System.Windows.Forms.ToolStripStatusLabel();
            this.styleManager1 = new DevComponents.DotNetBar.StyleManager(this.components);
            this.ribbonBar3 = new DevComponents.DotNetBar.RibbonBar();
            this.BtnCheckDaryaftani = new DevComponents.DotNetBar.ButtonItem();
            this.BtnCheckPardakhtani = new DevComponents.DotNetBar.ButtonItem();
            this.BtnDastecheck = new DevComponents.DotNetBar.ButtonItem();
            this.panelEx1 = new DevComponents.DotNetBar.PanelEx();
            this.ribbonBar7 = new DevComponents.DotNetBar.RibbonBar();
            this.BtnNote1 = new DevComponents.DotNetBar.ButtonItem();
            this.BtnCalculator1 = new DevComponents.DotNetBar.ButtonItem();
            this.BtnSetting = new DevComponents.DotNetBar.ButtonItem();
            this.BtnaboutUs1 = new DevComponents.DotNetBar.ButtonItem();
            this.ribbonBar6 = new DevComponents.DotNetBar.RibbonBar();
            this.BtnDesignCh1 = new DevComponents.DotNetBar.ButtonItem();
            this.ribbonBar2 = new DevComponents.DotNetBar.RibbonBar();
            this.BtnPrintCh1 = new DevComponents.DotNetBar.ButtonItem();
            this.ribbonBar1 = new DevComponents.DotNetBar.RibbonBar();
            this.BtnPersons1 = new DevComponents.DotNetBar.ButtonItem();
            this.BtnUsers = new DevComponents.DotNetBar.ButtonItem();
            this.BtnBanks1 = new DevComponents.DotNetBar.ButtonItem();
            this.ribbonBar4 = new DevComponents.DotNetBar.RibbonBar();
            this.BtnNote = new DevComponents.DotNetBar.ButtonItem();
            this.BtnCalculator = new DevComponents.DotNetBar.ButtonItem();
            this.BtnAboutUs = new DevComponents.DotNetBar.ButtonItem();
            this.sideBar1 = new DevComponents.DotNetBar.SideBar();
            this.sideBarPanelItem1 = new DevComponents.DotNetBar.SideBarPanelItem();
            this.BtnPersons = new DevComponents.DotNetBar.ButtonItem();
            this.btnlistperson = new DevComponents.DotNetBar.ButtonItem();
            this.sideBarPanelItem2 = new DevComponents.DotNetBar.SideBarPanelItem();
            this.BtnBanks = new DevComponents.DotNetBar.ButtonItem();
            this.btnlistbank = new DevComponents.DotNetBar.ButtonItem();
            this.sideBarPanelItem3 = new DevComponents.DotNetBar.SideBarPanelItem();
            this.BtnDaryaftani = new DevComponents.DotNetBar.ButtonItem();
            this.BtnPardakhtani = new DevComponents.DotNetBar.ButtonItem();
            this.BtnDCheck = new DevComponents.DotNetBar.ButtonItem();
            this.btnlistd = new DevComponents.DotNetBar.ButtonItem();
            this.BtnlistP = new DevComponents.DotNetBar.ButtonItem();
            this.BtnDCh = new DevComponents.DotNetBar.ButtonItem();
            this.sideBarPanelItem4 = new DevComponents.DotNetBar.SideBarPanelItem();
            this.BtnPrintCh2 = new DevComponents.DotNetBar.ButtonItem();
            this.printFormVagozari = new DevComponents.DotNetBar.ButtonItem();
            this.BtnPrintBardashtNaghd = new DevComponents.DotNetBar.ButtonItem();
            this.BtnPrintVarizNaghd = new DevComponents.DotNetBar.ButtonItem();
            this.sideBarPanelItem5 = new DevComponents.DotNetBar.SideBarPanelItem();
            this.BtnDesignCheck = new DevComponents.DotNetBar.ButtonItem();
            this.BtnDesignVagozari = new DevComponents.DotNetBar.ButtonItem();
            this.BtnDesignVariz = new DevComponents.DotNetBar.ButtonItem();
            this.BtnDesignBardasht = new DevComponents.DotNetBar.ButtonItem();
            this.sideBarPanelItem6 = new DevComponents.DotNetBar.SideBarPanelItem();
            this.buttonItem4 = new DevComponents.DotNetBar.ButtonItem();
            this.BtnListUsers = new DevComponents.DotNetBar.ButtonItem();
            this.controlContainerItem1 = new DevComponents.DotNetBar.ControlContainerItem();
            this.timer1 = new System.Windows.Forms.Timer(this.components);
            this.ucMain1 = new CheckMain.UI.UCMain();
            this.ucStatuse1 = new CheckMain.UI.UCStatuse();
            this.ucUsers1 = new CheckMain.UI.UCUsers();
            this.ucCheckPar1 = new CheckMain.UI.UCCheckPar();
            this.ucCheckDar1 = new CheckMain.UI.UCCheckDar();
            this.ucNote1 = new CheckMain.UI.UCNote();
            this.ucMokhatabMain1 = new CheckMain.UI.UCMokhatabMain();
            this.ucDasteCheckMain1 = new CheckMain.UI.UCDasteCheckMain();
            this.ucBankMain1 = new CheckMain.UI.UCBankMain();
            this.panelEx1.SuspendLayout();
            this.SuspendLayout();
            // 
            // toolStripStatusLabel1
            // 
            this.toolStripStatusLabel1.Name = "toolStripStatusLabel1";
            this.toolStripStatusLabel1.Size = new System.Drawing.Size(118, 17);
            this.toolStripStatusLabel1.Text = "toolStripStatusLabel1";
            // 
            // styleManager1
            // 
            this.styleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Office2007Blue;
            // 
            // ribbonBar3
            // 
            this.ribbonBar3.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Right)));
            this.ribbonBar3.AutoOverflowEnabled = true;
            this.ribbonBar3.BackgroundMouseOverStyle.Class = "";
            this.ribbonBar3.BackgroundMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.ribbonBar3.BackgroundStyle.Class = "";
            this.ribbonBar3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.ribbonBar3.ContainerControlProcessDialogKey = true;
            this.ribbonBar3.Font = new System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ribbonBar3.Items.AddRange(new DevComponents.DotNetBar.BaseItem[] {
            this.BtnCheckDaryaftani,
            this.BtnCheckPardakhtani,
            this.BtnDastecheck});
            this.ribbonBar3.Location = new System.Drawing.Point(676, 3);
            this.ribbonBar3.Name = "ribbonBar3";
            this.ribbonBar3.Size = new System.Drawing.Size(248, 120);
            this.ribbonBar3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled;
            this.ribbonBar3.TabIndex = 14;
            this.ribbonBar3.Text = "چـــــک";
            this.ribbonBar3.TitleStyle.Class = "";
            this.ribbonBar3.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.ribbonBar3.TitleStyleMouseOver.Class = "";
            this.ribbonBar3.TitleStyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            // 
            // BtnCheckDaryaftani
            // 
            this.BtnCheckDaryaftani.Image = global::CheckMain.Properties.Resources.d;
            this.BtnCheckDaryaftani.ImagePaddingHorizontal = 20;
            this.BtnCheckDaryaftani.ImagePaddingVertical = 30;
            this.BtnCheckDaryaftani.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top;
            this.BtnCheckDaryaftani.Name = "BtnCheckDaryaftani";
            this.BtnCheckDaryaftani.Text = "چک های دریافتنی";
            this.BtnCheckDaryaftani.Click += new System.EventHandler(this.BtnCheckDaryaftani_Click);
            // 
            // BtnCheckPardakhtani
            // 
            this.BtnCheckPardakhtani.Image = global::CheckMain.Properties.Resources.b;
            this.BtnCheckPardakhtani.ImagePaddingHorizontal = 20;
            this.BtnCheckPardakhtani.ImagePaddingVertical = 60;
            this.BtnCheckPardakhtani.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top;
            this.BtnCheckPardakhtani.Name = "BtnCheckPardakhtani";
            this.BtnCheckPardakhtani.SubItemsExpandWidth = 14;
            this.BtnCheckPardakhtani.Text = "چک  های پرداختنی";
            this.BtnCheckPardakhtani.Click += new System.EventHandler(this.BtnCheckPardakhtani_Click);
            // 
            // BtnDastecheck
            // 
            this.BtnDastecheck.Image = ((System.Drawing.Image)(resources.GetObject("BtnDastecheck.Image")));
            this.BtnDastecheck.ImagePaddingHorizontal = 10;
            this.BtnDastecheck.ImagePaddingVertical = 20;
            this.BtnDastecheck.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top;
            this.BtnDastecheck.Name = "BtnDastecheck";
            this.BtnDastecheck.SubItemsExpandWidth = 14;
            this.BtnDastecheck.Text = "دسته چک";
            this.BtnDastecheck.Click += new System.EventHandler(this.BtnDastecheck_Click);
            // 
            // panelEx1
            // 
            this.panelEx1.CanvasColor = System.Drawing.SystemColors.Control;
            this.panelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled;
            this.panelEx1.Controls.Add(this.ribbonBar7);
            this.panelEx1.Controls.Add(this.ribbonBar6);
            this.panelEx1.Controls.Add(this.ribbonBar2);
            this.panelEx1.Controls.Add(this.ribbonBar1);
            this.panelEx1.Controls.Add(this.ribbonBar3);
            this.panelEx1.Dock = System.Windows.Forms.DockStyle.Top;
            this.panelEx1.Location = new System.Drawing.Point(0, 0);
            this.panelEx1.Name = "panelEx1";
            this.panelEx1.Size = new System.Drawing.Size(1137, 123);
            this.panelEx1.Style.Alignment = System.Drawing.StringAlignment.Center;
            this.panelEx1.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground;
            this.panelEx1.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2;
            this.panelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine;
            this.panelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder;
            this.panelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText;
            this.panelEx1.Style.GradientAngle = 90;
            this.panelEx1.TabIndex = 0;
            this.panelEx1.Text = "panelEx1";
            // 
            // ribbonBar7
            // 
            this.ribbonBar7.Anchor = ((System.Windows.Forms.AnchorStyles)(((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right)));
            this.ribbonBar7.AutoOverflowEnabled = true;
            this.ribbonBar7.BackgroundMouseOverStyle.Class = "";
            this.ribbonBar7.BackgroundMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.ribbonBar7.BackgroundStyle.Class = "";
            this.ribbonBar7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.ribbonBar7.ContainerControlProcessDialogKey = true;
            this.ribbonBar7.Font = new System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ribbonBar7.Items.AddRange(new DevComponents.DotNetBar.BaseItem[] {
            this.BtnNote1,
            this.BtnCalculator1,
            this.BtnSetting,
            this.BtnaboutUs1});
            this.ribbonBar7.Location = new System.Drawing.Point(3, 2);
            this.ribbonBar7.Name = "ribbonBar7";
            this.ribbonBar7.Size = new System.Drawing.Size(433, 121);
            this.ribbonBar7.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled;
            this.ribbonBar7.TabIndex = 22;
            this.ribbonBar7.Text = "سایر امکانات";
            this.ribbonBar7.TitleStyle.Class = "";
            this.ribbonBar7.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.ribbonBar7.TitleStyleMouseOver.Class = "";
            this.ribbonBar7.TitleStyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            // 
            // BtnNote1
            // 
            this.BtnNote1.Image = global::CheckMain.Properties.Resources.note;
            this.BtnNote1.ImagePaddingHorizontal = 15;
            this.BtnNote1.ImagePaddingVertical = 60;
            this.BtnNote1.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top;
            this.BtnNote1.Name = "BtnNote1";
            this.BtnNote1.SubItemsExpandWidth = 14;
            this.BtnNote1.Text = "یادداشت";
            this.BtnNote1.Click += new System.EventHandler(this.btnnote1_Click);
            // 
            // BtnCalculator1
            // 
            this.BtnCalculator1.Image = global::CheckMain.Properties.Resources.calculator;
            this.BtnCalculator1.ImagePaddingHorizontal = 25;
            this.BtnCalculator1.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top;
            this.BtnCalculator1.Name = "BtnCalculator1";
            this.BtnCalculator1.SubItemsExpandWidth = 14;
            this.BtnCalculator1.Text = "ماشین حساب";
            this.BtnCalculator1.Click += new System.EventHandler(this.BtnCalculator1_Click);
            // 
            // BtnSetting
            // 
            this.BtnSetting.Image = ((System.Drawing.Image)(resources.GetObject("BtnSetting.Image")));
            this.BtnSetting.ImagePaddingHorizontal = 25;
            this.BtnSetting.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top;
            this.BtnSetting.Name = "BtnSetting";
            this.BtnSetting.SubItemsExpandWidth = 14;
            this.BtnSetting.Text = "تنظیمات";
            this.BtnSetting.Click += new System.EventHandler(this.BtnSetting_Click);
            // 
            // BtnaboutUs1
            // 
            this.BtnaboutUs1.Image = global::CheckMain.Properties.Resources.useri;
            this.BtnaboutUs1.ImagePaddingHorizontal = 25;
            this.BtnaboutUs1.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top;
            this.BtnaboutUs1.Name = "BtnaboutUs1";
            this.BtnaboutUs1.SubItemsExpandWidth = 14;
            this.BtnaboutUs1.Text = "درباره ما";
            this.BtnaboutUs1.Click += new System.EventHandler(this.BtnaboutUs1_Click);
            // 
            // ribbonBar6
            // 
            this.ribbonBar6.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Right)));
            this.ribbonBar6.AutoOverflowEnabled = true;
            this.ribbonBar6.BackgroundMouseOverStyle.Class = "";
            this.ribbonBar6.BackgroundMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.ribbonBar6.BackgroundStyle.Class = "";
            this.ribbonBar6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.ribbonBar6.ContainerControlProcessDialogKey = true;
            this.ribbonBar6.Font = new System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ribbonBar6.Items.AddRange(new DevComponents.DotNetBar.BaseItem[] {
            this.BtnDesignCh1});
            this.ribbonBar6.Location = new System.Drawing.Point(557, 3);
            this.ribbonBar6.Name = "ribbonBar6";
            this.ribbonBar6.Size = new System.Drawing.Size(120, 120);
            this.ribbonBar6.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled;
            this.ribbonBar6.TabIndex = 0;
            this.ribbonBar6.Text = "طــراحـی";
            this.ribbonBar6.TitleStyle.Class = "";
            this.ribbonBar6.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.ribbonBar6.TitleStyleMouseOver.Class = "";
            this.ribbonBar6.TitleStyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            // 
            // BtnDesignCh1
            // 
            this.BtnDesignCh1.Image = ((System.Drawing.Image)(resources.GetObject("BtnDesignCh1.Image")));
            this.BtnDesignCh1.ImagePaddingHorizontal = 40;
            this.BtnDesignCh1.ImagePaddingVertical = 15;
            this.BtnDesignCh1.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top;
            this.BtnDesignCh1.Name = "BtnDesignCh1";
            this.BtnDesignCh1.SplitButton = true;
            this.BtnDesignCh1.SubItemsExpandWidth = 14;
            this.BtnDesignCh1.Text = "طراحی فــرم ها";
            this.BtnDesignCh1.Click += new System.EventHandler(this.BtnDesignCh1_Click);
            // 
            // ribbonBar2
            // 
            this.ribbonBar2.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Right)));
            this.ribbonBar2.AutoOverflowEnabled = true;
            this.ribbonBar2.BackgroundMouseOverStyle.Class = "";
            this.ribbonBar2.BackgroundMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.ribbonBar2.BackgroundStyle.Class = "";
            this.ribbonBar2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.ribbonBar2.ContainerControlProcessDialogKey = true;
            this.ribbonBar2.Font = new System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ribbonBar2.Items.AddRange(new DevComponents.DotNetBar.BaseItem[] {
            this.BtnPrintCh1});
            this.ribbonBar2.Location = new System.Drawing.Point(431, 3);
            this.ribbonBar2.Name = "ribbonBar2";
            this.ribbonBar2.Size = new System.Drawing.Size(129, 120);
            this.ribbonBar2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled;
            this.ribbonBar2.TabIndex = 16;
            this.ribbonBar2.Text = "چـــــاپ";
            this.ribbonBar2.TitleStyle.Class = "";
            this.ribbonBar2.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.ribbonBar2.TitleStyleMouseOver.Class = "";
            this.ribbonBar2.TitleStyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            // 
            // BtnPrintCh1
            // 
            this.BtnPrintCh1.Image = ((System.Drawing.Image)(resources.GetObject("BtnPrintCh1.Image")));
            this.BtnPrintCh1.ImagePaddingHorizontal = 50;
            this.BtnPrintCh1.ImagePaddingVertical = 60;
            this.BtnPrintCh1.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top;
            this.BtnPrintCh1.Name = "BtnPrintCh1";
            this.BtnPrintCh1.SplitButton = true;
            this.BtnPrintCh1.SubItemsExpandWidth = 14;
            this.BtnPrintCh1.Text = "چاپ فــــرم ها";
            this.BtnPrintCh1.Click += new System.EventHandler(this.BtnPrintCh1_Click);
            // 
            // ribbonBar1
            // 
            this.ribbonBar1.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Right)));
            this.ribbonBar1.AutoOverflowEnabled = true;
            this.ribbonBar1.BackgroundMouseOverStyle.Class = "";
            this.ribbonBar1.BackgroundMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.ribbonBar1.BackgroundStyle.Class = "";
            this.ribbonBar1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.ribbonBar1.ContainerControlProcessDialogKey = true;
            this.ribbonBar1.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ribbonBar1.Items.AddRange(new DevComponents.DotNetBar.BaseItem[] {
            this.BtnPersons1,
            this.BtnUsers,
            this.BtnBanks1});
            this.ribbonBar1.Location = new System.Drawing.Point(922, 3);
            this.ribbonBar1.Name = "ribbonBar1";
            this.ribbonBar1.Size = new System.Drawing.Size(215, 120);
            this.ribbonBar1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled;
            this.ribbonBar1.TabIndex = 13;
            this.ribbonBar1.Text = "حساب ";
            this.ribbonBar1.TitleStyle.Class = "";
            this.ribbonBar1.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.ribbonBar1.TitleStyleMouseOver.Class = "";
            this.ribbonBar1.TitleStyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            // 
            // BtnPersons1
            // 
            this.BtnPersons1.Image = global::CheckMain.Properties.Resources.users1;
            this.BtnPersons1.ImagePaddingHorizontal = 10;
            this.BtnPersons1.ImagePaddingVertical = 60;
            this.BtnPersons1.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top;
            this.BtnPersons1.Name = "BtnPersons1";
            this.BtnPersons1.SubItemsExpandWidth = 14;
            this.BtnPersons1.Text = "اشخاص";
            this.BtnPersons1.Click += new System.EventHandler(this.BtnPersons1_Click);
            // 
            // BtnUsers
            // 
            this.BtnUsers.Image = global::CheckMain.Properties.Resources.user_group;
            this.BtnUsers.ImagePaddingHorizontal = 20;
            this.BtnUsers.ImagePaddingVertical = 30;
            this.BtnUsers.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top;
            this.BtnUsers.Name = "BtnUsers";
            this.BtnUsers.SubItemsExpandWidth = 14;
            this.BtnUsers.Text = "کاربران";
            this.BtnUsers.Click += new System.EventHandler(this.BtnUsers_Click);
            // 
            // BtnBanks1
            // 
            this.BtnBanks1.Image = global::CheckMain.Properties.Resources.bankCAQR87HZ;
            this.BtnBanks1.ImagePaddingHorizontal = 20;
            this.BtnBanks1.ImagePaddingVertical = 30;
            this.BtnBanks1.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top;
            this.BtnBanks1.Name = "BtnBanks1";
            this.BtnBanks1.SubItemsExpandWidth = 14;
            this.BtnBanks1.Text = "بانک ها";
            this.BtnBanks1.Click += new System.EventHandler(this.BtnBanks1_Click);
            // 
            // ribbonBar4
            // 
            this.ribbonBar4.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Right)));
            this.ribbonBar4.AutoOverflowEnabled = true;
            this.ribbonBar4.BackgroundMouseOverStyle.Class = "";
            this.ribbonBar4.BackgroundMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.ribbonBar4.BackgroundStyle.Class = "";
            this.ribbonBar4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.ribbonBar4.ContainerControlProcessDialogKey = true;
            this.ribbonBar4.Font = new System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ribbonBar4.Items.AddRange(new DevComponents.DotNetBar.BaseItem[] {
            this.BtnNote,
            this.BtnCalculator,
            this.BtnAboutUs});
            this.ribbonBar4.Location = new System.Drawing.Point(172, 3);
            this.ribbonBar4.Name = "ribbonBar4";
            this.ribbonBar4.Size = new System.Drawing.Size(269, 112);
            this.ribbonBar4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled;
            this.ribbonBar4.TabIndex = 15;
            this.ribbonBar4.Text = "سایر امکانات";
            this.ribbonBar4.TitleStyle.Class = "";
            this.ribbonBar4.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.ribbonBar4.TitleStyleMouseOver.Class = "";
            this.ribbonBar4.TitleStyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.ribbonBar4.Visible = false;
            // 
            // BtnNote
            // 
            this.BtnNote.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText;
            this.BtnNote.Image = ((System.Drawing.Image)(resources.GetObject("BtnNote.Image")));
            this.BtnNote.ImagePaddingHorizontal = 30;
            this.BtnNote.ImagePaddingVertical = 60;
            this.BtnNote.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top;
            this.BtnNote.Name = "BtnNote";
            this.BtnNote.SubItemsExpandWidth = 14;
            this.BtnNote.Text = "یادداشت";
            this.BtnNote.Click += new System.EventHandler(this.BtnNote_Click);
            // 
            // BtnCalculator
            // 
            this.BtnCalculator.Image = ((System.Drawing.Image)(resources.GetObject("BtnCalculator.Image")));
            this.BtnCalculator.ImagePaddingHorizontal = 30;
            this.BtnCalculator.ImagePaddingVertical = 60;
            this.BtnCalculator.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top;
            this.BtnCalculator.Name = "BtnCalculator";
            this.BtnCalculator.SubItemsExpandWidth = 14;
            this.BtnCalculator.Text = "ماشین حساب";
            // 
            // BtnAboutUs
            // 
            this.BtnAboutUs.Image = ((System.Drawing.Image)(resources.GetObject("BtnAboutUs.Image")));
            this.BtnAboutUs.ImagePaddingHorizontal = 30;
            this.BtnAboutUs.ImagePaddingVertical = 60;
            this.BtnAboutUs.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top;
            this.BtnAboutUs.Name = "BtnAboutUs";
            this.BtnAboutUs.SubItemsExpandWidth = 14;
            this.BtnAboutUs.Text = "درباره ما";
            this.BtnAboutUs.Click += new System.EventHandler(this.BtnAboutUs_Click);
            // 
            // sideBar1
            // 
            this.sideBar1.AccessibleRole = System.Windows.Forms.AccessibleRole.ToolBar;
            this.sideBar1.Anchor = ((System.Windows.Forms.AnchorStyles)(((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Bottom) 
            | System.Windows.Forms.AnchorStyles.Right)));
            this.sideBar1.BorderStyle = DevComponents.DotNetBar.eBorderType.None;
            this.sideBar1.ExpandedPanel = this.sideBarPanelItem1;
            this.sideBar1.Font = new System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.sideBar1.Location = new System.Drawing.Point(922, 124);
            this.sideBar1.Name = "sideBar1";
            this.sideBar1.Panels.AddRange(new DevComponents.DotNetBar.BaseItem[] {
            this.sideBarPanelItem1,
            this.sideBarPanelItem2,
            this.sideBarPanelItem3,
            this.sideBarPanelItem4,
            this.sideBarPanelItem5,
            this.sideBarPanelItem6});
            this.sideBar1.Size = new System.Drawing.Size(215, 536);
            this.sideBar1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled;
            this.sideBar1.TabIndex = 13;
            this.sideBar1.Text = "sideBar1";
            // 
            // sideBarPanelItem1
            // 
            this.sideBarPanelItem1.FontBold = true;
            this.sideBarPanelItem1.Name = "sideBarPanelItem1";
            this.sideBarPanelItem1.SubItems.AddRange(new DevComponents.DotNetBar.BaseItem[] {
            this.BtnPersons,
            this.btnlistperson});
            this.sideBarPanelItem1.Text = "اشخاص";
            // 
            // BtnPersons
            // 
            this.BtnPersons.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText;
            this.BtnPersons.ImagePaddingVertical = 30;
            this.BtnPersons.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top;
            this.BtnPersons.Name = "BtnPersons";
            this.BtnPersons.Text = "تعریف شخص";
            this.BtnPersons.Click += new System.EventHandler(this.BtnPersons_Click);
            // 
            // btnlistperson
            // 
            this.btnlistperson.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText;
            this.btnlistperson.ImagePaddingVertical = 30;
            this.btnlistperson.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top;
            this.btnlistperson.Name = "btnlistperson";
            this.btnlistperson.Text = "لیست اشخاص";
            this.btnlistperson.Click += new System.EventHandler(this.btnlistperson_Click);
            // 
            // sideBarPanelItem2
            // 
            this.sideBarPanelItem2.FontBold = true;
            this.sideBarPanelItem2.Name = "sideBarPanelItem2";
            this.sideBarPanelItem2.SubItems.AddRange(new DevComponents.DotNetBar.BaseItem[] {
            this.BtnBanks,
            this.btnlistbank});
            this.sideBarPanelItem2.Text = "بانک ها";
            // 
            // BtnBanks
            // 
            this.BtnBanks.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText;
            this.BtnBanks.ImagePaddingVertical = 30;
            this.BtnBanks.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top;
            this.BtnBanks.Name = "BtnBanks";
            this.BtnBanks.Text = "تعریف بانک";
            this.BtnBanks.Click += new System.EventHandler(this.BtnBanks_Click);
            // 
            // btnlistbank
            // 
            this.btnlistbank.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText;
            this.btnlistbank.ImagePaddingVertical = 30;
            this.btnlistbank.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top;
            this.btnlistbank.Name = "btnlistbank";
            this.btnlistbank.Text = "لیست بانک ها";
            this.btnlistbank.Click += new System.EventHandler(this.btnlistbank_Click);
            // 
            // sideBarPanelItem3
            // 
            this.sideBarPanelItem3.FontBold = true;
            this.sideBarPanelItem3.Name = "sideBarPanelItem3";
            this.sideBarPanelItem3.SubItems.AddRange(new DevComponents.DotNetBar.BaseItem[] {
            this.BtnDaryaftani,
            this.BtnPardakhtani,
            this.BtnDCheck,
            this.btnlistd,
            this.BtnlistP,
            this.BtnDCh});
            this.sideBarPanelItem3.Text = "چــــــــک";
            // 
            // BtnDaryaftani
            // 
            this.BtnDaryaftani.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText;
            this.BtnDaryaftani.ImagePaddingVertical = 30;
            this.BtnDaryaftani.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top;
            this.BtnDaryaftani.Name = "BtnDaryaftani";
            this.BtnDaryaftani.Text = "صدور چک دریافتنی";
            this.BtnDaryaftani.Click += new System.EventHandler(this.BtnDaryaftani_Click);
            // 
            // BtnPardakhtani
            // 
            this.BtnPardakhtani.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText;
            this.BtnPardakhtani.ImagePaddingVertical = 30;
            this.BtnPardakhtani.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top;
            this.BtnPardakhtani.Name = "BtnPardakhtani";
            this.BtnPardakhtani.Text = "صدور چک پرداختنی";
            this.BtnPardakhtani.Click += new System.EventHandler(this.BtnPardakhtani_Click);
            // 
            // BtnDCheck
            // 
            this.BtnDCheck.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText;
            this.BtnDCheck.ImagePaddingVertical = 30;
            this.BtnDCheck.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top;
            this.BtnDCheck.Name = "BtnDCheck";
            this.BtnDCheck.Text = "تعریف دسته چک";
            this.BtnDCheck.Click += new System.EventHandler(this.BtnDCheck_Click);
            // 
            // btnlistd
            // 
            this.btnlistd.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText;
            this.btnlistd.ImagePaddingVertical = 30;
            this.btnlistd.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top;
            this.btnlistd.Name = "btnlistd";
            this.btnlistd.Text = "لیست چک های دریافتنی";
            this.btnlistd.Click += new System.EventHandler(this.btnlistd_Click);
            // 
            // BtnlistP
            // 
            this.BtnlistP.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText;
            this.BtnlistP.ImagePaddingVertical = 30;
            this.BtnlistP.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top;
            this.BtnlistP.Name = "BtnlistP";
            this.BtnlistP.Text = "لیست چک های پرداختنی";
            this.BtnlistP.Click += new System.EventHandler(this.BtnlistP_Click);
            // 
            // BtnDCh
            // 
            this.BtnDCh.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText;
            this.BtnDCh.ImagePaddingVertical = 30;
            this.BtnDCh.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top;
            this.BtnDCh.Name = "BtnDCh";
            this.BtnDCh.Text = "لیست دسته چک ها";
            this.BtnDCh.Click += new System.EventHandler(this.BtnDCh_Click);
            // 
            // sideBarPanelItem4
            // 
            this.sideBarPanelItem4.FontBold = true;
            this.sideBarPanelItem4.Name = "sideBarPanelItem4";
            this.sideBarPanelItem4.SubItems.AddRange(new DevComponents.DotNetBar.BaseItem[] {
            this.BtnPrintCh2,
            this.printFormVagozari,
            this.BtnPrintBardashtNaghd,
            this.BtnPrintVarizNaghd});
            this.sideBarPanelItem4.Text = "چــــــاپ";
            // 
            // BtnPrintCh2
            // 
            this.BtnPrintCh2.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText;
            this.BtnPrintCh2.ImagePaddingVertical = 30;
            this.BtnPrintCh2.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top;
            this.BtnPrintCh2.Name = "BtnPrintCh2";
            this.BtnPrintCh2.Text = "چاپ چک";
            this.BtnPrintCh2.Click += new System.EventHandler(this.BtnPrintCh2_Click);
            // 
            // printFormVagozari
            // 
            this.printFormVagozari.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText;
            this.printFormVagozari.ImagePaddingVertical = 30;
            this.printFormVagozari.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top;
            this.printFormVagozari.Name = "printFormVagozari";
            this.printFormVagozari.Text = "چاپ فرم واگذاری چک";
            this.printFormVagozari.Click += new System.EventHandler(this.printFormVagozari_Click);
            // 
            // BtnPrintBardashtNaghd
            // 
            this.BtnPrintBardashtNaghd.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText;
            this.BtnPrintBardashtNaghd.ImagePaddingVertical = 30;
            this.BtnPrintBardashtNaghd.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top;
            this.BtnPrintBardashtNaghd.Name = "BtnPrintBardashtNaghd";
            this.BtnPrintBardashtNaghd.Text = "چاپ فرم برداشت نقدی";
            this.BtnPrintBardashtNaghd.Click += new System.EventHandler(this.BtnPrintBardashtNaghd_Click);
            // 
            // BtnPrintVarizNaghd
            // 
            this.BtnPrintVarizNaghd.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText;
            this.BtnPrintVarizNaghd.ImagePaddingVertical = 30;
            this.BtnPrintVarizNaghd.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top;
            this.BtnPrintVarizNaghd.Name = "BtnPrintVarizNaghd";
            this.BtnPrintVarizNaghd.Text = "چاپ فرم واریز نقدی";
            this.BtnPrintVarizNaghd.Click += new System.EventHandler(this.BtnPrintVarizNaghd_Click);
            // 
            // sideBarPanelItem5
            // 
            this.sideBarPanelItem5.FontBold = true;
            this.sideBarPanelItem5.Name = "sideBarPanelItem5";
            this.sideBarPanelItem5.SubItems.AddRange(new DevComponents.DotNetBar.BaseItem[] {
            this.BtnDesignCheck,
            this.BtnDesignVagozari,
            this.BtnDesignVariz,
            this.BtnDesignBardasht});
            this.sideBarPanelItem5.Text = "طراحی";
            // 
            // BtnDesignCheck
            // 
            this.BtnDesignCheck.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText;
            this.BtnDesignCheck.ImagePaddingVertical = 30;
            this.BtnDesignCheck.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top;
            this.BtnDesignCheck.Name = "BtnDesignCheck";
            this.BtnDesignCheck.Text = "طراحی چک";
            this.BtnDesignCheck.Click += new System.EventHandler(this.BtnDesignCheck_Click);
            // 
            // BtnDesignVagozari
            // 
            this.BtnDesignVagozari.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText;
            this.BtnDesignVagozari.ImagePaddingVertical = 30;
            this.BtnDesignVagozari.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top;
            this.BtnDesignVagozari.Name = "BtnDesignVagozari";
            this.BtnDesignVagozari.Text = "طراحی فرم واگذاری چک";
            this.BtnDesignVagozari.Click += new System.EventHandler(this.BtnDesignVagozari_Click);
            // 
            // BtnDesignVariz
            // 
            this.BtnDesignVariz.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText;
            this.BtnDesignVariz.ImagePaddingVertical = 30;
            this.BtnDesignVariz.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top;
            this.BtnDesignVariz.Name = "BtnDesignVariz";
            this.BtnDesignVariz.Text = "طراحی فرم واریز نقدی";
            this.BtnDesignVariz.Click += new System.EventHandler(this.BtnDesignVariz_Click);
            // 
            // BtnDesignBardasht
            // 
            this.BtnDesignBardasht.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText;
            this.BtnDesignBardasht.ImagePaddingVertical = 30;
            this.BtnDesignBardasht.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top;
            this.BtnDesignBardasht.Name = "BtnDesignBardasht";
            this.BtnDesignBardasht.Text = "طراحی فرم برداشت نقدی";
            this.BtnDesignBardasht.Click += new System.EventHandler(this.BtnDesignBardasht_Click);
            // 
            // sideBarPanelItem6
            // 
            this.sideBarPanelItem6.FontBold = true;
            this.sideBarPanelItem6.Name = "sideBarPanelItem6";
            this.sideBarPanelItem6.SubItems.AddRange(new DevComponents.DotNetBar.BaseItem[] {
            this.buttonItem4,
            this.BtnListUsers});
            this.sideBarPanelItem6.Text = "کاربران";
            // 
            // buttonItem4
            // 
            this.buttonItem4.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText;
            this.buttonItem4.ImagePaddingVertical = 30;
            this.buttonItem4.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top;
            this.buttonItem4.Name = "buttonItem4";
            this.buttonItem4.Text = "تعریف کاربر";
            this.buttonItem4.Click += new System.EventHandler(this.buttonItem4_Click_2);
            // 
            // BtnListUsers
            // 
            this.BtnListUsers.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText;
            this.BtnListUsers.ImagePaddingVertical = 30;
            this.BtnListUsers.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top;
            this.BtnListUsers.Name = "BtnListUsers";
            this.BtnListUsers.Text = "لیست کاربران";
            this.BtnListUsers.Click += new System.EventHandler(this.BtnListUsers_Click);
            // 
            // controlContainerItem1
            // 
            this.controlContainerItem1.AllowItemResize = true;
            this.controlContainerItem1.MenuVisibility = DevComponents.DotNetBar.eMenuVisibility.VisibleAlways;
            this.controlContainerItem1.Name = "controlContainerItem1";
            // 
            // timer1
            // 
            this.timer1.Enabled = true;
            this.timer1.Interval = 1000;
            this.timer1.Tick += new System.EventHandler(this.timer1_Tick);
            // 
            // ucMain1
            // 
            this.ucMain1.Anchor = ((System.Windows.Forms.AnchorStyles)((((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Bottom) 
            | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right)));
            this.ucMain1.BackColor = System.Drawing.SystemColors.ControlDarkDark;
            this.ucMain1.Location = new System.Drawing.Point(0, 123);
            this.ucMain1.Name = "ucMain1";
            this.ucMain1.Size = new System.Drawing.Size(924, 537);
            this.ucMain1.TabIndex = 26;
            this.ucMain1.Load += new System.EventHandler(this.ucMain1_Load);
            // 
            // ucStatuse1
            // 
            this.ucStatuse1.Dock = System.Windows.Forms.DockStyle.Bottom;
            this.ucStatuse1.Location = new System.Drawing.Point(0, 661);
            this.ucStatuse1.Name = "ucStatuse1";
            this.ucStatuse1.RightToLeft = System.Windows.Forms.RightToLeft.Yes;
            this.ucStatuse1.Size = new System.Drawing.Size(1137, 36);
            this.ucStatuse1.TabIndex = 25;
            // 
            // ucUsers1
            // 
            this.ucUsers1.Anchor = ((System.Windows.Forms.AnchorStyles)((((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Bottom) 
            | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right)));
            this.ucUsers1.Location = new System.Drawing.Point(0, 123);
            this.ucUsers1.Name = "ucUsers1";
            this.ucUsers1.Size = new System.Drawing.Size(924, 537);
            this.ucUsers1.TabIndex = 23;
            this.ucUsers1.Visible = false;
            // 
            // ucCheckPar1
            // 
            this.ucCheckPar1.Anchor = ((System.Windows.Forms.AnchorStyles)((((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Bottom) 
            | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right)));
            this.ucCheckPar1.Font = new System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ucCheckPar1.Location = new System.Drawing.Point(0, 124);
            this.ucCheckPar1.Name = "ucCheckPar1";
            this.ucCheckPar1.RightToLeft = System.Windows.Forms.RightToLeft.Yes;
            this.ucCheckPar1.Size = new System.Drawing.Size(924, 536);
            this.ucCheckPar1.TabIndex = 21;
            this.ucCheckPar1.Visible = false;
            // 
            // ucCheckDar1
            // 
            this.ucCheckDar1.Anchor = ((System.Windows.Forms.AnchorStyles)((((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Bottom) 
            | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right)));
            this.ucCheckDar1.Location = new System.Drawing.Point(0, 124);
            this.ucCheckDar1.Name = "ucCheckDar1";
            this.ucCheckDar1.Size = new System.Drawing.Size(924, 536);
            this.ucCheckDar1.TabIndex = 20;
            this.ucCheckDar1.Visible = false;
            // 
            // ucNote1
            // 
            this.ucNote1.Anchor = ((System.Windows.Forms.AnchorStyles)((((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Bottom) 
            | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right)));
            this.ucNote1.Location = new System.Drawing.Point(0, 124);
            this.ucNote1.Name = "ucNote1";
            this.ucNote1.Size = new System.Drawing.Size(924, 536);
            this.ucNote1.TabIndex = 18;
            this.ucNote1.Visible = false;
            // 
            // ucMokhatabMain1
            // 
            this.ucMokhatabMain1.Anchor = ((System.Windows.Forms.AnchorStyles)((((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Bottom) 
            | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right)));
            this.ucMokhatabMain1.Location = new System.Drawing.Point(0, 124);
            this.ucMokhatabMain1.Name = "ucMokhatabMain1";
            this.ucMokhatabMain1.SelectMode = false;
            this.ucMokhatabMain1.Size = new System.Drawing.Size(924, 536);
            this.ucMokhatabMain1.TabIndex = 17;
            this.ucMokhatabMain1.Visible = false;
            // 
            // ucDasteCheckMain1
            // 
            this.ucDasteCheckMain1.Anchor = ((System.Windows.Forms.AnchorStyles)((((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Bottom) 
            | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right)));
            this.ucDasteCheckMain1.Location = new System.Drawing.Point(0, 124);
            this.ucDasteCheckMain1.Name = "ucDasteCheckMain1";
            this.ucDasteCheckMain1.Size = new System.Drawing.Size(924, 536);
            this.ucDasteCheckMain1.TabIndex = 16;
            this.ucDasteCheckMain1.Visible = false;
            // 
            // ucBankMain1
            // 
            this.ucBankMain1.Anchor = ((System.Windows.Forms.AnchorStyles)((((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Bottom) 
            | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right)));
            this.ucBankMain1.Font = new System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ucBankMain1.Location = new System.Drawing.Point(0, 124);
            this.ucBankMain1.Name = "ucBankMain1";
            this.ucBankMain1.SelectMode = false;
            this.ucBankMain1.Size = new System.Drawing.Size(924, 536);
            this.ucBankMain1.TabIndex = 14;
            this.ucBankMain1.Visible = false;
            // 
            // FRMMain
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.BackColor = System.Drawing.SystemColors.ActiveCaption;
            this.ClientSize = new System.Drawing.Size(1137, 697);
            this.Controls.Add(this.ucMain1);
            this.Controls.Add(this.ucStatuse1);
            this.Controls.Add(this.ucUsers1);
            this.Controls.Add(this.ucCheckPar1);
            this.Controls.Add(this.ucCheckDar1);
            this.Controls.Add(this.ucNote1);
            this.Controls.Add(this.ucMokhatabMain1);
            this.Controls.Add(this.ucDasteCheckMain1);
            this.Controls.Add(this.ucBankMain1);
            this.Controls.Add(this.sideBar1);
            this.Controls.Add(this.panelEx1);
            this.KeyPreview = true;
            this.MinimumSize = new System.Drawing.Size(1022, 735);
            this.Name = "FRMMain";
            this.RightToLeft = System.Windows.Forms.RightToLeft.Yes;
            this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
            this.Text = "                                                                                                                                                   ";
            this.WindowState = System.Windows.Forms.FormWindowState.Maximized;
            this.KeyDown += new System.Windows.Forms.KeyEventHandler(this.FRMMain_KeyDown);
            this.panelEx1.ResumeLayout(false);
            this.ResumeLayout(false);

        }

        private System.Windows.Forms.ToolStripStatusLabel toolStripStatusLabel1;
        private DevComponents.DotNetBar.StyleManager styleManager1;
        private DevComponents.DotNetBar.RibbonBar ribbonBar3;
        private DevComponents.DotNetBar.PanelEx panelEx1;
        private DevComponents.DotNetBar.RibbonBar ribbonBar4;
        private DevComponents.DotNetBar.ButtonItem BtnCheckDaryaftani;
        private DevComponents.DotNetBar.ButtonItem BtnCheckPardakhtani;
        private DevComponents.DotNetBar.ButtonItem BtnDastecheck;
        private DevComponents.DotNetBar.ButtonItem BtnNote;
        private DevComponents.DotNetBar.ButtonItem BtnCalculator;
        private DevComponents.DotNetBar.ButtonItem BtnAboutUs;
        private DevComponents.DotNetBar.SideBar sideBar1;
        private DevComponents.DotNetBar.SideBarPanelItem sideBarPanelItem2;
        private DevComponents.DotNetBar.ButtonItem BtnBanks;
        private DevComponents.DotNetBar.SideBarPanelItem sideBarPanelItem1;
        private DevComponents.DotNetBar.ButtonItem BtnPersons;
        private DevComponents.DotNetBar.SideBarPanelItem sideBarPanelItem3;
        private CheckMain.UI.UCBankMain ucBankMain1;
        private CheckMain.UI.UCDasteCheckMain ucDasteCheckMain1;
        private CheckMain.UI.UCMokhatabMain ucMokhatabMain1;
        private CheckMain.UI.UCNote ucNote1;
        private DevComponents.DotNetBar.ButtonItem BtnDaryaftani;
        private DevComponents.DotNetBar.ButtonItem BtnPardakhtani;
        private DevComponents.DotNetBar.ButtonItem BtnDCheck;
        private DevComponents.DotNetBar.RibbonBar ribbonBar1;
        private DevComponents.DotNetBar.ButtonItem BtnPersons1;
        private DevComponents.DotNetBar.ButtonItem BtnBanks1;
        private DevComponents.DotNetBar.RibbonBar ribbonBar6;
        private DevComponents.DotNetBar.ButtonItem BtnDesignCh1;
        private DevComponents.DotNetBar.RibbonBar ribbonBar2;
        private DevComponents.DotNetBar.ButtonItem BtnPrintCh1;
        private DevComponents.DotNetBar.ControlContainerItem controlContainerItem1;
        private DevComponents.DotNetBar.RibbonBar ribbonBar7;
        private DevComponents.DotNetBar.ButtonItem BtnNote1;
        private DevComponents.DotNetBar.ButtonItem BtnCalculator1;
        private DevComponents.DotNetBar.ButtonItem BtnSetting;
        private DevComponents.DotNetBar.ButtonItem BtnaboutUs1;
        private DevComponents.DotNetBar.SideBarPanelItem sideBarPanelItem4;
        private DevComponents.DotNetBar.ButtonItem BtnPrintCh2;
        private DevComponents.DotNetBar.SideBarPanelItem sideBarPanelItem5;
        private DevComponents.DotNetBar.ButtonItem BtnDesignCheck;
        private DevComponents.DotNetBar.ButtonItem BtnDesignVagozari;
        private DevComponents.DotNetBar.ButtonItem printFormVagozari;
        private DevComponents.DotNetBar.ButtonItem BtnPrintBardashtNaghd;
        private DevComponents.DotNetBar.ButtonItem BtnPrintVarizNaghd;
        private DevComponents.DotNetBar.ButtonItem BtnDesignVariz;
        private DevComponents.DotNetBar.ButtonItem BtnDesignBardasht;
        private DevComponents.DotNetBar.ButtonItem BtnUsers;
        private CheckMain.UI.UCCheckDar ucCheckDar1;
        private CheckMain.UI.UCCheckPar ucCheckPar1;
        private CheckMain.UI.UCStatuse ucStatuse1;
        private CheckMain.UI.UCMain ucMain1;
        private System.Windows.Forms.Timer timer1;
        private DevComponents.DotNetBar.SideBarPanelItem sideBarPanelItem6;
        private DevComponents.DotNetBar.ButtonItem buttonItem4;
        private CheckMain.UI.UCUsers ucUsers1;
        private DevComponents.DotNetBar.ButtonItem btnlistperson;
        private DevComponents.DotNetBar.ButtonItem btnlistbank;
        private DevComponents.DotNetBar.ButtonItem btnlistd;
        private DevComponents.DotNetBar.ButtonItem BtnlistP;
        private DevComponents.DotNetBar.ButtonItem BtnDCh;
        private DevComponents.DotNetBar.ButtonItem BtnListUsers;
    }
}
