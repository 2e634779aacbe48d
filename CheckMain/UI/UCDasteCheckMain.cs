/*
 * Lists chequebooks from the DasteCheck table and lets the user add, edit or delete one. LoadData
 * refills the form's own DasteCheck table, which the grid shows through a binding source, and the
 * search box filters that source. Add and Edit both go through ShowDaste, which puts a
 * CLSDasteCheck into the edit box and enables it. Save checks the input, writes that object,
 * closes the box and reloads. Delete asks first, deletes by the selected Number and reloads.
 */
using System;
using System.Data.OleDb;
using System.Windows.Forms;
using CheckMain.Bussinesse;

namespace CheckMain.UI
{
    /// <summary>
    /// The chequebooks, the DasteCheck rows that Delete has not set to ST false, keyed by Number.
    /// A chequebook is added and edited in the box under the list: its bank, from the banks of
    /// CLSData, and its number.
    /// </summary>
    public partial class UCDasteCheckMain : UserControl
    {
        public UCDasteCheckMain()
        {
            InitializeComponent();
            CLSListPanel.Join(TxtSearch, DGrid);
            dasteCheckBindingSource.DataSource = dS.DasteCheck;
            CmbBank.DataSource = CLSData.GlobalDS.Bank;
        }

        DS dS = new DS();
        /// <summary>
        /// The chequebook in the box under the list; its Number is 0 for a new one.
        /// </summary>
        CLSDasteCheck _Daste = new CLSDasteCheck();

        public void LoadData()
        {
            DGrid.Focus();
            DGrid.Font = FontKolForms.FontProgram;
            DGrid.DefaultCellStyle.Font = DGrid.Font;
            // Rows are 9 pixels taller than the font; for example, a 13-pixel font gives 22-pixel
            // rows.
            DGrid.RowTemplate.Height = DGrid.Font.Height + 9;
            CLSData.LoadDataBank();
            try
            {
                // The table is cleared before Fill so that rows no longer passing the ST filter,
                // such as one just deleted, drop out of the grid.
                dS.DasteCheck.Clear();
                OleDbDataAdapter DA = new OleDbDataAdapter("select * from DasteCheck where [ST]<>false", CheckSettings.Connection.OLEDBCN());
                DA.Fill(dS.DasteCheck);
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message, "پیغام سیستم");
            }
        }

        #region Events
        public void BtnAdd_Click(object sender, EventArgs e)
        {
            // These handlers are public and are also reached through PerformClick from a grid
            // double-click, so a hidden or disabled button is checked here and does nothing.
            if (BtnAdd.Enabled == false || BtnAdd.Visible == false) { return; }
            try
            {
                ShowDaste(new CLSDasteCheck());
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
                int id = CLSListPanel.SelectedID(DGrid, DGNumber);
                // An id of 0 is taken to mean no row is selected, and nothing happens.
                if (id == 0) { return; }
                ShowDaste(new CLSDasteCheck(id));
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
                int id = CLSListPanel.SelectedID(DGrid, DGNumber);
                if (id == 0) { return; }
                if (CLSListPanel.AskDelete("مایل به حذف دسته چک انتخاب شده هستید ؟"))
                {
                    new CLSDasteCheck().Delete(id);
                    LoadData();
                }
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message, "پیغام سیستم");
            }
        }
        void ShowDaste(CLSDasteCheck daste)
        {
            _Daste = daste;
            // A Number of 0 marks a new chequebook, so the box starts empty instead of showing
            // "0".
            TxtNumber.Text = daste.Number == 0 ? "" : daste.Number.ToString();
            // For a new chequebook the bank list keeps whatever bank it already shows.
            if (daste.Number != 0)
            {
                CmbBank.SelectedValue = daste.BankID;
            }
            groupPanel3.Enabled = true;
            CmbBank.Focus();
        }
        private void BtnSave_Click(object sender, EventArgs e)
        {
            int number;
            // Rejects text that is not a whole number, as well as zero and negatives. For example,
            // "12a", "0" and "-5" all stop here, and values beyond the int range fail TryParse.
            if (int.TryParse(TxtNumber.Text, out number) == false || number <= 0)
            {
                TxtNumber.Focus();
                MessageBox.Show("شماره دسته چک وارد نشده است", "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign);
                return;
            }
            if (CmbBank.SelectedValue == null)
            {
                CmbBank.Focus();
                MessageBox.Show("بانک مشخص نشده است", "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign);
                return;
            }
            try
            {
                _Daste.Number = number;
                _Daste.BankID = Convert.ToInt32(CmbBank.SelectedValue);
                _Daste.BankName = CmbBank.Text;
                // Every save, an edit included, sets the status to Pardakhtani along with its
                // display name.
                _Daste.ST = (int)ENST.Pardakhtani;
                _Daste.STName = "پرداختنی";
                _Daste.Save();
                // The box is cleared and disabled before the reload, so the form goes back to list
                // mode.
                BtnCancel_Click(sender, e);
                LoadData();
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message, "پیغام سیستم");
            }
        }
        private void BtnCancel_Click(object sender, EventArgs e)
        {
            TxtNumber.Text = "";
            groupPanel3.Enabled = false;
        }
        private void BtnExit_Click(object sender, EventArgs e)
        {
            Hide();
        }
        void TxtSearch_TextChanged(object sender, EventArgs e)
        {
            // Number is converted to a string in the filter expression so the typed text can match
            // it, as well as matching BankName.
            CLSListPanel.Search(dasteCheckBindingSource, TxtSearch.Text, "BankName", "Convert(Number, 'System.String')");
        }
        private void DGrid_DoubleClick(object sender, EventArgs e)
        {
            // On an empty grid a double-click starts a new chequebook instead of editing one.
            if (DGrid.RowCount == 0)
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
