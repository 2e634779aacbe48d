using System;
using System.Windows.Forms;
using CheckMain.Bussinesse;
using CheckMain.UI;

namespace CheckMain.FORMS.Checks
{
    /// <summary>
    /// "صدور چک دریافتنی": a new received cheque (FRMCheckDaryaftani()) or an existing one
    /// (FRMCheckDaryaftani(ID)), over CLSCheckM. A new cheque starts as موجود. Closes with OK once
    /// saved.
    /// </summary>
    public partial class FRMCheckDaryaftani : Form
    {
        CLSCheckM _Check;

        public FRMCheckDaryaftani() : this(0)
        {
        }
        public FRMCheckDaryaftani(int ID)
        {
            InitializeComponent();
            _Check = new CLSCheckM(ID);
            if (_Check.ID == 0)
            {
                _Check.ST = ENStatus.mojod;
                return;
            }
            TXTNumber.Text = _Check.NUmber;
            TXTPrice.Text = _Check.Price.ToString("0");
            TXTSarresid.ShamsiDate = _Check.SarresidSH;
            TXTReceptionDate.ShamsiDate = _Check.ReceptionDateSH;
            TXTPardazande.Text = _Check.PardazandehName;
            TXTBank.Text = _Check.Bank;
            TXTHesabNO.Text = _Check.HesabNO;
            TXTPoshtNomreh.Text = _Check.PoshtNomreh;
            CHKAmani.Checked = _Check.Amani;
            CHKPersonal.Checked = _Check.Personal;
            TXTDescription.Text = _Check.Description;
        }

        /// <summary>
        /// Shows a list panel in SelectMode in a modal window, which the panel answers with OK once
        /// a row is chosen and with Cancel on its exit button. The panel leaves the window before
        /// the window is disposed, so that its choice can still be read.
        /// </summary>
        internal static bool Pick(UserControl panel, Action load, string title)
        {
            using (Form form = new Form())
            {
                form.Text = title;
                form.Font = new System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Bold);
                form.RightToLeft = RightToLeft.Yes;
                form.ClientSize = new System.Drawing.Size(760, 450);
                form.StartPosition = FormStartPosition.CenterParent;
                form.ShowInTaskbar = false;
                form.MinimizeBox = false;
                panel.Dock = DockStyle.Fill;
                form.Controls.Add(panel);
                load();
                bool chosen = form.ShowDialog() == DialogResult.OK;
                form.Controls.Remove(panel);
                return chosen;
            }
        }

        /// <summary>
        /// Both cheque dialogs save only with a number and an amount; otherwise the empty box gets
        /// the focus and a message.
        /// </summary>
        internal static bool CheckInput(TextBox number, CurrencyTextBox.CurrencyTextBox price, out decimal value)
        {
            value = 0;
            if (number.Text.Trim() == "")
            {
                number.Focus();
                MessageBox.Show("شماره چک وارد نشده است", "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign);
                return false;
            }
            if (!decimal.TryParse(price.Text, out value))
            {
                price.Focus();
                MessageBox.Show("مبلغ چک وارد نشده است", "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign);
                return false;
            }
            return true;
        }

        private void BtnSelectPardazande_Click(object sender, EventArgs e)
        {
            try
            {
                UCMokhatabMain uc = new UCMokhatabMain();
                uc.SelectMode = true;
                if (Pick(uc, uc.LoadData, "انتخاب پرداخت کننده"))
                {
                    _Check.PardazandehID = uc.SelectedID;
                    TXTPardazande.Text = uc.SelectedName;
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
            if (!CheckInput(TXTNumber, TXTPrice, out price))
            {
                return;
            }
            try
            {
                _Check.NUmber = TXTNumber.Text;
                _Check.Price = price;
                _Check.SarresidM = CurrencyTextBox.CLSCalendar.ShamsiToMiladi(TXTSarresid.Text);
                _Check.ReceptionDateM = CurrencyTextBox.CLSCalendar.ShamsiToMiladi(TXTReceptionDate.Text);
                _Check.Bank = TXTBank.Text;
                _Check.HesabNO = TXTHesabNO.Text;
                _Check.PoshtNomreh = TXTPoshtNomreh.Text;
                _Check.Amani = CHKAmani.Checked;
                _Check.Personal = CHKPersonal.Checked;
                _Check.Description = TXTDescription.Text;
                _Check.Save();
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
        private void FRMCheckDaryaftani_KeyDown(object sender, KeyEventArgs e)
        {
            switch (e.KeyCode)
            {
                case Keys.Escape:
                    BtnCancel_Click(sender, e);
                    return;
                case Keys.Return:
                    if (ActiveControl is ButtonBase || ActiveControl is CurrencyTextBox.CurrencyTextBox) { return; }
                    e.Handled = true;
                    SendKeys.Send("{tab}");
                    return;
            }
        }
    }
}
