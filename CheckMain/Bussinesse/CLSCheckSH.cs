/*
 * Holds one row of the CheckSH table in memory and moves it to and from the database through
 * OleDb. A caller either builds an empty object, fills its properties and calls Save, or passes an
 * ID to the constructor, which runs LoadData to copy that row's non-null columns into the fields.
 * Save inserts when ID is 0 and updates otherwise. After an insert the new key is kept in _ID, so
 * a second Save on the same object updates that row. Besides the raw values, Save also writes
 * derived text: the payee name looked up through CLSPhonebook, a label for the state, and Shamsi
 * forms of the three dates.
 */
using System;
using System.Linq;
using CheckMain.Bussinesse;
using System.Data.OleDb;
using CheckSettings;

namespace CheckMain.Bussinesse
{
    class CLSCheckSH
    {
        public CLSCheckSH()
        {
        }
        /// <summary>
        /// Loads the row whose key is ID. If no row matches, the object keeps its defaults,
        /// including ID 0, so a later Save would insert a new row.
        /// </summary>
        public CLSCheckSH(int ID)
        {
            LoadData(ID);
        }
        /// <summary>
        /// 0 means the object is not yet stored, and Save relies on it to choose between insert and
        /// update.
        /// </summary>
        int _ID = 0;
        public int ID
        {
            get
            {
                return _ID;
            }
            set
            {
                _ID = value;
            }
        }
        string _Number = "";
        public string NUmber
        {
            get
            {
                return _Number;
            }
            set
            {
                _Number = value;
            }
        }

        decimal _Price = 0;
        public decimal Price
        {
            get
            {
                return _Price;
            }
            set
            {
                _Price = value;
            }
        }
        int _GirandehID = 0;
        public int GirandehID
        {
            get
            {
                return _GirandehID;
            }
            set
            {
                _GirandehID = value;
            }
        }
        /// <summary>
        /// Each read builds a new CLSPhonebook and so queries the PhoneBook table again; Save reads
        /// it once per call. When no phonebook row matches GirandehID, this returns the empty
        /// default FullName.
        /// </summary>
        public string GirandehName
        {
            get
            {
                return new CLSPhonebook(this.GirandehID).FullName;
            }
        }

        int _BankID = 0;
        public int BankID
        {
            get
            {
                return _BankID;
            }
            set
            {
                _BankID = value;
            }
        }
        string _BankName = "";
        public string BankName
        {
            get
            {
                return _BankName;
            }
            set
            {
                _BankName = value;
            }
        }

        /// <summary>
        /// New objects start in the Pardakhtani state. LoadData replaces it only when the ST column
        /// is not null, casting the stored integer straight to ENST with no range check.
        /// </summary>
        ENST _ST = ENST.Pardakhtani;
        public ENST ST
        {
            get
            {
                return _ST;
            }
            set
            {
                _ST = value;
            }
        }
        /// <summary>
        /// Gives a fixed label for each listed ENST value and an empty string for any other value,
        /// such as an integer from the database that matches no member. Save and ChangeState store
        /// this label next to ST, so both columns change together.
        /// </summary>
        public string STName
        {
            get
            {
                switch (this.ST)
                {
                    case ENST.Pardakhtani:
                        return "پرداختنی";
                    case ENST.pardakht:
                        return "پرداخت شده";
                    case ENST.batel:
                        return "باطل شده";
                    case ENST.bargashti:
                        return "برگشت شده";
                    default:
                        return "";
                }
            }
        }

        /// <summary>
        /// DateTime.MinValue stands for a date never set or null in the database. Save still
        /// converts and writes it like any other date.
        /// </summary>
        DateTime _PardakhtDateM = DateTime.MinValue;
        public DateTime PardakhtDateM
        {
            get
            {
                return _PardakhtDateM;
            }
            set
            {
                _PardakhtDateM = value;
            }
        }

        /// <summary>
        /// Computed on each read from PardakhtDateM, so it follows any change to that date. It has
        /// no setter and reaches the database only through Save.
        /// </summary>
        public string PardakhtDateSH
        {
            get
            {
                return Calendar.CLSCalendar.MiladiToShamsi(this.PardakhtDateM);
            }
        }
        DateTime _Date2M = DateTime.MinValue;
        public DateTime Date2M
        {
            get
            {
                return _Date2M;
            }
            set
            {
                _Date2M = value;
            }
        }

        public string Date2SH
        {
            get
            {
                return Calendar.CLSCalendar.MiladiToShamsi(this.Date2M);
            }
        }
        DateTime _SarresidM = DateTime.MinValue;
        public DateTime SarresidM
        {
            get
            {
                return _SarresidM;
            }
            set
            {
                _SarresidM = value;
            }
        }
        public string SarresidSH
        {
            get
            {
                return Calendar.CLSCalendar.MiladiToShamsi(this.SarresidM);
            }
        }
        string _Description = "";
        public string Description
        {
            get
            {
                return _Description;
            }
            set
            {
                _Description = value;
            }
        }

        int _PrintCount = 0;
        public int PrintCount
        {
            get
            {
                return _PrintCount;
            }
            set
            {
                _PrintCount = value;
            }
        }


