/*
 * Shows the current database file path and program font and lets the user pick new ones through
 * the file and font dialogs. Both are written back to Connection.MDB and FontKolForms.FontProgram
 * only on Save, and Cancel leaves them unchanged.
 */
using System;
using System.Windows.Forms;
using CheckMain.Bussinesse;
using CheckSettings;

namespace CheckMain.FORMS
{
    /// <summary>
    /// "تنظیمات": the database file (Connection.MDB) and the program's font (FontKolForms.FontProgram).
    /// </summary>
    public partial class FRMSetting : Form
    {
        public FRMSetting()
        {
            InitializeComponent();
            TXTMDB.Text = Connection.MDB;
            fontDialog1.Font = FontKolForms.FontProgram;
            // A font of Tahoma at 8.25 points shows as "Tahoma 8.25", and a null font shows empty
            // text.
            TXTFont.Text = fontDialog1.Font == null ? "" : fontDialog1.Font.Name + " " + fontDialog1.Font.Size;
        }

        private void BtnMDB_Click(object sender, EventArgs e)
        {
            if (openFileDialog1.ShowDialog() == DialogResult.OK)
            {
                TXTMDB.Text = openFileDialog1.FileName;
            }
        }

        private void BtnFont_Click(object sender, EventArgs e)
        {
            if (fontDialog1.ShowDialog() == DialogResult.OK)
            {
                TXTFont.Text = fontDialog1.Font.Name + " " + fontDialog1.Font.Size;
            }
        }

        private void BtnSave_Click(object sender, EventArgs e)
        {
            try
            {
                Connection.MDB = TXTMDB.Text;
                FontKolForms.FontProgram = fontDialog1.Font;
                // On a modal dialog, setting DialogResult closes the form. If either assignment
                // throws, the message is shown and the form stays open, and MDB may already have
                // been written.
                DialogResult = DialogResult.OK;
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message, "پیغام سیستم");
            }
        }
    }
}
