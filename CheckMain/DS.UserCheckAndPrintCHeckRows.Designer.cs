#pragma warning disable 1591

namespace CheckMain {
    /// <summary>
    ///Represents a strongly typed in-memory cache of data.
    ///</summary>
    public partial class DS : global::System.Data.DataSet {
        /// <summary>
        ///Represents strongly named DataRow class.
        ///</summary>
        public partial class VarizRow : global::System.Data.DataRow {

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPardazandeIDNull() {
                return this.IsNull(this.tableVariz.PardazandeIDColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPardazandeIDNull() {
                this[this.tableVariz.PardazandeIDColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsKodMeliNull() {
                return this.IsNull(this.tableVariz.KodMeliColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetKodMeliNull() {
                this[this.tableVariz.KodMeliColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsZipNull() {
                return this.IsNull(this.tableVariz.ZipColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetZipNull() {
                this[this.tableVariz.ZipColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsAddressNull() {
                return this.IsNull(this.tableVariz.AddressColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetAddressNull() {
                this[this.tableVariz.AddressColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTelNull() {
                return this.IsNull(this.tableVariz.TelColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTelNull() {
                this[this.tableVariz.TelColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPathImageNull() {
                return this.IsNull(this.tableVariz.PathImageColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPathImageNull() {
                this[this.tableVariz.PathImageColumn] = global::System.Convert.DBNull;
            }
        }
        
        /// <summary>
        ///Represents strongly named DataRow class.
        ///</summary>
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")]
        public class UserCheckRow : global::System.Data.DataRow {
            
            private UserCheckDataTable tableUserCheck;

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal UserCheckRow(global::System.Data.DataRowBuilder rb) : 
                    base(rb) {
                this.tableUserCheck = ((UserCheckDataTable)(this.Table));
            }


            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int ID {
                get {
                    return ((int)(this[this.tableUserCheck.IDColumn]));
                }
                set {
                    this[this.tableUserCheck.IDColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string NameUser {
                get {
                    try {
                        return ((string)(this[this.tableUserCheck.NameUserColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'NameUser\' in table \'UserCheck\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableUserCheck.NameUserColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string PassUser {
                get {
                    try {
                        return ((string)(this[this.tableUserCheck.PassUserColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PassUser\' in table \'UserCheck\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableUserCheck.PassUserColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int Code {
                get {
                    try {
                        return ((int)(this[this.tableUserCheck.CodeColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'Code\' in table \'UserCheck\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableUserCheck.CodeColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool ST {
                get {
                    try {
                        return ((bool)(this[this.tableUserCheck.STColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ST\' in table \'UserCheck\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableUserCheck.STColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string Description {
                get {
                    try {
                        return ((string)(this[this.tableUserCheck.DescriptionColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'Description\' in table \'UserCheck\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableUserCheck.DescriptionColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsNameUserNull() {
                return this.IsNull(this.tableUserCheck.NameUserColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetNameUserNull() {
                this[this.tableUserCheck.NameUserColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPassUserNull() {
                return this.IsNull(this.tableUserCheck.PassUserColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPassUserNull() {
                this[this.tableUserCheck.PassUserColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsCodeNull() {
                return this.IsNull(this.tableUserCheck.CodeColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetCodeNull() {
                this[this.tableUserCheck.CodeColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsSTNull() {
                return this.IsNull(this.tableUserCheck.STColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetSTNull() {
                this[this.tableUserCheck.STColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsDescriptionNull() {
                return this.IsNull(this.tableUserCheck.DescriptionColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetDescriptionNull() {
                this[this.tableUserCheck.DescriptionColumn] = global::System.Convert.DBNull;
            }
        }
        
        /// <summary>
        ///Represents strongly named DataRow class.
        ///</summary>
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")]
        public class PrintCHeckRow : global::System.Data.DataRow {
            
            private PrintCHeckDataTable tablePrintCHeck;

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal PrintCHeckRow(global::System.Data.DataRowBuilder rb) : 
                    base(rb) {
                this.tablePrintCHeck = ((PrintCHeckDataTable)(this.Table));
            }


            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int ID {
                get {
                    return ((int)(this[this.tablePrintCHeck.IDColumn]));
                }
                set {
                    this[this.tablePrintCHeck.IDColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int UserID {
                get {
                    try {
                        return ((int)(this[this.tablePrintCHeck.UserIDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'UserID\' in table \'PrintCHeck\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tablePrintCHeck.UserIDColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int BankID {
                get {
                    try {
                        return ((int)(this[this.tablePrintCHeck.BankIDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'BankID\' in table \'PrintCHeck\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tablePrintCHeck.BankIDColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int CheckPrintID {
                get {
                    try {
                        return ((int)(this[this.tablePrintCHeck.CheckPrintIDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'CheckPrintID\' in table \'PrintCHeck\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tablePrintCHeck.CheckPrintIDColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int PhoneBookID {
                get {
                    try {
                        return ((int)(this[this.tablePrintCHeck.PhoneBookIDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PhoneBookID\' in table \'PrintCHeck\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tablePrintCHeck.PhoneBookIDColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string WeekDay {
                get {
                    try {
                        return ((string)(this[this.tablePrintCHeck.WeekDayColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'WeekDay\' in table \'PrintCHeck\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tablePrintCHeck.WeekDayColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string ShamsiDate {
                get {
                    try {
                        return ((string)(this[this.tablePrintCHeck.ShamsiDateColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ShamsiDate\' in table \'PrintCHeck\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tablePrintCHeck.ShamsiDateColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime MiladiDate {
                get {
                    try {
                        return ((global::System.DateTime)(this[this.tablePrintCHeck.MiladiDateColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'MiladiDate\' in table \'PrintCHeck\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tablePrintCHeck.MiladiDateColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string TxtDate {
                get {
                    try {
                        return ((string)(this[this.tablePrintCHeck.TxtDateColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TxtDate\' in table \'PrintCHeck\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tablePrintCHeck.TxtDateColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string TxtPriceCompelete {
                get {
                    try {
                        return ((string)(this[this.tablePrintCHeck.TxtPriceCompeleteColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TxtPriceCompelete\' in table \'PrintCHeck\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tablePrintCHeck.TxtPriceCompeleteColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string TxtPriceRial {
                get {
                    try {
                        return ((string)(this[this.tablePrintCHeck.TxtPriceRialColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TxtPriceRial\' in table \'PrintCHeck\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tablePrintCHeck.TxtPriceRialColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string TxtPriceToman {
                get {
                    try {
                        return ((string)(this[this.tablePrintCHeck.TxtPriceTomanColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TxtPriceToman\' in table \'PrintCHeck\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tablePrintCHeck.TxtPriceTomanColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public decimal NumPricePerferaj {
                get {
                    try {
                        return ((decimal)(this[this.tablePrintCHeck.NumPricePerferajColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'NumPricePerferaj\' in table \'PrintCHeck\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tablePrintCHeck.NumPricePerferajColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public decimal NumberPrice {
                get {
                    try {
                        return ((decimal)(this[this.tablePrintCHeck.NumberPriceColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'NumberPrice\' in table \'PrintCHeck\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tablePrintCHeck.NumberPriceColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string TxtFaghedPosht {
                get {
                    try {
                        return ((string)(this[this.tablePrintCHeck.TxtFaghedPoshtColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TxtFaghedPosht\' in table \'PrintCHeck\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tablePrintCHeck.TxtFaghedPoshtColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string TxtDarVajhe {
                get {
                    try {
                        return ((string)(this[this.tablePrintCHeck.TxtDarVajheColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TxtDarVajhe\' in table \'PrintCHeck\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tablePrintCHeck.TxtDarVajheColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool DateVisible {
                get {
                    try {
                        return ((bool)(this[this.tablePrintCHeck.DateVisibleColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'DateVisible\' in table \'PrintCHeck\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tablePrintCHeck.DateVisibleColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool WeekDayVisible {
                get {
                    try {
                        return ((bool)(this[this.tablePrintCHeck.WeekDayVisibleColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'WeekDayVisible\' in table \'PrintCHeck\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tablePrintCHeck.WeekDayVisibleColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool TxtFaghedPoshtVisible {
                get {
                    try {
                        return ((bool)(this[this.tablePrintCHeck.TxtFaghedPoshtVisibleColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TxtFaghedPoshtVisible\' in table \'PrintCHeck\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tablePrintCHeck.TxtFaghedPoshtVisibleColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool TXTDarVajheVisible {
                get {
                    try {
                        return ((bool)(this[this.tablePrintCHeck.TXTDarVajheVisibleColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TXTDarVajheVisible\' in table \'PrintCHeck\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tablePrintCHeck.TXTDarVajheVisibleColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool TxtPriceVisible {
                get {
                    try {
                        return ((bool)(this[this.tablePrintCHeck.TxtPriceVisibleColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TxtPriceVisible\' in table \'PrintCHeck\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tablePrintCHeck.TxtPriceVisibleColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool PerferajVisible {
                get {
                    try {
                        return ((bool)(this[this.tablePrintCHeck.PerferajVisibleColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PerferajVisible\' in table \'PrintCHeck\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tablePrintCHeck.PerferajVisibleColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsUserIDNull() {
                return this.IsNull(this.tablePrintCHeck.UserIDColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetUserIDNull() {
                this[this.tablePrintCHeck.UserIDColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsBankIDNull() {
                return this.IsNull(this.tablePrintCHeck.BankIDColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetBankIDNull() {
                this[this.tablePrintCHeck.BankIDColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsCheckPrintIDNull() {
                return this.IsNull(this.tablePrintCHeck.CheckPrintIDColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetCheckPrintIDNull() {
                this[this.tablePrintCHeck.CheckPrintIDColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPhoneBookIDNull() {
                return this.IsNull(this.tablePrintCHeck.PhoneBookIDColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPhoneBookIDNull() {
                this[this.tablePrintCHeck.PhoneBookIDColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsWeekDayNull() {
                return this.IsNull(this.tablePrintCHeck.WeekDayColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetWeekDayNull() {
                this[this.tablePrintCHeck.WeekDayColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsShamsiDateNull() {
                return this.IsNull(this.tablePrintCHeck.ShamsiDateColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetShamsiDateNull() {
                this[this.tablePrintCHeck.ShamsiDateColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsMiladiDateNull() {
                return this.IsNull(this.tablePrintCHeck.MiladiDateColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetMiladiDateNull() {
                this[this.tablePrintCHeck.MiladiDateColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTxtDateNull() {
                return this.IsNull(this.tablePrintCHeck.TxtDateColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTxtDateNull() {
                this[this.tablePrintCHeck.TxtDateColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTxtPriceCompeleteNull() {
                return this.IsNull(this.tablePrintCHeck.TxtPriceCompeleteColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTxtPriceCompeleteNull() {
                this[this.tablePrintCHeck.TxtPriceCompeleteColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTxtPriceRialNull() {
                return this.IsNull(this.tablePrintCHeck.TxtPriceRialColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTxtPriceRialNull() {
                this[this.tablePrintCHeck.TxtPriceRialColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTxtPriceTomanNull() {
                return this.IsNull(this.tablePrintCHeck.TxtPriceTomanColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTxtPriceTomanNull() {
                this[this.tablePrintCHeck.TxtPriceTomanColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsNumPricePerferajNull() {
                return this.IsNull(this.tablePrintCHeck.NumPricePerferajColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetNumPricePerferajNull() {
                this[this.tablePrintCHeck.NumPricePerferajColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsNumberPriceNull() {
                return this.IsNull(this.tablePrintCHeck.NumberPriceColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetNumberPriceNull() {
                this[this.tablePrintCHeck.NumberPriceColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTxtFaghedPoshtNull() {
                return this.IsNull(this.tablePrintCHeck.TxtFaghedPoshtColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTxtFaghedPoshtNull() {
                this[this.tablePrintCHeck.TxtFaghedPoshtColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTxtDarVajheNull() {
                return this.IsNull(this.tablePrintCHeck.TxtDarVajheColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTxtDarVajheNull() {
                this[this.tablePrintCHeck.TxtDarVajheColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsDateVisibleNull() {
                return this.IsNull(this.tablePrintCHeck.DateVisibleColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetDateVisibleNull() {
                this[this.tablePrintCHeck.DateVisibleColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsWeekDayVisibleNull() {
                return this.IsNull(this.tablePrintCHeck.WeekDayVisibleColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetWeekDayVisibleNull() {
                this[this.tablePrintCHeck.WeekDayVisibleColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTxtFaghedPoshtVisibleNull() {
                return this.IsNull(this.tablePrintCHeck.TxtFaghedPoshtVisibleColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTxtFaghedPoshtVisibleNull() {
                this[this.tablePrintCHeck.TxtFaghedPoshtVisibleColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTXTDarVajheVisibleNull() {
                return this.IsNull(this.tablePrintCHeck.TXTDarVajheVisibleColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTXTDarVajheVisibleNull() {
                this[this.tablePrintCHeck.TXTDarVajheVisibleColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTxtPriceVisibleNull() {
                return this.IsNull(this.tablePrintCHeck.TxtPriceVisibleColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTxtPriceVisibleNull() {
                this[this.tablePrintCHeck.TxtPriceVisibleColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPerferajVisibleNull() {
                return this.IsNull(this.tablePrintCHeck.PerferajVisibleColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPerferajVisibleNull() {
                this[this.tablePrintCHeck.PerferajVisibleColumn] = global::System.Convert.DBNull;
            }
        }
        
        /// <summary>
        ///Represents strongly named DataRow class.
        ///</summary>
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")]
        public partial class PhoneBookRow : global::System.Data.DataRow {
            
            private PhoneBookDataTable tablePhoneBook;

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal PhoneBookRow(global::System.Data.DataRowBuilder rb) : 
                    base(rb) {
                this.tablePhoneBook = ((PhoneBookDataTable)(this.Table));
            }


            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int ID {
                get {
                    return ((int)(this[this.tablePhoneBook.IDColumn]));
                }
                set {
                    this[this.tablePhoneBook.IDColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string Name {
                get {
                    try {
                        return ((string)(this[this.tablePhoneBook.NameColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'Name\' in table \'PhoneBook\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tablePhoneBook.NameColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string Family {
                get {
                    try {
                        return ((string)(this[this.tablePhoneBook.FamilyColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'Family\' in table \'PhoneBook\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tablePhoneBook.FamilyColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string FullName {
                get {
                    try {
                        return ((string)(this[this.tablePhoneBook.FullNameColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'FullName\' in table \'PhoneBook\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tablePhoneBook.FullNameColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string Description {
                get {
                    try {
                        return ((string)(this[this.tablePhoneBook.DescriptionColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'Description\' in table \'PhoneBook\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tablePhoneBook.DescriptionColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string Tel1 {
                get {
                    try {
                        return ((string)(this[this.tablePhoneBook.Tel1Column]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'Tel1\' in table \'PhoneBook\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tablePhoneBook.Tel1Column] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string Tel2 {
                get {
                    try {
                        return ((string)(this[this.tablePhoneBook.Tel2Column]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'Tel2\' in table \'PhoneBook\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tablePhoneBook.Tel2Column] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string Tel3 {
                get {
                    try {
                        return ((string)(this[this.tablePhoneBook.Tel3Column]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'Tel3\' in table \'PhoneBook\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tablePhoneBook.Tel3Column] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string Tel4 {
                get {
                    try {
                        return ((string)(this[this.tablePhoneBook.Tel4Column]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'Tel4\' in table \'PhoneBook\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tablePhoneBook.Tel4Column] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string Mob1 {
                get {
                    try {
                        return ((string)(this[this.tablePhoneBook.Mob1Column]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'Mob1\' in table \'PhoneBook\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tablePhoneBook.Mob1Column] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string Mob2 {
                get {
                    try {
                        return ((string)(this[this.tablePhoneBook.Mob2Column]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'Mob2\' in table \'PhoneBook\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tablePhoneBook.Mob2Column] = value;
                }
            }
        }
    }
}

#pragma warning restore 1591
