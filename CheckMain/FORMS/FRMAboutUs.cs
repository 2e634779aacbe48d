/*
 * Shows the program's name and version, read through Application, in a dialog that BtnOK, Enter or
 * Escape closes.
 */
using System;
using System.Windows.Forms;

namespace CheckMain.FORMS
{
    /// <summary>
    /// "درباره ما": the program's name and version.
    /// </summary>
    public partial class FRMAboutUs : Form
    {
        public FRMAboutUs()
        {
            InitializeComponent();
            LBLName.Text = Application.ProductName;
            LBLVersion.Text = "نسخه " + Application.ProductVersion;
        }

        private void BtnOK_Click(object sender, EventArgs e)
        {
            Close();
        }
    }
}
