/*
 * Holds one row of the DasteCheck table and moves it between memory and the database. The int
 * constructor reads a row by Number through LoadData, which also records that number in
 * _LoadedNumber. Save chooses between insert and update by whether _LoadedNumber is still 0.
 * Delete works on the number it is given, not on the object's own fields.
 */
using System.Linq;
using System.Data.OleDb;
using CheckSettings;

namespace CheckMain.Bussinesse
{
    class CLSDasteCheck
    {
        private int _Number;
        /// <summary>
        /// Number of the row as LoadData read it, 0 until a row is found. It is kept apart from
        /// Number so that a changed Number can be written back: loaded with 5 and then set to 7,
        /// Save runs the update with Number=7 where Number=5.
        /// </summary>
        private int _LoadedNumber;
        public int Number
        {
            get { return _Number; }
            set { _Number = value; }
        }
        private int _BankID;
        public int BankID
        {
            get { return _BankID; }
            set { _BankID = value; }
        }
        private string _BankName="";
        public string BankName
        {
            get { return _BankName; }
            set { _BankName = value; }
        }

        private int _ST;
        public int ST
        {
            get { return _ST; }
            set { _ST = value; }
        }
        private string _STName="";
        public string STName
        {
            get { return _STName; }
            set { _STName = value; }
        }
        /// <summary>
        /// If no row matches, every field keeps its default (0 or an empty string) and
        /// _LoadedNumber stays 0, so a later Save inserts.
        /// </summary>
        public CLSDasteCheck(int _Number)
        {
            LoadData(_Number);
        }
        public CLSDasteCheck()
        {

        }

        /// <summary>
        /// Reads only the first returned row, and a null column leaves its field at the default.
        /// Returns true whether or not a row was found.
        /// </summary>
        private bool LoadData(int Number)
        {
            OleDbCommand myCmd = new OleDbCommand("Select * from DasteCheck where Number=" + Number, Connection.OLEDBCN());
            OleDbDataAdapter myAdo = new OleDbDataAdapter(myCmd);
            DS ds = new DS();
            myAdo.Fill(ds.DasteCheck);
            if (ds.DasteCheck.Count > 0)
            {
                this._Number=ds.DasteCheck[0].Number;
                _LoadedNumber = _Number;
                 if(!ds.DasteCheck[0].IsBankIDNull()){this.BankID=ds.DasteCheck[0].BankID;}
                 if(!ds.DasteCheck[0].IsBankNameNull()){BankName=ds.DasteCheck[0].BankName;}
                 if(!ds.DasteCheck[0].IsSTNull()){ST=ds.DasteCheck[0].ST;}
                 if(!ds.DasteCheck[0].IsSTNameNull()){STName=ds.DasteCheck[0].STName;}
            }
            return true;
        }
        /// <summary>
        /// Inserts a new book; a loaded book is updated in its row, found by the Number it was
        /// loaded with.
        /// </summary>
        public bool Save()
        {
            OleDbCommand myCmd = new OleDbCommand("", Connection.OLEDBCN());
            // OLE DB binds parameters by the order they are added, not by name, so this order must
            // match the placeholders of both the insert and the update.
            myCmd.Parameters.AddWithValue("@Number", Number);
                myCmd.Parameters.AddWithValue("@BankID", BankID);
                myCmd.Parameters.AddWithValue("@BankName", BankName);
                myCmd.Parameters.AddWithValue("@ST", ST);
                myCmd.Parameters.AddWithValue("@STName", STName);
            if (_LoadedNumber == 0)
            {
                myCmd.CommandText = "Insert into DasteCheck ([Number],[BankID],[BankName],[ST],[STName])";
                myCmd.CommandText += "values (@Number,@BankID,@BankName,@ST,@STName)";
                myCmd.ExecuteNonQuery();
            }
            else
            {
                // Added last because its placeholder is the last one, in the where clause.
                myCmd.Parameters.AddWithValue("@LoadedNumber", _LoadedNumber);
                myCmd.CommandText = "Update DasteCheck set [Number]=@Number,[BankID]=@BankID,[BankName]=@BankName,[ST]=@ST,[STName]=@STName Where [Number]=@LoadedNumber";
                myCmd.ExecuteNonQuery();
            }
            return true;
        }
        public bool Delete(int Number)
        {
            OleDbCommand myCmd = new OleDbCommand("", Connection.OLEDBCN());
            // Sets ST to false in the row instead of removing it. This object's fields are neither
            // read nor changed.
            myCmd.CommandText = "Update DasteCheck set [ST]=false where Number=" + Number;
            myCmd.ExecuteNonQuery();
            return true;
        }
    }
}
