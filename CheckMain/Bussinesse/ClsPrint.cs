/*
 * Keeps the text, amounts, dates and per-field visibility flags of one printed cheque, and reads
 * or writes them as a PrintCHeck row. LoadData copies a row selected by ID into the properties.
 * Save writes every property back with one parameterised insert or update, and Delete removes a
 * row by the ID it is passed. Most string setters pass their value through
 * CurrencyTextBox.Text.FixString, but TxtPriceToman is stored as given. ShamsiDate is not held by
 * the object but is converted from MiladiDate each time it is read.
 */
using System;
using System.Linq;
using System.Data.OleDb;
using CheckSettings;
using Calendar;

namespace CheckMain.Bussinesse
{
    /// <summary>
    /// One printed cheque, kept as a row of the PrintCHeck table. ID stays 0 until a row is loaded or
    /// saved, and Save uses that to choose between insert and update.
    /// </summary>
    public class ClsPrint
    {
        /// <summary>
        /// Has no public setter, so callers cannot point the object at another row except through
        /// the ID constructor.
        /// </summary>
        private int _ID;
        public int ID
        {
            get { return _ID; }
        }
        private int _UserID;
        public int UserID
        {
            get { return _UserID; }
            set { _UserID = value; }
        }
        private int _BankID;
        public int BankID
        {
            get { return _BankID; }
            set { _BankID = value; }
        }

        private int _PhoneBookID;
        public int PhoneBookID
        {
            get { return _PhoneBookID; }
            set { _PhoneBookID = value; }
        }

        private int _CheckPrintID;
        public int CheckPrintID
        {
            get { return _CheckPrintID; }
            set { _CheckPrintID = value; }
        }

        private string _WeekDay="";
        public string WeekDay
        {
            get { return _WeekDay; }
            // LoadData assigns through setters like this one, so text read from the table passes
            // through FixString as well.
            set { _WeekDay = CurrencyTextBox.Text.FixString(value); }
        }

        private string _ShamsiDate="";
        public string ShamsiDate
        {
            // Computed on every read by converting MiladiDate, so it always follows MiladiDate.
            // Save writes this converted value into the ShamsiDate column at the moment of saving.
            get { return Calendar.CLSCalendar.MiladiToShamsi(MiladiDate); }
        }

        /// <summary>
        /// Defaults to the time the object is created. A new cheque saved without setting
        /// MiladiDate records that time, and LoadData keeps it when the column is null.
        /// </summary>
        private DateTime _MiladiDate=DateTime.Now;
        public DateTime MiladiDate
        {
            get { return _MiladiDate; }
            set { _MiladiDate = value; }
        }

        private string _TxtDate="";
        public string TxtDate
        {
            get { return _TxtDate; }
            set { _TxtDate = CurrencyTextBox.Text.FixString(value); }
        }

        private string _TxtPriceCompelete="";
        public string TxtPriceCompelete
        {
            get { return _TxtPriceCompelete; }
            set { _TxtPriceCompelete = CurrencyTextBox.Text.FixString(value); }
        }

        private string _TxtPriceRial="";
        public string TxtPriceRial
        {
            get { return _TxtPriceRial; }
            set { _TxtPriceRial = CurrencyTextBox.Text.FixString(value); }
        }

        private string _TxtPriceToman="";
        public string TxtPriceToman
        {
            get { return _TxtPriceToman; }
            // Unlike the other text setters, this one stores the value unchanged.
            set { _TxtPriceToman = value; }
        }

        private decimal _NumPricePerferaj;
        public decimal NumPricePerferaj
        {
            get { return _NumPricePerferaj; }
            set { _NumPricePerferaj = value; }
        }

        private decimal _NumberPrice;
        public decimal NumberPrice
        {
            get { return _NumberPrice; }
            set { _NumberPrice = value; }
        }

        private string _TxtFaghedPosht="";
        public string TxtFaghedPosht
        {
            get { return _TxtFaghedPosht; }
            set { _TxtFaghedPosht = CurrencyTextBox.Text.FixString(value); }
        }

        private string _TxtDarVajhe="";
        public string TxtDarVajhe
        {
            get { return _TxtDarVajhe; }
            set { _TxtDarVajhe = CurrencyTextBox.Text.FixString(value); }
        }

        /// <summary>
        /// All visibility flags start as true, so a row with a null flag column loads as visible.
        /// </summary>
        private bool _DateVisible=true;
        public bool DateVisible
        {
            get { return _DateVisible; }
            set { _DateVisible = value; }
        }

        private bool _WeekDayVisible=true;
        public bool WeekDayVisible
        {
            get { return _WeekDayVisible; }
            set { _WeekDayVisible = value; }
        }

        private bool _TxtFaghedPoshtVisible=true;
        public bool TxtFaghedPoshtVisible
        {
            get { return _TxtFaghedPoshtVisible; }
            set { _TxtFaghedPoshtVisible = value; }
        }

        private bool _TxtDarVajheVisible=true;
        public bool TxtDarVajheVisible
        {
            get { return _TxtDarVajheVisible; }
            set { _TxtDarVajheVisible = value; }
        }

