namespace CheckMain.FORMS.Checks
{
    partial class FRMCheckDaryaftani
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

        #region Windows Form Designer generated code

        /// <summary>
        /// Required method for Designer support - do not modify
        /// the contents of this method with the code editor.
        /// </summary>
        private void InitializeComponent()
        {
            this.groupPanel1 = new DevComponents.DotNetBar.Controls.GroupPanel();
            this.labelX1 = new DevComponents.DotNetBar.LabelX();
            this.TXTNumber = new DevComponents.DotNetBar.Controls.TextBoxX();
            this.labelX2 = new DevComponents.DotNetBar.LabelX();
            this.TXTPrice = new CurrencyTextBox.CurrencyTextBox();
            this.labelX3 = new DevComponents.DotNetBar.LabelX();
            this.TXTSarresid = new CurrencyTextBox.FarsiDate();
            this.labelX4 = new DevComponents.DotNetBar.LabelX();
            this.TXTReceptionDate = new CurrencyTextBox.FarsiDate();
            this.labelX5 = new DevComponents.DotNetBar.LabelX();
            this.TXTPardazande = new DevComponents.DotNetBar.Controls.TextBoxX();
            this.BtnSelectPardazande = new DevComponents.DotNetBar.ButtonX();
            this.labelX6 = new DevComponents.DotNetBar.LabelX();
            this.TXTBank = new DevComponents.DotNetBar.Controls.TextBoxX();
            this.labelX7 = new DevComponents.DotNetBar.LabelX();
            this.TXTHesabNO = new DevComponents.DotNetBar.Controls.TextBoxX();
            this.labelX8 = new DevComponents.DotNetBar.LabelX();
            this.TXTPoshtNomreh = new DevComponents.DotNetBar.Controls.TextBoxX();
            this.CHKAmani = new DevComponents.DotNetBar.Controls.CheckBoxX();
            this.CHKPersonal = new DevComponents.DotNetBar.Controls.CheckBoxX();
            this.labelX9 = new DevComponents.DotNetBar.LabelX();
            this.TXTDescription = new DevComponents.DotNetBar.Controls.TextBoxX();
            this.BtnAccept = new DevComponents.DotNetBar.ButtonX();
            this.BtnCancel = new DevComponents.DotNetBar.ButtonX();
            this.groupPanel1.SuspendLayout();
            this.SuspendLayout();
            // 
            // groupPanel1
            // 
            this.groupPanel1.Anchor = ((System.Windows.Forms.AnchorStyles)((((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Bottom) 
            | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right)));
            this.groupPanel1.BackColor = System.Drawing.Color.Transparent;
            this.groupPanel1.CanvasColor = System.Drawing.SystemColors.Control;
            this.groupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007;
            this.groupPanel1.Controls.Add(this.TXTDescription);
            this.groupPanel1.Controls.Add(this.labelX9);
            this.groupPanel1.Controls.Add(this.CHKPersonal);
            this.groupPanel1.Controls.Add(this.CHKAmani);
            this.groupPanel1.Controls.Add(this.TXTPoshtNomreh);
            this.groupPanel1.Controls.Add(this.labelX8);
            this.groupPanel1.Controls.Add(this.TXTHesabNO);
            this.groupPanel1.Controls.Add(this.labelX7);
            this.groupPanel1.Controls.Add(this.TXTBank);
            this.groupPanel1.Controls.Add(this.labelX6);
            this.groupPanel1.Controls.Add(this.BtnSelectPardazande);
            this.groupPanel1.Controls.Add(this.TXTPardazande);
            this.groupPanel1.Controls.Add(this.labelX5);
            this.groupPanel1.Controls.Add(this.TXTReceptionDate);
            this.groupPanel1.Controls.Add(this.labelX4);
            this.groupPanel1.Controls.Add(this.TXTSarresid);
            this.groupPanel1.Controls.Add(this.labelX3);
            this.groupPanel1.Controls.Add(this.TXTPrice);
            this.groupPanel1.Controls.Add(this.labelX2);
            this.groupPanel1.Controls.Add(this.TXTNumber);
            this.groupPanel1.Controls.Add(this.labelX1);
            this.groupPanel1.Location = new System.Drawing.Point(6, 6);
            this.groupPanel1.Name = "groupPanel1";
            this.groupPanel1.Size = new System.Drawing.Size(568, 205);
            this.groupPanel1.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2;
            this.groupPanel1.Style.BackColorGradientAngle = 90;
            this.groupPanel1.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground;
            this.groupPanel1.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid;
            this.groupPanel1.Style.BorderBottomWidth = 3;
            this.groupPanel1.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder;
            this.groupPanel1.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid;
            this.groupPanel1.Style.BorderLeftWidth = 3;
            this.groupPanel1.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid;
            this.groupPanel1.Style.BorderRightWidth = 3;
            this.groupPanel1.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid;
            this.groupPanel1.Style.BorderTopWidth = 3;
            this.groupPanel1.Style.Class = "";
            this.groupPanel1.Style.CornerDiameter = 4;
            this.groupPanel1.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded;
            this.groupPanel1.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Far;
            this.groupPanel1.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText;
            this.groupPanel1.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near;
            this.groupPanel1.StyleMouseDown.Class = "";
            this.groupPanel1.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.groupPanel1.StyleMouseOver.Class = "";
            this.groupPanel1.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.groupPanel1.TabIndex = 0;
            this.groupPanel1.Text = "مشخصات چک";
            // 
            // labelX1
            // 
            this.labelX1.BackColor = System.Drawing.Color.Transparent;
            this.labelX1.BackgroundStyle.Class = "";
            this.labelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.labelX1.Location = new System.Drawing.Point(468, 20);
            this.labelX1.Name = "labelX1";
            this.labelX1.Size = new System.Drawing.Size(80, 23);
            this.labelX1.TabIndex = 0;
            this.labelX1.Text = "شماره چک :";
            // 
            // TXTNumber
            // 
            this.TXTNumber.Border.Class = "TextBoxBorder";
            this.TXTNumber.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.TXTNumber.Location = new System.Drawing.Point(300, 20);
            this.TXTNumber.Name = "TXTNumber";
            this.TXTNumber.Size = new System.Drawing.Size(165, 22);
            this.TXTNumber.TabIndex = 1;
            // 
            // labelX2
            // 
            this.labelX2.BackColor = System.Drawing.Color.Transparent;
            this.labelX2.BackgroundStyle.Class = "";
            this.labelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.labelX2.Location = new System.Drawing.Point(200, 20);
            this.labelX2.Name = "labelX2";
            this.labelX2.Size = new System.Drawing.Size(90, 23);
            this.labelX2.TabIndex = 2;
            this.labelX2.Text = "مبلغ :";
            // 
            // TXTPrice
            // 
            this.TXTPrice.AllowEmpty = true;
            this.TXTPrice.Location = new System.Drawing.Point(20, 20);
            this.TXTPrice.Name = "TXTPrice";
            this.TXTPrice.ShowHorofi = CurrencyTextBox.CurrencyTextBox.ENShowHorofi.HorofiBaRial;
            this.TXTPrice.Size = new System.Drawing.Size(175, 22);
            this.TXTPrice.TabIndex = 3;
            // 
            // labelX3
            // 
            this.labelX3.BackColor = System.Drawing.Color.Transparent;
            this.labelX3.BackgroundStyle.Class = "";
            this.labelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.labelX3.Location = new System.Drawing.Point(468, 48);
            this.labelX3.Name = "labelX3";
            this.labelX3.Size = new System.Drawing.Size(80, 23);
            this.labelX3.TabIndex = 4;
            this.labelX3.Text = "تاریخ سررسید :";
            // 
            // TXTSarresid
            // 
            this.TXTSarresid.FarsyDateStyle = CurrencyTextBox.FarsiDate.ENFarsyDateStyle.Persian;
            this.TXTSarresid.Location = new System.Drawing.Point(300, 48);
            this.TXTSarresid.Name = "TXTSarresid";
            this.TXTSarresid.Size = new System.Drawing.Size(165, 22);
            this.TXTSarresid.TabIndex = 5;
            this.TXTSarresid.TextAlign = System.Windows.Forms.HorizontalAlignment.Center;
            // 
            // labelX4
            // 
            this.labelX4.BackColor = System.Drawing.Color.Transparent;
            this.labelX4.BackgroundStyle.Class = "";
            this.labelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.labelX4.Location = new System.Drawing.Point(200, 48);
            this.labelX4.Name = "labelX4";
            this.labelX4.Size = new System.Drawing.Size(90, 23);
            this.labelX4.TabIndex = 6;
            this.labelX4.Text = "تاریخ دریافت :";
            // 
            // TXTReceptionDate
            // 
            this.TXTReceptionDate.FarsyDateStyle = CurrencyTextBox.FarsiDate.ENFarsyDateStyle.Persian;
            this.TXTReceptionDate.Location = new System.Drawing.Point(20, 48);
            this.TXTReceptionDate.Name = "TXTReceptionDate";
            this.TXTReceptionDate.Size = new System.Drawing.Size(175, 22);
            this.TXTReceptionDate.TabIndex = 7;
            this.TXTReceptionDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center;
            // 
            // labelX5
            // 
            this.labelX5.BackColor = System.Drawing.Color.Transparent;
            this.labelX5.BackgroundStyle.Class = "";
            this.labelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.labelX5.Location = new System.Drawing.Point(468, 76);
            this.labelX5.Name = "labelX5";
            this.labelX5.Size = new System.Drawing.Size(80, 23);
            this.labelX5.TabIndex = 8;
            this.labelX5.Text = "پرداخت کننده :";
            // 
            // TXTPardazande
            // 
            this.TXTPardazande.Border.Class = "TextBoxBorder";
            this.TXTPardazande.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.TXTPardazande.Location = new System.Drawing.Point(50, 76);
            this.TXTPardazande.Name = "TXTPardazande";
            this.TXTPardazande.ReadOnly = true;
            this.TXTPardazande.Size = new System.Drawing.Size(415, 22);
            this.TXTPardazande.TabIndex = 9;
            // 
            // BtnSelectPardazande
            // 
            this.BtnSelectPardazande.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton;
            this.BtnSelectPardazande.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground;
            this.BtnSelectPardazande.Location = new System.Drawing.Point(20, 76);
            this.BtnSelectPardazande.Name = "BtnSelectPardazande";
            this.BtnSelectPardazande.Size = new System.Drawing.Size(26, 22);
            this.BtnSelectPardazande.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled;
            this.BtnSelectPardazande.TabIndex = 10;
            this.BtnSelectPardazande.Text = "...";
            this.BtnSelectPardazande.Click += new System.EventHandler(this.BtnSelectPardazande_Click);
            // 
            // labelX6
            // 
            this.labelX6.BackColor = System.Drawing.Color.Transparent;
            this.labelX6.BackgroundStyle.Class = "";
            this.labelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.labelX6.Location = new System.Drawing.Point(468, 104);
            this.labelX6.Name = "labelX6";
            this.labelX6.Size = new System.Drawing.Size(80, 23);
            this.labelX6.TabIndex = 11;
            this.labelX6.Text = "بانک :";
            // 
            // TXTBank
            // 
            this.TXTBank.Border.Class = "TextBoxBorder";
            this.TXTBank.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.TXTBank.Location = new System.Drawing.Point(300, 104);
            this.TXTBank.Name = "TXTBank";
            this.TXTBank.Size = new System.Drawing.Size(165, 22);
            this.TXTBank.TabIndex = 12;
            // 
            // labelX7
            // 
            this.labelX7.BackColor = System.Drawing.Color.Transparent;
            this.labelX7.BackgroundStyle.Class = "";
            this.labelX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.labelX7.Location = new System.Drawing.Point(200, 104);
            this.labelX7.Name = "labelX7";
            this.labelX7.Size = new System.Drawing.Size(90, 23);
            this.labelX7.TabIndex = 13;
            this.labelX7.Text = "شماره حساب :";
            // 
            // TXTHesabNO
            // 
            this.TXTHesabNO.Border.Class = "TextBoxBorder";
            this.TXTHesabNO.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.TXTHesabNO.Location = new System.Drawing.Point(20, 104);
            this.TXTHesabNO.Name = "TXTHesabNO";
            this.TXTHesabNO.Size = new System.Drawing.Size(175, 22);
            this.TXTHesabNO.TabIndex = 14;
            // 
            // labelX8
            // 
            this.labelX8.BackColor = System.Drawing.Color.Transparent;
            this.labelX8.BackgroundStyle.Class = "";
            this.labelX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.labelX8.Location = new System.Drawing.Point(468, 132);
            this.labelX8.Name = "labelX8";
            this.labelX8.Size = new System.Drawing.Size(80, 23);
            this.labelX8.TabIndex = 15;
            this.labelX8.Text = "پشت نمره :";
            // 
            // TXTPoshtNomreh
            // 
            this.TXTPoshtNomreh.Border.Class = "TextBoxBorder";
            this.TXTPoshtNomreh.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.TXTPoshtNomreh.Location = new System.Drawing.Point(300, 132);
            this.TXTPoshtNomreh.Name = "TXTPoshtNomreh";
            this.TXTPoshtNomreh.Size = new System.Drawing.Size(165, 22);
            this.TXTPoshtNomreh.TabIndex = 16;
            // 
            // CHKAmani
            // 
            this.CHKAmani.BackColor = System.Drawing.Color.Transparent;
            this.CHKAmani.BackgroundStyle.Class = "";
            this.CHKAmani.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.CHKAmani.Location = new System.Drawing.Point(200, 132);
            this.CHKAmani.Name = "CHKAmani";
            this.CHKAmani.Size = new System.Drawing.Size(90, 23);
            this.CHKAmani.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled;
            this.CHKAmani.TabIndex = 17;
            this.CHKAmani.Text = "امانی";
            // 
            // CHKPersonal
            // 
            this.CHKPersonal.BackColor = System.Drawing.Color.Transparent;
            this.CHKPersonal.BackgroundStyle.Class = "";
            this.CHKPersonal.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.CHKPersonal.Location = new System.Drawing.Point(20, 132);
            this.CHKPersonal.Name = "CHKPersonal";
            this.CHKPersonal.Size = new System.Drawing.Size(175, 23);
            this.CHKPersonal.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled;
            this.CHKPersonal.TabIndex = 18;
            this.CHKPersonal.Text = "شخصی";
            // 
            // labelX9
            // 
            this.labelX9.BackColor = System.Drawing.Color.Transparent;
            this.labelX9.BackgroundStyle.Class = "";
            this.labelX9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.labelX9.Location = new System.Drawing.Point(468, 160);
            this.labelX9.Name = "labelX9";
            this.labelX9.Size = new System.Drawing.Size(80, 23);
            this.labelX9.TabIndex = 19;
            this.labelX9.Text = "توضیحات :";
            // 
            // TXTDescription
            // 
            this.TXTDescription.Border.Class = "TextBoxBorder";
            this.TXTDescription.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.TXTDescription.Location = new System.Drawing.Point(20, 160);
            this.TXTDescription.Name = "TXTDescription";
            this.TXTDescription.Size = new System.Drawing.Size(445, 22);
            this.TXTDescription.TabIndex = 20;
            // 
            // BtnAccept
            // 
            this.BtnAccept.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton;
            this.BtnAccept.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left)));
            this.BtnAccept.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground;
            this.BtnAccept.Location = new System.Drawing.Point(87, 217);
            this.BtnAccept.Name = "BtnAccept";
            this.BtnAccept.Size = new System.Drawing.Size(75, 36);
            this.BtnAccept.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled;
            this.BtnAccept.TabIndex = 1;
            this.BtnAccept.Text = "ثبت";
            this.BtnAccept.Click += new System.EventHandler(this.BtnAccept_Click);
            // 
            // BtnCancel
            // 
            this.BtnCancel.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton;
            this.BtnCancel.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left)));
            this.BtnCancel.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground;
            this.BtnCancel.Location = new System.Drawing.Point(6, 217);
            this.BtnCancel.Name = "BtnCancel";
            this.BtnCancel.Size = new System.Drawing.Size(75, 36);
            this.BtnCancel.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled;
            this.BtnCancel.TabIndex = 2;
            this.BtnCancel.Text = "انصراف";
            this.BtnCancel.Click += new System.EventHandler(this.BtnCancel_Click);
            // 
            // FRMCheckDaryaftani
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(7F, 13F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(580, 259);
            this.Controls.Add(this.BtnCancel);
            this.Controls.Add(this.BtnAccept);
            this.Controls.Add(this.groupPanel1);
            this.Font = new System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog;
            this.KeyPreview = true;
            this.MaximizeBox = false;
            this.MinimizeBox = false;
            this.Name = "FRMCheckDaryaftani";
            this.RightToLeft = System.Windows.Forms.RightToLeft.Yes;
            this.ShowInTaskbar = false;
            this.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent;
            this.Text = "چک دریافتنی";
            this.KeyDown += new System.Windows.Forms.KeyEventHandler(this.FRMCheckDaryaftani_KeyDown);
            this.groupPanel1.ResumeLayout(false);
            this.groupPanel1.PerformLayout();
            this.ResumeLayout(false);

        }

        #endregion

        private DevComponents.DotNetBar.Controls.GroupPanel groupPanel1;
        private DevComponents.DotNetBar.LabelX labelX1;
        private DevComponents.DotNetBar.Controls.TextBoxX TXTNumber;
        private DevComponents.DotNetBar.LabelX labelX2;
        private CurrencyTextBox.CurrencyTextBox TXTPrice;
        private DevComponents.DotNetBar.LabelX labelX3;
        private CurrencyTextBox.FarsiDate TXTSarresid;
        private DevComponents.DotNetBar.LabelX labelX4;
        private CurrencyTextBox.FarsiDate TXTReceptionDate;
        private DevComponents.DotNetBar.LabelX labelX5;
        private DevComponents.DotNetBar.Controls.TextBoxX TXTPardazande;
        private DevComponents.DotNetBar.ButtonX BtnSelectPardazande;
        private DevComponents.DotNetBar.LabelX labelX6;
        private DevComponents.DotNetBar.Controls.TextBoxX TXTBank;
        private DevComponents.DotNetBar.LabelX labelX7;
        private DevComponents.DotNetBar.Controls.TextBoxX TXTHesabNO;
        private DevComponents.DotNetBar.LabelX labelX8;
        private DevComponents.DotNetBar.Controls.TextBoxX TXTPoshtNomreh;
        private DevComponents.DotNetBar.Controls.CheckBoxX CHKAmani;
        private DevComponents.DotNetBar.Controls.CheckBoxX CHKPersonal;
        private DevComponents.DotNetBar.LabelX labelX9;
        private DevComponents.DotNetBar.Controls.TextBoxX TXTDescription;
        private DevComponents.DotNetBar.ButtonX BtnAccept;
        private DevComponents.DotNetBar.ButtonX BtnCancel;
    }
}
