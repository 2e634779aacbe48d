namespace CheckMain.FORMS.Checks
{
    partial class FRMCheckPardakhtani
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
            this.TXTGirande = new DevComponents.DotNetBar.Controls.TextBoxX();
            this.BtnSelectGirande = new DevComponents.DotNetBar.ButtonX();
            this.labelX5 = new DevComponents.DotNetBar.LabelX();
            this.TXTBank = new DevComponents.DotNetBar.Controls.TextBoxX();
            this.BtnSelectBank = new DevComponents.DotNetBar.ButtonX();
            this.labelX6 = new DevComponents.DotNetBar.LabelX();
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
            this.groupPanel1.Controls.Add(this.labelX6);
            this.groupPanel1.Controls.Add(this.BtnSelectBank);
            this.groupPanel1.Controls.Add(this.TXTBank);
            this.groupPanel1.Controls.Add(this.labelX5);
            this.groupPanel1.Controls.Add(this.BtnSelectGirande);
            this.groupPanel1.Controls.Add(this.TXTGirande);
            this.groupPanel1.Controls.Add(this.labelX4);
            this.groupPanel1.Controls.Add(this.TXTSarresid);
            this.groupPanel1.Controls.Add(this.labelX3);
            this.groupPanel1.Controls.Add(this.TXTPrice);
            this.groupPanel1.Controls.Add(this.labelX2);
            this.groupPanel1.Controls.Add(this.TXTNumber);
            this.groupPanel1.Controls.Add(this.labelX1);
            this.groupPanel1.Location = new System.Drawing.Point(6, 6);
            this.groupPanel1.Name = "groupPanel1";
            this.groupPanel1.Size = new System.Drawing.Size(568, 177);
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
            this.labelX4.Location = new System.Drawing.Point(468, 76);
            this.labelX4.Name = "labelX4";
            this.labelX4.Size = new System.Drawing.Size(80, 23);
            this.labelX4.TabIndex = 6;
            this.labelX4.Text = "در وجه :";
            // 
            // TXTGirande
            // 
            this.TXTGirande.Border.Class = "TextBoxBorder";
            this.TXTGirande.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.TXTGirande.Location = new System.Drawing.Point(50, 76);
            this.TXTGirande.Name = "TXTGirande";
            this.TXTGirande.ReadOnly = true;
            this.TXTGirande.Size = new System.Drawing.Size(415, 22);
            this.TXTGirande.TabIndex = 7;
            // 
            // BtnSelectGirande
            // 
            this.BtnSelectGirande.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton;
            this.BtnSelectGirande.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground;
            this.BtnSelectGirande.Location = new System.Drawing.Point(20, 76);
            this.BtnSelectGirande.Name = "BtnSelectGirande";
            this.BtnSelectGirande.Size = new System.Drawing.Size(26, 22);
            this.BtnSelectGirande.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled;
            this.BtnSelectGirande.TabIndex = 8;
            this.BtnSelectGirande.Text = "...";
            this.BtnSelectGirande.Click += new System.EventHandler(this.BtnSelectGirande_Click);
            // 
            // labelX5
            // 
            this.labelX5.BackColor = System.Drawing.Color.Transparent;
            this.labelX5.BackgroundStyle.Class = "";
            this.labelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.labelX5.Location = new System.Drawing.Point(468, 104);
            this.labelX5.Name = "labelX5";
            this.labelX5.Size = new System.Drawing.Size(80, 23);
            this.labelX5.TabIndex = 9;
            this.labelX5.Text = "بانک :";
            // 
            // TXTBank
            // 
            this.TXTBank.Border.Class = "TextBoxBorder";
            this.TXTBank.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.TXTBank.Location = new System.Drawing.Point(50, 104);
            this.TXTBank.Name = "TXTBank";
            this.TXTBank.ReadOnly = true;
            this.TXTBank.Size = new System.Drawing.Size(415, 22);
            this.TXTBank.TabIndex = 10;
            // 
            // BtnSelectBank
            // 
            this.BtnSelectBank.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton;
            this.BtnSelectBank.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground;
            this.BtnSelectBank.Location = new System.Drawing.Point(20, 104);
            this.BtnSelectBank.Name = "BtnSelectBank";
            this.BtnSelectBank.Size = new System.Drawing.Size(26, 22);
            this.BtnSelectBank.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled;
            this.BtnSelectBank.TabIndex = 11;
            this.BtnSelectBank.Text = "...";
            this.BtnSelectBank.Click += new System.EventHandler(this.BtnSelectBank_Click);
            // 
            // labelX6
            // 
            this.labelX6.BackColor = System.Drawing.Color.Transparent;
            this.labelX6.BackgroundStyle.Class = "";
            this.labelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.labelX6.Location = new System.Drawing.Point(468, 132);
            this.labelX6.Name = "labelX6";
            this.labelX6.Size = new System.Drawing.Size(80, 23);
            this.labelX6.TabIndex = 12;
            this.labelX6.Text = "توضیحات :";
            // 
            // TXTDescription
            // 
            this.TXTDescription.Border.Class = "TextBoxBorder";
            this.TXTDescription.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.TXTDescription.Location = new System.Drawing.Point(20, 132);
            this.TXTDescription.Name = "TXTDescription";
            this.TXTDescription.Size = new System.Drawing.Size(445, 22);
            this.TXTDescription.TabIndex = 13;
            // 
            // BtnAccept
            // 
            this.BtnAccept.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton;
            this.BtnAccept.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left)));
            this.BtnAccept.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground;
            this.BtnAccept.Location = new System.Drawing.Point(87, 189);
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
            this.BtnCancel.Location = new System.Drawing.Point(6, 189);
            this.BtnCancel.Name = "BtnCancel";
            this.BtnCancel.Size = new System.Drawing.Size(75, 36);
            this.BtnCancel.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled;
            this.BtnCancel.TabIndex = 2;
            this.BtnCancel.Text = "انصراف";
            this.BtnCancel.Click += new System.EventHandler(this.BtnCancel_Click);
            // 
            // FRMCheckPardakhtani
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(7F, 13F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(580, 231);
            this.Controls.Add(this.BtnCancel);
            this.Controls.Add(this.BtnAccept);
            this.Controls.Add(this.groupPanel1);
            this.Font = new System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog;
            this.KeyPreview = true;
            this.MaximizeBox = false;
            this.MinimizeBox = false;
            this.Name = "FRMCheckPardakhtani";
            this.RightToLeft = System.Windows.Forms.RightToLeft.Yes;
            this.ShowInTaskbar = false;
            this.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent;
            this.Text = "چک پرداختنی";
            this.KeyDown += new System.Windows.Forms.KeyEventHandler(this.FRMCheckPardakhtani_KeyDown);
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
        private DevComponents.DotNetBar.Controls.TextBoxX TXTGirande;
        private DevComponents.DotNetBar.ButtonX BtnSelectGirande;
        private DevComponents.DotNetBar.LabelX labelX5;
        private DevComponents.DotNetBar.Controls.TextBoxX TXTBank;
        private DevComponents.DotNetBar.ButtonX BtnSelectBank;
        private DevComponents.DotNetBar.LabelX labelX6;
        private DevComponents.DotNetBar.Controls.TextBoxX TXTDescription;
        private DevComponents.DotNetBar.ButtonX BtnAccept;
        private DevComponents.DotNetBar.ButtonX BtnCancel;
    }
}
