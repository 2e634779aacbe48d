/*
 * Fills a read-only grid, while the form is built, with every Yaddasht row whose YadavariDateM is
 * on or before today, oldest first; any load failure shows its message and leaves the grid empty.
 */
using System;
using System.Data;
using System.Data.OleDb;
using System.Windows.Forms;

namespace CheckMain.FORMS
{
    /// <summary>
    /// "یادآوری", shown once after start: the notes whose reminder date has come.
    /// </summary>
    public partial class FRMYadAvari : Form
    {
        public FRMYadAvari()
        {
            InitializeComponent();
            try
            {
                OleDbCommand cmd = new OleDbCommand("select * from Yaddasht where YadavariDateM<=@Today order by YadavariDateM", CheckSettings.Connection.OLEDBCN());
                // OleDb binds parameters by position, so this value fills the query's single
                // placeholder; DateTime.Today has no time part.
                cmd.Parameters.AddWithValue("@Today", DateTime.Today);
                DataTable dt = new DataTable();
                new OleDbDataAdapter(cmd).Fill(dt);
                DGYaddasht.DataSource = dt;
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message, "پیغام سیستم");
            }
        }
    }
}
