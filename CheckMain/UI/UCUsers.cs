/*
 * Shows every row of the UserCheck table in a read-only grid, through userCheckBindingSource,
 * which is bound once in the constructor to the dS.UserCheck table. LoadData clears and refills
 * that same table, so the binding never needs resetting. Add and Edit open FRMUsers as a dialog
 * and reload only when it returns OK; Delete asks first, deletes through ClsUser, then reloads.
 * Typing in TxtSearch hands the text to CLSListPanel.Search with the NameUser and Description
 * columns, and double-clicking the grid chooses Add or Edit.
 */
using System;
using System.Data.OleDb;
using System.Windows.Forms;
using CheckMain.Bussinesse;
using CheckMain.FORMS;

namespace CheckMain.UI
{
    /// <summary>
    /// The list of users, every row of table UserCheck; FRMUsers adds and edits them.
    /// </summary>
    public partial class UCUsers : UserControl
    {
        public UCUsers()
        {
            InitializeComponent();
            CLSListPanel.Join(TxtSearch, DGrid);
            // dS is not null here: field initializers run before the constructor body, even though
            // the field is declared below.
            userCheckBindingSource.DataSource = dS.UserCheck;
        }

        DS dS = new DS();

        public void LoadData()
        {
            DGrid.Focus();
            DGrid.Font = FontKolForms.FontProgram;
            DGrid.DefaultCellStyle.Font = DGrid.Font;
            // Rows are 9 pixels taller than the font; a font height of 13 gives rows of 22.
            DGrid.RowTemplate.Height = DGrid.Font.Height + 9;
            try
            {
                // Clearing first keeps Fill from adding a second copy of the rows and drops users
                // deleted since the last load.
                dS.UserCheck.Clear();
                OleDbDataAdapter DA = new OleDbDataAdapter("select * from UserCheck", CheckSettings.Connection.OLEDBCN());
                DA.Fill(dS.UserCheck);
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message, "پیغام سیستم");
            }
        }

        #region Events
        public void BtnAdd_Click(object sender, EventArgs e)
        {
            // The handler is public and also reached through PerformClick, so a hidden or disabled
            // button blocks every caller, not only mouse clicks.
            if (BtnAdd.Enabled == false || BtnAdd.Visible == false) { return; }
            try
            {
                FRMUsers frm = new FRMUsers();
                if (frm.ShowDialog() == DialogResult.OK)
                {
                    LoadData();
                }
                // A form shown with ShowDialog is not disposed when it closes, so it is disposed
                // here.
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
                int id = CLSListPanel.SelectedID(DGrid, DGID);
                // An id of 0 is taken as no selected row, and nothing happens.
                if (id == 0) { return; }
                FRMUsers frm = new FRMUsers(id);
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
                int id = CLSListPanel.SelectedID(DGrid, DGID);
                if (id == 0) { return; }
                if (CLSListPanel.AskDelete("مایل به حذف کاربر انتخاب شده هستید ؟"))
                {
                    new ClsUser().Delete(id);
                    LoadData();
                }
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message, "پیغام سیستم");
            }
        }
        private void BtnExit_Click(object sender, EventArgs e)
        {
            // The control is only hidden, so it keeps its data until it is shown again.
            Hide();
        }
        void TxtSearch_TextChanged(object sender, EventArgs e)
        {
            CLSListPanel.Search(userCheckBindingSource, TxtSearch.Text, "NameUser", "Description");
        }
        private void DGrid_DoubleClick(object sender, EventArgs e)
        {
            // An empty grid has nothing to edit, so a double-click starts a new user instead.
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
