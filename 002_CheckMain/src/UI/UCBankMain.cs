using System;
using System.Windows.Forms;
using CheckMain.Bussinesse;
using CheckMain.FORMS;

namespace CheckMain.UI
{
    /// <summary>
    /// The list of banks: the Bank rows whose ST is true, in CLSData.GlobalDS. With SelectMode on it
    /// is a picker: a double click, Enter or the select button hands the current bank on through
    /// SelectedID, SelectedName and the Selected event.
    /// </summary>
    public partial class UCBankMain : UserControl
    {
        public UCBankMain()
        {
            InitializeComponent();
            CLSListPanel.Join(TxtSearch, DGrid);
            bankBindingSource.DataSource = CLSData.GlobalDS.Bank;
        }

        bool _SelectMode = false;
        /// <summary>
        /// Shows the select button and makes a double click or Enter choose the current bank.
        /// </summary>
        public bool SelectMode
        {
            get { return _SelectMode; }
            set { _SelectMode = value; BtnSelect.Visible = value; }
        }
        /// <summary>
        /// Raised in SelectMode when a bank is chosen; a modal form that holds the panel is then
        /// closed with OK.
        /// </summary>
        public event EventHandler Selected;
        /// <summary>
        /// ID of the current bank, 0 when the list is empty.
        /// </summary>
        public int SelectedID
        {
            get { return CLSListPanel.SelectedID(DGrid, DGID); }
        }
        /// <summary>
        /// FullName (name and branch) of the current bank, "" when the list is empty.
        /// </summary>
        public string SelectedName
        {
            get { return SelectedID == 0 ? "" : DGrid[DGFullName.Index, DGrid.CurrentRow.Index].Value.ToString(); }
        }

        public void LoadData()
        {
            DGrid.Focus();
            DGrid.Font = FontKolForms.FontProgram;
            CLSData.LoadDataBank();
        }

        #region Events
        public void BtnAdd_Click_2(object sender, EventArgs e)
        {
            if (BtnAdd.Enabled == false || BtnAdd.Visible == false) { return; }
            try
            {
                FRMBank frm = new FRMBank();
                if (frm.ShowDialog() == DialogResult.OK)
                {
                    LoadData();
                }
                frm.Dispose();
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message, "پیغام سیستم");
            }
        }
        public void btnEdit_Click(object sender, EventArgs e)
        {
            if (BtnEdit.Enabled == false || BtnEdit.Visible == false) { return; }
            try
            {
                int id = SelectedID;
                if (id == 0) { return; }
                FRMBank frm = new FRMBank(id);
                if (frm.ShowDialog() == DialogResult.OK)
                {
                    LoadData();
                }
                frm.Dispose();
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message, "پیغام سیستم");
            }
        }
        public void BtnDelete_Click(object sender, EventArgs e)
        {
            if (BtnDelete.Enabled == false || BtnDelete.Visible == false) { return; }
            try
            {
                int id = SelectedID;
                if (id == 0) { return; }
                if (CLSListPanel.AskDelete("مایل به حذف بانک انتخاب شده هستید ؟"))
                {
                    new CLSBank().Delete(id);
                    LoadData();
                }
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message, "پیغام سیستم");
            }
        }
        private void BtnSelect_Click(object sender, EventArgs e)
        {
            if (SelectedID != 0)
            {
                CLSListPanel.Choose(this, Selected);
            }
        }
        private void BtnExit_Click(object sender, EventArgs e)
        {
            CLSListPanel.Exit(this, SelectMode);
        }
        void TxtSearch_TextChanged(object sender, EventArgs e)
        {
            CLSListPanel.Search(bankBindingSource, TxtSearch.Text, "Name", "HesabNo", "Shobe");
        }
        void DGrid_KeyDown(object sender, KeyEventArgs e)
        {
            if (SelectMode && e.KeyCode == Keys.Return)
            {
                e.Handled = true;
                BtnSelect.PerformClick();
            }
        }
        /// <summary>
        /// In SelectMode a double click chooses; otherwise an empty grid opens the add form and a
        /// row opens in the edit form.
        /// </summary>
        private void DGrid_DoubleClick(object sender, EventArgs e)
        {
            if (SelectMode)
            {
                BtnSelect.PerformClick();
            }
            else if (DGrid.RowCount == 0)
            {
                BtnAdd.PerformClick();
            }
            else
            {
                BtnEdit.PerformClick();
            }
        }
        #endregion
    }
}
