/*
 * Represents one cheque row of the CheckM table, read and written through OLE DB commands on the
 * connection returned by CheckSettings.Connection.OLEDBCN(). The ID constructor fills the object
 * through LoadData, and callers then change properties and persist them with Save, or write only
 * the status with ChangeState. Save stores each raw value together with text derived from it at
 * save time: party names from CLSPhonebook, a status label from STName, and Shamsi strings from
 * CLSCalendar. Those text columns therefore only change when the object is saved again. The two
 * enums hold integer codes, and ENStatus is the one stored in the ST column.
 */
using System;
using System.Linq;
using System.Data.OleDb;
using System.Data.SqlClient;
using CheckSettings;
using DevComponents.DotNetBar;

namespace CheckMain.Bussinesse
{
    /// <summary>
    /// وضعیت دسته چک
    /// </summary>
    public enum ENST
    {
        /// <summary>
        /// پرداختنی
        /// </summary>
        Pardakhtani = 1,

        /// <summary>
        /// پرداخت شده
        /// </summary>
        pardakht = 2,

        /// <summary>
        /// باطل شده
        /// </summary>
        batel = 3,

        /// <summary>
        /// برگشتی
        /// </summary>
        bargashti = 4,
    }


    /// <summary>
    /// وضعیت چک
    /// </summary>
    public enum ENStatus
    {
        /// <summary>
        /// موجود
        /// </summary>
        mojod = 1,

        /// <summary>
        /// برگشتی
        /// </summary>
        bargashti = 2,

        /// <summary>
        /// خرج شده
        /// </summary>
        KharjShode = 3,

        /// <summary>
        /// واگذار شده
        /// </summary>
        Vagozar = 4,

        /// <summary>
        /// نقد شده
        /// </summary>
        Naghd = 5,

        /// <summary>
        /// باطل شده
        /// </summary>
        Batel = 6,

        /// <summary>
        /// وصول شده
        /// </summary>
        Vosol = 7,

        /// <summary>
        /// اول دوره
        /// </summary>
        Avaldore = 8,
    }

    /// <summary>
    /// Holds one cheque in memory. Its ID decides what Save does: 0 means the row is not yet
    /// stored, and any other value names the row to update.
    /// </summary>
    class CLSCheckM
    {
        #region Field

        /// <summary>
        /// Has no setter, so only LoadData and the insert branch of Save assign it. It stays 0
        /// until one of them finds or creates a row.
        /// </summary>
        private int _ID;
        private string _Number = "";
        private decimal _Price;
        private int _PardazandehID;
        private string _Bank = "";
        private ENStatus _ST;
        private int _VagozarID;
        private bool _VosolST;
        private int _GirandehID;
        /// <summary>
        /// When the column is null or no row is loaded, the DateTime.MinValue default is kept, and
        /// Save then writes that value and its Shamsi string.
        /// </summary>
        private DateTime _SarresidM = DateTime.MinValue;
        private bool _Bargasht;
        private int _PrintCount;
        private bool _Amani;
        private bool _Personal;
        private DateTime _ReceptionDateM = DateTime.MinValue;
        private string _HesabNO = "";
        private string _Description = "";
        private string _PoshtNomreh = "";
        /// <summary>
        /// These two dates are nullable, unlike the others, so a missing value can reach the table
        /// as DBNull in Save rather than as a placeholder date.
        /// </summary>
        private DateTime? _Date2M = null;
        private DateTime? _DateVosol = null;

        #endregion


        #region Properties


        /// <summary>
        /// Leaves ID at 0, so the first Save on this object inserts a new row.
        /// </summary>
        public CLSCheckM()
        {

        }

        /// <summary>
        /// Loads the row with this ID. If no such row exists, every field keeps its default and ID
        /// stays 0, so a later Save inserts instead of updating.
        /// </summary>
        public CLSCheckM(int ID)
        {
            LoadData(ID);

        }


