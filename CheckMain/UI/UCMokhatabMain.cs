/*
 * Shows the person records of the shared dataset's PhoneBook table in a grid with a search box and
 * add, edit and delete buttons, built on UCPicker. The constructor binds the grid once to that
 * shared table, and LoadData restyles the grid and calls CLSData.LoadPhonebook_Data without
 * rebinding. Add and edit open FRMPerson and reload only when the dialog returns OK, while delete
 * first asks for confirmation.
 */
using System;
using System.Windows.Forms;
using CheckMain.Bussinesse;
using CheckMain.FORMS;

namespace CheckMain.UI
{
    /// <summary>
    /// The list of persons: the PhoneBook rows whose ST is true, in CLSData.GlobalDS; in SelectMode a
    /// picker (UCPicker).
    /// </summary>
    public partial class UCMokhatabMain : UCPicker
    {
        public UCMokhatabMain()
        {
            InitializeComponent();
            // Connects the search box to the grid, then hands JoinPicker the grid, its ID and
            // full-name columns and the select, add and edit buttons.
            CLSListPanel.Join(TxtSearch, DGrid);
            JoinPicker(DGrid, DGID, DGFullName, BtnSelect, BtnAdd, BtnEdit);
            phoneBookBindingSource.DataSource = CLSData.GlobalDS.PhoneBook;
        }

        public void LoadData()
        {
            DGrid.Focus();
            DGrid.Font = FontKolForms.FontProgram;
            DGrid.DefaultCellStyle.Font = DGrid.Font;
            // Row height follows the program font, e.g. a font height of 13 gives rows of 22
            // pixels.
            DGrid.RowTemplate.Height = DGrid.Font.Height + 9;
            CLSData.LoadPhonebook_Data();
        }

        #region Events
        public void BtnAdd_Click_1(object sender, EventArgs e)
        {
            // Returns early when the button is disabled or hidden, so calling this public handler
            // directly cannot bypass that state.
            if (BtnAdd.Enabled == false || BtnAdd.Visible == false) { return; }
            try
            {
                FRMPerson frm = new FRMPerson();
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
                // An id of 0 is taken as no selection, so nothing opens.
                if (id == 0) { return; }
                FRMPerson frm = new FRMPerson(id);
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
                if (CLSListPanel.AskDelete("مایل به حذف شخص انتخاب شده هستید ؟"))
                {
                    new CLSPhonebook(id).Delete();
                    LoadData();
                }
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message, "پیغام سیستم");
            }
        }
        void TxtSearch_TextChanged(object sender, EventArgs e)
        {
            // Filters the binding source on five columns, including both phone fields.
            CLSListPanel.Search(phoneBookBindingSource, TxtSearch.Text, "Name", "Family", "FullName", "Tel1", "Mob1");
        }
        #endregion
    }
}
