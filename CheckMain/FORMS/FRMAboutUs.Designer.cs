namespace CheckMain.FORMS
{
    partial class FRMAboutUs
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
            this.LBLName = new System.Windows.Forms.Label();
            this.LBLVersion = new System.Windows.Forms.Label();
            this.BtnOK = new System.Windows.Forms.Button();
            this.SuspendLayout();
            // 
            // LBLName
            // 
            this.LBLName.Font = new System.Drawing.Font("Tahoma", 14F, System.Drawing.FontStyle.Bold);
            this.LBLName.Location = new System.Drawing.Point(12, 20);
            this.LBLName.Name = "LBLName";
            this.LBLName.Size = new System.Drawing.Size(300, 30);
            this.LBLName.TabIndex = 0;
            this.LBLName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            // 
            // LBLVersion
            // 
            this.LBLVersion.Location = new System.Drawing.Point(12, 60);
            this.LBLVersion.Name = "LBLVersion";
            this.LBLVersion.Size = new System.Drawing.Size(300, 23);
            this.LBLVersion.TabIndex = 1;
            this.LBLVersion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            // 
            // BtnOK
            // 
            this.BtnOK.DialogResult = System.Windows.Forms.DialogResult.OK;
            this.BtnOK.Location = new System.Drawing.Point(122, 100);
            this.BtnOK.Name = "BtnOK";
            this.BtnOK.Size = new System.Drawing.Size(80, 28);
            this.BtnOK.TabIndex = 2;
            this.BtnOK.Text = "تایید";
            this.BtnOK.Click += new System.EventHandler(this.BtnOK_Click);
            // 
            // FRMAboutUs
            // 
            this.AcceptButton = this.BtnOK;
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.CancelButton = this.BtnOK;
            this.ClientSize = new System.Drawing.Size(324, 142);
            this.Controls.Add(this.BtnOK);
            this.Controls.Add(this.LBLVersion);
            this.Controls.Add(this.LBLName);
            this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog;
            this.MaximizeBox = false;
            this.MinimizeBox = false;
            this.Name = "FRMAboutUs";
            this.RightToLeft = System.Windows.Forms.RightToLeft.Yes;
            this.RightToLeftLayout = true;
            this.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent;
            this.Text = "درباره ما";
            this.ResumeLayout(false);

        }

        #endregion

        private System.Windows.Forms.Label LBLName;
        private System.Windows.Forms.Label LBLVersion;
        private System.Windows.Forms.Button BtnOK;
    }
}
