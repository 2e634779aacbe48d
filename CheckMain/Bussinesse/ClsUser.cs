/*
 * Maps rows of the UserCheck table onto user objects and adds single-value lookups for password
 * checking and code assignment, all over CheckSettings.Connection.OLEDBCN. The ID constructor
 * fills the properties from one row. Save inserts when ID is 0 and reads back the new key, or
 * otherwise updates that row. CheckInfo, CodeNext and IsCodeFree catch any exception, show its
 * message in a box, and return false or 0.
 */
using System;
using System.Windows.Forms;
using System.Data.OleDb;

namespace CheckMain.Bussinesse
{
    public class ClsUser
    {
        public ClsUser()
        {
        }
        public ClsUser(int ID)
        {
            LoadData(ID);
        }

        /// <summary>
        /// Static, so a single value is shared by all callers rather than held per instance.
        /// </summary>
        static int _SelectedUserID = 0;
        public static int SelectedUserID
        {
            get { return _SelectedUserID; }
            set { _SelectedUserID = value; }
        }

        int _ID = 0;
        /// <summary>
        /// Read-only from outside. It is set only by LoadData and by Save after an insert, and 0
        /// marks an unsaved user.
        /// </summary>
        public int ID
        {
            get { return _ID; }
        }

        string _NameUser = "";
        public string NameUser
        {
            get { return _NameUser; }
            // The string setters pass every value through CurrencyTextBox.Text.FixString,
            // including the values LoadData copies from the database.
            set { _NameUser = CurrencyTextBox.Text.FixString(value); }
        }


        string _PassUser = "";
        public string PassUser
        {
            get { return _PassUser; }
            set { _PassUser = CurrencyTextBox.Text.FixString(value); }
        }


        int _Code = 0;
        public int Code
        {
            get { return _Code; }
            set { _Code = value; }
        }


        bool _Statuse = true;
        public bool Statuse
        {
            get { return _Statuse; }
            set { _Statuse = value; }
        }


        string _Description = "";
        public string Description
        {
            get { return _Description; }
            set { _Description = CurrencyTextBox.Text.FixString(value); }
        }

        /// <summary>
        /// If no row matches, all properties keep their defaults and ID stays 0, so a later Save
        /// inserts a new user.
        /// </summary>
        private bool LoadData(int ID)
        {
            OleDbCommand Command = new OleDbCommand("Select * from UserCheck where ID=@ID", CheckSettings.Connection.OLEDBCN());
            Command.Parameters.AddWithValue("@ID", ID);
            OleDbDataAdapter Adapter = new OleDbDataAdapter(Command);

            DS Ds = new DS();
            Adapter.Fill(Ds.UserCheck);
            if (Ds.UserCheck.Count > 0)
            {
                _ID = Ds.UserCheck[0].ID;
                if (!Ds.UserCheck[0].IsNameUserNull()) { NameUser = Ds.UserCheck[0].NameUser; }
                if (!Ds.UserCheck[0].IsPassUserNull()) { PassUser = Ds.UserCheck[0].PassUser; }
                if (!Ds.UserCheck[0].IsCodeNull()) { Code = Ds.UserCheck[0].Code; }
                if (!Ds.UserCheck[0].IsSTNull()) { Statuse = Ds.UserCheck[0].ST; }
                if (!Ds.UserCheck[0].IsDescriptionNull()) { Description = Ds.UserCheck[0].Description; }
            }
            return true;
        }

        public bool Save()
        {
            OleDbCommand cmd = new OleDbCommand("", CheckSettings.Connection.OLEDBCN());
            // Parameters are added in placeholder order because OleDb binds them by position. @ID
            // is added last, and only in the update branch, to match its place at the end of the
            // UPDATE.
            cmd.Parameters.AddWithValue("@NameUser", NameUser);
            cmd.Parameters.AddWithValue("@PassUser", PassUser);
            cmd.Parameters.AddWithValue("@Code", Code);
            cmd.Parameters.AddWithValue("@ST", Statuse);
            cmd.Parameters.AddWithValue("@Description", Description);


            if (ID == 0)
            {
                cmd.CommandText = "Insert into UserCheck([NameUser],[PassUser],[Code],[ST],[Description])";
                cmd.CommandText += "values (@NameUser,@PassUser,@Code,@ST,@Description)";
                cmd.ExecuteNonQuery();
                // LastID supplies the key just generated, so this object now refers to its new row
                // and later Saves update it.
                _ID = CheckSettings.Connection.LastID();
            }
            else
            {
                cmd.Parameters.AddWithValue("@ID", ID);
                cmd.CommandText = "Update UserCheck set [NameUser]=@NameUser,[PassUser]=@PassUser,[Code]=@Code,[ST]=@ST,[Description]=@Description Where [ID]=@ID";
                cmd.ExecuteNonQuery();
            }
            return true;
        }
        public bool Delete(int ID)
        {
            OleDbCommand cmd = new OleDbCommand("", CheckSettings.Connection.OLEDBCN());
            // Removes the row outright, using the argument rather than this object's ID.
            cmd.CommandText = "delete from UserCheck where ID=@ID";
            cmd.Parameters.AddWithValue("@ID", ID);
            cmd.ExecuteNonQuery();
            return true;
        }
        public bool CheckInfo(int ID, string Pass)
        {
            try
            {
                OleDbCommand cmd = new OleDbCommand("", CheckSettings.Connection.OLEDBCN());
                cmd.CommandText = "Select PassUser From [UserCheck] Where ID=@ID";
                cmd.Parameters.AddWithValue("@ID", ID);
                // ExecuteScalar returns the first column of the first row. When no user has that
                // ID it returns null, ToString throws, and the catch shows the error and returns
                // false. The match is an exact, case-sensitive string comparison.
                if (cmd.ExecuteScalar().ToString() == Pass)
                {
                    return true;
                }
                else
                {
                    return false;
                }
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message, "پیغام سیستم");
                return false;
            }
        }
        public int CodeNext()
        {
            try
            {
                OleDbCommand cmd = new OleDbCommand("", CheckSettings.Connection.OLEDBCN());
                cmd.CommandText = "select max(ID) from [UserCheck]";
                // Returns one more than the largest ID, for example 8 when the highest is 7. On an
                // empty table MAX yields DBNull, the cast throws, and the method returns 0.
                return (int)cmd.ExecuteScalar() + 1;
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message, "پيغام سيستم");
                return 0;
            }
        }
        
        public static bool IsCodeFree(int Code)
        {
            try
            {
                OleDbCommand cmd = new OleDbCommand("", CheckSettings.Connection.OLEDBCN());
                // Only active users (ST true) are checked, so a code held only by inactive users
                // counts as free. ExecuteScalar returns null when no row matches.
                cmd.CommandText = "select * from [UserCheck] where [ST]=true and Code=@Code";
                cmd.Parameters.AddWithValue("@Code", Code);
                if (cmd.ExecuteScalar() == null)
                {
                    return true;
                }
                else
                {
                    return false;
                }
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message, "پيغام سيستم");
                // Any error returns false, so the code is treated as taken.
                return false;
            }
        }
    }
}
