namespace CheckMain {
    /// <summary>
    ///Represents a strongly typed in-memory cache of data.
    ///</summary>
    public partial class CheckPrintDataSet : global::System.Data.DataSet {
        /// <summary>
        ///Represents strongly named DataRow class.
        ///</summary>
        public partial class CheckMRow : global::System.Data.DataRow {

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetDate2SHNull() {
                this[this.tableCheckM.Date2SHColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsDateVosolNull() {
                return this.IsNull(this.tableCheckM.DateVosolColumn);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetDateVosolNull() {
                this[this.tableCheckM.DateVosolColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsDateVosolSHNull() {
                return this.IsNull(this.tableCheckM.DateVosolSHColumn);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetDateVosolSHNull() {
                this[this.tableCheckM.DateVosolSHColumn] = global::System.Convert.DBNull;
            }
        }
        /// <summary>
        ///Represents strongly named DataRow class.
        ///</summary>
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")]
        public class CheckPrintRow : global::System.Data.DataRow {

            private CheckPrintDataTable tableCheckPrint;

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal CheckPrintRow(global::System.Data.DataRowBuilder rb) : 
                    base(rb) {
                this.tableCheckPrint = ((CheckPrintDataTable)(this.Table));
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int ID {
                get {
                    return ((int)(this[this.tableCheckPrint.IDColumn]));
                }
                set {
                    this[this.tableCheckPrint.IDColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string Name {
                get {
                    try {
                        return ((string)(this[this.tableCheckPrint.NameColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'Name\' in table \'CheckPrint\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCheckPrint.NameColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int W {
                get {
                    try {
                        return ((int)(this[this.tableCheckPrint.WColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'W\' in table \'CheckPrint\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCheckPrint.WColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int H {
                get {
                    try {
                        return ((int)(this[this.tableCheckPrint.HColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'H\' in table \'CheckPrint\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCheckPrint.HColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public byte[] IMG1 {
                get {
                    try {
                        return ((byte[])(this[this.tableCheckPrint.IMG1Column]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'IMG1\' in table \'CheckPrint\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCheckPrint.IMG1Column] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public byte[] IMG2 {
                get {
                    try {
                        return ((byte[])(this[this.tableCheckPrint.IMG2Column]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'IMG2\' in table \'CheckPrint\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCheckPrint.IMG2Column] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string PathImage {
                get {
                    try {
                        return ((string)(this[this.tableCheckPrint.PathImageColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PathImage\' in table \'CheckPrint\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCheckPrint.PathImageColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int DateNumberID {
                get {
                    try {
                        return ((int)(this[this.tableCheckPrint.DateNumberIDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'DateNumberID\' in table \'CheckPrint\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCheckPrint.DateNumberIDColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int DateTextID {
                get {
                    try {
                        return ((int)(this[this.tableCheckPrint.DateTextIDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'DateTextID\' in table \'CheckPrint\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCheckPrint.DateTextIDColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int PriceNumberID {
                get {
                    try {
                        return ((int)(this[this.tableCheckPrint.PriceNumberIDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PriceNumberID\' in table \'CheckPrint\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCheckPrint.PriceNumberIDColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int PriceTextID {
                get {
                    try {
                        return ((int)(this[this.tableCheckPrint.PriceTextIDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PriceTextID\' in table \'CheckPrint\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCheckPrint.PriceTextIDColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int PricePerferajID {
                get {
                    try {
                        return ((int)(this[this.tableCheckPrint.PricePerferajIDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PricePerferajID\' in table \'CheckPrint\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCheckPrint.PricePerferajIDColumn] = value;
                }
            }
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int DarVajheID {
                get {
                    try {
                        return ((int)(this[this.tableCheckPrint.DarVajheIDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'DarVajheID\' in table \'CheckPrint\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCheckPrint.DarVajheIDColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int FaghedPoshtNevisiID {
                get {
                    try {
                        return ((int)(this[this.tableCheckPrint.FaghedPoshtNevisiIDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'FaghedPoshtNevisiID\' in table \'CheckPrint\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCheckPrint.FaghedPoshtNevisiIDColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public PropertyRow PropertyRowByPropertyCheckPrint {
                get {
                    return ((PropertyRow)(this.GetParentRow(this.Table.ParentRelations["PropertyCheckPrint"])));
                }
                set {
                    this.SetParentRow(value, this.Table.ParentRelations["PropertyCheckPrint"]);
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public PropertyRow PropertyRowByPropertyCheckPrint1 {
                get {
                    return ((PropertyRow)(this.GetParentRow(this.Table.ParentRelations["PropertyCheckPrint1"])));
                }
                set {
                    this.SetParentRow(value, this.Table.ParentRelations["PropertyCheckPrint1"]);
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public PropertyRow PropertyRowByPropertyCheckPrint2 {
                get {
                    return ((PropertyRow)(this.GetParentRow(this.Table.ParentRelations["PropertyCheckPrint2"])));
                }
                set {
                    this.SetParentRow(value, this.Table.ParentRelations["PropertyCheckPrint2"]);
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public PropertyRow PropertyRowByPropertyCheckPrint3 {
                get {
                    return ((PropertyRow)(this.GetParentRow(this.Table.ParentRelations["PropertyCheckPrint3"])));
                }
                set {
                    this.SetParentRow(value, this.Table.ParentRelations["PropertyCheckPrint3"]);
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public PropertyRow PropertyRowByPropertyCheckPrint4 {
                get {
                    return ((PropertyRow)(this.GetParentRow(this.Table.ParentRelations["PropertyCheckPrint4"])));
                }
                set {
                    this.SetParentRow(value, this.Table.ParentRelations["PropertyCheckPrint4"]);
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public PropertyRow PropertyRowByPropertyCheckPrint5 {
                get {
                    return ((PropertyRow)(this.GetParentRow(this.Table.ParentRelations["PropertyCheckPrint5"])));
                }
                set {
                    this.SetParentRow(value, this.Table.ParentRelations["PropertyCheckPrint5"]);
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public PropertyRow PropertyRowByPropertyCheckPrint6 {
                get {
                    return ((PropertyRow)(this.GetParentRow(this.Table.ParentRelations["PropertyCheckPrint6"])));
                }
                set {
                    this.SetParentRow(value, this.Table.ParentRelations["PropertyCheckPrint6"]);
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsNameNull() {
                return this.IsNull(this.tableCheckPrint.NameColumn);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetNameNull() {
                this[this.tableCheckPrint.NameColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsWNull() {
                return this.IsNull(this.tableCheckPrint.WColumn);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetWNull() {
                this[this.tableCheckPrint.WColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsHNull() {
                return this.IsNull(this.tableCheckPrint.HColumn);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetHNull() {
                this[this.tableCheckPrint.HColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsIMG1Null() {
                return this.IsNull(this.tableCheckPrint.IMG1Column);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetIMG1Null() {
                this[this.tableCheckPrint.IMG1Column] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsIMG2Null() {
                return this.IsNull(this.tableCheckPrint.IMG2Column);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetIMG2Null() {
                this[this.tableCheckPrint.IMG2Column] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPathImageNull() {
                return this.IsNull(this.tableCheckPrint.PathImageColumn);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPathImageNull() {
                this[this.tableCheckPrint.PathImageColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsDateNumberIDNull() {
                return this.IsNull(this.tableCheckPrint.DateNumberIDColumn);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetDateNumberIDNull() {
                this[this.tableCheckPrint.DateNumberIDColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsDateTextIDNull() {
                return this.IsNull(this.tableCheckPrint.DateTextIDColumn);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetDateTextIDNull() {
                this[this.tableCheckPrint.DateTextIDColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPriceNumberIDNull() {
                return this.IsNull(this.tableCheckPrint.PriceNumberIDColumn);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPriceNumberIDNull() {
                this[this.tableCheckPrint.PriceNumberIDColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPriceTextIDNull() {
                return this.IsNull(this.tableCheckPrint.PriceTextIDColumn);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPriceTextIDNull() {
                this[this.tableCheckPrint.PriceTextIDColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPricePerferajIDNull() {
                return this.IsNull(this.tableCheckPrint.PricePerferajIDColumn);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPricePerferajIDNull() {
                this[this.tableCheckPrint.PricePerferajIDColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsDarVajheIDNull() {
                return this.IsNull(this.tableCheckPrint.DarVajheIDColumn);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetDarVajheIDNull() {
                this[this.tableCheckPrint.DarVajheIDColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsFaghedPoshtNevisiIDNull() {
                return this.IsNull(this.tableCheckPrint.FaghedPoshtNevisiIDColumn);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetFaghedPoshtNevisiIDNull() {
                this[this.tableCheckPrint.FaghedPoshtNevisiIDColumn] = global::System.Convert.DBNull;
            }
        }

        /// <summary>
        ///Represents strongly named DataRow class.
        ///</summary>
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")]
        public class CheckSHRow : global::System.Data.DataRow {

            private CheckSHDataTable tableCheckSH;

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal CheckSHRow(global::System.Data.DataRowBuilder rb) : 
                    base(rb) {
                this.tableCheckSH = ((CheckSHDataTable)(this.Table));
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int ID {
                get {
                    return ((int)(this[this.tableCheckSH.IDColumn]));
                }
                set {
                    this[this.tableCheckSH.IDColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string Number {
                get {
                    try {
                        return ((string)(this[this.tableCheckSH.NumberColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'Number\' in table \'CheckSH\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCheckSH.NumberColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool Checked {
                get {
                    try {
                        return ((bool)(this[this.tableCheckSH.CheckedColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'Checked\' in table \'CheckSH\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCheckSH.CheckedColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public decimal Price {
                get {
                    try {
                        return ((decimal)(this[this.tableCheckSH.PriceColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'Price\' in table \'CheckSH\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCheckSH.PriceColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int GirandeID {
                get {
                    try {
                        return ((int)(this[this.tableCheckSH.GirandeIDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'GirandeID\' in table \'CheckSH\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCheckSH.GirandeIDColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string GirandeName {
                get {
                    try {
                        return ((string)(this[this.tableCheckSH.GirandeNameColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'GirandeName\' in table \'CheckSH\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCheckSH.GirandeNameColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int BankID {
                get {
                    try {
                        return ((int)(this[this.tableCheckSH.BankIDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'BankID\' in table \'CheckSH\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCheckSH.BankIDColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string BankName {
                get {
                    try {
                        return ((string)(this[this.tableCheckSH.BankNameColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'BankName\' in table \'CheckSH\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCheckSH.BankNameColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int ST {
                get {
                    try {
                        return ((int)(this[this.tableCheckSH.STColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ST\' in table \'CheckSH\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCheckSH.STColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string STName {
                get {
                    try {
                        return ((string)(this[this.tableCheckSH.STNameColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'STName\' in table \'CheckSH\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCheckSH.STNameColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime PardakhtDateM {
                get {
                    try {
                        return ((global::System.DateTime)(this[this.tableCheckSH.PardakhtDateMColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PardakhtDateM\' in table \'CheckSH\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCheckSH.PardakhtDateMColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string PardakhtDateSH {
                get {
                    try {
                        return ((string)(this[this.tableCheckSH.PardakhtDateSHColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PardakhtDateSH\' in table \'CheckSH\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCheckSH.PardakhtDateSHColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime Date2M {
                get {
                    try {
                        return ((global::System.DateTime)(this[this.tableCheckSH.Date2MColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'Date2M\' in table \'CheckSH\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCheckSH.Date2MColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string Date2SH {
                get {
                    try {
                        return ((string)(this[this.tableCheckSH.Date2SHColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'Date2SH\' in table \'CheckSH\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCheckSH.Date2SHColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime SarresidM {
                get {
                    try {
                        return ((global::System.DateTime)(this[this.tableCheckSH.SarresidMColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'SarresidM\' in table \'CheckSH\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCheckSH.SarresidMColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string SarresidSH {
                get {
                    try {
                        return ((string)(this[this.tableCheckSH.SarresidSHColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'SarresidSH\' in table \'CheckSH\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCheckSH.SarresidSHColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string Description {
                get {
                    try {
                        return ((string)(this[this.tableCheckSH.DescriptionColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'Description\' in table \'CheckSH\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCheckSH.DescriptionColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int PrintCount {
                get {
                    try {
                        return ((int)(this[this.tableCheckSH.PrintCountColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PrintCount\' in table \'CheckSH\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCheckSH.PrintCountColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsNumberNull() {
                return this.IsNull(this.tableCheckSH.NumberColumn);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetNumberNull() {
                this[this.tableCheckSH.NumberColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsCheckedNull() {
                return this.IsNull(this.tableCheckSH.CheckedColumn);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetCheckedNull() {
                this[this.tableCheckSH.CheckedColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPriceNull() {
                return this.IsNull(this.tableCheckSH.PriceColumn);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPriceNull() {
                this[this.tableCheckSH.PriceColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsGirandeIDNull() {
                return this.IsNull(this.tableCheckSH.GirandeIDColumn);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetGirandeIDNull() {
                this[this.tableCheckSH.GirandeIDColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsGirandeNameNull() {
                return this.IsNull(this.tableCheckSH.GirandeNameColumn);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetGirandeNameNull() {
                this[this.tableCheckSH.GirandeNameColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsBankIDNull() {
                return this.IsNull(this.tableCheckSH.BankIDColumn);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetBankIDNull() {
                this[this.tableCheckSH.BankIDColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsBankNameNull() {
                return this.IsNull(this.tableCheckSH.BankNameColumn);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetBankNameNull() {
                this[this.tableCheckSH.BankNameColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsSTNull() {
                return this.IsNull(this.tableCheckSH.STColumn);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetSTNull() {
                this[this.tableCheckSH.STColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsSTNameNull() {
                return this.IsNull(this.tableCheckSH.STNameColumn);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetSTNameNull() {
                this[this.tableCheckSH.STNameColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPardakhtDateMNull() {
                return this.IsNull(this.tableCheckSH.PardakhtDateMColumn);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPardakhtDateMNull() {
                this[this.tableCheckSH.PardakhtDateMColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPardakhtDateSHNull() {
                return this.IsNull(this.tableCheckSH.PardakhtDateSHColumn);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPardakhtDateSHNull() {
                this[this.tableCheckSH.PardakhtDateSHColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsDate2MNull() {
                return this.IsNull(this.tableCheckSH.Date2MColumn);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetDate2MNull() {
                this[this.tableCheckSH.Date2MColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsDate2SHNull() {
                return this.IsNull(this.tableCheckSH.Date2SHColumn);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetDate2SHNull() {
                this[this.tableCheckSH.Date2SHColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsSarresidMNull() {
                return this.IsNull(this.tableCheckSH.SarresidMColumn);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetSarresidMNull() {
                this[this.tableCheckSH.SarresidMColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsSarresidSHNull() {
                return this.IsNull(this.tableCheckSH.SarresidSHColumn);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetSarresidSHNull() {
                this[this.tableCheckSH.SarresidSHColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsDescriptionNull() {
                return this.IsNull(this.tableCheckSH.DescriptionColumn);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetDescriptionNull() {
                this[this.tableCheckSH.DescriptionColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPrintCountNull() {
                return this.IsNull(this.tableCheckSH.PrintCountColumn);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPrintCountNull() {
                this[this.tableCheckSH.PrintCountColumn] = global::System.Convert.DBNull;
            }
        }

        /// <summary>
        ///Represents strongly named DataRow class.
        ///</summary>
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")]
        public partial class DasteCheckRow : global::System.Data.DataRow {

            private DasteCheckDataTable tableDasteCheck;

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal DasteCheckRow(global::System.Data.DataRowBuilder rb) : 
                    base(rb) {
                this.tableDasteCheck = ((DasteCheckDataTable)(this.Table));
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int Number {
                get {
                    return ((int)(this[this.tableDasteCheck.NumberColumn]));
                }
                set {
                    this[this.tableDasteCheck.NumberColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int ST {
                get {
                    try {
                        return ((int)(this[this.tableDasteCheck.STColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ST\' in table \'DasteCheck\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableDasteCheck.STColumn] = value;
                }
            }
        }
    }
}

#pragma warning restore 1591