        /// <summary>
        /// شناسه چک
        /// </summary>
        public int ID
        {
            // Read-only because Save uses this value to choose between insert and update.
            get { return _ID; }
        }


        /// <summary>
        /// شماره چک
        /// </summary>
        public string NUmber
        {
            get { return _Number; }
            set { _Number = value; }
        }

        /// <summary>
        /// مبلغ چک
        /// </summary>
        public decimal Price
        {
            get { return _Price; }
            set { _Price = value; }
        }

        /// <summary>
        /// شخص پرداز کننده چک
        /// </summary>
        public int PardazandehID
        {
            get { return _PardazandehID; }
            set { _PardazandehID = value; }
        }


        /// <summary>
        /// Builds a new CLSPhonebook from the current PardazandehID on every read, so the name
        /// follows later changes to the ID. The same applies to VagozarName and GirandehName. Save
        /// reads all three.
        /// </summary>
        public string PardazandehName
        {
            get
            {
                CLSPhonebook c = new CLSPhonebook(PardazandehID);
                return c.FullName;
            }
        }

        /// <summary>
        /// بانک صدور چک
        /// </summary>
        public string Bank
        {
            get { return _Bank; }
            set { _Bank = value; }
        }

        /// <summary>
        /// وضعیت چک
        /// </summary>
        public ENStatus ST
        {
            get { return _ST; }
            set { _ST = value; }
        }

        /// <summary>
        /// Gives the text saved in the STName column. Each case returns the same wording as that
        /// member's summary, and an integer cast to ENStatus with no matching member gives an empty
        /// string.
        /// </summary>
        public string STName
        {
            get
            {
                switch (ST)
                {
                    case ENStatus.mojod: return "موجود";
                    case ENStatus.bargashti: return "برگشتی";
                    case ENStatus.Batel: return "باطل شده";
                    case ENStatus.KharjShode: return "خرج شده";
                    case ENStatus.Naghd: return "نقد شده";
                    case ENStatus.Vagozar: return "واگذار شده";
                    case ENStatus.Vosol: return "وصول شده";
                    case ENStatus.Avaldore: return "اول دوره";
                    default: return "";
                }
            }
        }

        /// <summary>
        /// شماره شخصی که چک به او واگذار شده
        /// </summary>
        public int VagozarID
        {
            get { return _VagozarID; }
            set { _VagozarID = value; }
        }

        public string VagozarName
        {
            get
            {
                CLSPhonebook c = new CLSPhonebook(VagozarID);
                return c.FullName;
            }
        }

        /// <summary>
        /// وضعیت وصول چک (بیگانه شدن چک)
        /// </summary>
        public bool VosolST
        {
            get { return _VosolST; }
            set { _VosolST = value; }
        }

        /// <summary>
        /// شماره گیرانده چک
        /// </summary>
        public int GirandehID
        {
            get { return _GirandehID; }
            set { _GirandehID = value; }
        }

        public string GirandehName
        {
            get
            {
                CLSPhonebook c = new CLSPhonebook(GirandehID);
                return c.FullName;
            }
        }

        /// <summary>
        /// تاریخ سررسید میلادی
        /// </summary>
        public DateTime SarresidM
        {
            get { return _SarresidM; }
            set { _SarresidM = value; }
        }

        /// <summary>
        /// تاریخ سررسید شمسی
        /// </summary>
        public string SarresidSH
        {
            // Computed on each read from SarresidM, so it is not stored on the object and only
            // reaches the database through Save.
            get
            {
                return Calendar.CLSCalendar.MiladiToShamsi(SarresidM);
            }

        }

        /// <summary>
        /// آیا چک برگشتی است؟
        /// </summary>
        public bool Bargasht
        {
            get { return _Bargasht; }
            set { _Bargasht = value; }
        }

        /// <summary>
        /// تعداد دفعاتی که چک پرینت شده
        /// </summary>
        public int PrintCount
        {
            get { return _PrintCount; }
            set { _PrintCount = value; }
        }

