/*
 * Holds one record's values in private fields exposed through public properties, with no database
 * reads or writes of its own. The Name, PathImage and Address setters store
 * CurrencyTextBox.Text.FixString of the assigned value. Every other setter stores the value as it
 * arrives. A fresh instance holds 0 in each integer field, "" in each string field and "" in
 * Image. ID has only a getter. Setters touch only their own field, so they can be called in any
 * order.
 */
using System.Data.SqlClient;

namespace CheckMain.Bussinesse
{
	/// <summary>
	/// Plain value holder for a print layout. It does no database work itself, and each property
	/// only stores what it is given.
	/// </summary>
	public class ClsVariz
	{
		// Class Members
		#region Class Members

        #region Database Columns
        
		private int _ID;
		/// <summary>
		/// String fields start as empty strings rather than null.
		/// </summary>
		private string _Name="";
		/// <summary>
		/// Width and Height have no range check, so zero and negative values are kept. Before any
		/// assignment, both read 0.
		/// </summary>
		private int _Width;
		private int _Height;
        /// <summary>
        /// Image is typed object and starts as an empty string, not a byte array, so check its type
        /// before casting.
        /// </summary>
        private object _Image = "";
        /// <summary>
        /// PathImage's backing field only receives FixString's return value, not the raw argument.
        /// </summary>
        private string _PathImage = "";
        private int _DateVarizID;
        /// <summary>
        /// Every integer field below defaults to 0, so a 0 read back may mean the setter was never
        /// called.
        /// </summary>
        private int _NumberHesabID;
        private int _NameHesabID;
        private int _SumKolNumID;
        private int _SumKolTextID;
        private int _NameBankID;
        private int _KodShobeID;
        private int _ShobeID;
        private int _SeriID;
        private int _PardazandeID;
        private int _TypeHesab;
        /// <summary>
        /// KodMeli, Zip and Tel start as "", but their setters keep null if null is assigned, so
        /// their getters can later return null.
        /// </summary>
        private string _KodMeli = "";
        private string _Address = "";
        private string _Zip = "";
        private string _Tel = "";
		#endregion
        #endregion
		#region Construct Class

		public ClsVariz()
		{

		}

		public ClsVariz( int ID)
		{

		}
		#endregion
		#region Menbers
        /// <summary>
        /// ID has no setter, so outside code can read it but never change it.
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
                // The stored value is what CurrencyTextBox.Text.FixString returns, so reading Name
                // back may not give exactly what was assigned.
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
		/// The getter returns the stored object with no conversion. When taken from
		/// CLSData.ImageToBinary, it is a byte array, or null if the file did not exist.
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
				// This value is also passed through FixString before it is stored.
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
        /// PardazandeID stores any int, with no check that it matches an existing row, the same as
        /// the other integer properties.
        /// </summary>
        public int PardazandeID
        {
            get
            {
                return _PardazandeID;
            }
            set
            {
                _PardazandeID = value;
            }
        }        
        /// <summary>
        /// Unlike Name and Address, KodMeli is not passed through FixString and keeps the assigned
        /// text unchanged.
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
        /// Address is run through FixString like Name and PathImage, so its getter returns
        /// FixString's output.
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
