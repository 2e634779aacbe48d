namespace CheckMain {
    
    
    /// <summary>
    ///Represents a strongly typed in-memory cache of data.
    ///</summary>
    [global::System.Serializable()]
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")]
    [global::System.ComponentModel.DesignerCategoryAttribute("code")]
    [global::System.ComponentModel.ToolboxItem(true)]
    [global::System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema")]
    [global::System.Xml.Serialization.XmlRootAttribute("DS")]
    [global::System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")]
    public partial class DS : global::System.Data.DataSet {
                #region Class BardashtRow
        /// <summary>
        ///Represents strongly named DataRow class.
        ///</summary>
        public partial class BardashtRow : global::System.Data.DataRow {
            

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetAddressNull() {
                this[this.tableBardasht.AddressColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTelNull() {
                return this.IsNull(this.tableBardasht.TelColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTelNull() {
                this[this.tableBardasht.TelColumn] = global::System.Convert.DBNull;
            }
        }

        #endregion
                #region Class VagozariRow
        /// <summary>
        ///Represents strongly named DataRow class.
        ///</summary>
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")]
        public partial class VagozariRow : global::System.Data.DataRow {
            
            private VagozariDataTable tableVagozari;
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal VagozariRow(global::System.Data.DataRowBuilder rb) : 
                    base(rb) {
                this.tableVagozari = ((VagozariDataTable)(this.Table));
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int ID {
                get {
                    return ((int)(this[this.tableVagozari.IDColumn]));
                }
                set {
                    this[this.tableVagozari.IDColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string Name {
                get {
                    try {
                        return ((string)(this[this.tableVagozari.NameColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'Name\' in table \'Vagozari\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableVagozari.NameColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public byte[] Image {
                get {
                    try {
                        return ((byte[])(this[this.tableVagozari.ImageColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'Image\' in table \'Vagozari\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableVagozari.ImageColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int W {
                get {
                    try {
                        return ((int)(this[this.tableVagozari.WColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'W\' in table \'Vagozari\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableVagozari.WColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int H {
                get {
                    try {
                        return ((int)(this[this.tableVagozari.HColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'H\' in table \'Vagozari\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableVagozari.HColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string PathImage {
                get {
                    try {
                        return ((string)(this[this.tableVagozari.PathImageColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PathImage\' in table \'Vagozari\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableVagozari.PathImageColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int DateVagozariID {
                get {
                    try {
                        return ((int)(this[this.tableVagozari.DateVagozariIDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'DateVagozariID\' in table \'Vagozari\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableVagozari.DateVagozariIDColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int TypeHESAB {
                get {
                    try {
                        return ((int)(this[this.tableVagozari.TypeHESABColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TypeHESAB\' in table \'Vagozari\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableVagozari.TypeHESABColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int NumberHesabID {
                get {
                    try {
                        return ((int)(this[this.tableVagozari.NumberHesabIDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'NumberHesabID\' in table \'Vagozari\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableVagozari.NumberHesabIDColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int NameHesabID {
                get {
                    try {
                        return ((int)(this[this.tableVagozari.NameHesabIDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'NameHesabID\' in table \'Vagozari\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableVagozari.NameHesabIDColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int SumKolNumID {
                get {
                    try {
                        return ((int)(this[this.tableVagozari.SumKolNumIDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'SumKolNumID\' in table \'Vagozari\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableVagozari.SumKolNumIDColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int SumKolTextID {
                get {
                    try {
                        return ((int)(this[this.tableVagozari.SumKolTextIDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'SumKolTextID\' in table \'Vagozari\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableVagozari.SumKolTextIDColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int NameBankID {
                get {
                    try {
                        return ((int)(this[this.tableVagozari.NameBankIDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'NameBankID\' in table \'Vagozari\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableVagozari.NameBankIDColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int KodShobeID {
                get {
                    try {
                        return ((int)(this[this.tableVagozari.KodShobeIDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'KodShobeID\' in table \'Vagozari\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableVagozari.KodShobeIDColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int ShobeID {
                get {
                    try {
                        return ((int)(this[this.tableVagozari.ShobeIDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ShobeID\' in table \'Vagozari\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableVagozari.ShobeIDColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int SeriID {
                get {
                    try {
                        return ((int)(this[this.tableVagozari.SeriIDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'SeriID\' in table \'Vagozari\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableVagozari.SeriIDColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int VagozarandeID {
                get {
                    try {
                        return ((int)(this[this.tableVagozari.VagozarandeIDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'VagozarandeID\' in table \'Vagozari\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableVagozari.VagozarandeIDColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int KodMeli {
                get {
                    try {
                        return ((int)(this[this.tableVagozari.KodMeliColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'KodMeli\' in table \'Vagozari\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableVagozari.KodMeliColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int Zip {
                get {
                    try {
                        return ((int)(this[this.tableVagozari.ZipColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'Zip\' in table \'Vagozari\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableVagozari.ZipColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string Address {
                get {
                    try {
                        return ((string)(this[this.tableVagozari.AddressColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'Address\' in table \'Vagozari\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableVagozari.AddressColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int Tel {
                get {
                    try {
                        return ((int)(this[this.tableVagozari.TelColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'Tel\' in table \'Vagozari\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableVagozari.TelColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsNameNull() {
                return this.IsNull(this.tableVagozari.NameColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetNameNull() {
                this[this.tableVagozari.NameColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsImageNull() {
                return this.IsNull(this.tableVagozari.ImageColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetImageNull() {
                this[this.tableVagozari.ImageColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsWNull() {
                return this.IsNull(this.tableVagozari.WColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetWNull() {
                this[this.tableVagozari.WColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsHNull() {
                return this.IsNull(this.tableVagozari.HColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetHNull() {
                this[this.tableVagozari.HColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPathImageNull() {
                return this.IsNull(this.tableVagozari.PathImageColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPathImageNull() {
                this[this.tableVagozari.PathImageColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsDateVagozariIDNull() {
                return this.IsNull(this.tableVagozari.DateVagozariIDColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetDateVagozariIDNull() {
                this[this.tableVagozari.DateVagozariIDColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTypeHESABNull() {
                return this.IsNull(this.tableVagozari.TypeHESABColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTypeHESABNull() {
                this[this.tableVagozari.TypeHESABColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsNumberHesabIDNull() {
                return this.IsNull(this.tableVagozari.NumberHesabIDColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetNumberHesabIDNull() {
                this[this.tableVagozari.NumberHesabIDColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsNameHesabIDNull() {
                return this.IsNull(this.tableVagozari.NameHesabIDColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetNameHesabIDNull() {
                this[this.tableVagozari.NameHesabIDColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsSumKolNumIDNull() {
                return this.IsNull(this.tableVagozari.SumKolNumIDColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetSumKolNumIDNull() {
                this[this.tableVagozari.SumKolNumIDColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsSumKolTextIDNull() {
                return this.IsNull(this.tableVagozari.SumKolTextIDColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetSumKolTextIDNull() {
                this[this.tableVagozari.SumKolTextIDColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsNameBankIDNull() {
                return this.IsNull(this.tableVagozari.NameBankIDColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetNameBankIDNull() {
                this[this.tableVagozari.NameBankIDColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsKodShobeIDNull() {
                return this.IsNull(this.tableVagozari.KodShobeIDColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetKodShobeIDNull() {
                this[this.tableVagozari.KodShobeIDColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsShobeIDNull() {
                return this.IsNull(this.tableVagozari.ShobeIDColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetShobeIDNull() {
                this[this.tableVagozari.ShobeIDColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsSeriIDNull() {
                return this.IsNull(this.tableVagozari.SeriIDColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetSeriIDNull() {
                this[this.tableVagozari.SeriIDColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsVagozarandeIDNull() {
                return this.IsNull(this.tableVagozari.VagozarandeIDColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetVagozarandeIDNull() {
                this[this.tableVagozari.VagozarandeIDColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsKodMeliNull() {
                return this.IsNull(this.tableVagozari.KodMeliColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetKodMeliNull() {
                this[this.tableVagozari.KodMeliColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsZipNull() {
                return this.IsNull(this.tableVagozari.ZipColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetZipNull() {
                this[this.tableVagozari.ZipColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsAddressNull() {
                return this.IsNull(this.tableVagozari.AddressColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetAddressNull() {
                this[this.tableVagozari.AddressColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTelNull() {
                return this.IsNull(this.tableVagozari.TelColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTelNull() {
                this[this.tableVagozari.TelColumn] = global::System.Convert.DBNull;
            }
        }
        #endregion

        #region Class VarizRow
        /// <summary>
        ///Represents strongly named DataRow class.
        ///</summary>
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")]
        public partial class VarizRow : global::System.Data.DataRow {
            
            private VarizDataTable tableVariz;
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal VarizRow(global::System.Data.DataRowBuilder rb) : 
                    base(rb) {
                this.tableVariz = ((VarizDataTable)(this.Table));
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int ID {
                get {
                    return ((int)(this[this.tableVariz.IDColumn]));
                }
                set {
                    this[this.tableVariz.IDColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string Name {
                get {
                    try {
                        return ((string)(this[this.tableVariz.NameColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'Name\' in table \'Variz\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableVariz.NameColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public byte[] Image {
                get {
                    try {
                        return ((byte[])(this[this.tableVariz.ImageColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'Image\' in table \'Variz\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableVariz.ImageColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int W {
                get {
                    try {
                        return ((int)(this[this.tableVariz.WColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'W\' in table \'Variz\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableVariz.WColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int H {
                get {
                    try {
                        return ((int)(this[this.tableVariz.HColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'H\' in table \'Variz\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableVariz.HColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int DateVarizID {
                get {
                    try {
                        return ((int)(this[this.tableVariz.DateVarizIDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'DateVarizID\' in table \'Variz\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableVariz.DateVarizIDColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int TypeHESAB {
                get {
                    try {
                        return ((int)(this[this.tableVariz.TypeHESABColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TypeHESAB\' in table \'Variz\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableVariz.TypeHESABColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int NumberHesabID {
                get {
                    try {
                        return ((int)(this[this.tableVariz.NumberHesabIDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'NumberHesabID\' in table \'Variz\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableVariz.NumberHesabIDColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int NameHesabID {
                get {
                    try {
                        return ((int)(this[this.tableVariz.NameHesabIDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'NameHesabID\' in table \'Variz\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableVariz.NameHesabIDColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int SumKolNumID {
                get {
                    try {
                        return ((int)(this[this.tableVariz.SumKolNumIDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'SumKolNumID\' in table \'Variz\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableVariz.SumKolNumIDColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int SumKolTextID {
                get {
                    try {
                        return ((int)(this[this.tableVariz.SumKolTextIDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'SumKolTextID\' in table \'Variz\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableVariz.SumKolTextIDColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int NameBankID {
                get {
                    try {
                        return ((int)(this[this.tableVariz.NameBankIDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'NameBankID\' in table \'Variz\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableVariz.NameBankIDColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int KodShobeID {
                get {
                    try {
                        return ((int)(this[this.tableVariz.KodShobeIDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'KodShobeID\' in table \'Variz\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableVariz.KodShobeIDColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int ShobeID {
                get {
                    try {
                        return ((int)(this[this.tableVariz.ShobeIDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ShobeID\' in table \'Variz\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableVariz.ShobeIDColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int SeriID {
                get {
                    try {
                        return ((int)(this[this.tableVariz.SeriIDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'SeriID\' in table \'Variz\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableVariz.SeriIDColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int PardazandeID {
                get {
                    try {
                        return ((int)(this[this.tableVariz.PardazandeIDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PardazandeID\' in table \'Variz\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableVariz.PardazandeIDColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int KodMeli {
                get {
                    try {
                        return ((int)(this[this.tableVariz.KodMeliColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'KodMeli\' in table \'Variz\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableVariz.KodMeliColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int Zip {
                get {
                    try {
                        return ((int)(this[this.tableVariz.ZipColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'Zip\' in table \'Variz\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableVariz.ZipColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string Address {
                get {
                    try {
                        return ((string)(this[this.tableVariz.AddressColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'Address\' in table \'Variz\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableVariz.AddressColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int Tel {
                get {
                    try {
                        return ((int)(this[this.tableVariz.TelColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'Tel\' in table \'Variz\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableVariz.TelColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public byte[] PathImage {
                get {
                    try {
                        return ((byte[])(this[this.tableVariz.PathImageColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PathImage\' in table \'Variz\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableVariz.PathImageColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsNameNull() {
                return this.IsNull(this.tableVariz.NameColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetNameNull() {
                this[this.tableVariz.NameColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsImageNull() {
                return this.IsNull(this.tableVariz.ImageColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetImageNull() {
                this[this.tableVariz.ImageColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsWNull() {
                return this.IsNull(this.tableVariz.WColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetWNull() {
                this[this.tableVariz.WColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsHNull() {
                return this.IsNull(this.tableVariz.HColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetHNull() {
                this[this.tableVariz.HColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsDateVarizIDNull() {
                return this.IsNull(this.tableVariz.DateVarizIDColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetDateVarizIDNull() {
                this[this.tableVariz.DateVarizIDColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTypeHESABNull() {
                return this.IsNull(this.tableVariz.TypeHESABColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTypeHESABNull() {
                this[this.tableVariz.TypeHESABColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsNumberHesabIDNull() {
                return this.IsNull(this.tableVariz.NumberHesabIDColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetNumberHesabIDNull() {
                this[this.tableVariz.NumberHesabIDColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsNameHesabIDNull() {
                return this.IsNull(this.tableVariz.NameHesabIDColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetNameHesabIDNull() {
                this[this.tableVariz.NameHesabIDColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsSumKolNumIDNull() {
                return this.IsNull(this.tableVariz.SumKolNumIDColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetSumKolNumIDNull() {
                this[this.tableVariz.SumKolNumIDColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsSumKolTextIDNull() {
                return this.IsNull(this.tableVariz.SumKolTextIDColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetSumKolTextIDNull() {
                this[this.tableVariz.SumKolTextIDColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsNameBankIDNull() {
                return this.IsNull(this.tableVariz.NameBankIDColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetNameBankIDNull() {
                this[this.tableVariz.NameBankIDColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsKodShobeIDNull() {
                return this.IsNull(this.tableVariz.KodShobeIDColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetKodShobeIDNull() {
                this[this.tableVariz.KodShobeIDColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsShobeIDNull() {
                return this.IsNull(this.tableVariz.ShobeIDColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetShobeIDNull() {
                this[this.tableVariz.ShobeIDColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsSeriIDNull() {
                return this.IsNull(this.tableVariz.SeriIDColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetSeriIDNull() {
                this[this.tableVariz.SeriIDColumn] = global::System.Convert.DBNull;
            }
        }
        #endregion
    }
}

#pragma warning restore 1591
