/*
 * Maps one PhoneBook row, a contact with names, phone numbers, addresses, group, title and an
 * active flag, to an object. The ID constructor loads the row through the private LoadData, and
 * the parameterless one starts an empty contact whose ID is 0. Save inserts when ID is 0 and
 * otherwise updates the row, keeping the new key after an insert so later saves update it. Delete
 * does not remove the row but clears its ST flag. CLSCheckSH builds instances from a payee ID to
 * read FullName.
 */
using System;
using System.Linq;
using CheckSettings;
using CheckMain;
using CurrencyTextBox;
using System.Data.OleDb;

namespace CheckMain.Bussinesse
{
    class CLSPhonebook
    {

        /// <summary>
        /// Loads the contact with this key. When no row matches, every field keeps its default and
        /// ID stays 0.
        /// </summary>
        public CLSPhonebook(int ID)
        {
            LoadData(ID);
        }
        /// <summary>
        /// Starts a new contact with ID 0, st true and DateM set to the moment of construction, so
        /// Save will insert it.
        /// </summary>
        public CLSPhonebook()
        {
        }

        #region "Properties"

        /// <summary>
        /// Only LoadData and Save assign this, since there is no setter. A caller cannot point an existing
        /// object at another row.
        /// </summary>
        int _ID = 0;
        public int ID
        {
            get
            {
                return _ID;
            }
        }

        string _Name = "";
        public string Name
        {
            get
            {
                return _Name;
            }
            set
            {
                _Name = value;
            }
        }

        string _Family = "";
        public string Family
        {
            get
            {
                return _Family;
            }
            set
            {
                _Family = value;
            }
        }

        /// <summary>
        /// Stored and saved as its own column. Nothing here builds it from Name and Family, so it
        /// changes only when a caller sets it. CLSCheckSH reads this value as the payee name.
        /// </summary>
        string _FullName = "";
        public string FullName
        {
            get
            {
                return _FullName;
            }
            set
            {
                _FullName = value;
            }
        }

        /// <summary>
        /// Tel1 to Tel4 and Mob1 and Mob2 are free text with no format check. The empty string is
        /// the unset value and is saved as such.
        /// </summary>
        string _Tel1 = "";
        public string Tel1
        {
            get
            {
                return _Tel1;
            }
            set
            {
                _Tel1 = value;
            }
        }

        string _Tel2 = "";
        public string Tel2
        {
            get
            {
                return _Tel2;
            }
            set
            {
                _Tel2 = value;
            }
        }

        string _Tel3 = "";
        public string Tel3
        {
            get
            {
                return _Tel3;
            }
            set
            {
                _Tel3 = value;
            }
        }

        string _Tel4 = "";
        public string Tel4
        {
            get
            {
                return _Tel4;
            }
            set
            {
                _Tel4 = value;
            }
        }

        string _Mob1 = "";
        public string Mob1
        {
            get
            {
                return _Mob1;
            }
            set
            {
                _Mob1 = value;
            }
        }

        string _Mob2 = "";
        public string Mob2
        {
            get
            {
                return _Mob2;
            }
            set
            {
                _Mob2 = value;
            }
        }

        string _ADD1 = "";
        public string ADD1
        {
            get
            {
                return _ADD1;
            }
            set
            {
                _ADD1 = value;
            }
        }

        string _ADD2 = "";
        public string ADD2
        {
            get
            {
                return _ADD2;
            }
            set
            {
                _ADD2 = value;
            }
        }

        string _Zip = "";
        public string Zip
        {
            get
            {
                return _Zip;
            }
            set
            {
                _Zip = value;
            }
        }

        string _Meli = "";
        public string Meli
        {
            get
            {
                return _Meli;
            }
            set
            {
                _Meli = value;
            }
        }

        string _Title = "";
        public string Title
        {
            get
            {
                return _Title;
            }
            set
            {
                _Title = value;
            }
        }

        /// <summary>
        /// Saved next to Title. The class does not derive either one from the other, so the two
        /// stay in step only if callers set both.
        /// </summary>
        int _TitleID = 0;
        public int TitleID
        {
            get
            {
                return _TitleID;
            }
            set
            {
                _TitleID = value;
            }
        }

        string _GRPName = "";
        public string GRPName
        {
            get
            {
                return _GRPName;
            }
            set
            {
                _GRPName = value;
            }
        }


        /// <summary>
        /// Like TitleID and Title, this ID and GRPName are saved side by side, and neither is
        /// derived from the other here.
        /// </summary>
        int _GRPID = 0;
        public int GRPID
        {
            get
            {
                return _GRPID;
            }
            set
            {
                _GRPID = value;
            }
        }


