/*
 * Maps one row of the Bank table to an object and back through OleDb. The ID constructor fills the
 * fields from the row, and Save writes them back. Save inserts a new row while ID is 0, then
 * stores the new key so later calls update that row. Delete does not remove the row; it clears its
 * ST flag.
 */
using System.Data.OleDb;
using CheckSettings;

namespace CheckMain.Bussinesse
{
    class CLSBank
    {
        #region Variables.
            private int _ID;
            private string _Name = "";
            private string _HesabNO = "";
            private string _shobe = "";
            private string _ADD = "";
            private string _Tel = "";
            private string _Tel2 = "";
            /// <summary>
            /// New banks start with ST true, and Delete sets it to false, so a bank is active until
            /// deleted.
            /// </summary>
            private bool _St = true;
            private string _Description = "";
        #endregion
        #region Properties.
            public CLSBank() { }
            /// <summary>
            /// If no row has this ID, every field keeps its default and ID stays 0, so a later Save
            /// inserts a new row.
            /// </summary>
            public CLSBank(int ID) { LoadData(ID); }
            public int ID
            {
                get { return _ID; }

                set { _ID = value; }
            }
            public string Name
            {
                get { return _Name; }

                set { _Name = value; }
            }
            public string HesabNO
            {
                get { return _HesabNO; }

                set { _HesabNO = value; }
            }
            public string Shobe
            {
                get { return _shobe; }
                set { _shobe = value; }
            }
            /// <summary>
            /// Read-only text built from Name, a fixed label and Shobe, with nothing added between
            /// Name and the label. Save writes it to the FullName column, so the stored value
            /// reflects the fields at the time of the last save.
            /// </summary>
            public string FullName
            {
                get { return Name + "شعبه : "+Shobe; }
            }
            public string ADD
            {
                get { return _ADD; }

                set { _ADD = value; }
            }
            public string Tel
            {
                get { return _Tel; }

                set { _Tel = value; }
            }
            public string Tel2
            {
                get { return _Tel2; }

                set { _Tel2 = value; }
            }
            public bool st
            {
                get { return _St; }

                set { _St = value; }
            }
            public string Description
            {
                get { return _Description; }

                set { _Description = value; }
            }
        #endregion
        #region Methods.
        private bool LoadData(int ID)
        {
            OleDbCommand _Command = new OleDbCommand("Select * from Bank where ID="+ID, Connection.OLEDBCN());
            OleDbDataAdapter _Adapter = new OleDbDataAdapter(_Command);
            DS _DataS = new DS();
            _Adapter.Fill(_DataS.Bank);
            // Only the first returned row is read. A NULL column leaves the field at its default,
            // such as an empty string or true for ST.
            if (_DataS.Bank.Count > 0)
            {
                _ID = ID;
                if (!_DataS.Bank[0].IsNameNull())
                    Name = _DataS.Bank[0].Name;
                if (!_DataS.Bank[0].IsHesabNoNull())
                    HesabNO = _DataS.Bank[0].HesabNo;
                if (!_DataS.Bank[0].IsShobeNull())
                    Shobe = _DataS.Bank[0].Shobe;
                if (!_DataS.Bank[0].IsAddNull())
                    ADD = _DataS.Bank[0].Add;
                if (!_DataS.Bank[0].IsTelNull())
                    Tel = _DataS.Bank[0].Tel;
                if (!_DataS.Bank[0].IsTel2Null())
                    Tel2 = _DataS.Bank[0].Tel2;
                if (!_DataS.Bank[0].IsSTNull())
                    st = _DataS.Bank[0].ST;
                if (!_DataS.Bank[0].IsDescriptionNull())
                    Description = _DataS.Bank[0].Description;
            }
            // Returns true even when no row matched.
            return true;
        }
        public bool Save()
        {
            OleDbCommand _Command = new OleDbCommand("", Connection.OLEDBCN());
            // OleDb binds parameters by position, not by name, so the order of these calls must
            // match the order of the placeholders in both statements below.
            _Command.Parameters.AddWithValue("@Name", Name);
            _Command.Parameters.AddWithValue("@HesabNO", HesabNO);
            _Command.Parameters.AddWithValue("@Shobe", Shobe);
            _Command.Parameters.AddWithValue("@FullName", FullName);
            _Command.Parameters.AddWithValue("@ADD", ADD);
            _Command.Parameters.AddWithValue("@Tel", Tel);
            _Command.Parameters.AddWithValue("@Tel2", Tel2);
            _Command.Parameters.AddWithValue("@ST", st);
            _Command.Parameters.AddWithValue("@Description", Description);

            if (ID == 0)
            {
                _Command.CommandText = "Insert into Bank ([Name],[HesabNO],[Shobe],[FullName],[ADD],[Tel],[Tel2],[ST],[Description])";
                _Command.CommandText += "values (@Name,@HesabNO,@Shobe,@FullName,@ADD,@Tel,@Tel2,@ST,@Description)";
                _Command.ExecuteNonQuery();
                // Stores the key of the row just inserted, so a second Save on the same object
                // runs the update branch.
                _ID = CheckSettings.Connection.LastID();
            }
            else
            {
                // Added after the other nine parameters because @ID is the last placeholder in the
                // update text.
                _Command.Parameters.AddWithValue("@ID", ID);
                _Command.CommandText = "Update Bank set [Name]=@Name,[HesabNO]=@HesabNO,[Shobe]=@Shobe,[FullName]=@FullName,[ADD]=@ADD,[Tel]=@Tel,[Tel2]=@Tel2,[ST]=@ST,[Description]=@Description Where [ID]=@ID";
                _Command.ExecuteNonQuery();
            }
            return true;
        }
        /// <summary>
        /// Acts on the ID passed in rather than this object's ID. The row stays in the table with
        /// ST set to false.
        /// </summary>
        public bool Delete(int ID)
        {
            OleDbCommand _Command = new OleDbCommand("", Connection.OLEDBCN());
            _Command.CommandText = "Update Bank set [ST]=false where ID=" + ID;
            _Command.ExecuteNonQuery();
            return true;
        }
        #endregion
    }
}
