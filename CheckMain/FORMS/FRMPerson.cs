/*
 * Edits one phone book record in a dialog. The constructor loads the title and group lists into
 * CLSData.GlobalDS and binds them to the combo boxes. It then loads the CLSPhonebook for the given
 * ID and copies its fields into the text boxes. Accept copies everything back into that same
 * _Person, saves it and closes with OK, while Cancel or Escape closes with Cancel.
 */
using System;
using System.Windows.Forms;
using CheckMain.Bussinesse;

namespace CheckMain.FORMS
{
    /// <summary>
    /// Defines a person (FRMPerson()) or edits one (FRMPerson(ID)): the PhoneBook fields, with the
    /// title and the group chosen from their lists. Closes with OK once saved.
    /// </summary>
    public partial class FRMPerson : Form
    {
        /// <summary>
        /// Built from the constructor's ID, so the parameterless constructor passes 0 and the check
        /// below treats that as a new record.
        /// </summary>
        CLSPhonebook _Person;

        public FRMPerson() : this(0)
        {
        }
        public FRMPerson(int ID)
        {
            InitializeComponent();
            CLSData.LoadPhonebook_Title();
            CLSData.LoadPhonebook_GroupData();
            CmbTitle.DataSource = CLSData.GlobalDS.PhoneBookTitle;
            CmbGroup.DataSource = CLSData.GlobalDS.PhoneBookGRP;
            // Both lists are bound before the record's IDs are applied, because selecting by value
            // only finds an item once the combo box holds its data.
            _Person = new CLSPhonebook(ID);
            // Only an existing record sets the selections; for a new one the combo boxes keep
            // whatever item binding left selected.
            if (_Person.ID != 0)
            {
                CmbTitle.SelectedValue = _Person.TitleID;
                CmbGroup.SelectedValue = _Person.GRPID;
            }
            TxtName.Text = _Person.Name;
            TxtFamily.Text = _Person.Family;
            TxtTel1.Text = _Person.Tel1;
            TxtTel2.Text = _Person.Tel2;
            TxtTel3.Text = _Person.Tel3;
            TxtTel4.Text = _Person.Tel4;
            TxtMob1.Text = _Person.Mob1;
            TxtMob2.Text = _Person.Mob2;
            TxtMeli.Text = _Person.Meli;
            TxtZip.Text = _Person.Zip;
            TxtADD1.Text = _Person.ADD1;
            TxtADD2.Text = _Person.ADD2;
            TxtDescription.Text = _Person.Description;
        }

        private void BtnAccept_Click(object sender, EventArgs e)
        {
            // A blank or spaces-only name moves focus to the name box, shows an error and returns
            // before _Person is touched, so nothing is saved.
            if (TxtName.Text.Trim() == "")
            {
                TxtName.Focus();
                MessageBox.Show("نام شخص وارد نشده است", "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign);
                return;
            }
            try
            {
                // No title or group is chosen while their lists are empty: the IDs stay 0.
                if (CmbTitle.SelectedValue != null)
                {
                    _Person.TitleID = Convert.ToInt32(CmbTitle.SelectedValue);
                    _Person.Title = CmbTitle.Text;
                }
                if (CmbGroup.SelectedValue != null)
                {
                    _Person.GRPID = Convert.ToInt32(CmbGroup.SelectedValue);
                    _Person.GRPName = CmbGroup.Text;
                }
                _Person.Name = TxtName.Text;
                _Person.Family = TxtFamily.Text;
                // Each part is trimmed and then the joined result is trimmed, so a name " N " with
                // an empty family gives "N" rather than "N ".
                _Person.FullName = (TxtName.Text.Trim() + " " + TxtFamily.Text.Trim()).Trim();
                _Person.Tel1 = TxtTel1.Text;
                _Person.Tel2 = TxtTel2.Text;
                _Person.Tel3 = TxtTel3.Text;
                _Person.Tel4 = TxtTel4.Text;
                _Person.Mob1 = TxtMob1.Text;
                _Person.Mob2 = TxtMob2.Text;
                _Person.Meli = TxtMeli.Text;
                _Person.Zip = TxtZip.Text;
                _Person.ADD1 = TxtADD1.Text;
                _Person.ADD2 = TxtADD2.Text;
                _Person.Description = TxtDescription.Text;
                // If Save throws, the catch shows the message and the form stays open with the
                // entries kept, although _Person already holds the new values.
                _Person.Save();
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
        private void FRMPerson_KeyDown(object sender, KeyEventArgs e)
        {
            switch (e.KeyCode)
            {
                case Keys.Escape:
                    BtnCancel_Click(sender, e);
                    return;
                case Keys.Return:
                    // On a button, Enter is left unhandled so the button acts on it; anywhere else
                    // it is swallowed and turned into a Tab to the next control.
                    if (ActiveControl is ButtonBase) { return; }
                    e.Handled = true;
                    SendKeys.Send("{tab}");
                    return;
            }
        }
    }
}
