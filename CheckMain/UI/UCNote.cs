/*
 * Lists the rows of table Yaddasht in a grid bound through yaddashtBindingSource to the dataset
 * dS, and edits one note at a time in a box under the grid. Add and edit both pass a CLSYaddasht
 * to ShowNote, which stores it in _Note, fills the fields and enables the box. Save copies the
 * fields back into that same _Note, saves it, clears and disables the box, then reloads the table.
 * Delete asks first, deletes by ID and reloads. The constructor only binds the grid, so LoadData
 * must be called to fill it.
 */
using System;
using System.Data.OleDb;
using System.Windows.Forms;
using CheckMain.Bussinesse;

namespace CheckMain.UI
{
    /// <summary>
    /// The notes, every row of table Yaddasht. A note is added and edited in the box under the
    /// list: title, text and the Shamsi reminder date.
    /// </summary>
    public partial class UCNote : UserControl
    {
        public UCNote()
        {
            InitializeComponent();
            CLSListPanel.Join(TxtSearch, DGrid);
            // The binding points at the dS.Yaddasht table object itself, and LoadData refills that
            // same object, so the binding stays attached across reloads.
            yaddashtBindingSource.DataSource = dS.Yaddasht;
        }

        DS dS = new DS();
        /// <summary>
        /// The note in the box under the list; its ID is 0 for a new one.
        /// </summary>
        CLSYaddasht _Note = new CLSYaddasht();

        public void LoadData()
        {
            DGrid.Focus();
            DGrid.Font = FontKolForms.FontProgram;
            DGrid.DefaultCellStyle.Font = DGrid.Font;
            DGrid.RowTemplate.Height = DGrid.Font.Height + 9;
            try
            {
                // Emptied before Fill, so the table holds only the rows of this query.
                dS.Yaddasht.Clear();
                OleDbDataAdapter DA = new OleDbDataAdapter("select * from Yaddasht", CheckSettings.Connection.OLEDBCN());
                DA.Fill(dS.Yaddasht);
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message, "پیغام سیستم");
            }
        }

        #region Events
        public void BtnAdd_Click(object sender, EventArgs e)
        {
            // Returns when the button is disabled or hidden, so a direct call cannot go past the
            // button's state.
            if (BtnAdd.Enabled == false || BtnAdd.Visible == false) { return; }
            try
            {
                ShowNote(new CLSYaddasht());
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
                // An ID of 0 means no current row, so there is nothing to edit.
                if (id == 0) { return; }
                ShowNote(new CLSYaddasht(id));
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
                if (CLSListPanel.AskDelete("مایل به حذف یادداشت انتخاب شده هستید ؟"))
                {
                    // Deletes by ID without loading the note, then reloads so the grid drops the
                    // row.
                    new CLSYaddasht().Delete(id);
                    LoadData();
                }
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message, "پیغام سیستم");
            }
        }
        void ShowNote(CLSYaddasht note)
        {
            _Note = note;
            TxtTitle.Text = note.Title;
            TxtText.Text = note.Text;
            // A new note (ID 0) starts with today's date; an existing one shows its stored
            // reminder date.
            farsiDate1.MiladiDate = note.ID == 0 ? DateTime.Now : note.YadavariDateM;
            groupPanel3.Enabled = true;
            TxtTitle.Focus();
        }
        private void BtnSave_Click(object sender, EventArgs e)
        {
            if (TxtTitle.Text.Trim() == "")
            {
                TxtTitle.Focus();
                MessageBox.Show("عنوان یادداشت وارد نشده است", "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign);
                return;
            }
            try
            {
                _Note.Title = TxtTitle.Text;
                _Note.Text = TxtText.Text;
                // DateM is set only when the ID is 0, so editing a note keeps its first date.
                if (_Note.ID == 0)
                {
                    _Note.DateM = DateTime.Now;
                }
                _Note.YadavariDateM = farsiDate1.MiladiDate;
                _Note.Save();
                // Reuses Cancel to clear the fields and disable the box before the reload.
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
            TxtTitle.Text = "";
            TxtText.Text = "";
            groupPanel3.Enabled = false;
        }
        private void BtnExit_Click(object sender, EventArgs e)
        {
            Hide();
        }
        void TxtSearch_TextChanged(object sender, EventArgs e)
        {
            CLSListPanel.Search(yaddashtBindingSource, TxtSearch.Text, "Title", "Text");
        }
        private void DGrid_DoubleClick(object sender, EventArgs e)
        {
            // With no rows, a double click adds a note; otherwise it edits the current row.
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
