namespace CheckMain.FORMS
{
    partial class FRMYadAvari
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
            this.DGYaddasht = new System.Windows.Forms.DataGridView();
            this.DGTitle = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DGText = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DGYadavariDateSH = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.BtnClose = new System.Windows.Forms.Button();
            ((System.ComponentModel.ISupportInitialize)(this.DGYaddasht)).BeginInit();
            this.SuspendLayout();
            // 
            // DGYaddasht
            // 
            this.DGYaddasht.AllowUserToAddRows = false;
            this.DGYaddasht.AllowUserToDeleteRows = false;
            this.DGYaddasht.Anchor = ((System.Windows.Forms.AnchorStyles)((((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Bottom) 
            | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right)));
            this.DGYaddasht.AutoGenerateColumns = false;
            this.DGYaddasht.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill;
            this.DGYaddasht.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] {
            this.DGTitle,
            this.DGText,
            this.DGYadavariDateSH});
            this.DGYaddasht.Location = new System.Drawing.Point(12, 12);
            this.DGYaddasht.Name = "DGYaddasht";
            this.DGYaddasht.ReadOnly = true;
            this.DGYaddasht.RowHeadersVisible = false;
            this.DGYaddasht.Size = new System.Drawing.Size(560, 260);
            this.DGYaddasht.TabIndex = 0;
            // 
            // DGTitle
            // 
            this.DGTitle.DataPropertyName = "Title";
            this.DGTitle.HeaderText = "عنوان";
            this.DGTitle.Name = "DGTitle";
            this.DGTitle.ReadOnly = true;
            // 
            // DGText
            // 
            this.DGText.DataPropertyName = "Text";
            this.DGText.FillWeight = 200F;
            this.DGText.HeaderText = "متن";
            this.DGText.Name = "DGText";
            this.DGText.ReadOnly = true;
            // 
            // DGYadavariDateSH
            // 
            this.DGYadavariDateSH.DataPropertyName = "YadavariDateSH";
            this.DGYadavariDateSH.HeaderText = "تاریخ یادآوری";
            this.DGYadavariDateSH.Name = "DGYadavariDateSH";
            this.DGYadavariDateSH.ReadOnly = true;
            // 
            // BtnClose
            // 
            this.BtnClose.Anchor = System.Windows.Forms.AnchorStyles.Bottom;
            this.BtnClose.DialogResult = System.Windows.Forms.DialogResult.OK;
            this.BtnClose.Location = new System.Drawing.Point(252, 282);
            this.BtnClose.Name = "BtnClose";
            this.BtnClose.Size = new System.Drawing.Size(80, 28);
            this.BtnClose.TabIndex = 1;
            this.BtnClose.Text = "بستن";
            // 
            // FRMYadAvari
            // 
            this.AcceptButton = this.BtnClose;
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.CancelButton = this.BtnClose;
            this.ClientSize = new System.Drawing.Size(584, 320);
            this.Controls.Add(this.BtnClose);
            this.Controls.Add(this.DGYaddasht);
            this.Name = "FRMYadAvari";
            this.RightToLeft = System.Windows.Forms.RightToLeft.Yes;
            this.RightToLeftLayout = true;
            this.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent;
            this.Text = "یادآوری";
            ((System.ComponentModel.ISupportInitialize)(this.DGYaddasht)).EndInit();
            this.ResumeLayout(false);

        }

        #endregion

        private System.Windows.Forms.DataGridView DGYaddasht;
        private System.Windows.Forms.DataGridViewTextBoxColumn DGTitle;
        private System.Windows.Forms.DataGridViewTextBoxColumn DGText;
        private System.Windows.Forms.DataGridViewTextBoxColumn DGYadavariDateSH;
        private System.Windows.Forms.Button BtnClose;
    }
}