        /// <summary>
        /// آیا چک ما به نوعی امانت و یا وثیقه هستیم؟
        /// </summary>
        public bool Amani
        {
            get { return _Amani; }
            set { _Amani = value; }
        }

        /// <summary>
        /// آیا چک شخصی هستیم؟
        /// </summary>
        public bool Personal
        {
            get { return _Personal; }
            set { _Personal = value; }
        }

        /// <summary>
        /// تاریخ دریافت چک میلادی
        /// </summary>
        public DateTime ReceptionDateM
        {
            get { return _ReceptionDateM; }
            set { _ReceptionDateM = value; }
        }

        /// <summary>
        /// تاریخ دریافت چک شمسی
        /// </summary>
        public string ReceptionDateSH
        {
            get
            {
                return Calendar.CLSCalendar.MiladiToShamsi(ReceptionDateM);
            }
        }

        /// <summary>
        /// شماره حسابی که چک از آنجا دریافت شده
        /// </summary>
        public string HesabNO
        {
            get { return _HesabNO; }
            set { _HesabNO = value; }
        }

        /// <summary>
        /// توضیحات
        /// </summary>
        public string Description
        {
            get { return _Description; }
            set { _Description = value; }
        }

        /// <summary>
        /// شماره پشت چک - شماره فیزیکی
        /// </summary>
        public string PoshtNomreh
        {
            get { return _PoshtNomreh; }
            set { _PoshtNomreh = value; }
        }

        /// <summary>
        /// تاریخ دوم میلادی
        /// مربوط به تاریخ های تغییر چک و ...
        /// </summary>
        public DateTime? Date2M
        {
            get { return _Date2M; }
            set { _Date2M = value; }
        }

        /// <summary>
        /// تاریخ دوم شمسی
        /// مربوط به تاریخ های تغییر چک و ...
        /// </summary>
        public string Date2SH
        {
            // Passes the nullable Date2M directly, so any null handling happens inside
            // MiladiToShamsi.
            get { return Calendar.CLSCalendar.MiladiToShamsi(Date2M); }
        }

        /// <summary>
        /// تاریخ وصول چک میلادی
        /// </summary>
        public DateTime? DateVosol
        {
            get { return _DateVosol; }
            set { _DateVosol = value; }
        }

        /// <summary>
        /// تاریخ وصول چک شمسی
        /// </summary>
        public string DateVosolSH
        {
            get
            {
                return Calendar.CLSCalendar.MiladiToShamsi(DateVosol);
            }
        }
        #endregion

        #region Functions


