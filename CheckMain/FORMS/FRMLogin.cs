/*
 * The constructor reads the UserCheck rows with ST true into dS.UserCheck over OleDb and binds
 * them to the user list, which shows NameUser and holds ID. The OK handler passes the chosen ID
 * and the typed password to ClsUser.CheckInfo. If loading fails, the error is shown and the list
 * stays unbound, so OK does nothing.
 */
using System;
using System.Data.OleDb;
using System.Windows.Forms;
using CheckMain.Bussinesse;

namespace CheckMain.Forms
{
    /// <summary>
    /// The program's login: lists the active users and, when the password is right, sets
    /// ClsUser.SelectedUserID and closes with DialogResult.OK.
    /// </summary>
    public partial class FRMLogin : Form
    {
        public FRMLogin()
        {
            InitializeComponent();
            try
            {
                OleDbDataAdapter da = new OleDbDataAdapter("select * from UserCheck where [ST]=true", CheckSettings.Connection.OLEDBCN());
                da.Fill(dS.UserCheck);
                CmbUser.DataSource = dS.UserCheck;
                CmbUser.DisplayMember = "NameUser";
                CmbUser.ValueMember = "ID";
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message, "پیغام سیستم");
            }
        }

        private void BtnOK_Click(object sender, EventArgs e)
        {
            if (CmbUser.SelectedValue == null)
            {
                return;
            }
            // The cast assumes the ID column holds int values.
            int ID = (int)CmbUser.SelectedValue;
            if (new ClsUser().CheckInfo(ID, TXTPass.Text))
            {
                // Static, so the chosen ID can be read after this form closes.
                ClsUser.SelectedUserID = ID;
                DialogResult = DialogResult.OK;
                Close();
            }
            else
            {
                MessageBox.Show("رمز عبور اشتباه است", "پیغام سیستم");
                // The password is selected before focusing, so the next attempt overwrites it.
                TXTPass.SelectAll();
                TXTPass.Focus();
            }
        }

        private void BtnCancel_Click(object sender, EventArgs e)
        {
            // The caller sees Cancel, and SelectedUserID is not set.
            DialogResult = DialogResult.Cancel;
            Close();
        }
    }
}
