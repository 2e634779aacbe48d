namespace CheckMain.FORMS
{
    partial class FRMSetting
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
            this.label1 = new System.Windows.Forms.Label();
            this.TXTMDB = new System.Windows.Forms.TextBox();
            this.BtnMDB = new System.Windows.Forms.Button();
            this.label2 = new System.Windows.Forms.Label();
            this.TXTFont = new System.Windows.Forms.TextBox();
            this.BtnFont = new System.Windows.Forms.Button();
            this.BtnSave = new System.Windows.Forms.Button();
            this.BtnCancel = new System.Windows.Forms.Button();
            this.openFileDialog1 = new System.Windows.Forms.OpenFileDialog();
            this.fontDialog1 = new System.Windows.Forms.FontDialog();
            this.SuspendLayout();
            // 
            // label1
            // 
            this.label1.Location = new System.Drawing.Point(330, 20);
            this.label1.Name = "label1";
            this.label1.Size = new System.Drawing.Size(90, 23);
            this.label1.TabIndex = 0;
            this.label1.Text = "فایل اطلاعات :";
            // 
            // TXTMDB
            // 
            this.TXTMDB.Location = new System.Drawing.Point(54, 20);
            this.TXTMDB.Name = "TXTMDB";
            this.TXTMDB.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.TXTMDB.Size = new System.Drawing.Size(270, 21);
            this.TXTMDB.TabIndex = 1;
            // 
            // BtnMDB
            // 
            this.BtnMDB.Location = new System.Drawing.Point(12, 19);
            this.BtnMDB.Name = "BtnMDB";
            this.BtnMDB.Size = new System.Drawing.Size(36, 23);
            this.BtnMDB.TabIndex = 2;
            this.BtnMDB.Text = "...";
            this.BtnMDB.Click += new System.EventHandler(this.BtnMDB_Click);
            // 
            // label2
            // 
            this.label2.Location = new System.Drawing.Point(330, 55);
            this.label2.Name = "label2";
            this.label2.Size = new System.Drawing.Size(90, 23);
            this.label2.TabIndex = 3;
            this.label2.Text = "قلم برنامه :";
            // 
            // TXTFont
            // 
            this.TXTFont.Location = new System.Drawing.Point(54, 55);
            this.TXTFont.Name = "TXTFont";
            this.TXTFont.ReadOnly = true;
            this.TXTFont.Size = new System.Drawing.Size(270, 21);
            this.TXTFont.TabIndex = 4;
            // 
            // BtnFont
            // 
            this.BtnFont.Location = new System.Drawing.Point(12, 54);
            this.BtnFont.Name = "BtnFont";
            this.BtnFont.Size = new System.Drawing.Size(36, 23);
            this.BtnFont.TabIndex = 5;
            this.BtnFont.Text = "...";
            this.BtnFont.Click += new System.EventHandler(this.BtnFont_Click);
            // 
            // BtnSave
            // 
            this.BtnSave.Location = new System.Drawing.Point(250, 95);
            this.BtnSave.Name = "BtnSave";
            this.BtnSave.Size = new System.Drawing.Size(80, 28);
            this.BtnSave.TabIndex = 6;
            this.BtnSave.Text = "ذخیره";
            this.BtnSave.Click += new System.EventHandler(this.BtnSave_Click);
            // 
            // BtnCancel
            // 
            this.BtnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel;
            this.BtnCancel.Location = new System.Drawing.Point(160, 95);
            this.BtnCancel.Name = "BtnCancel";
            this.BtnCancel.Size = new System.Drawing.Size(80, 28);
            this.BtnCancel.TabIndex = 7;
            this.BtnCancel.Text = "انصراف";
            // 
            // openFileDialog1
            // 
            this.openFileDialog1.Filter = "Access (*.mdb)|*.mdb|All files|*.*";
            // 
            // FRMSetting
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.CancelButton = this.BtnCancel;
            this.ClientSize = new System.Drawing.Size(430, 140);
            this.Controls.Add(this.BtnCancel);
            this.Controls.Add(this.BtnSave);
            this.Controls.Add(this.BtnFont);
            this.Controls.Add(this.TXTFont);
            this.Controls.Add(this.label2);
            this.Controls.Add(this.BtnMDB);
            this.Controls.Add(this.TXTMDB);
            this.Controls.Add(this.label1);
            this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog;
            this.MaximizeBox = false;
            this.MinimizeBox = false;
            this.Name = "FRMSetting";
            this.RightToLeft = System.Windows.Forms.RightToLeft.Yes;
            this.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent;
            this.Text = "تنظیمات";
            this.ResumeLayout(false);
            this.PerformLayout();

        }

        #endregion

        private System.Windows.Forms.Label label1;
        private System.Windows.Forms.TextBox TXTMDB;
        private System.Windows.Forms.Button BtnMDB;
        private System.Windows.Forms.Label label2;
        private System.Windows.Forms.TextBox TXTFont;
        private System.Windows.Forms.Button BtnFont;
        private System.Windows.Forms.Button BtnSave;
        private System.Windows.Forms.Button BtnCancel;
        private System.Windows.Forms.OpenFileDialog openFileDialog1;
        private System.Windows.Forms.FontDialog fontDialog1;
    }
}
