/*
 * Maps one row of the PhoneBookTitle table onto an object over the OleDb connection from
 * CheckSettings.Connection.OLEDBCN. The ID constructor fills the properties from the database.
 * Save inserts when ID is 0 and otherwise updates that row. Delete marks a row inactive by
 * clearing ST rather than removing it.
 */
using System.Data.OleDb;


namespace CheckMain.Bussinesse
{
    class CLSPhonebookTI
    {
        public CLSPhonebookTI()
        {
        }
        public CLSPhonebookTI(int ID)
        {
            LoadData(ID);
        }
        /// <summary>
        /// Zero means the object has no database row yet, and Save uses it to choose INSERT over
        /// UPDATE.
        /// </summary>
        int _ID = 0;
        public int ID
        {
            get { return _ID; }
            set { _ID = value; }
        }

        string _Name = "";
        public string Name
        {
            get { return _Name; }
            set { _Name = value; }
        }

        bool _ST = true;
        public bool ST
        {
            get { return _ST; }
            set { _ST = value; }
        }

        string _Description = "";
        public string Description
        {
            get { return _Description; }
            set { _Description = value; }
        }
        /// <summary>
        /// If no row matches, every property keeps its default and ID stays 0, so a later Save
        /// inserts a new title.
        /// </summary>
        private bool LoadData(int ID)
        {
            OleDbCommand cmd = new OleDbCommand("Select * from PhoneBookTitle where ID=@ID", CheckSettings.Connection.OLEDBCN());
            cmd.Parameters.AddWithValue("@ID", ID);
            OleDbDataAdapter Dadapter = new OleDbDataAdapter(cmd);
            DS ds = new DS ();

            Dadapter.Fill(ds.PhoneBookTitle);
            if (ds.PhoneBookTitle.Count > 0)
            {
                _ID = ds.PhoneBookTitle[0].ID;
                // Null columns are skipped, so the field initializers (empty strings, ST true)
                // stay in place.
                if (!ds.PhoneBookTitle[0].IsNameNull()) { Name = ds.PhoneBookTitle[0].Name; }
                if (!ds.PhoneBookTitle[0].IsSTNull()) { ST = ds.PhoneBookTitle[0].ST; }
                if (!ds.PhoneBookTitle[0].IsDescriptionNull()) { Description = ds.PhoneBookTitle[0].Description; }

            }
            return true;
        }

        

        public bool Save()
        {
            OleDbCommand cmd = new OleDbCommand("", CheckSettings.Connection.OLEDBCN());
            // OleDb binds parameters by position, not by name, so they are added in the order
            // their placeholders appear. @ID is added last because it comes last in the UPDATE
            // text.
            cmd.Parameters.AddWithValue("@Name", Name);
            cmd.Parameters.AddWithValue("@ST", ST);
            cmd.Parameters.AddWithValue("@Description", Description);

            if (ID == 0)
            {
                cmd.CommandText = "Insert into PhoneBookTitle ([Name],[ST],[Description])";
                cmd.CommandText += "values (@Name,@ST,@Description)";
                cmd.ExecuteNonQuery();
                // Reading the new key back means a second Save on this object updates the row
                // instead of inserting again.
                _ID = CheckSettings.Connection.LastID();
            }
            else
            {
                cmd.Parameters.AddWithValue("@ID", ID);
                cmd.CommandText = "Update PhonebookTitle set [Name]=@Name,[ST]=@ST,[Description]=@Description Where [ID]=@ID";
                cmd.ExecuteNonQuery();
            }
            return true;
        }
        /// <summary>
        /// Acts on the argument, not this object's ID, and keeps the row, only setting ST to false.
        /// </summary>
        public bool Delete(int ID)
        {
            OleDbCommand cmd = new OleDbCommand("", CheckSettings.Connection.OLEDBCN());
            cmd.CommandText = "Update PhonebookTitle set [ST]=false where ID=@ID";
            cmd.Parameters.AddWithValue("@ID", ID);
            cmd.ExecuteNonQuery();
            return true;
        }
    }
}