        private bool _TxtPriceVisible=true;
        public bool TxtPriceVisible
        {
            get { return _TxtPriceVisible; }
            set { _TxtPriceVisible = value; }
        }

        private bool _PerferajVisible=true;
        public bool PerferajVisible
        {
            get { return _PerferajVisible; }
            set { _PerferajVisible = value; }
        }

        public ClsPrint()
        {

        }

        /// <summary>
        /// When no row has this ID, ID stays 0 and the other fields keep their defaults, so a
        /// following Save inserts a new row.
        /// </summary>
        public ClsPrint(int ID)
        {
            LoadData(ID);
        }

        /// <summary>
        /// Copies only the first returned row, and sets each property only when its column is not
        /// null. ID is written to the field directly because its property has no setter. Returns
        /// true whether or not a row was found.
        /// </summary>
        private bool LoadData(int ID)
        {
            OleDbCommand myCmd = new OleDbCommand("Select * from PrintCHeck where ID=" + ID, Connection.OLEDBCN());
            OleDbDataAdapter myAdo = new OleDbDataAdapter(myCmd);
            DS ds = new DS();
            myAdo.Fill(ds.PrintCHeck);
            if (ds.PrintCHeck.Count > 0)
            {
                this._ID = ds.PrintCHeck[0].ID;
                if (!ds.PrintCHeck[0].IsBankIDNull()) { this.BankID = ds.PrintCHeck[0].BankID; }
                if (!ds.PrintCHeck[0].IsCheckPrintIDNull()) { this.CheckPrintID = ds.PrintCHeck[0].CheckPrintID; }
                if (!ds.PrintCHeck[0].IsDateVisibleNull()) { this.DateVisible = ds.PrintCHeck[0].DateVisible; }
                if (!ds.PrintCHeck[0].IsMiladiDateNull()) { this.MiladiDate = ds.PrintCHeck[0].MiladiDate; }
                if (!ds.PrintCHeck[0].IsNumberPriceNull()) { this.NumberPrice = ds.PrintCHeck[0].NumberPrice; }
                if (!ds.PrintCHeck[0].IsNumPricePerferajNull()) { this.NumPricePerferaj = ds.PrintCHeck[0].NumPricePerferaj; }
                if (!ds.PrintCHeck[0].IsPhoneBookIDNull()) { this.PhoneBookID = ds.PrintCHeck[0].PhoneBookID; }
                if (!ds.PrintCHeck[0].IsTxtDarVajheNull()) { TxtDarVajhe = ds.PrintCHeck[0].TxtDarVajhe; }
                if (!ds.PrintCHeck[0].IsTXTDarVajheVisibleNull()) { this.TxtDarVajheVisible = ds.PrintCHeck[0].TXTDarVajheVisible; }
                if (!ds.PrintCHeck[0].IsTxtDateNull()) { TxtDate = ds.PrintCHeck[0].TxtDate; }
                if (!ds.PrintCHeck[0].IsTxtFaghedPoshtNull()) { TxtFaghedPosht = ds.PrintCHeck[0].TxtFaghedPosht; }
                if (!ds.PrintCHeck[0].IsTxtFaghedPoshtVisibleNull()) { this.TxtFaghedPoshtVisible = ds.PrintCHeck[0].TxtFaghedPoshtVisible; }
                if (!ds.PrintCHeck[0].IsTxtPriceCompeleteNull()) { TxtPriceCompelete = ds.PrintCHeck[0].TxtPriceCompelete; }
                if (!ds.PrintCHeck[0].IsTxtPriceRialNull()) { TxtPriceRial = ds.PrintCHeck[0].TxtPriceRial; }
                if (!ds.PrintCHeck[0].IsTxtPriceTomanNull()) { TxtPriceToman = ds.PrintCHeck[0].TxtPriceToman; }
                if (!ds.PrintCHeck[0].IsTxtPriceVisibleNull()) { this.TxtPriceVisible = ds.PrintCHeck[0].TxtPriceVisible; }
                if (!ds.PrintCHeck[0].IsUserIDNull()) { this.UserID = ds.PrintCHeck[0].UserID; }
                if (!ds.PrintCHeck[0].IsWeekDayNull()) { this.WeekDay = ds.PrintCHeck[0].WeekDay; }
                if (!ds.PrintCHeck[0].IsWeekDayVisibleNull()) { this.WeekDayVisible = ds.PrintCHeck[0].WeekDayVisible; }
                if (!ds.PrintCHeck[0].IsPerferajVisibleNull()) { this.PerferajVisible = ds.PrintCHeck[0].PerferajVisible; }
            }
            return true;
        }
        /// <summary>
        /// The twenty-one column values are bound before the statement is chosen, so the insert and
        /// the update share them. Returns true whenever it completes.
        /// </summary>
        public bool Save()
        {
            OleDbCommand myCmd = new OleDbCommand("", Connection.OLEDBCN());
            // OLE DB binds parameters by the order they are added, not by name. This order must
            // stay the same as the column order in both the insert and the update.
            myCmd.Parameters.AddWithValue("@UserID", UserID);
            myCmd.Parameters.AddWithValue("@BankID", BankID);
            myCmd.Parameters.AddWithValue("@CheckPrintID", CheckPrintID);
            myCmd.Parameters.AddWithValue("@PhoneBookID", PhoneBookID);
            myCmd.Parameters.AddWithValue("@WeekDay", WeekDay);
            myCmd.Parameters.AddWithValue("@ShamsiDate", ShamsiDate);
            myCmd.Parameters.AddWithValue("@MiladiDate", MiladiDate);
            myCmd.Parameters.AddWithValue("@TxtDate", TxtDate);
            myCmd.Parameters.AddWithValue("@TxtPriceCompelete", TxtPriceCompelete);
            myCmd.Parameters.AddWithValue("@TxtPriceRial", TxtPriceRial);
            myCmd.Parameters.AddWithValue("@TxtPriceToman", TxtPriceToman);
            myCmd.Parameters.AddWithValue("@NumPricePerferaj", NumPricePerferaj);
            myCmd.Parameters.AddWithValue("@Numberprice", NumberPrice);
            myCmd.Parameters.AddWithValue("@TxtFaghedPosht", TxtFaghedPosht);
            myCmd.Parameters.AddWithValue("@TxtDarVajhe", TxtDarVajhe);
            myCmd.Parameters.AddWithValue("@DateVisible", DateVisible);
            myCmd.Parameters.AddWithValue("@WeekDayVisibl", WeekDayVisible);
            myCmd.Parameters.AddWithValue("@TxtFaghedPoshtVisible", TxtFaghedPoshtVisible);
            myCmd.Parameters.AddWithValue("@TxtDarVajheVisibl", TxtDarVajheVisible);
            myCmd.Parameters.AddWithValue("@TxtPriceVisible", TxtPriceVisible);
            myCmd.Parameters.AddWithValue("@PerferajVisible", PerferajVisible);
            // ID is set by LoadData and by the first Save of an object made with the parameterless
            // constructor, so a second Save on it updates the row that the first one added.
            if (ID == 0)
            {
                // Columns are listed in the same order as the parameters above. The insert does
                // not name the ID column.
                myCmd.CommandText = "Insert into PrintCHeck([UserID],[BankID],[CheckPrintID],[PhoneBookID],[WeekDay],[ShamsiDate],[MiladiDate],[TxtDate],[TxtPriceCompelete],[TxtPriceRial],[TxtPriceToman],[NumPricePerferaj],[NumberPrice],[TxtFaghedPosht],[TxtDarvajhe],[DateVisible],[WeekDayVisible],[TxtFaghedPoshtVisible],[TxtDarVajheVisible],[TxtPriceVisible],[PerferajVisible])";
                myCmd.CommandText += "values (@UserID,@BankID,@CheckPrintID,@PhoneBookID,@WeekDay,@ShamsiDate,@MiladiDate,@TxtDate,@TxtPriceCompelete,@TxtPriceRial,@TxtPriceToman,@NumPricePerferaj,@NumberPrice,@TxtFaghedPosht,@TxtDarvajhe,@DateVisible,@WeekDayVisible,@TxtFaghedPoshtVisible,@TxtDarVajheVisible,@TxtPriceVisible,@PerferajVisible)";
                myCmd.ExecuteNonQuery();
                // Stores the value from Connection.LastID as this object's ID right after the
                // insert.
                _ID = CheckSettings.Connection.LastID();
            }
            else
            {
                // Added after all the others because @ID is the last placeholder, in the where
                // clause.
                myCmd.Parameters.AddWithValue("@ID", ID);
                myCmd.CommandText = "Update PrintCHeck set [UserID]=@UserID,[BankID]=@BankID,[CheckPrintID]=@CheckPrintID,[PhoneBookID]=@PhoneBookID,[WeekDay]=@WeekDay,[ShamsiDate]=@ShamsiDate,[MiladiDate]=@MiladiDate,[TxtDate]=@TxtDate,[TxtPriceCompelete]=@TxtPriceCompelete,[TxtPriceRial]=@TxtPriceRial,[TxtPriceToman]=@TxtPriceToman,[NumPricePerferaj]=@NumPricePerferaj,[NumberPrice]=@NumberPrice,[TxtFaghedPosht]=@TxtFaghedPosht,[TxtDarvajhe]=@TxtDarvajhe,[DateVisible]=@DateVisible,[WeekDayVisible]=@WeekDayVisible,[TxtFaghedPoshtVisible]=@TxtFaghedPoshtVisible,[TxtDarVajheVisible]=@TxtDarVajheVisible,[TxtPriceVisible]=@TxtPriceVisible,[PerferajVisible]=@PerferajVisible where ID=@ID";
                myCmd.ExecuteNonQuery();
            }
            return true;
        }
        /// <summary>
        /// Deletes the row with the given ID, which need not be this object's own. This object's ID
        /// and fields are left as they were.
        /// </summary>
        public bool Delete(int ID)
        {
            OleDbCommand myCmd = new OleDbCommand("", Connection.OLEDBCN());
            myCmd.CommandText = "delete from PrintCHeck where ID=" + ID;
            myCmd.ExecuteNonQuery();
            return true;
        }
    }
}