        /// <summary>
        /// Active flag, true for new contacts. Delete sets the stored ST column to false but does
        /// not change this field on the object.
        /// </summary>
        bool _St = true;
        public bool st
        {
            get
            {
                return _St;
            }
            set
            {
                _St = value;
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

        /// <summary>
        /// Set when the object is built, so a new contact saved later records that moment. LoadData
        /// replaces it with the stored date when that column is not null.
        /// </summary>
        DateTime _DateM = DateTime.Now;
        public DateTime DateM
        {
            get
            {
                return _DateM;
            }
            set
            {
                _DateM = value;
            }
        }

        string _DateSH = "";
        public string DateSH
        {
            set
            {
                _DateSH = CLSCalendar.MiladiToShamsi(_DateM);
            }
        }


        #endregion


        #region "Methods"

        /// <summary>
        /// Private, so it runs only from the ID constructor. Copies the first matching row's
        /// non-null columns into the fields, leaving the default for each null column, and returns
        /// true whether or not a row was found.
        /// </summary>
        bool LoadData(int ID)
        {
            OleDbCommand cmd = new OleDbCommand("Select * from PhoneBook where ID=@ID", Connection.OLEDBCN());
            cmd.Parameters.AddWithValue("@ID", ID);
            OleDbDataAdapter da = new OleDbDataAdapter(cmd);
            DS ds = new DS();
            da.Fill(ds.PhoneBook);

            // A miss copies nothing and leaves ID at 0.
            if (ds.PhoneBook.Count > 0)
            {
                _ID = ds.PhoneBook[0].ID;

                if (!ds.PhoneBook[0].IsNameNull())
                {
                    this.Name = ds.PhoneBook[0].Name;
                }
                if (!ds.PhoneBook[0].IsTitleIDNull())
                {
                    this.TitleID = ds.PhoneBook[0].TitleID;
                }
                if (!ds.PhoneBook[0].IsGRPIDNull())
                {
                    this.GRPID = ds.PhoneBook[0].GRPID;
                }
                if (!ds.PhoneBook[0].IsGRPNameNull())
                {
                    this.GRPName = ds.PhoneBook[0].GRPName;
                }
                if (!ds.PhoneBook[0].IsTitleIDNull())
                {
                    this.TitleID = ds.PhoneBook[0].TitleID;
                }
                if (!ds.PhoneBook[0].IsTitleNull())
                {
                    this.Title = ds.PhoneBook[0].Title;
                }

                if (!ds.PhoneBook[0].IsFamilyNull())
                {
                    this.Family = ds.PhoneBook[0].Family;
                }

                if (!ds.PhoneBook[0].IsFullNameNull())
                {
                    this.FullName = ds.PhoneBook[0].FullName;
                }

                if (!ds.PhoneBook[0].IsTel1Null())
                {
                    this.Tel1 = ds.PhoneBook[0].Tel1;
                }
                if (!ds.PhoneBook[0].IsTel2Null())
                {
                    this.Tel2 = ds.PhoneBook[0].Tel2;
                }
                if (!ds.PhoneBook[0].IsTel3Null())
                {
                    this.Tel3 = ds.PhoneBook[0].Tel3;
                }
                if (!ds.PhoneBook[0].IsTel4Null())
                {
                    this.Tel4 = ds.PhoneBook[0].Tel4;
                }
                if (!ds.PhoneBook[0].IsMob1Null())
                {
                    this.Mob1 = ds.PhoneBook[0].Mob1;
                }

                if (!ds.PhoneBook[0].IsMob2Null())
                {
                    this.Mob2 = ds.PhoneBook[0].Mob2;
                }

                if (!ds.PhoneBook[0].IsAdd1Null())
                {
                    this.ADD1 = ds.PhoneBook[0].Add1;
                }

                if (!ds.PhoneBook[0].IsAdd2Null())
                {
                    this.ADD2 = ds.PhoneBook[0].Add2;
                }

                if (!ds.PhoneBook[0].IsZipNull())
                {
                    this.Zip = ds.PhoneBook[0].Zip;
                }

                if (!ds.PhoneBook[0].IsMeliNull())
                {
                    this.Meli = ds.PhoneBook[0].Meli;
                }


                if (!ds.PhoneBook[0].IsDateMNull())
                {
                    this.DateM = ds.PhoneBook[0].DateM;
                }
                // The ST column feeds the st property, the active flag that Delete clears.
                if (!ds.PhoneBook[0].IsSTNull())
                {
                    this.st = ds.PhoneBook[0].ST;
                }
                if (!ds.PhoneBook[0].IsDescriptionNull())
                {
                    this.Description = ds.PhoneBook[0].Description;
                }
            }
            return true;
        }


        /// <summary>
        /// Writes all fields to the PhoneBook table, inserting when ID is 0 and updating otherwise.
        /// Returns true after ExecuteNonQuery; a database error surfaces as an exception from that
        /// call rather than as false.
        /// </summary>
        public bool Save()
        {
            OleDbCommand cmd = new OleDbCommand("", Connection.OLEDBCN());
            // OleDb binds these by position, so the order here must match the column and
            // placeholder order in both statements below. The parameter names are not used for
            // matching.
            cmd.Parameters.AddWithValue("@Name", Name);
            cmd.Parameters.AddWithValue("@Family", Family);
            cmd.Parameters.AddWithValue("@FullName", FullName);
            cmd.Parameters.AddWithValue("@Title", Title);
            cmd.Parameters.AddWithValue("@TitleID", TitleID);
            cmd.Parameters.AddWithValue("@GRPID", GRPID);
            cmd.Parameters.AddWithValue("@GRPName", GRPName);
            cmd.Parameters.AddWithValue("@Tel1", Tel1);
            cmd.Parameters.AddWithValue("@Tel2", Tel2);
            cmd.Parameters.AddWithValue("@Tel3", Tel3);
            cmd.Parameters.AddWithValue("@Tel4", Tel4);
            cmd.Parameters.AddWithValue("@MOB1", Mob1);
            cmd.Parameters.AddWithValue("@MOB2", Mob2);
            cmd.Parameters.AddWithValue("@ADD1", ADD1);
            cmd.Parameters.AddWithValue("@ADD2", ADD2);
            cmd.Parameters.AddWithValue("@Zip", Zip);
            cmd.Parameters.AddWithValue("@Meli", Meli);
            cmd.Parameters.AddWithValue("@ST", st);
            cmd.Parameters.AddWithValue("@Description", Description);
            // On update DateM is written as it stands, so the stored date follows whatever the
            // object holds, which after a load is the stored value.
            cmd.Parameters.AddWithValue("@DateM", DateM);

            // Example: a new contact has ID 0, so the insert runs and LastID returns, say, 12. ID
            // becomes 12, and calling Save again updates row 12.
            if (this.ID == 0)
            {
                cmd.CommandText = "Insert into Phonebook ([Name],[Family],[FullName],[Title],[TitleID],[GRPID],[GRPName],[Tel1],[Tel2],[Tel3],[Tel4],[Mob1],[Mob2],[ADD1],[ADD2],[Zip],[Meli],[ST],[Description],[DateM])";
                cmd.CommandText += "values (@Name,@Family,@FullName,@Title,@TitleID,@GRPID,@GRPName,@Tel1,@Tel2,@Tel3,@Tel4,@Mob1,@Mob2,@ADD1,@ADD2,@Zip,@Meli,@ST,@Description,@DateM)";
                cmd.ExecuteNonQuery();
                _ID = CheckSettings.Connection.LastID();
            }
            else
            {
                // Added last to match the Where placeholder at the end of the update text.
                cmd.Parameters.AddWithValue("@ID", ID);
                cmd.CommandText = "Update Phonebook set [Name]=@Name,[Family]=@Family,[FullName]=@FullName,[Title]=@Title,[TitleID]=@TitleID,[GRPID]=@GRPID,[GRPName]=@GRPName,[Tel1]=@Tel1,[Tel2]=@Tel2,[Tel3]=@Tel3,[Tel4]=@Tel4,[Mob1]=@Mob1,[Mob2]=@Mob2,[ADD1]=@ADD1,[ADD2]=@ADD2,[Zip]=@Zip,[Meli]=@Meli,[ST]=@ST,[Description]=@Description,[DateM]=@DateM Where [ID]=@ID";
                cmd.ExecuteNonQuery();

            }
            return true;
        }


        /// <summary>
        /// Soft delete: the row stays in the table with ST set to false, so it can still be loaded
        /// by ID, for example through a check's payee. Uses this object's ID, so the object must
        /// have been loaded or saved first.
        /// </summary>
        public bool Delete()
        {
            OleDbCommand cmd = new OleDbCommand("", Connection.OLEDBCN());
            cmd.Parameters.AddWithValue("@ID", this.ID);
            cmd.CommandText = "Update Phonebook set [ST]=false where ID=@ID";
            cmd.ExecuteNonQuery();
            return true;
        }
        #endregion
    }
}
