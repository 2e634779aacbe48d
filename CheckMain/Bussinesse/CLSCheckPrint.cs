/*
 * Maps one row of the CheckPrint table to an object holding a name, a size, two image values, an
 * image path and a set of integer IDs. A caller either creates an empty object and fills its
 * properties, or passes an ID to the constructor so LoadData copies the matching row in. Save
 * writes every property back to the table. It inserts when ID is 0 and updates otherwise, so a
 * loaded object updates its own row. MaxID and Delete query the table directly and neither read
 * nor change the object's state.
 */
using System;
using System.Data.OleDb;

namespace CheckMain.Bussinesse
{
    /// <summary>
    /// ID is 0 until LoadData finds a row or Save inserts one, and that 0 is what makes Save choose
    /// an insert.
    /// </summary>
    class CLSCheckPrint
    {
        private int _ID;
        private string _Name ="";
        private int _W;
        private int _H;
        /// <summary>
        /// The image fields are typed object so they can hold whatever the IMG1 and IMG2 columns
        /// return. Until they are set they hold an empty string, and that is what Save binds when
        /// no image was given.
        /// </summary>
        private object _Image1 = "";
        private object _Image2 = "";
        private int _DateNumberID;
        private int _DateTextID;
        private int _PriceNumberID;
        private int _PriceHorofID;
        private int _PricePerferajID;
        private int _MokhatabID;
        private int _FaghedePoshtID;
        private string _PathImage = "";