        /// <summary>
        /// Fills the fields from at most one row of the typed CheckMDataTable. It is called only
        /// from the ID constructor.
        /// </summary>
        private bool LoadData(int ID)
        {
            // The integer ID is concatenated into the SQL text, so only a row with exactly that ID
            // can match.
            OleDbCommand c = new OleDbCommand("Select * from CheckM where ID=" + ID, CheckSettings.Connection.OLEDBCN());
            OleDbDataAdapter d = new OleDbDataAdapter(c);
            DS.CheckMDataTable dt = new DS.CheckMDataTable();
            d.Fill(dt);
            // With zero rows nothing is assigned, and the object stays identical to one made by
            // the parameterless constructor.
            if (dt.Count > 0)
            {
                _ID = dt[0].ID;
                // Each column is copied only when it is not null. Otherwise the field keeps its
                // initial value: an empty string, 0, false, DateTime.MinValue or null.
                if (!dt[0].IsNumberNull())
                    this.NUmber = dt[0].Number;
                if (!dt[0].IsPriceNull())
                    this.Price = dt[0].Price;
                if (!dt[0].IsPardazandeIDNull())
                    this.PardazandehID = dt[0].PardazandeID;
                if (!dt[0].IsBankNull())
                    this.Bank = dt[0].Bank;
                // The stored integer is cast without a range check. For example, a value of 9
                // gives an ENStatus with no name, and STName returns an empty string for it.
                if (!dt[0].IsSTNull())
                    this.ST = (ENStatus)dt[0].ST;
                if (!dt[0].IsVagozarIDNull())
                    this.VagozarID = dt[0].VagozarID;
                if (!dt[0].IsVosolSTNull())
                    this.VosolST = dt[0].VosolST;
                if (!dt[0].IsGirandeIDNull())
                    this.GirandehID = dt[0].GirandeID;
                if (!dt[0].IsSarresidMNull())
                    this.SarresidM = dt[0].SarresidM;
                if (!dt[0].IsBargashtNull())
                    this.Bargasht = dt[0].Bargasht;
                if (!dt[0].IsPrintCountNull())
                    this.PrintCount = dt[0].PrintCount;
                if (!dt[0].IsAmaniNull())
                    this.Amani = dt[0].Amani;
                if (!dt[0].IsPersonalNull())
                    this.Personal = dt[0].Personal;
                if (!dt[0].IsRecepDateMNull())
                    this.ReceptionDateM = dt[0].RecepDateM;
                if (!dt[0].IsHesabNoNull())
                    this.HesabNO = dt[0].HesabNo;
                if (!dt[0].IsDescriptionNull())
                    this.Description = dt[0].Description;
                if (!dt[0].IsPoshtNomreNull())
                    this.PoshtNomreh = dt[0].PoshtNomre;
                if (!dt[0].IsDate2MNull())
                    this.Date2M = dt[0].Date2M;
                if (!dt[0].IsDateVosolNull())
                    this.DateVosol = dt[0].DateVosol;

            }
            // Returns true whether or not a row was found. Callers can only tell a miss by
            // checking that ID is still 0.
            return true;
        }

