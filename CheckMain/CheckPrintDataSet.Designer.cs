namespace CheckMain {
    
    
    /// <summary>
    ///Represents a strongly typed in-memory cache of data.
    ///</summary>
    public partial class CheckPrintDataSet : global::System.Data.DataSet {
        
        /// <summary>
        ///Represents strongly named DataRow class.
        ///</summary>
        public partial class BardashtRow : global::System.Data.DataRow {
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int ShobeID {
                get {
                    try {
                        return ((int)(this[this.tableBardasht.ShobeIDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ShobeID\' in table \'Bardasht\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableBardasht.ShobeIDColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int SeriID {
                get {
                    try {
                        return ((int)(this[this.tableBardasht.SeriIDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'SeriID\' in table \'Bardasht\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableBardasht.SeriIDColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int BardashtKonandeID {
                get {
                    try {
                        return ((int)(this[this.tableBardasht.BardashtKonandeIDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'BardashtKonandeID\' in table \'Bardasht\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableBardasht.BardashtKonandeIDColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int KodMeli {
                get {
                    try {
                        return ((int)(this[this.tableBardasht.KodMeliColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'KodMeli\' in table \'Bardasht\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableBardasht.KodMeliColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int Zip {
                get {
                    try {
                        return ((int)(this[this.tableBardasht.ZipColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'Zip\' in table \'Bardasht\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableBardasht.ZipColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string Address {
                get {
                    try {
                        return ((string)(this[this.tableBardasht.AddressColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'Address\' in table \'Bardasht\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableBardasht.AddressColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int Tel {
                get {
                    try {
                        return ((int)(this[this.tableBardasht.TelColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'Tel\' in table \'Bardasht\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableBardasht.TelColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsNameNull() {
                return this.IsNull(this.tableBardasht.NameColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetNameNull() {
                this[this.tableBardasht.NameColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsImageNull() {
                return this.IsNull(this.tableBardasht.ImageColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetImageNull() {
                this[this.tableBardasht.ImageColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsWNull() {
                return this.IsNull(this.tableBardasht.WColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetWNull() {
                this[this.tableBardasht.WColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsHNull() {
                return this.IsNull(this.tableBardasht.HColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetHNull() {
                this[this.tableBardasht.HColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPathImageNull() {
                return this.IsNull(this.tableBardasht.PathImageColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPathImageNull() {
                this[this.tableBardasht.PathImageColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsDateBardashtIDNull() {
                return this.IsNull(this.tableBardasht.DateBardashtIDColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetDateBardashtIDNull() {
                this[this.tableBardasht.DateBardashtIDColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTypeHESABNull() {
                return this.IsNull(this.tableBardasht.TypeHESABColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTypeHESABNull() {
                this[this.tableBardasht.TypeHESABColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsNumberHesabIDNull() {
                return this.IsNull(this.tableBardasht.NumberHesabIDColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetNumberHesabIDNull() {
                this[this.tableBardasht.NumberHesabIDColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsNameHesabIDNull() {
                return this.IsNull(this.tableBardasht.NameHesabIDColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetNameHesabIDNull() {
                this[this.tableBardasht.NameHesabIDColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsSumKolNumIDNull() {
                return this.IsNull(this.tableBardasht.SumKolNumIDColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetSumKolNumIDNull() {
                this[this.tableBardasht.SumKolNumIDColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsSumKolTextIDNull() {
                return this.IsNull(this.tableBardasht.SumKolTextIDColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetSumKolTextIDNull() {
                this[this.tableBardasht.SumKolTextIDColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsNameBankIDNull() {
                return this.IsNull(this.tableBardasht.NameBankIDColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetNameBankIDNull() {
                this[this.tableBardasht.NameBankIDColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsKodShobeIDNull() {
                return this.IsNull(this.tableBardasht.KodShobeIDColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetKodShobeIDNull() {
                this[this.tableBardasht.KodShobeIDColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsShobeIDNull() {
                return this.IsNull(this.tableBardasht.ShobeIDColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetShobeIDNull() {
                this[this.tableBardasht.ShobeIDColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsSeriIDNull() {
                return this.IsNull(this.tableBardasht.SeriIDColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetSeriIDNull() {
                this[this.tableBardasht.SeriIDColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsBardashtKonandeIDNull() {
                return this.IsNull(this.tableBardasht.BardashtKonandeIDColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetBardashtKonandeIDNull() {
                this[this.tableBardasht.BardashtKonandeIDColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsKodMeliNull() {
                return this.IsNull(this.tableBardasht.KodMeliColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetKodMeliNull() {
                this[this.tableBardasht.KodMeliColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsZipNull() {
                return this.IsNull(this.tableBardasht.ZipColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetZipNull() {
                this[this.tableBardasht.ZipColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsAddressNull() {
                return this.IsNull(this.tableBardasht.AddressColumn);
            }
            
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
        
        /// <summary>
        ///Represents strongly named DataRow class.
        ///</summary>
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")]
        public partial class CheckMRow : global::System.Data.DataRow {
            
            private CheckMDataTable tableCheckM;
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal CheckMRow(global::System.Data.DataRowBuilder rb) : 
                    base(rb) {
                this.tableCheckM = ((CheckMDataTable)(this.Table));
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int ID {
                get {
                    return ((int)(this[this.tableCheckM.IDColumn]));
                }
                set {
                    this[this.tableCheckM.IDColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string Number {
                get {
                    try {
                        return ((string)(this[this.tableCheckM.NumberColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'Number\' in table \'CheckM\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCheckM.NumberColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public decimal Price {
                get {
                    try {
                        return ((decimal)(this[this.tableCheckM.PriceColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'Price\' in table \'CheckM\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCheckM.PriceColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int PardazandeID {
                get {
                    try {
                        return ((int)(this[this.tableCheckM.PardazandeIDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PardazandeID\' in table \'CheckM\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCheckM.PardazandeIDColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string PardazandeName {
                get {
                    try {
                        return ((string)(this[this.tableCheckM.PardazandeNameColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PardazandeName\' in table \'CheckM\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCheckM.PardazandeNameColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string Bank {
                get {
                    try {
                        return ((string)(this[this.tableCheckM.BankColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'Bank\' in table \'CheckM\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCheckM.BankColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int ST {
                get {
                    try {
                        return ((int)(this[this.tableCheckM.STColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ST\' in table \'CheckM\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCheckM.STColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string STName {
                get {
                    try {
                        return ((string)(this[this.tableCheckM.STNameColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'STName\' in table \'CheckM\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCheckM.STNameColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int VagozarID {
                get {
                    try {
                        return ((int)(this[this.tableCheckM.VagozarIDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'VagozarID\' in table \'CheckM\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCheckM.VagozarIDColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string VagozarName {
                get {
                    try {
                        return ((string)(this[this.tableCheckM.VagozarNameColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'VagozarName\' in table \'CheckM\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCheckM.VagozarNameColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool VosolST {
                get {
                    try {
                        return ((bool)(this[this.tableCheckM.VosolSTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'VosolST\' in table \'CheckM\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCheckM.VosolSTColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int GirandeID {
                get {
                    try {
                        return ((int)(this[this.tableCheckM.GirandeIDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'GirandeID\' in table \'CheckM\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCheckM.GirandeIDColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string GirandeName {
                get {
                    try {
                        return ((string)(this[this.tableCheckM.GirandeNameColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'GirandeName\' in table \'CheckM\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCheckM.GirandeNameColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime SarresidM {
                get {
                    try {
                        return ((global::System.DateTime)(this[this.tableCheckM.SarresidMColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'SarresidM\' in table \'CheckM\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCheckM.SarresidMColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string SarresidSH {
                get {
                    try {
                        return ((string)(this[this.tableCheckM.SarresidSHColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'SarresidSH\' in table \'CheckM\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCheckM.SarresidSHColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool Bargasht {
                get {
                    try {
                        return ((bool)(this[this.tableCheckM.BargashtColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'Bargasht\' in table \'CheckM\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCheckM.BargashtColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int PrintCount {
                get {
                    try {
                        return ((int)(this[this.tableCheckM.PrintCountColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PrintCount\' in table \'CheckM\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCheckM.PrintCountColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool Amani {
                get {
                    try {
                        return ((bool)(this[this.tableCheckM.AmaniColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'Amani\' in table \'CheckM\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCheckM.AmaniColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool Personal {
                get {
                    try {
                        return ((bool)(this[this.tableCheckM.PersonalColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'Personal\' in table \'CheckM\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCheckM.PersonalColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime RecepDateM {
                get {
                    try {
                        return ((global::System.DateTime)(this[this.tableCheckM.RecepDateMColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RecepDateM\' in table \'CheckM\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCheckM.RecepDateMColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string RecepDateSH {
                get {
                    try {
                        return ((string)(this[this.tableCheckM.RecepDateSHColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RecepDateSH\' in table \'CheckM\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCheckM.RecepDateSHColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string HesabNo {
                get {
                    try {
                        return ((string)(this[this.tableCheckM.HesabNoColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'HesabNo\' in table \'CheckM\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCheckM.HesabNoColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string Description {
                get {
                    try {
                        return ((string)(this[this.tableCheckM.DescriptionColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'Description\' in table \'CheckM\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCheckM.DescriptionColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string PoshtNomre {
                get {
                    try {
                        return ((string)(this[this.tableCheckM.PoshtNomreColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PoshtNomre\' in table \'CheckM\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCheckM.PoshtNomreColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime Date2M {
                get {
                    try {
                        return ((global::System.DateTime)(this[this.tableCheckM.Date2MColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'Date2M\' in table \'CheckM\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCheckM.Date2MColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string Date2SH {
                get {
                    try {
                        return ((string)(this[this.tableCheckM.Date2SHColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'Date2SH\' in table \'CheckM\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCheckM.Date2SHColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime DateVosol {
                get {
                    try {
                        return ((global::System.DateTime)(this[this.tableCheckM.DateVosolColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'DateVosol\' in table \'CheckM\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCheckM.DateVosolColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string DateVosolSH {
                get {
                    try {
                        return ((string)(this[this.tableCheckM.DateVosolSHColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'DateVosolSH\' in table \'CheckM\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCheckM.DateVosolSHColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsNumberNull() {
                return this.IsNull(this.tableCheckM.NumberColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetNumberNull() {
                this[this.tableCheckM.NumberColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPriceNull() {
                return this.IsNull(this.tableCheckM.PriceColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPriceNull() {
                this[this.tableCheckM.PriceColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPardazandeIDNull() {
                return this.IsNull(this.tableCheckM.PardazandeIDColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPardazandeIDNull() {
                this[this.tableCheckM.PardazandeIDColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPardazandeNameNull() {
                return this.IsNull(this.tableCheckM.PardazandeNameColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPardazandeNameNull() {
                this[this.tableCheckM.PardazandeNameColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsBankNull() {
                return this.IsNull(this.tableCheckM.BankColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetBankNull() {
                this[this.tableCheckM.BankColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsSTNull() {
                return this.IsNull(this.tableCheckM.STColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetSTNull() {
                this[this.tableCheckM.STColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsSTNameNull() {
                return this.IsNull(this.tableCheckM.STNameColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetSTNameNull() {
                this[this.tableCheckM.STNameColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsVagozarIDNull() {
                return this.IsNull(this.tableCheckM.VagozarIDColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetVagozarIDNull() {
                this[this.tableCheckM.VagozarIDColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsVagozarNameNull() {
                return this.IsNull(this.tableCheckM.VagozarNameColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetVagozarNameNull() {
                this[this.tableCheckM.VagozarNameColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsVosolSTNull() {
                return this.IsNull(this.tableCheckM.VosolSTColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetVosolSTNull() {
                this[this.tableCheckM.VosolSTColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsGirandeIDNull() {
                return this.IsNull(this.tableCheckM.GirandeIDColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetGirandeIDNull() {
                this[this.tableCheckM.GirandeIDColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsGirandeNameNull() {
                return this.IsNull(this.tableCheckM.GirandeNameColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetGirandeNameNull() {
                this[this.tableCheckM.GirandeNameColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsSarresidMNull() {
                return this.IsNull(this.tableCheckM.SarresidMColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetSarresidMNull() {
                this[this.tableCheckM.SarresidMColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsSarresidSHNull() {
                return this.IsNull(this.tableCheckM.SarresidSHColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetSarresidSHNull() {
                this[this.tableCheckM.SarresidSHColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsBargashtNull() {
                return this.IsNull(this.tableCheckM.BargashtColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetBargashtNull() {
                this[this.tableCheckM.BargashtColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPrintCountNull() {
                return this.IsNull(this.tableCheckM.PrintCountColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPrintCountNull() {
                this[this.tableCheckM.PrintCountColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsAmaniNull() {
                return this.IsNull(this.tableCheckM.AmaniColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetAmaniNull() {
                this[this.tableCheckM.AmaniColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPersonalNull() {
                return this.IsNull(this.tableCheckM.PersonalColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPersonalNull() {
                this[this.tableCheckM.PersonalColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRecepDateMNull() {
                return this.IsNull(this.tableCheckM.RecepDateMColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRecepDateMNull() {
                this[this.tableCheckM.RecepDateMColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRecepDateSHNull() {
                return this.IsNull(this.tableCheckM.RecepDateSHColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRecepDateSHNull() {
                this[this.tableCheckM.RecepDateSHColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsHesabNoNull() {
                return this.IsNull(this.tableCheckM.HesabNoColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetHesabNoNull() {
                this[this.tableCheckM.HesabNoColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsDescriptionNull() {
                return this.IsNull(this.tableCheckM.DescriptionColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetDescriptionNull() {
                this[this.tableCheckM.DescriptionColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPoshtNomreNull() {
                return this.IsNull(this.tableCheckM.PoshtNomreColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPoshtNomreNull() {
                this[this.tableCheckM.PoshtNomreColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsDate2MNull() {
                return this.IsNull(this.tableCheckM.Date2MColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetDate2MNull() {
                this[this.tableCheckM.Date2MColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsDate2SHNull() {
                return this.IsNull(this.tableCheckM.Date2SHColumn);
            }
        }
    }
}