        /// <summary>
        /// Copies the first row returned for ID into the fields. Each null column is skipped, so
        /// that field keeps its current value. Returns true whether or not a row was found.
        /// </summary>
        public bool LoadData(int ID)
        {
            OleDbCommand cmd = new OleDbCommand("Select * from CheckSH where ID=@ID", Connection.OLEDBCN());
            cmd.Parameters.AddWithValue("@ID", ID);
            OleDbDataAdapter da = new OleDbDataAdapter(cmd);
            DS ds = new DS();
            da.Fill(ds.CheckSH);

            // With no matching row nothing is copied, so a miss is silent and ID keeps its earlier
            // value.
            if (ds.CheckSH.Count > 0)
            {
                _ID = ds.CheckSH[0].ID;

                if (!ds.CheckSH[0].IsNumberNull())
                {
                    this.NUmber = ds.CheckSH[0].Number;
                }
                if (!ds.CheckSH[0].IsPriceNull())
                {
                    this.Price = ds.CheckSH[0].Price;
                }
                if (!ds.CheckSH[0].IsGirandeIDNull())
                {
                    this.GirandehID = ds.CheckSH[0].GirandeID;
                }
                if (!ds.CheckSH[0].IsBankIDNull())
                {
                    this.BankID = ds.CheckSH[0].BankID;
                }
                if (!ds.CheckSH[0].IsBankNameNull())
                {
                    this.BankName = ds.CheckSH[0].BankName;
                }
                if (!ds.CheckSH[0].IsSTNull())
                {
                    this.ST = (ENST)ds.CheckSH[0].ST;
                }
                if (!ds.CheckSH[0].IsPardakhtDateMNull())
                {
                    this.PardakhtDateM = ds.CheckSH[0].PardakhtDateM;
                }
                if (!ds.CheckSH[0].IsDate2MNull())
                {
                    this.Date2M = ds.CheckSH[0].Date2M;
                }
                if (!ds.CheckSH[0].IsSarresidMNull())
                {
                    this.SarresidM = ds.CheckSH[0].SarresidM;
                }
                if (!ds.CheckSH[0].IsPrintCountNull())
                {
                    this.PrintCount = ds.CheckSH[0].PrintCount;
                }
                if (!ds.CheckSH[0].IsDescriptionNull())
                {
                    this.Description = ds.CheckSH[0].Description;
                }

            }
            return true;
        }

        public bool Save()
        {
            // The text starts empty because the statement depends on ID and is chosen below. The
            // value parameters are shared by both statements.
            OleDbCommand cmd = new OleDbCommand("", Connection.OLEDBCN());
            // OleDb binds parameters by position, not by name, so these calls must stay in the
            // same order as the placeholders in both the insert and the update text.
            cmd.Parameters.AddWithValue("@Number", NUmber);
            cmd.Parameters.AddWithValue("@Price", Price);
            cmd.Parameters.AddWithValue("@GirandehID", GirandehID);
            cmd.Parameters.AddWithValue("@GirandehName", GirandehName);
            cmd.Parameters.AddWithValue("@BankID", BankID);
            cmd.Parameters.AddWithValue("@BankName", BankName);
            cmd.Parameters.AddWithValue("@ST", ST);
            cmd.Parameters.AddWithValue("@STName", STName);
            cmd.Parameters.AddWithValue("@PardakhtDateM", PardakhtDateM);
            cmd.Parameters.AddWithValue("@PardakhtDateSH", PardakhtDateSH);
            cmd.Parameters.AddWithValue("@Date2M", Date2M);
            cmd.Parameters.AddWithValue("@Date2SH", Date2SH);
            cmd.Parameters.AddWithValue("@SarresidM", SarresidM);
            cmd.Parameters.AddWithValue("@SarresidSH", SarresidSH);
            cmd.Parameters.AddWithValue("@PrintCount", PrintCount);
            cmd.Parameters.AddWithValue("@Description", Description);
            // Example: a new object has ID 0, so the insert runs and LastID supplies the key, say
            // 57. A second Save on the same object then takes the update branch for row 57.
            if (this.ID == 0)
            {

                cmd.CommandText = "Insert into CheckSH ([Number],[Price],[GirandeID],[GirandeName],[BankID],[BankName],[ST],[STName],[PardakhtDateM],[PardakhtDateSH],[Date2M],[Date2SH],[SarresidM],[SarresidSH],[PrintCount],[Description])";
                cmd.CommandText += "values (@Number,@Price,@GirandeID,@GirandeName,@BankID,@BankName,@ST,@STName,@PardakhtDateM,@PardakhtDateSH,@Date2M,@Date2SH,@SarresidM,@SarresidSH,@PrintCount,@Description)";
                cmd.ExecuteNonQuery();
                _ID = CheckSettings.Connection.LastID();
            }
            else
            {
                // Added after the sixteen value parameters so that it lines up with the Where
                // placeholder, which comes last in the update text.
                cmd.Parameters.AddWithValue("@ID", ID);
                cmd.CommandText = "Update CheckSH set [Number]=@Number,[Price]=@Price,[GirandeID]=@GirandeID,[GirandeName]=@GirandeName,[BankID]=@BankID,[BankName]=@BankName,[ST]=@ST,[STName]=@STName,[PardakhtDateM]=@PardakhtDateM,[PardakhtDateSH]=@PardakhtDateSH,[Date2M]=@Date2M,[Date2SH]=@Date2SH,[SarresidM]=@SarresidM,[SarresidSH]=@SarresidSH,[PrintCount]=@PrintCount,[Description]=@Description  Where [ID]=@ID";
                cmd.ExecuteNonQuery();

            }
            return true;
        }

        /// <summary>
        /// Writes only the state and its label, taken from this object's ST, to the row named by
        /// the ID argument rather than to this object's own ID, so set ST before calling. Other
        /// columns of that row are left as they are.
        /// </summary>
        public void ChangeState(int ID)
        {
            OleDbCommand cmd = new OleDbCommand("", Connection.OLEDBCN());
            cmd.Parameters.AddWithValue("@ST", (int)ST);
            cmd.Parameters.AddWithValue("@STName", STName);
            cmd.Parameters.AddWithValue("@ID", ID);
            cmd.CommandText = "Update CheckSH set [ST]=@ST,[STName]=@STName where [ID]=@ID";
            cmd.ExecuteNonQuery();
        }
    }
}
