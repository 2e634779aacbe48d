/*
 * Loads, inserts and updates one row of the PhoneBookGRP table through OleDb, keeping its columns
 * as properties. The constructor that takes an ID reads that row into the fields. Save then
 * inserts or updates depending on whether ID is still 0. After an insert it reads the new key
 * back, so a second Save updates the same row.
 */
using System.Linq;
using System.Data.OleDb;
using CheckMain.Forms;
using System.Windows.Forms;
using CheckSettings;
using Calendar;

namespace CheckMain.Bussinesse
{
    class CLSPhonebookGR
    {
         public CLSPhonebookGR(int ID) {
            LoadData(ID);    
        }
        public CLSPhonebookGR() { }
        #region Properties
        /// <summary>
        /// Zero marks an object that is not yet in the table; only LoadData and the insert branch
        /// of Save change it, since ID has no setter.
        /// </summary>
        private int _ID = 0;
        public int ID { get { return _ID; } }
        private string _Name = "";
        public string Name { get { return _Name; } set { _Name = value; } }
        private string _Parent = "";
        public string Parent { get { return _Parent; } set { _Parent = value; } }
        private int _ParentID=0;
        public int ParentID { get { return _ParentID; } set { _ParentID = value; } }
        private bool _ST=true;
        public bool ST { get { return _ST; } set { _ST = value; } }
        private int _Count=0;
        public int Count { get { return _Count; } set { _Count = value; } }
        private string _Description = "";
        public string Description { get { return _Description; } set { _Description = value; } }
        #endregion
        /// <summary>
        /// Fills a typed DS table with the rows matching ID and copies the first one. When no row
        /// matches, every field keeps its default and ID stays 0, so a later Save inserts. Null
        /// columns are skipped, leaving defaults such as true for ST.
        /// </summary>
        private bool LoadData(int ID) {
            OleDbCommand cmd = new OleDbCommand("Select * from PhoneBookGRP where ID=@ID", CheckSettings.Connection.OLEDBCN());
            cmd.Parameters.AddWithValue("@ID", ID);
            OleDbDataAdapter da = new OleDbDataAdapter(cmd);
            DS ds = new DS();
            da.Fill(ds.PhoneBookGRP);
            if (ds.PhoneBookGRP.Count > 0) {
                _ID = ds.PhoneBookGRP[0].ID;
                if (!ds.PhoneBookGRP[0].IsNameNull()) { Name = ds.PhoneBookGRP[0].Name; }
                if (!ds.PhoneBookGRP[0].IsParentNull()) { Parent = ds.PhoneBookGRP[0].Parent; }
                if (!ds.PhoneBookGRP[0].IsParentIDNull()) { ParentID = ds.PhoneBookGRP[0].ParentID; }
                if (!ds.PhoneBookGRP[0].IsSTNull()) { ST = ds.PhoneBookGRP[0].ST; }
                if (!ds.PhoneBookGRP[0].IsCountNull()) { Count = ds.PhoneBookGRP[0].Count; }
                if (!ds.PhoneBookGRP[0].IsDescriptionNull()) { Description = ds.PhoneBookGRP[0].Description; }
            }
            return true;
        }
        public bool Save() {
            OleDbCommand cmd = new OleDbCommand("", CheckSettings.Connection.OLEDBCN());
            // OleDb binds parameters by position, not by name, so they must be added in the same
            // order as the placeholders in both the Insert and Update texts.
            cmd.Parameters.AddWithValue("@Name", Name);
            cmd.Parameters.AddWithValue("@Parent", Parent);
            cmd.Parameters.AddWithValue("@ParentID", ParentID);
            cmd.Parameters.AddWithValue("@ST", ST);
            cmd.Parameters.AddWithValue("@Count", Count);
            cmd.Parameters.AddWithValue("@Description", Description);
            if (ID == 0) {
                cmd.CommandText = "Insert into PhoneBookGRP ([Name],[Parent],[ParentID],[ST],[Count],[Description])";
                cmd.CommandText += "values (@Name,@Parent,@ParentID,@ST,@Count,@Description)";
                cmd.ExecuteNonQuery();
                // Stores the key the insert produced, so the object now refers to its row.
                _ID = CheckSettings.Connection.LastID();
            }
            else {
                // Added after the six value parameters because @ID is the last placeholder in the
                // Update text.
                cmd.Parameters.AddWithValue("@ID", ID);
                cmd.CommandText = "Update PhoneBookGRP set [Name]=@Name,[Parent]=@Parent,[ParentID]=@ParentID,[ST]=@ST,[Count]=@Count,[Description]=@Description Where [ID]=@ID";
                cmd.ExecuteNonQuery();
            }
            return true;
        }
        public bool Delete() {
            return true;
        }
    }
}
