/*
 * Lists bank rows from the shared CLSData.GlobalDS.Bank table and lets the user add, edit, delete
 * and search them. Add and edit open FRMBank as a modal dialog and call LoadData only when it
 * returns OK. LoadData restyles DGrid and then reloads the bank data through CLSData.LoadDataBank.
 * Delete asks for confirmation, removes the row by id through CLSBank, then reloads. Each action
 * handler catches exceptions and shows their message in a box.
 */
using System;
using System.Windows.Forms;
using CheckMain.Bussinesse;
using CheckMain.FORMS;

namespace CheckMain.UI
{
    /// <summary>
    /// The list of banks: the Bank rows whose ST is true, in CLSData.GlobalDS; in SelectMode a
    /// picker (UCPicker).
    /// </summary>
    public partial class UCBankMain : UCPicker
    {
        public UCBankMain()
        {
            InitializeComponent();
            CLSListPanel.Join(TxtSearch, DGrid);
            JoinPicker(DGrid, DGID, DGFullName, BtnSelect, BtnAdd, BtnEdit);
            bankBindingSource.DataSource = CLSData.GlobalDS.Bank;
        }

        public void LoadData()
        {
            DGrid.Focus();
            DGrid.Font = FontKolForms.FontProgram;
            DGrid.DefaultCellStyle.Font = DGrid.Font;
            // Rows are sized from the program font. For example, a font height of 13 gives rows 22
            // pixels high.
            DGrid.RowTemplate.Height = DGrid.Font.Height + 9;
            CLSData.LoadDataBank();
        }

        #region Events
        public void BtnAdd_Click_2(object sender, EventArgs e)
        {
            // The handler is public, so it can be called directly. This guard keeps a disabled or
            // hidden button from acting.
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
                // An id of 0 is treated as no selection, so the handler does nothing.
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
        void TxtSearch_TextChanged(object sender, EventArgs e)
        {
            // The filter is applied again on every text change and matches across the Name,
            // HesabNo and Shobe columns.
            CLSListPanel.Search(bankBindingSource, TxtSearch.Text, "Name", "HesabNo", "Shobe");
        }
        #endregion
    }
}
