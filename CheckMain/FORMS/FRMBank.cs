/*
 * The constructor fills the name list from CLSData.GlobalDS.BankSuggest, loads a CLSBank for the
 * given ID and copies its fields into the boxes. BtnAccept_Click copies the boxes back into that
 * same object and calls Save. Because _Bank is kept between these two steps, the save goes to the
 * instance that was loaded. The parameterless constructor passes ID 0.
 */
using System;
using System.Windows.Forms;
using CheckMain.Bussinesse;

namespace CheckMain.FORMS
{
    /// <summary>
    /// Defines a bank (FRMBank()) or edits one (FRMBank(ID)); the name list offers the names of
    /// BankSuggest, and any other name may be typed. Closes with OK once saved.
    /// </summary>
    public partial class FRMBank : Form
    {
        /// <summary>
        /// Loaded in the constructor and saved by BtnAccept_Click; the ID it was built with carries
        /// through to Save.
        /// </summary>
        CLSBank _Bank;

        public FRMBank() : this(0)
        {
        }
        public FRMBank(int ID)
        {
            InitializeComponent();
            // Must run before the loop, so GlobalDS.BankSuggest holds rows to read.
            CLSData.LoadDataBankSuggest();
            foreach (DS.BankSuggestRow row in CLSData.GlobalDS.BankSuggest)
            {
                // Rows with a null Name are skipped, because a typed row's Name getter throws on
                // null.
                if (!row.IsNameNull()) { CmbName.Items.Add(row.Name); }
            }
            _Bank = new CLSBank(ID);
            // Text is set rather than SelectedItem, so a stored name that is not among the
            // suggestions still shows.
            CmbName.Text = _Bank.Name;
            TxtShobe.Text = _Bank.Shobe;
            TxtHesabNO.Text = _Bank.HesabNO;
            TxtTel.Text = _Bank.Tel;
            TxtTel2.Text = _Bank.Tel2;
            TxtADD.Text = _Bank.ADD;
            TxtDescription.Text = _Bank.Description;
        }

        private void BtnAccept_Click(object sender, EventArgs e)
        {
            if (CmbName.Text.Trim() == "")
            {
                CmbName.Focus();
                MessageBox.Show("نام بانک وارد نشده است", "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign);
                return;
            }
            // An exception from a setter or from Save is shown, and the form stays open with the
            // typed values so the user can retry.
            try
            {
                _Bank.Name = CmbName.Text;
                _Bank.Shobe = TxtShobe.Text;
                _Bank.HesabNO = TxtHesabNO.Text;
                _Bank.Tel = TxtTel.Text;
                _Bank.Tel2 = TxtTel2.Text;
                _Bank.ADD = TxtADD.Text;
                _Bank.Description = TxtDescription.Text;
                _Bank.Save();
                // Set before Close, so the caller's ShowDialog returns OK.
                DialogResult = DialogResult.OK;
                Close();
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message, "پیغام سیستم");
            }
        }
        private void BtnCancel_Click(object sender, EventArgs e)
        {
            DialogResult = DialogResult.Cancel;
            Close();
        }
        /// <summary>
        /// KeyPreview is on: Enter moves on like Tab, except on a button, and Escape
        /// cancels.
        /// </summary>
        private void FRMBank_KeyDown(object sender, KeyEventArgs e)
        {
            switch (e.KeyCode)
            {
                case Keys.Escape:
                    // Escape reuses the cancel handler, so the form closes with
                    // DialogResult.Cancel.
                    BtnCancel_Click(sender, e);
                    return;
                case Keys.Return:
                    // On a button, Enter is left unhandled so it still reaches the button.
                    if (ActiveControl is ButtonBase) { return; }
                    // Marking the key handled keeps Enter from the focused control, and the queued
                    // Tab moves focus on in tab order.
                    e.Handled = true;
                    SendKeys.Send("{tab}");
                    return;
            }
        }
    }
}
