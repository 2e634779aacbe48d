/*
 * Holds one row of the Yaddasht table, a title and text with two dates, and loads, saves and
 * deletes it through OleDb. The constructor that takes an ID fills the properties from the table.
 * Save inserts and records the new key when ID is 0; otherwise it updates the row with that ID.
 * The SH date strings are not kept in fields but are computed from the matching DateTime by
 * CLSCalendar.MiladiToShamsi on every read, and Save writes both forms.
 */
using System;
using System.Linq;
using System.Data.OleDb;
using CheckMain.Forms;
using System.Windows.Forms;
using CheckSettings;
using Calendar;

namespace CheckMain.Bussinesse
{
    class CLSYaddasht {
        private int _ID = 0;
        public int ID { get { return _ID; } set { _ID = value; } }
        private string _Title = "", _Text = "";
        public string Title { get { return _Title; } set { _Title = value; } }
        public string Text { get { return _Text; } set { _Text = value; } }
        /// <summary>
        /// Stays DateTime.MinValue when never set, or when the column is null on load.
        /// </summary>
        private DateTime _DateM = DateTime.MinValue;
        public DateTime DateM { get { return _DateM; } set { _DateM = value; } }
        public string DateSH { get { return CLSCalendar.MiladiToShamsi(DateM); } }
        private DateTime _YadavariDateM = DateTime.MinValue;
        public DateTime YadavariDateM { get { return _YadavariDateM; } set { _YadavariDateM = value; } }
        public string YadavariDateSH { get { return CLSCalendar.MiladiToShamsi(YadavariDateM); } }
        public CLSYaddasht() { }
        public CLSYaddasht(int ID) {
            LoadData(ID);
        }
        /// <summary>
        /// Copies the first matching row. With no match the object keeps ID 0 and empty strings,
        /// and null columns leave the matching defaults in place.
        /// </summary>
        private bool LoadData(int ID) {
            OleDbCommand cmd = new OleDbCommand("Select * from Yaddasht where ID=@ID", CheckSettings.Connection.OLEDBCN());
            cmd.Parameters.AddWithValue("@ID", ID);
            OleDbDataAdapter da = new OleDbDataAdapter(cmd);
            DS ds = new DS();
            da.Fill(ds.Yaddasht);
            if (ds.Yaddasht.Count > 0) {
                _ID = ds.Yaddasht[0].ID;
                if (!ds.Yaddasht[0].IsTitleNull()) { Title = ds.Yaddasht[0].Title; }
                if (!ds.Yaddasht[0].IsTextNull()) { Text = ds.Yaddasht[0].Text; }
                if (!ds.Yaddasht[0].IsDateMNull()) { DateM = ds.Yaddasht[0].DateM; }
                if (!ds.Yaddasht[0].IsYadAvariDateMNull()) { YadavariDateM = ds.Yaddasht[0].YadAvariDateM; }
            }
            return true;
        }
        public bool Save() {
            OleDbCommand cmd = new OleDbCommand("", CheckSettings.Connection.OLEDBCN());
            cmd.Parameters.AddWithValue("@Title", Title);
            cmd.Parameters.AddWithValue("@Text", Text);
            // Only the date part is stored, so 14:30 on a given day is written as midnight of that
            // day. Parameters follow the placeholder order, since OleDb binds them by position.
            cmd.Parameters.AddWithValue("@DateM", DateM.Date);
            cmd.Parameters.AddWithValue("@DateSH", DateSH);
            cmd.Parameters.AddWithValue("@YadavariDateM", YadavariDateM.Date);
            cmd.Parameters.AddWithValue("@YadavariDateSH", YadavariDateSH);
            if (ID == 0) {
                cmd.CommandText = "Insert into Yaddasht([Title],[Text],[DateM],[DateSH],[YadavariDateM],[YadavariDateSH])";
                cmd.CommandText += "values (@Title,@Text,@DateM,@DateSH,@YadavariDateM,@YadavariDateSH)";
                cmd.ExecuteNonQuery();
                _ID = CheckSettings.Connection.LastID();
            }
            else {
                cmd.Parameters.AddWithValue("@ID", ID);
                cmd.CommandText = "Update Yaddasht set [Title]=@Title,[Text]=@Text,[DateM]=@DateM,[DateSH]=@DateSH,[YadavariDateM]=@YadavariDateM,[YadavariDateSH]=@YadavariDateSH Where [ID]=@ID";
                cmd.ExecuteNonQuery();
            }
            return true;
        }
        /// <summary>
        /// Deletes by the ID argument rather than this object's ID, which the parameter hides; the
        /// object's fields are left unchanged.
        /// </summary>
        public bool Delete(int ID) {
            OleDbCommand cmd = new OleDbCommand("", CheckSettings.Connection.OLEDBCN());
            cmd.CommandText = "delete from Yaddasht where ID=@ID";
            cmd.Parameters.AddWithValue("@ID", ID);
            cmd.ExecuteNonQuery();
            return true;
        }
    }
}
