/*
 * Binds one ClsUser to the form: the constructor loads it by ID and fills the boxes, and
 * BtnAccept_Click checks the code and name, copies the boxes back into that same object and saves
 * it. Cancel, Escape and a failed check all return without touching _User. ID 0 is treated here as
 * a new user, both for the suggested code and for the duplicate check.
 */
using System;
using System.Windows.Forms;
using CheckMain.Bussinesse;

namespace CheckMain.FORMS
{
    /// <summary>
    /// Defines a user (FRMUsers()), with the code CodeNext offers, or edits one (FRMUsers(ID)). A
    /// code that an active user already has is refused. Closes with OK once saved.
    /// </summary>
    public partial class FRMUsers : Form
    {
        /// <summary>
        /// Loaded once in the constructor and edited in place on accept, so the ID it was loaded
        /// with stays fixed for the dialog's lifetime.
        /// </summary>
        ClsUser _User;

        /// <summary>
        /// Chains to ID 0, the value the rest of the form reads as "new user".
        /// </summary>
        public FRMUsers() : this(0)
        {
        }
        public FRMUsers(int ID)
        {
            InitializeComponent();
            _User = new ClsUser(ID);
            // A new user gets CodeNext's suggestion; an existing one shows its stored Code.
            TxtCode.Text = (_User.ID == 0 ? _User.CodeNext() : _User.Code).ToString();
            TxtName.Text = _User.NameUser;
            TxtPass.Text = _User.PassUser;
            ChbStatuse.Checked = _User.Statuse;
            TxtDescription.Text = _User.Description;
        }

        private void BtnAccept_Click(object sender, EventArgs e)
        {
            int code;
            // TryParse fails on empty text, non-digits or values outside int range, e.g. "12a" or
            // "99999999999".
            if (int.TryParse(TxtCode.Text, out code) == false)
            {
                TxtCode.Focus();
                MessageBox.Show("کد کاربر وارد نشده است", "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign);
                return;
            }
            if (TxtName.Text.Trim() == "")
            {
                TxtName.Focus();
                MessageBox.Show("نام کاربر وارد نشده است", "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign);
                return;
            }
            // A user being edited keeps its own code.
            if ((_User.ID == 0 || code != _User.Code) && ClsUser.IsCodeFree(code) == false)
            {
                // Reached only when the code changed or the user is new and the code is taken;
                // e.g. a user with Code 5 kept at 5 skips the lookup, while one changed to 7 lands
                // here if IsCodeFree(7) is false.
                TxtCode.Focus();
                MessageBox.Show("کد کاربر تکراری است", "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign);
                return;
            }
            try
            {
                // Values reach _User only after every check passes; if Save throws, the dialog
                // stays open with them set so Accept can be retried.
                _User.Code = code;
                _User.NameUser = TxtName.Text;
                _User.PassUser = TxtPass.Text;
                _User.Statuse = ChbStatuse.Checked;
                _User.Description = TxtDescription.Text;
                _User.Save();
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
        private void FRMUsers_KeyDown(object sender, KeyEventArgs e)
        {
            switch (e.KeyCode)
            {
                case Keys.Escape:
                    // Escape reuses the cancel path, closing with DialogResult.Cancel.
                    BtnCancel_Click(sender, e);
                    return;
                case Keys.Return:
                    // Enter on a button is left unhandled so the button still acts on it.
                    if (ActiveControl is ButtonBase) { return; }
                    // Marking it handled keeps Enter from reaching the focused control; the sent
                    // Tab moves focus to the next control in tab order.
                    e.Handled = true;
                    SendKeys.Send("{tab}");
                    return;
            }
        }
    }
}