        public CLSCheckPrint()
        {

        }
        /// <summary>
        /// If no row has this ID, the object stays as the parameterless constructor leaves it, with
        /// ID 0, so a later Save inserts a new row instead of updating.
        /// </summary>
        public CLSCheckPrint(int ID)
        {
            LoadData(ID);
        }
        /// <summary>
        /// Read-only from outside; only LoadData and the insert branch of Save assign _ID.
        /// </summary>
        public int ID
        {
            get
            {
                return _ID;
            }
        }
        /// <summary>
        /// The value passes through CurrencyTextBox.Text.FixString before it is stored, and
        /// LoadData assigns through this setter too, so names read from the database go through the
        /// same step.
        /// </summary>
        public string Name
        {
            set
            {
                _Name = CurrencyTextBox .Text .FixString (value);
            }
            get
            {
                return _Name;
            }
        }
        public int W
        {
            set
            {
                _W = value;
            }
            get
            {
                return _W;
            }
        }
        public int H
        {
            set
            {
                _H = value;
            }
            get
            {
                return _H;
            }
        }
        public Object Image1
        {
            set
            {
                _Image1 = value;
            }
            get
            {
                return _Image1;
            }
        }
        public Object Image2
        {
            set
            {
                _Image2 = value;
            }
            get
            {
                return _Image2;
            }
        }
        public string PathImage
        {
            set
            {
                _PathImage = CurrencyTextBox.Text.FixString(value);
            }
            get
            {
                return _PathImage;
            }
        }
        public int DateNumberID
        {
            set
            {
                _DateNumberID = value;
            }
            get
            {
                return _DateNumberID;
            }
        }
        public int DateTextID
        {
            set
            {
                _DateTextID = value;
            }
            get
            {
                return _DateTextID ;
            }
        }
        public int PriceNumberID
        {
            set
            {
                _PriceNumberID = value;
            }
            get
            {
                return _PriceNumberID;
            }
        }
        public int PriceHorofID
        {
            set
            {
                _PriceHorofID = value;
            }
            get
            {
                return _PriceHorofID  ;
            }
        }
        public int PricePerferajID
        {
            set
            {
                _PricePerferajID = value;
            }
            get
            {
                return _PricePerferajID;
            }
        }
        public int MokhatabID
        {
            set
            {
                _MokhatabID = value;
            }
            get
            {
                return _MokhatabID;
            }
        }
        /// <summary>
        /// Backed by _FaghedePoshtID and mapped to the FaghedPoshtNevisiID column by both LoadData
        /// and Save.
        /// </summary>
        public int FaghedePNID
        {
            set
            {
                _FaghedePoshtID = value;
            }
            get
            {
                return _FaghedePoshtID;
            }
        }
        /// <summary>
        /// Fills a typed DS.CheckPrint table with the rows matching ID and copies the first one
        /// into the properties. Each null column is skipped, so its field keeps its default of 0 or
        /// an empty string. Returns true whether or not a row was found.
        /// </summary>
        private bool LoadData(int ID)
        {
            OleDbCommand Comm = new OleDbCommand("Select * from CheckPrint where ID=@ID", CheckSettings.Connection.OLEDBCN());
            Comm.Parameters.AddWithValue("@ID", ID);
            OleDbDataAdapter DA = new OleDbDataAdapter(Comm);
            DS ds = new DS();
            DA.Fill(ds.CheckPrint );
            if (ds.CheckPrint.Count > 0)
            {
                _ID = ds.CheckPrint[0].ID;
                if (!ds.CheckPrint[0].IsNameNull())
                    Name = ds.CheckPrint[0].Name;
                if (!ds.CheckPrint[0].IsHNull())
                    H = ds.CheckPrint[0].H;
                if (!ds.CheckPrint[0].IsWNull())
                    W = ds.CheckPrint[0].W;
                if (!ds.CheckPrint[0].IsIMG1Null())
                    Image1 = ds.CheckPrint[0].IMG1;
                if (!ds.CheckPrint[0].IsIMG2Null())
                    Image2 = ds.CheckPrint[0].IMG2;
                if (!ds.CheckPrint[0].IsDateNumberIDNull())
                    DateNumberID = ds.CheckPrint[0].DateNumberID;
                if (!ds.CheckPrint[0].IsDateTextIDNull())
                    DateTextID = ds.CheckPrint[0].DateTextID;
                if (!ds.CheckPrint[0].IsPriceNumberIDNull())
                    PriceNumberID = ds.CheckPrint[0].PriceNumberID;
                // Column and property names differ from here on: PriceTextID feeds PriceHorofID,
                // DarVajheID feeds MokhatabID and FaghedPoshtNevisiID feeds FaghedePNID. Save maps
                // them back the same way.
                if (!ds.CheckPrint[0].IsPriceTextIDNull())
                    PriceHorofID = ds.CheckPrint[0].PriceTextID;
                if (!ds.CheckPrint[0].IsPricePerferajIDNull())
                    PricePerferajID = ds.CheckPrint[0].PricePerferajID;
                if (!ds.CheckPrint[0].IsDarVajheIDNull())
                    MokhatabID = ds.CheckPrint[0].DarVajheID;
                if (!ds.CheckPrint[0].IsFaghedPoshtNevisiIDNull())
                    FaghedePNID = ds.CheckPrint[0].FaghedPoshtNevisiID;
                if (!ds.CheckPrint[0].IsPathImageNull())
                    PathImage = ds.CheckPrint[0].PathImage;
              }
            return true;
        }
        /// <summary>
        /// Binds all thirteen column values first, then picks the SQL text by ID, so both branches
        /// share one parameter list.
        /// </summary>
        public bool Save()
        {
            OleDbCommand Comm = new OleDbCommand("", CheckSettings.Connection.OLEDBCN());
            // OleDb binds parameters by position, not by name. This order must therefore match the
            // order of the placeholders in both the insert values list and the update set list.
            Comm.Parameters.AddWithValue("@Name", Name);
            Comm.Parameters.AddWithValue("@H", H);
            Comm.Parameters.AddWithValue("@W", W);
            Comm.Parameters.AddWithValue("@IMG1", Image1);
            Comm.Parameters.AddWithValue("@IMG2", Image2);
            Comm.Parameters.AddWithValue("@DateNumberID", DateNumberID);
            Comm.Parameters.AddWithValue("@DateTextID", DateTextID);
            Comm.Parameters.AddWithValue("@PriceNumberID", PriceNumberID);
            Comm.Parameters.AddWithValue("@PriceTextID", PriceHorofID);
            Comm.Parameters.AddWithValue("@PricePerferajID", PricePerferajID);
            Comm.Parameters.AddWithValue("@DarVajheID", MokhatabID);
            Comm.Parameters.AddWithValue("@FaghedPoshtNevisiID", FaghedePNID);
            Comm.Parameters.AddWithValue("@PathImage", PathImage);
            if (ID == 0)
            {
                // The new row's ID is read back, so calling Save again on this object updates it.
                Comm.CommandText = "Insert into CheckPrint ([Name],[H],[W],[IMG1],[IMG2],[DateNumberID],[DateTextID],[PriceNumberID],[PriceTextID],[PricePerferajID],[DarVajheID],[FaghedPoshtNevisiID],[PathImage])";
                Comm.CommandText += "values (@Name,@H,@W,@IMG1,@IMG2,@DateNumberID,@DateTextID,@PriceNumberID,@PriceTextID,@PricePerferajID,@DarVajheID,@FaghedPoshtNevisiID,@PathImage)";
                Comm.ExecuteNonQuery();
                _ID = CheckSettings.Connection.LastID();
            }
            else
            {
                // Added last because @ID is the last placeholder in the update text, after the
                // thirteen set values. Adding it earlier would shift every value by one position.
                Comm.Parameters.AddWithValue("@ID", ID);
                Comm.CommandText = "Update CheckPrint set [Name]=@Name,[H]=@H,[W]=@W,[IMG1]=@IMG1,[IMG2]=@IMG2,[DateNumberID]=@DateNumberID,[DateTextID]=@DateTextID,[PriceNumberID]=@PriceNumberID,[PriceTextID]=@PriceTextID,[PricePerferajID]=@PricePerferajID,[DarVajheID]=@DarVajheID,[FaghedPoshtNevisiID]=@FaghedPoshtNevisiID,[PathImage]=@PathImage where ID=@ID";
                Comm.ExecuteNonQuery();
            }
            return true;
        }
        /// <summary>
        /// Returns the largest ID in CheckPrint, or 1 when the table is empty or its largest ID is
        /// 0.
        /// </summary>
        public int MaxID()
        {
            OleDbCommand Comm = new OleDbCommand("", CheckSettings.Connection.OLEDBCN());
            Comm.CommandText = "select Max (ID) from [CheckPrint]";
            string Max = Comm.ExecuteScalar().ToString();
            // On an empty table, Max yields a database null whose ToString is an empty string, so
            // this branch returns 1. A table whose largest ID is 5 gives "5" and returns 5.
            if (Max == "0" || Max == "")
                return 1;
            else
            {
                return int.Parse(Max);
            }
        }
        /// <summary>
        /// Deletes by the ID passed in, not by this object's ID, and leaves _ID unchanged. A later
        /// Save on an object whose row was deleted therefore runs an update that matches no row.
        /// Returns true whenever it does not throw.
        /// </summary>
        public bool Delete(int ID)
        {
            OleDbCommand Comm = new OleDbCommand("", CheckSettings.Connection.OLEDBCN());
            Comm.CommandText = "delete from CheckPrint where ID=@ID";
            Comm.Parameters.AddWithValue("@ID", ID);
            Comm.ExecuteNonQuery();
            return true;
        }
    }
}
