/*
 * Edits one issued cheque held in a single CLSCheckSH that lives as long as the form. The
 * constructor loads the cheque and copies its fields into the controls. The two picker buttons
 * write the payee and bank choices straight into that object, and Accept copies the typed fields
 * back and saves. Picking goes through FRMCheckDaryaftani.Pick and input checks through
 * FRMCheckDaryaftani.CheckInput, so this form shares those helpers with the received-cheque form.
 * A failed save leaves the form open with its edits kept.
 */
using System;
using System.Windows.Forms;
using CheckMain.Bussinesse;
using CheckMain.UI;

namespace CheckMain.FORMS.Checks
{
    /// <summary>
    /// "صدور چک پرداختنی": a new issued cheque (FRMCheckPardakhtani()) or an existing one
    /// (FRMCheckPardakhtani(ID)), over CLSCheckSH; a new cheque starts as پرداختنی. The payee comes
    /// from the persons and the bank from the banks, each picked in SelectMode. Closes with OK once
    /// saved.
    /// </summary>
    public partial class FRMCheckPardakhtani : Form
    {
        /// <summary>
        /// Shared by every handler; a pick changes it at once, before Accept is pressed.
        /// </summary>
        CLSCheckSH _Check;

        public FRMCheckPardakhtani() : this(0)
        {
        }
        public FRMCheckPardakhtani(int ID)
        {
            InitializeComponent();
            _Check = new CLSCheckSH(ID);
            // When the loaded record's ID is 0, the controls keep their designer defaults.
            if (_Check.ID == 0)
            {
                return;
            }
            TXTNumber.Text = _Check.NUmber;
            // The "0" format drops decimals and group separators, so 1500000.40 shows as 1500000.
            TXTPrice.Text = _Check.Price.ToString("0");
            TXTSarresid.ShamsiDate = _Check.SarresidSH;
            TXTGirande.Text = _Check.GirandehName;
            TXTBank.Text = _Check.BankName;
            TXTDescription.Text = _Check.Description;
        }

        private void BtnSelectGirande_Click(object sender, EventArgs e)
        {
            try
            {
                UCMokhatabMain uc = new UCMokhatabMain();
                uc.SelectMode = true;
                // The selection is copied only when Pick returns true; the control is disposed
                // after a normal return either way.
                if (FRMCheckDaryaftani.Pick(uc, uc.LoadData, "انتخاب گیرنده"))
                {
                    _Check.GirandehID = uc.SelectedID;
                    TXTGirande.Text = uc.SelectedName;
                }
                uc.Dispose();
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message, "پیغام سیستم");
            }
        }

        private void BtnSelectBank_Click(object sender, EventArgs e)
        {
            try
            {
                UCBankMain uc = new UCBankMain();
                uc.SelectMode = true;
                if (FRMCheckDaryaftani.Pick(uc, uc.LoadData, "انتخاب بانک"))
                {
                    _Check.BankID = uc.SelectedID;
                    _Check.BankName = uc.SelectedName;
                    TXTBank.Text = uc.SelectedName;
                }
                uc.Dispose();
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message, "پیغام سیستم");
            }
        }

        private void BtnAccept_Click(object sender, EventArgs e)
        {
            decimal price;
            // CheckInput checks the number and amount and hands back the parsed amount; on false
            // nothing is changed and the form stays open.
            if (!FRMCheckDaryaftani.CheckInput(TXTNumber, TXTPrice, out price))
            {
                return;
            }
            try
            {
                _Check.NUmber = TXTNumber.Text;
                _Check.Price = price;
                // The due date is converted from the Shamsi text to a Gregorian value before
                // saving.
                _Check.SarresidM = CurrencyTextBox.CLSCalendar.ShamsiToMiladi(TXTSarresid.Text);
                _Check.Description = TXTDescription.Text;
                _Check.Save();
                // Setting DialogResult before Close lets ShowDialog return OK to the caller.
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
        /// KeyPreview is on: Enter moves on like Tab, except on a button and on the amount, which
        /// moves on by itself; Escape cancels.
        /// </summary>
        private void FRMCheckPardakhtani_KeyDown(object sender, KeyEventArgs e)
        {
            switch (e.KeyCode)
            {
                case Keys.Escape:
                    BtnCancel_Click(sender, e);
                    return;
                case Keys.Return:
                    if (ActiveControl is ButtonBase || ActiveControl is CurrencyTextBox.CurrencyTextBox) { return; }
                    // Handled keeps the Enter from reaching the focused control, so only the sent
                    // Tab acts.
                    e.Handled = true;
                    SendKeys.Send("{tab}");
                    return;
            }
        }
    }
}
