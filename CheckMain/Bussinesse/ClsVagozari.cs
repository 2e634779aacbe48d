/*
 * Stores one record's values in private fields behind public properties and does no database work
 * itself. Name, PathImage and Address send every assigned value through
 * CurrencyTextBox.Text.FixString before storing it. All other setters keep their value exactly as
 * given. Until set, integer fields read 0, string fields read "" and Image reads "". ID is
 * read-only from outside. No setter depends on another field, so the order of assignments does not
 * matter.
 */
using System.Data.SqlClient;

namespace CheckMain.Bussinesse
{
	/// <summary>
	/// Plain value holder for a print layout. It neither reads nor writes the database, and each
	/// property only stores the value given.
	/// </summary>
	public class ClsVagozari
	{
		// Class Members
		#region Class Members

        #region Database Columns
        
		private int _ID;
		/// <summary>
		/// String fields start as empty strings, not null.
		/// </summary>
		private string _Name="";
		/// <summary>
		/// Width and Height are stored without any range check, so zero or negative sizes are kept
		/// as given. An unset size reads 0.
		/// </summary>
		private int _Width;
		private int _Height;
        /// <summary>
        /// Image is declared as object and starts as an empty string rather than a byte array, so
        /// check its type before casting it.
        /// </summary>
        private object _Image = "";
        /// <summary>
        /// PathImage's backing field holds only FixString's output, never the text the caller
        /// passed in.
        /// </summary>
        private string _PathImage = "";
        private int _DateVagozarID;
        /// <summary>
        /// These integer fields default to 0, so a 0 read through a property cannot be told apart
        /// from a value that was never set.
        /// </summary>
        private int _NumberHesabID;
        private int _NameHesabID;
        private int _SumKolNumID;
        private int _SumKolTextID;
        private int _NameBankID;
        private int _KodShobeID;
        private int _ShobeID;
        private int _SeriID;
        private int _VagozarandeID;
        private int _TypeHesab;
        /// <summary>
        /// These strings begin as "", but KodMeli, Zip and Tel store null unchanged if null is
        /// assigned, so their getters may then return null.
        /// </summary>
        private string _KodMeli = "";
        private string _Address = "";
        private string _Zip = "";
        private string _Tel = "";
		#endregion
        #endregion
		#region Construct Class

		public ClsVagozari()
		{

		}

		public ClsVagozari( int ID)
		{

		}
		#endregion
        #region Menbers
        /// <summary>
        /// Without a setter, ID can be read but not written by code outside the class.
        /// </summary>
        public int ID
        {
            get
            {
                return _ID;
            }
        }
        public string Name
        {
            set
            {
                // The stored value is the result of CurrencyTextBox.Text.FixString, so Name may
                // read back differently from what was assigned.
                _Name = CurrencyTextBox.Text.FixString( value );
            }
            get
            {
                return _Name;
            }
        }
        public int Width
        {
            get
            {
                return _Width;
            }
            set
            {
                _Width = value;
            }
        }
        public int Height
        {
            get
            {
                return _Height;
            }
            set
            {
                _Height = value;
            }
        }
		/// <summary>
		/// Image hands back the stored object unchanged. Filled from CLSData.ImageToBinary, it
		/// would be a byte array, or null for a missing file.
		/// </summary>
		public object Image
		{
			get
			{
				return _Image;
			}
			set
			{
				_Image = value;
            }
		}
		public string PathImage
		{
			set
			{
				// The path is also passed through FixString before it is stored.
				_PathImage = CurrencyTextBox.Text.FixString(value);
			}
			get
			{
				return _PathImage;
			}
		}
        public int NumberHesabID
        {
            get
            {
                return _NumberHesabID;
            }
            set
            {
                _NumberHesabID = value;
            }
        }
        public int NameHesabID
        {
            get
            {
                return _NameHesabID;
            }
            set
            {
                _NameHesabID = value;
            }
        }
        public int SumKolNumID
        {
            get
            {
                return _SumKolNumID;
            }
            set
            {
                _SumKolNumID = value;
            }
        }
        public int SumKolTextID
        {
            get
            {
                return _SumKolTextID;
            }
            set
            {
                _SumKolTextID = value;
            }
        }
        public int NameBankID
        {
            get
            {
                return _NameBankID;
            }
            set
            {
                _NameBankID = value;
            }
        }
        public int KodShobeID
        {
            get
            {
                return _KodShobeID;
            }
            set
            {
                _KodShobeID = value;
            }
        }
        public int ShobeID
        {
            get
            {
                return _ShobeID;
            }
            set
            {
                _ShobeID = value;
            }
        }
        public int SeriID
        {
            get
            {
                return _SeriID;
            }
            set
            {
                _SeriID = value;
            }
        }
        /// <summary>
        /// VagozarandeID, like the other integer properties, takes any int and does no lookup to
        /// confirm a matching row.
        /// </summary>
        public int VagozarandeID
        {
            get
            {
                return _VagozarandeID;
            }
            set
            {
                _VagozarandeID = value;
            }
        }
        /// <summary>
        /// KodMeli is not passed through FixString, so it keeps exactly the text that was assigned.
        /// </summary>
        public string KodMeli
        {
            get
            {
                return _KodMeli;
            }
            set
            {
                _KodMeli = value;
            }
        }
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
        /// <summary>
        /// Address runs through FixString like Name and PathImage, so reading it back gives
        /// FixString's result.
        /// </summary>
        public string Address
        {
            set
            {
                _Address = CurrencyTextBox.Text.FixString( value );
            }
            get
            {
                return _Address;
            }
        }
        public string Tel
        {
            get
            {
                return _Tel;
            }
            set
            {
                _Tel = value;
            }
        }
        #endregion
    }
}