        /// <summary>
        /// Inserts when ID is 0, otherwise updates the row with that ID. Always returns true;
        /// database errors reach the caller as exceptions from ExecuteNonQuery. An insert takes the
        /// new row's ID, so saving the same object again updates that row.
        /// </summary>
        public bool Save()
        {
            // The same parameter list is built for both branches before the SQL text is chosen.
            // Only the update adds one more parameter.
            OleDbCommand c = new OleDbCommand("", CheckSettings.Connection.OLEDBCN());
            // The OLE DB provider binds parameters by position, not by name. The order of these
            // AddWithValue calls must therefore match the order of the placeholders in both the
            // Insert and the Update text.
            c.Parameters.AddWithValue("@Number", NUmber);
            c.Parameters.AddWithValue("@Price", Price);
            c.Parameters.AddWithValue("@PardazandehID", PardazandehID);
            // The name and label columns are filled from the computed properties as they stand at
            // this moment. This creates a CLSPhonebook for each of the three parties on every
            // save.
            c.Parameters.AddWithValue("@PardazandehName", PardazandehName);
            c.Parameters.AddWithValue("@Bank", Bank);
            c.Parameters.AddWithValue("@ST", (int)ST);
            c.Parameters.AddWithValue("@STName", STName);
            c.Parameters.AddWithValue("@VagozarID", VagozarID);
            c.Parameters.AddWithValue("@VagozarName", VagozarName);
            c.Parameters.AddWithValue("@VosolST", VosolST);
            c.Parameters.AddWithValue("@GirandehID", GirandehID);
            c.Parameters.AddWithValue("@GirandehName", GirandehName);
            c.Parameters.AddWithValue("@SarresidM", SarresidM);
            c.Parameters.AddWithValue("@SarresidSH", SarresidSH);
            c.Parameters.AddWithValue("@Bargasht", Bargasht);
            c.Parameters.AddWithValue("@PrintCount", PrintCount);
            c.Parameters.AddWithValue("@Amani", Amani);
            c.Parameters.AddWithValue("@Personal", Personal);
            c.Parameters.AddWithValue("@ReceptionDateM", ReceptionDateM);
            c.Parameters.AddWithValue("@ReceptionDateSH", ReceptionDateSH);
            c.Parameters.AddWithValue("@HesabNO", HesabNO);
            c.Parameters.AddWithValue("@Description", Description);
            c.Parameters.AddWithValue("@PoshtNomreh", PoshtNomreh);
            // AddWithValue cannot take a null value, so an empty nullable date is passed as
            // DBNull.Value. The column is then stored as null.
            c.Parameters.AddWithValue("@Date2M", (object)Date2M ?? DBNull.Value);
            c.Parameters.AddWithValue("@Date2SH", Date2SH);
            c.Parameters.AddWithValue("@DateVosol", (object)DateVosol ?? DBNull.Value);
            c.Parameters.AddWithValue("@DateVosolSH", DateVosolSH);

            // An ID of 0 means the object was never loaded from or stored to the database.
            if (ID == 0)
            {
                c.CommandText = @"Insert into CheckM ([Number],[Price],[PardazandeID],[PardazandeName],[Bank],[ST],[STName],[VagozarID],[VagozarName],[VosolST],[GirandeID],[GirandeName],[SarresidM],[SarresidSH],[Bargasht],[PrintCount],[Amani],[Personal],[RecepDateM],[RecepDateSH],[HesabNO],[Description],[PoshtNomre],[Date2M],[Date2SH],[DateVosol],[DateVosolSH])";
                c.CommandText += "values (@Number,@Price,@PardazandehID,@PardazandehName,@Bank,@ST,@STName,@VagozarID,@VagozarName,@VosolST,@GirandehID,@GirandehName,@SarresidM,@SarresidSH,@Bargasht,@PrintCount,@Amani,@Personal,@ReceptionDateM,@ReceptionDateSH,@HesabNO,@Description,@Poshtnomreh,@Date2M,@Date2SH,@DateVosol,@DateVosolSH)";
                c.ExecuteNonQuery();
                // Reads the new key only after ExecuteNonQuery has run. Assigning it to _ID makes
                // the next Save on this object take the update branch.
                _ID = CheckSettings.Connection.LastID();
            }
            else
            {
                // Added after all the other parameters so that, in positional binding, it lands on
                // the @ID placeholder in the final Where clause.
                c.Parameters.AddWithValue("@ID", ID);
                c.CommandText = @"Update CheckM set [Number]=@Number,[Price]=@Price,[PardazandeID]=@PardazandeID,[PardazandeName]=@PardazandeName,[Bank]=@Bank,[ST]=@ST,[STName]=@STName,[VagozarID]=@VagozarID,[VagozarName]=@VagozarName,[VosolST]=@VosolST,[GirandeID]=@GirandehID,[GirandeName]=@GirandehName,[SarresidM]=@SarresidM,[SarresidSH]=@SarresidSH,[Bargasht]=@Bargasht,[PrintCount]=@PrintCount,[Amani]=@Amani,[Personal]=@Personal,[RecepDateM]=@ReceptionDateM,[RecepDateSH]=@ReceptionDateSH,[HesabNO]=@HesabNO,[Description]=@Description,[Poshtnomre]=@Poshtnomreh,[Date2M]=@Date2M,[Date2SH]=@Date2SH,[DateVosol]=@DateVosol,[DateVosolSH]=@DateVosolSH Where [ID]=@ID";
                c.ExecuteNonQuery();
            }
            return true;
        }

        /// <summary>
        /// Writes only this object's ST and its STName label. The target row is the one given by
        /// the ID argument, which need not be this object's own ID, and no other column is touched.
        /// </summary>
        public void ChangeState(int ID)
        {
            OleDbCommand c = new OleDbCommand("", CheckSettings.Connection.OLEDBCN());
            c.Parameters.AddWithValue("@ST", (int)ST);
            c.Parameters.AddWithValue("@STName", STName);
            // The row ID is concatenated into the text rather than passed as a parameter. That
            // leaves @ST and @STName as the only placeholders, in the same order they were added.
            c.CommandText = "Update CheckM set [ST]=@ST,[STName]=@STName where [ID]=" + ID;
            c.ExecuteNonQuery();
        }



        #endregion
    }
}
