#pragma warning disable 1591

namespace CheckMain {
    
    
    /// <summary>
    ///The body of DS: its tables, and the rows that the other parts of DS don't hold.
    ///</summary>
    public partial class DS : global::System.Data.DataSet {
        
        private CheckPrintDataTable tableCheckPrint;
        
        private BankSuggestDataTable tableBankSuggest;
        
        private BardashtDataTable tableBardasht;
        
        private YaddashtDataTable tableYaddasht;
        
        private PrintCHeckDataTable tablePrintCHeck;
        
        private CheckMDataTable tableCheckM;
        
        private CheckSHDataTable tableCheckSH;
        
        private DasteCheckDataTable tableDasteCheck;
        
        private PropertyDataTable tableProperty;
        
        private PhoneBookDataTable tablePhoneBook;
        
        private UserCheckDataTable tableUserCheck;
        
        private VarizDataTable tableVariz;
        
        private VagozariDataTable tableVagozari;
        
        private PhoneBookGRPDataTable tablePhoneBookGRP;
        
        private PhoneBookTitleDataTable tablePhoneBookTitle;
        
        private BankDataTable tableBank;
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public DS() {
            this.DataSetName = "DS";
            this.tableCheckPrint = new CheckPrintDataTable();
            base.Tables.Add(this.tableCheckPrint);
            this.tableBankSuggest = new BankSuggestDataTable();
            base.Tables.Add(this.tableBankSuggest);
            this.tableBardasht = new BardashtDataTable();
            base.Tables.Add(this.tableBardasht);
            this.tableYaddasht = new YaddashtDataTable();
            base.Tables.Add(this.tableYaddasht);
            this.tablePrintCHeck = new PrintCHeckDataTable();
            base.Tables.Add(this.tablePrintCHeck);
            this.tableCheckM = new CheckMDataTable();
            base.Tables.Add(this.tableCheckM);
            this.tableCheckSH = new CheckSHDataTable();
            base.Tables.Add(this.tableCheckSH);
            this.tableDasteCheck = new DasteCheckDataTable();
            base.Tables.Add(this.tableDasteCheck);
            this.tableProperty = new PropertyDataTable();
            base.Tables.Add(this.tableProperty);
            this.tablePhoneBook = new PhoneBookDataTable();
            base.Tables.Add(this.tablePhoneBook);
            this.tableUserCheck = new UserCheckDataTable();
            base.Tables.Add(this.tableUserCheck);
            this.tableVariz = new VarizDataTable();
            base.Tables.Add(this.tableVariz);
            this.tableVagozari = new VagozariDataTable();
            base.Tables.Add(this.tableVagozari);
            this.tablePhoneBookGRP = new PhoneBookGRPDataTable();
            base.Tables.Add(this.tablePhoneBookGRP);
            this.tablePhoneBookTitle = new PhoneBookTitleDataTable();
            base.Tables.Add(this.tablePhoneBookTitle);
            this.tableBank = new BankDataTable();
            base.Tables.Add(this.tableBank);
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.ComponentModel.Browsable(false)]
        [global::System.ComponentModel.DesignerSerializationVisibility(global::System.ComponentModel.DesignerSerializationVisibility.Content)]
        public CheckPrintDataTable CheckPrint {
            get {
                return this.tableCheckPrint;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.ComponentModel.Browsable(false)]
        [global::System.ComponentModel.DesignerSerializationVisibility(global::System.ComponentModel.DesignerSerializationVisibility.Content)]
        public BankSuggestDataTable BankSuggest {
            get {
                return this.tableBankSuggest;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.ComponentModel.Browsable(false)]
        [global::System.ComponentModel.DesignerSerializationVisibility(global::System.ComponentModel.DesignerSerializationVisibility.Content)]
        public BardashtDataTable Bardasht {
            get {
                return this.tableBardasht;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.ComponentModel.Browsable(false)]
        [global::System.ComponentModel.DesignerSerializationVisibility(global::System.ComponentModel.DesignerSerializationVisibility.Content)]
        public YaddashtDataTable Yaddasht {
            get {
                return this.tableYaddasht;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.ComponentModel.Browsable(false)]
        [global::System.ComponentModel.DesignerSerializationVisibility(global::System.ComponentModel.DesignerSerializationVisibility.Content)]
        public PrintCHeckDataTable PrintCHeck {
            get {
                return this.tablePrintCHeck;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.ComponentModel.Browsable(false)]
        [global::System.ComponentModel.DesignerSerializationVisibility(global::System.ComponentModel.DesignerSerializationVisibility.Content)]
        public CheckMDataTable CheckM {
            get {
                return this.tableCheckM;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.ComponentModel.Browsable(false)]
        [global::System.ComponentModel.DesignerSerializationVisibility(global::System.ComponentModel.DesignerSerializationVisibility.Content)]
        public CheckSHDataTable CheckSH {
            get {
                return this.tableCheckSH;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.ComponentModel.Browsable(false)]
        [global::System.ComponentModel.DesignerSerializationVisibility(global::System.ComponentModel.DesignerSerializationVisibility.Content)]
        public DasteCheckDataTable DasteCheck {
            get {
                return this.tableDasteCheck;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.ComponentModel.Browsable(false)]
        [global::System.ComponentModel.DesignerSerializationVisibility(global::System.ComponentModel.DesignerSerializationVisibility.Content)]
        public PropertyDataTable Property {
            get {
                return this.tableProperty;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.ComponentModel.Browsable(false)]
        [global::System.ComponentModel.DesignerSerializationVisibility(global::System.ComponentModel.DesignerSerializationVisibility.Content)]
        public PhoneBookDataTable PhoneBook {
            get {
                return this.tablePhoneBook;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.ComponentModel.Browsable(false)]
        [global::System.ComponentModel.DesignerSerializationVisibility(global::System.ComponentModel.DesignerSerializationVisibility.Content)]
        public UserCheckDataTable UserCheck {
            get {
                return this.tableUserCheck;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.ComponentModel.Browsable(false)]
        [global::System.ComponentModel.DesignerSerializationVisibility(global::System.ComponentModel.DesignerSerializationVisibility.Content)]
        public VarizDataTable Variz {
            get {
                return this.tableVariz;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.ComponentModel.Browsable(false)]
        [global::System.ComponentModel.DesignerSerializationVisibility(global::System.ComponentModel.DesignerSerializationVisibility.Content)]
        public VagozariDataTable Vagozari {
            get {
                return this.tableVagozari;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.ComponentModel.Browsable(false)]
        [global::System.ComponentModel.DesignerSerializationVisibility(global::System.ComponentModel.DesignerSerializationVisibility.Content)]
        public PhoneBookGRPDataTable PhoneBookGRP {
            get {
                return this.tablePhoneBookGRP;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.ComponentModel.Browsable(false)]
        [global::System.ComponentModel.DesignerSerializationVisibility(global::System.ComponentModel.DesignerSerializationVisibility.Content)]
        public PhoneBookTitleDataTable PhoneBookTitle {
            get {
                return this.tablePhoneBookTitle;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.ComponentModel.Browsable(false)]
        [global::System.ComponentModel.DesignerSerializationVisibility(global::System.ComponentModel.DesignerSerializationVisibility.Content)]
        public BankDataTable Bank {
            get {
                return this.tableBank;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public static global::System.Xml.Schema.XmlSchemaComplexType GetTypedDataSetSchema(global::System.Xml.Schema.XmlSchemaSet xs) {
            DS ds = new DS();
            global::System.Xml.Schema.XmlSchemaComplexType type = new global::System.Xml.Schema.XmlSchemaComplexType();
            global::System.Xml.Schema.XmlSchemaSequence sequence = new global::System.Xml.Schema.XmlSchemaSequence();
            global::System.Xml.Schema.XmlSchemaAny any = new global::System.Xml.Schema.XmlSchemaAny();
            any.Namespace = ds.Namespace;
            sequence.Items.Add(any);
            type.Particle = sequence;
            global::System.Xml.Schema.XmlSchema dsSchema = ds.GetSchemaSerializable();
            if (!xs.Contains(dsSchema.TargetNamespace)) {
                xs.Add(dsSchema);
            }
            return type;
        }
        
        /// <summary>
        ///The base of DS's tables: it makes the columns from their names and types and gives the
        ///typed rows by index.
        ///</summary>
        public abstract class DSDataTable<TRow> : global::System.Data.TypedTableBase<TRow> where TRow : global::System.Data.DataRow {
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected DSDataTable(string tableName, params object[] columns) {
                this.TableName = tableName;
                for (int i = 0; i < columns.Length; i += 2) {
                    this.Columns.Add((string)(columns[i]), (global::System.Type)(columns[i + 1]));
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            [global::System.ComponentModel.Browsable(false)]
            public int Count {
                get {
                    return this.Rows.Count;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public TRow this[int index] {
                get {
                    return ((TRow)(this.Rows[index]));
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override global::System.Type GetRowType() {
                return typeof(TRow);
            }
        }
        
        /// <summary>
        ///Represents the strongly named DataTable class.
        ///</summary>
        public partial class CheckPrintDataTable : DSDataTable<CheckPrintRow> {
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public CheckPrintDataTable() : 
                    base("CheckPrint",
                        "ID", typeof(int),
                        "Name", typeof(string),
                        "W", typeof(int),
                        "H", typeof(int),
                        "IMG1", typeof(byte[]),
                        "IMG2", typeof(byte[]),
                        "PathImage", typeof(string),
                        "DateNumberID", typeof(int),
                        "DateTextID", typeof(int),
                        "PriceNumberID", typeof(int),
                        "PriceTextID", typeof(int),
                        "PricePerferajID", typeof(int),
                        "DarVajheID", typeof(int),
                        "FaghedPoshtNevisiID", typeof(int)) {
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn IDColumn {
                get {
                    return this.Columns["ID"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn NameColumn {
                get {
                    return this.Columns["Name"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn WColumn {
                get {
                    return this.Columns["W"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn HColumn {
                get {
                    return this.Columns["H"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn IMG1Column {
                get {
                    return this.Columns["IMG1"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn IMG2Column {
                get {
                    return this.Columns["IMG2"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn PathImageColumn {
                get {
                    return this.Columns["PathImage"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn DateNumberIDColumn {
                get {
                    return this.Columns["DateNumberID"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn DateTextIDColumn {
                get {
                    return this.Columns["DateTextID"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn PriceNumberIDColumn {
                get {
                    return this.Columns["PriceNumberID"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn PriceTextIDColumn {
                get {
                    return this.Columns["PriceTextID"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn PricePerferajIDColumn {
                get {
                    return this.Columns["PricePerferajID"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn DarVajheIDColumn {
                get {
                    return this.Columns["DarVajheID"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn FaghedPoshtNevisiIDColumn {
                get {
                    return this.Columns["FaghedPoshtNevisiID"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override global::System.Data.DataRow NewRowFromBuilder(global::System.Data.DataRowBuilder builder) {
                return new CheckPrintRow(builder);
            }
        }
        
        /// <summary>
        ///Represents the strongly named DataTable class.
        ///</summary>
        public partial class BankSuggestDataTable : DSDataTable<BankSuggestRow> {
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public BankSuggestDataTable() : 
                    base("BankSuggest",
                        "ID", typeof(int),
                        "Name", typeof(string)) {
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn IDColumn {
                get {
                    return this.Columns["ID"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn NameColumn {
                get {
                    return this.Columns["Name"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override global::System.Data.DataRow NewRowFromBuilder(global::System.Data.DataRowBuilder builder) {
                return new BankSuggestRow(builder);
            }
        }
        
        /// <summary>
        ///Represents the strongly named DataTable class.
        ///</summary>
        public partial class BardashtDataTable : DSDataTable<BardashtRow> {
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public BardashtDataTable() : 
                    base("Bardasht",
                        "ID", typeof(int),
                        "Name", typeof(string),
                        "Image", typeof(byte[]),
                        "W", typeof(int),
                        "H", typeof(int),
                        "PathImage", typeof(string),
                        "DateBardashtID", typeof(int),
                        "TypeHESAB", typeof(int),
                        "NumberHesabID", typeof(int),
                        "NameHesabID", typeof(int),
                        "SumKolNumID", typeof(int),
                        "SumKolTextID", typeof(int),
                        "NameBankID", typeof(int),
                        "KodShobeID", typeof(int),
                        "ShobeID", typeof(int),
                        "SeriID", typeof(int),
                        "BardashtKonandeID", typeof(int),
                        "KodMeli", typeof(int),
                        "Zip", typeof(int),
                        "Address", typeof(string),
                        "Tel", typeof(int)) {
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn IDColumn {
                get {
                    return this.Columns["ID"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn NameColumn {
                get {
                    return this.Columns["Name"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn ImageColumn {
                get {
                    return this.Columns["Image"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn WColumn {
                get {
                    return this.Columns["W"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn HColumn {
                get {
                    return this.Columns["H"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn PathImageColumn {
                get {
                    return this.Columns["PathImage"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn DateBardashtIDColumn {
                get {
                    return this.Columns["DateBardashtID"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn TypeHESABColumn {
                get {
                    return this.Columns["TypeHESAB"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn NumberHesabIDColumn {
                get {
                    return this.Columns["NumberHesabID"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn NameHesabIDColumn {
                get {
                    return this.Columns["NameHesabID"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn SumKolNumIDColumn {
                get {
                    return this.Columns["SumKolNumID"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn SumKolTextIDColumn {
                get {
                    return this.Columns["SumKolTextID"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn NameBankIDColumn {
                get {
                    return this.Columns["NameBankID"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn KodShobeIDColumn {
                get {
                    return this.Columns["KodShobeID"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn ShobeIDColumn {
                get {
                    return this.Columns["ShobeID"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn SeriIDColumn {
                get {
                    return this.Columns["SeriID"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn BardashtKonandeIDColumn {
                get {
                    return this.Columns["BardashtKonandeID"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn KodMeliColumn {
                get {
                    return this.Columns["KodMeli"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn ZipColumn {
                get {
                    return this.Columns["Zip"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn AddressColumn {
                get {
                    return this.Columns["Address"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn TelColumn {
                get {
                    return this.Columns["Tel"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override global::System.Data.DataRow NewRowFromBuilder(global::System.Data.DataRowBuilder builder) {
                return new BardashtRow(builder);
            }
        }
        
        /// <summary>
        ///Represents the strongly named DataTable class.
        ///</summary>
        public partial class YaddashtDataTable : DSDataTable<YaddashtRow> {
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public YaddashtDataTable() : 
                    base("Yaddasht",
                        "ID", typeof(int),
                        "Title", typeof(string),
                        "Text", typeof(string),
                        "DateM", typeof(global::System.DateTime),
                        "DateSH", typeof(string),
                        "YadAvariDateM", typeof(global::System.DateTime),
                        "YadAvariDateSH", typeof(string)) {
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn IDColumn {
                get {
                    return this.Columns["ID"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn TitleColumn {
                get {
                    return this.Columns["Title"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn TextColumn {
                get {
                    return this.Columns["Text"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn DateMColumn {
                get {
                    return this.Columns["DateM"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn DateSHColumn {
                get {
                    return this.Columns["DateSH"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn YadAvariDateMColumn {
                get {
                    return this.Columns["YadAvariDateM"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn YadAvariDateSHColumn {
                get {
                    return this.Columns["YadAvariDateSH"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override global::System.Data.DataRow NewRowFromBuilder(global::System.Data.DataRowBuilder builder) {
                return new YaddashtRow(builder);
            }
        }
        
        /// <summary>
        ///Represents the strongly named DataTable class.
        ///</summary>
        public partial class PrintCHeckDataTable : DSDataTable<PrintCHeckRow> {
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public PrintCHeckDataTable() : 
                    base("PrintCHeck",
                        "ID", typeof(int),
                        "UserID", typeof(int),
                        "BankID", typeof(int),
                        "CheckPrintID", typeof(int),
                        "PhoneBookID", typeof(int),
                        "WeekDay", typeof(string),
                        "ShamsiDate", typeof(string),
                        "MiladiDate", typeof(global::System.DateTime),
                        "TxtDate", typeof(string),
                        "TxtPriceCompelete", typeof(string),
                        "TxtPriceRial", typeof(string),
                        "TxtPriceToman", typeof(string),
                        "NumPricePerferaj", typeof(decimal),
                        "NumberPrice", typeof(decimal),
                        "TxtFaghedPosht", typeof(string),
                        "TxtDarVajhe", typeof(string),
                        "DateVisible", typeof(bool),
                        "WeekDayVisible", typeof(bool),
                        "TxtFaghedPoshtVisible", typeof(bool),
                        "TXTDarVajheVisible", typeof(bool),
                        "TxtPriceVisible", typeof(bool),
                        "PerferajVisible", typeof(bool)) {
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn IDColumn {
                get {
                    return this.Columns["ID"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn UserIDColumn {
                get {
                    return this.Columns["UserID"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn BankIDColumn {
                get {
                    return this.Columns["BankID"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn CheckPrintIDColumn {
                get {
                    return this.Columns["CheckPrintID"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn PhoneBookIDColumn {
                get {
                    return this.Columns["PhoneBookID"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn WeekDayColumn {
                get {
                    return this.Columns["WeekDay"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn ShamsiDateColumn {
                get {
                    return this.Columns["ShamsiDate"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn MiladiDateColumn {
                get {
                    return this.Columns["MiladiDate"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn TxtDateColumn {
                get {
                    return this.Columns["TxtDate"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn TxtPriceCompeleteColumn {
                get {
                    return this.Columns["TxtPriceCompelete"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn TxtPriceRialColumn {
                get {
                    return this.Columns["TxtPriceRial"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn TxtPriceTomanColumn {
                get {
                    return this.Columns["TxtPriceToman"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn NumPricePerferajColumn {
                get {
                    return this.Columns["NumPricePerferaj"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn NumberPriceColumn {
                get {
                    return this.Columns["NumberPrice"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn TxtFaghedPoshtColumn {
                get {
                    return this.Columns["TxtFaghedPosht"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn TxtDarVajheColumn {
                get {
                    return this.Columns["TxtDarVajhe"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn DateVisibleColumn {
                get {
                    return this.Columns["DateVisible"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn WeekDayVisibleColumn {
                get {
                    return this.Columns["WeekDayVisible"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn TxtFaghedPoshtVisibleColumn {
                get {
                    return this.Columns["TxtFaghedPoshtVisible"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn TXTDarVajheVisibleColumn {
                get {
                    return this.Columns["TXTDarVajheVisible"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn TxtPriceVisibleColumn {
                get {
                    return this.Columns["TxtPriceVisible"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn PerferajVisibleColumn {
                get {
                    return this.Columns["PerferajVisible"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override global::System.Data.DataRow NewRowFromBuilder(global::System.Data.DataRowBuilder builder) {
                return new PrintCHeckRow(builder);
            }
        }
        
        /// <summary>
        ///Represents the strongly named DataTable class.
        ///</summary>
        public partial class CheckMDataTable : DSDataTable<CheckMRow> {
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public CheckMDataTable() : 
                    base("CheckM",
                        "ID", typeof(int),
                        "Number", typeof(string),
                        "Price", typeof(decimal),
                        "PardazandeID", typeof(int),
                        "PardazandeName", typeof(string),
                        "Bank", typeof(string),
                        "ST", typeof(int),
                        "STName", typeof(string),
                        "VagozarID", typeof(int),
                        "VagozarName", typeof(string),
                        "VosolST", typeof(bool),
                        "GirandeID", typeof(int),
                        "GirandeName", typeof(string),
                        "SarresidM", typeof(global::System.DateTime),
                        "SarresidSH", typeof(string),
                        "Bargasht", typeof(bool),
                        "PrintCount", typeof(int),
                        "Amani", typeof(bool),
                        "Personal", typeof(bool),
                        "RecepDateM", typeof(global::System.DateTime),
                        "RecepDateSH", typeof(string),
                        "HesabNo", typeof(string),
                        "Description", typeof(string),
                        "PoshtNomre", typeof(string),
                        "Date2M", typeof(global::System.DateTime),
                        "Date2SH", typeof(string),
                        "DateVosol", typeof(global::System.DateTime),
                        "DateVosolSH", typeof(string)) {
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn IDColumn {
                get {
                    return this.Columns["ID"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn NumberColumn {
                get {
                    return this.Columns["Number"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn PriceColumn {
                get {
                    return this.Columns["Price"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn PardazandeIDColumn {
                get {
                    return this.Columns["PardazandeID"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn PardazandeNameColumn {
                get {
                    return this.Columns["PardazandeName"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn BankColumn {
                get {
                    return this.Columns["Bank"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn STColumn {
                get {
                    return this.Columns["ST"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn STNameColumn {
                get {
                    return this.Columns["STName"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn VagozarIDColumn {
                get {
                    return this.Columns["VagozarID"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn VagozarNameColumn {
                get {
                    return this.Columns["VagozarName"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn VosolSTColumn {
                get {
                    return this.Columns["VosolST"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn GirandeIDColumn {
                get {
                    return this.Columns["GirandeID"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn GirandeNameColumn {
                get {
                    return this.Columns["GirandeName"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn SarresidMColumn {
                get {
                    return this.Columns["SarresidM"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn SarresidSHColumn {
                get {
                    return this.Columns["SarresidSH"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn BargashtColumn {
                get {
                    return this.Columns["Bargasht"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn PrintCountColumn {
                get {
                    return this.Columns["PrintCount"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn AmaniColumn {
                get {
                    return this.Columns["Amani"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn PersonalColumn {
                get {
                    return this.Columns["Personal"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn RecepDateMColumn {
                get {
                    return this.Columns["RecepDateM"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn RecepDateSHColumn {
                get {
                    return this.Columns["RecepDateSH"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn HesabNoColumn {
                get {
                    return this.Columns["HesabNo"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn DescriptionColumn {
                get {
                    return this.Columns["Description"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn PoshtNomreColumn {
                get {
                    return this.Columns["PoshtNomre"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn Date2MColumn {
                get {
                    return this.Columns["Date2M"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn Date2SHColumn {
                get {
                    return this.Columns["Date2SH"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn DateVosolColumn {
                get {
                    return this.Columns["DateVosol"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn DateVosolSHColumn {
                get {
                    return this.Columns["DateVosolSH"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override global::System.Data.DataRow NewRowFromBuilder(global::System.Data.DataRowBuilder builder) {
                return new CheckMRow(builder);
            }
        }
        
        /// <summary>
        ///Represents the strongly named DataTable class.
        ///</summary>
        public partial class CheckSHDataTable : DSDataTable<CheckSHRow> {
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public CheckSHDataTable() : 
                    base("CheckSH",
                        "ID", typeof(int),
                        "Number", typeof(string),
                        "Checked", typeof(bool),
                        "Price", typeof(decimal),
                        "GirandeID", typeof(int),
                        "GirandeName", typeof(string),
                        "BankID", typeof(int),
                        "BankName", typeof(string),
                        "ST", typeof(int),
                        "STName", typeof(string),
                        "PardakhtDateM", typeof(global::System.DateTime),
                        "PardakhtDateSH", typeof(string),
                        "Date2M", typeof(global::System.DateTime),
                        "Date2SH", typeof(string),
                        "SarresidM", typeof(global::System.DateTime),
                        "SarresidSH", typeof(string),
                        "Description", typeof(string),
                        "PrintCount", typeof(int)) {
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn IDColumn {
                get {
                    return this.Columns["ID"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn NumberColumn {
                get {
                    return this.Columns["Number"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn CheckedColumn {
                get {
                    return this.Columns["Checked"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn PriceColumn {
                get {
                    return this.Columns["Price"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn GirandeIDColumn {
                get {
                    return this.Columns["GirandeID"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn GirandeNameColumn {
                get {
                    return this.Columns["GirandeName"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn BankIDColumn {
                get {
                    return this.Columns["BankID"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn BankNameColumn {
                get {
                    return this.Columns["BankName"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn STColumn {
                get {
                    return this.Columns["ST"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn STNameColumn {
                get {
                    return this.Columns["STName"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn PardakhtDateMColumn {
                get {
                    return this.Columns["PardakhtDateM"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn PardakhtDateSHColumn {
                get {
                    return this.Columns["PardakhtDateSH"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn Date2MColumn {
                get {
                    return this.Columns["Date2M"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn Date2SHColumn {
                get {
                    return this.Columns["Date2SH"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn SarresidMColumn {
                get {
                    return this.Columns["SarresidM"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn SarresidSHColumn {
                get {
                    return this.Columns["SarresidSH"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn DescriptionColumn {
                get {
                    return this.Columns["Description"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn PrintCountColumn {
                get {
                    return this.Columns["PrintCount"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override global::System.Data.DataRow NewRowFromBuilder(global::System.Data.DataRowBuilder builder) {
                return new CheckSHRow(builder);
            }
        }
        
        /// <summary>
        ///Represents the strongly named DataTable class.
        ///</summary>
        public partial class DasteCheckDataTable : DSDataTable<DasteCheckRow> {
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DasteCheckDataTable() : 
                    base("DasteCheck",
                        "Number", typeof(int),
                        "BankID", typeof(int),
                        "BankName", typeof(string),
                        "ST", typeof(int),
                        "STName", typeof(string)) {
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn NumberColumn {
                get {
                    return this.Columns["Number"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn BankIDColumn {
                get {
                    return this.Columns["BankID"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn BankNameColumn {
                get {
                    return this.Columns["BankName"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn STColumn {
                get {
                    return this.Columns["ST"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn STNameColumn {
                get {
                    return this.Columns["STName"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override global::System.Data.DataRow NewRowFromBuilder(global::System.Data.DataRowBuilder builder) {
                return new DasteCheckRow(builder);
            }
        }
        
        /// <summary>
        ///Represents the strongly named DataTable class.
        ///</summary>
        public partial class PropertyDataTable : DSDataTable<PropertyRow> {
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public PropertyDataTable() : 
                    base("Property",
                        "IDProperty", typeof(int),
                        "Name", typeof(string),
                        "Height", typeof(int),
                        "Width", typeof(int),
                        "X", typeof(int),
                        "Y", typeof(int),
                        "Visible", typeof(bool),
                        "FontType", typeof(string),
                        "FontSize", typeof(int),
                        "FontU", typeof(bool),
                        "FontB", typeof(bool),
                        "FontI", typeof(bool),
                        "FontS", typeof(bool),
                        "TextDirection", typeof(int),
                        "ForeColor", typeof(string),
                        "Backcolor", typeof(string),
                        "BorderColor", typeof(string),
                        "TypeBorder", typeof(int),
                        "Rotate", typeof(int)) {
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn IDPropertyColumn {
                get {
                    return this.Columns["IDProperty"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn NameColumn {
                get {
                    return this.Columns["Name"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn HeightColumn {
                get {
                    return this.Columns["Height"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn WidthColumn {
                get {
                    return this.Columns["Width"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn XColumn {
                get {
                    return this.Columns["X"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn YColumn {
                get {
                    return this.Columns["Y"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn VisibleColumn {
                get {
                    return this.Columns["Visible"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn FontTypeColumn {
                get {
                    return this.Columns["FontType"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn FontSizeColumn {
                get {
                    return this.Columns["FontSize"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn FontUColumn {
                get {
                    return this.Columns["FontU"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn FontBColumn {
                get {
                    return this.Columns["FontB"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn FontIColumn {
                get {
                    return this.Columns["FontI"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn FontSColumn {
                get {
                    return this.Columns["FontS"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn TextDirectionColumn {
                get {
                    return this.Columns["TextDirection"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn ForeColorColumn {
                get {
                    return this.Columns["ForeColor"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn BackcolorColumn {
                get {
                    return this.Columns["Backcolor"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn BorderColorColumn {
                get {
                    return this.Columns["BorderColor"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn TypeBorderColumn {
                get {
                    return this.Columns["TypeBorder"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn RotateColumn {
                get {
                    return this.Columns["Rotate"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override global::System.Data.DataRow NewRowFromBuilder(global::System.Data.DataRowBuilder builder) {
                return new PropertyRow(builder);
            }
        }
        
        /// <summary>
        ///Represents the strongly named DataTable class.
        ///</summary>
        public partial class PhoneBookDataTable : DSDataTable<PhoneBookRow> {
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public PhoneBookDataTable() : 
                    base("PhoneBook",
                        "ID", typeof(int),
                        "Name", typeof(string),
                        "Family", typeof(string),
                        "FullName", typeof(string),
                        "Title", typeof(string),
                        "TitleID", typeof(int),
                        "GRPID", typeof(int),
                        "GRPName", typeof(string),
                        "Tel1", typeof(string),
                        "Tel2", typeof(string),
                        "Tel3", typeof(string),
                        "Tel4", typeof(string),
                        "Mob1", typeof(string),
                        "Mob2", typeof(string),
                        "Add1", typeof(string),
                        "Add2", typeof(string),
                        "Zip", typeof(string),
                        "Meli", typeof(string),
                        "ST", typeof(bool),
                        "Description", typeof(string),
                        "DateM", typeof(global::System.DateTime)) {
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn IDColumn {
                get {
                    return this.Columns["ID"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn NameColumn {
                get {
                    return this.Columns["Name"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn FamilyColumn {
                get {
                    return this.Columns["Family"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn FullNameColumn {
                get {
                    return this.Columns["FullName"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn TitleColumn {
                get {
                    return this.Columns["Title"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn TitleIDColumn {
                get {
                    return this.Columns["TitleID"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn GRPIDColumn {
                get {
                    return this.Columns["GRPID"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn GRPNameColumn {
                get {
                    return this.Columns["GRPName"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn Tel1Column {
                get {
                    return this.Columns["Tel1"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn Tel2Column {
                get {
                    return this.Columns["Tel2"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn Tel3Column {
                get {
                    return this.Columns["Tel3"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn Tel4Column {
                get {
                    return this.Columns["Tel4"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn Mob1Column {
                get {
                    return this.Columns["Mob1"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn Mob2Column {
                get {
                    return this.Columns["Mob2"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn Add1Column {
                get {
                    return this.Columns["Add1"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn Add2Column {
                get {
                    return this.Columns["Add2"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn ZipColumn {
                get {
                    return this.Columns["Zip"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn MeliColumn {
                get {
                    return this.Columns["Meli"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn STColumn {
                get {
                    return this.Columns["ST"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn DescriptionColumn {
                get {
                    return this.Columns["Description"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn DateMColumn {
                get {
                    return this.Columns["DateM"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override global::System.Data.DataRow NewRowFromBuilder(global::System.Data.DataRowBuilder builder) {
                return new PhoneBookRow(builder);
            }
        }
        
        /// <summary>
        ///Represents the strongly named DataTable class.
        ///</summary>
        public partial class UserCheckDataTable : DSDataTable<UserCheckRow> {
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public UserCheckDataTable() : 
                    base("UserCheck",
                        "ID", typeof(int),
                        "NameUser", typeof(string),
                        "PassUser", typeof(string),
                        "Code", typeof(int),
                        "ST", typeof(bool),
                        "Description", typeof(string)) {
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn IDColumn {
                get {
                    return this.Columns["ID"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn NameUserColumn {
                get {
                    return this.Columns["NameUser"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn PassUserColumn {
                get {
                    return this.Columns["PassUser"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn CodeColumn {
                get {
                    return this.Columns["Code"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn STColumn {
                get {
                    return this.Columns["ST"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn DescriptionColumn {
                get {
                    return this.Columns["Description"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override global::System.Data.DataRow NewRowFromBuilder(global::System.Data.DataRowBuilder builder) {
                return new UserCheckRow(builder);
            }
        }
        
        /// <summary>
        ///Represents the strongly named DataTable class.
        ///</summary>
        public partial class VarizDataTable : DSDataTable<VarizRow> {
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public VarizDataTable() : 
                    base("Variz",
                        "ID", typeof(int),
                        "Name", typeof(string),
                        "Image", typeof(byte[]),
                        "W", typeof(int),
                        "H", typeof(int),
                        "DateVarizID", typeof(int),
                        "TypeHESAB", typeof(int),
                        "NumberHesabID", typeof(int),
                        "NameHesabID", typeof(int),
                        "SumKolNumID", typeof(int),
                        "SumKolTextID", typeof(int),
                        "NameBankID", typeof(int),
                        "KodShobeID", typeof(int),
                        "ShobeID", typeof(int),
                        "SeriID", typeof(int),
                        "PardazandeID", typeof(int),
                        "KodMeli", typeof(int),
                        "Zip", typeof(int),
                        "Address", typeof(string),
                        "Tel", typeof(int),
                        "PathImage", typeof(byte[])) {
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn IDColumn {
                get {
                    return this.Columns["ID"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn NameColumn {
                get {
                    return this.Columns["Name"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn ImageColumn {
                get {
                    return this.Columns["Image"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn WColumn {
                get {
                    return this.Columns["W"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn HColumn {
                get {
                    return this.Columns["H"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn DateVarizIDColumn {
                get {
                    return this.Columns["DateVarizID"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn TypeHESABColumn {
                get {
                    return this.Columns["TypeHESAB"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn NumberHesabIDColumn {
                get {
                    return this.Columns["NumberHesabID"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn NameHesabIDColumn {
                get {
                    return this.Columns["NameHesabID"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn SumKolNumIDColumn {
                get {
                    return this.Columns["SumKolNumID"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn SumKolTextIDColumn {
                get {
                    return this.Columns["SumKolTextID"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn NameBankIDColumn {
                get {
                    return this.Columns["NameBankID"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn KodShobeIDColumn {
                get {
                    return this.Columns["KodShobeID"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn ShobeIDColumn {
                get {
                    return this.Columns["ShobeID"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn SeriIDColumn {
                get {
                    return this.Columns["SeriID"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn PardazandeIDColumn {
                get {
                    return this.Columns["PardazandeID"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn KodMeliColumn {
                get {
                    return this.Columns["KodMeli"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn ZipColumn {
                get {
                    return this.Columns["Zip"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn AddressColumn {
                get {
                    return this.Columns["Address"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn TelColumn {
                get {
                    return this.Columns["Tel"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn PathImageColumn {
                get {
                    return this.Columns["PathImage"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override global::System.Data.DataRow NewRowFromBuilder(global::System.Data.DataRowBuilder builder) {
                return new VarizRow(builder);
            }
        }
        
        /// <summary>
        ///Represents the strongly named DataTable class.
        ///</summary>
        public partial class VagozariDataTable : DSDataTable<VagozariRow> {
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public VagozariDataTable() : 
                    base("Vagozari",
                        "ID", typeof(int),
                        "Name", typeof(string),
                        "Image", typeof(byte[]),
                        "W", typeof(int),
                        "H", typeof(int),
                        "PathImage", typeof(string),
                        "DateVagozariID", typeof(int),
                        "TypeHESAB", typeof(int),
                        "NumberHesabID", typeof(int),
                        "NameHesabID", typeof(int),
                        "SumKolNumID", typeof(int),
                        "SumKolTextID", typeof(int),
                        "NameBankID", typeof(int),
                        "KodShobeID", typeof(int),
                        "ShobeID", typeof(int),
                        "SeriID", typeof(int),
                        "VagozarandeID", typeof(int),
                        "KodMeli", typeof(int),
                        "Zip", typeof(int),
                        "Address", typeof(string),
                        "Tel", typeof(int)) {
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn IDColumn {
                get {
                    return this.Columns["ID"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn NameColumn {
                get {
                    return this.Columns["Name"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn ImageColumn {
                get {
                    return this.Columns["Image"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn WColumn {
                get {
                    return this.Columns["W"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn HColumn {
                get {
                    return this.Columns["H"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn PathImageColumn {
                get {
                    return this.Columns["PathImage"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn DateVagozariIDColumn {
                get {
                    return this.Columns["DateVagozariID"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn TypeHESABColumn {
                get {
                    return this.Columns["TypeHESAB"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn NumberHesabIDColumn {
                get {
                    return this.Columns["NumberHesabID"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn NameHesabIDColumn {
                get {
                    return this.Columns["NameHesabID"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn SumKolNumIDColumn {
                get {
                    return this.Columns["SumKolNumID"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn SumKolTextIDColumn {
                get {
                    return this.Columns["SumKolTextID"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn NameBankIDColumn {
                get {
                    return this.Columns["NameBankID"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn KodShobeIDColumn {
                get {
                    return this.Columns["KodShobeID"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn ShobeIDColumn {
                get {
                    return this.Columns["ShobeID"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn SeriIDColumn {
                get {
                    return this.Columns["SeriID"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn VagozarandeIDColumn {
                get {
                    return this.Columns["VagozarandeID"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn KodMeliColumn {
                get {
                    return this.Columns["KodMeli"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn ZipColumn {
                get {
                    return this.Columns["Zip"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn AddressColumn {
                get {
                    return this.Columns["Address"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn TelColumn {
                get {
                    return this.Columns["Tel"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override global::System.Data.DataRow NewRowFromBuilder(global::System.Data.DataRowBuilder builder) {
                return new VagozariRow(builder);
            }
        }
        
        /// <summary>
        ///Represents the strongly named DataTable class.
        ///</summary>
        public partial class PhoneBookGRPDataTable : DSDataTable<PhoneBookGRPRow> {
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public PhoneBookGRPDataTable() : 
                    base("PhoneBookGRP",
                        "ID", typeof(int),
                        "Name", typeof(string),
                        "Parent", typeof(string),
                        "ParentID", typeof(int),
                        "ST", typeof(bool),
                        "Count", typeof(int),
                        "Description", typeof(string)) {
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn IDColumn {
                get {
                    return this.Columns["ID"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn NameColumn {
                get {
                    return this.Columns["Name"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn ParentColumn {
                get {
                    return this.Columns["Parent"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn ParentIDColumn {
                get {
                    return this.Columns["ParentID"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn STColumn {
                get {
                    return this.Columns["ST"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn CountColumn {
                get {
                    return this.Columns["Count"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn DescriptionColumn {
                get {
                    return this.Columns["Description"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override global::System.Data.DataRow NewRowFromBuilder(global::System.Data.DataRowBuilder builder) {
                return new PhoneBookGRPRow(builder);
            }
        }
        
        /// <summary>
        ///Represents the strongly named DataTable class.
        ///</summary>
        public partial class PhoneBookTitleDataTable : DSDataTable<PhoneBookTitleRow> {
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public PhoneBookTitleDataTable() : 
                    base("PhoneBookTitle",
                        "ID", typeof(int),
                        "Name", typeof(string),
                        "Description", typeof(string),
                        "ST", typeof(bool)) {
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn IDColumn {
                get {
                    return this.Columns["ID"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn NameColumn {
                get {
                    return this.Columns["Name"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn DescriptionColumn {
                get {
                    return this.Columns["Description"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn STColumn {
                get {
                    return this.Columns["ST"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override global::System.Data.DataRow NewRowFromBuilder(global::System.Data.DataRowBuilder builder) {
                return new PhoneBookTitleRow(builder);
            }
        }
        
        /// <summary>
        ///Represents the strongly named DataTable class.
        ///</summary>
        public partial class BankDataTable : DSDataTable<BankRow> {
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public BankDataTable() : 
                    base("Bank",
                        "ID", typeof(int),
                        "Name", typeof(string),
                        "HesabNo", typeof(string),
                        "Shobe", typeof(string),
                        "FullName", typeof(string),
                        "Add", typeof(string),
                        "Tel", typeof(string),
                        "Tel2", typeof(string),
                        "ST", typeof(bool),
                        "Description", typeof(string)) {
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn IDColumn {
                get {
                    return this.Columns["ID"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn NameColumn {
                get {
                    return this.Columns["Name"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn HesabNoColumn {
                get {
                    return this.Columns["HesabNo"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn ShobeColumn {
                get {
                    return this.Columns["Shobe"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn FullNameColumn {
                get {
                    return this.Columns["FullName"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn AddColumn {
                get {
                    return this.Columns["Add"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn TelColumn {
                get {
                    return this.Columns["Tel"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn Tel2Column {
                get {
                    return this.Columns["Tel2"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn STColumn {
                get {
                    return this.Columns["ST"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn DescriptionColumn {
                get {
                    return this.Columns["Description"];
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override global::System.Data.DataRow NewRowFromBuilder(global::System.Data.DataRowBuilder builder) {
                return new BankRow(builder);
            }
        }
        
        /// <summary>
        ///Represents strongly named DataRow class.
        ///</summary>
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")]
        public class BankRow : global::System.Data.DataRow {

            private BankDataTable tableBank;

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal BankRow(global::System.Data.DataRowBuilder rb) : 
                    base(rb) {
                this.tableBank = ((BankDataTable)(this.Table));
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int ID {
                get {
                    return ((int)(this[this.tableBank.IDColumn]));
                }
                set {
                    this[this.tableBank.IDColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string Name {
                get {
                    try {
                        return ((string)(this[this.tableBank.NameColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'Name\' in table \'Bank\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableBank.NameColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string HesabNo {
                get {
                    try {
                        return ((string)(this[this.tableBank.HesabNoColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'HesabNo\' in table \'Bank\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableBank.HesabNoColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string Shobe {
                get {
                    try {
                        return ((string)(this[this.tableBank.ShobeColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'Shobe\' in table \'Bank\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableBank.ShobeColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string FullName {
                get {
                    try {
                        return ((string)(this[this.tableBank.FullNameColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'FullName\' in table \'Bank\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableBank.FullNameColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string Add {
                get {
                    try {
                        return ((string)(this[this.tableBank.AddColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'Add\' in table \'Bank\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableBank.AddColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string Tel {
                get {
                    try {
                        return ((string)(this[this.tableBank.TelColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'Tel\' in table \'Bank\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableBank.TelColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string Tel2 {
                get {
                    try {
                        return ((string)(this[this.tableBank.Tel2Column]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'Tel2\' in table \'Bank\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableBank.Tel2Column] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool ST {
                get {
                    try {
                        return ((bool)(this[this.tableBank.STColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ST\' in table \'Bank\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableBank.STColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string Description {
                get {
                    try {
                        return ((string)(this[this.tableBank.DescriptionColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'Description\' in table \'Bank\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableBank.DescriptionColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsNameNull() {
                return this.IsNull(this.tableBank.NameColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetNameNull() {
                this[this.tableBank.NameColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsHesabNoNull() {
                return this.IsNull(this.tableBank.HesabNoColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetHesabNoNull() {
                this[this.tableBank.HesabNoColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsShobeNull() {
                return this.IsNull(this.tableBank.ShobeColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetShobeNull() {
                this[this.tableBank.ShobeColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsFullNameNull() {
                return this.IsNull(this.tableBank.FullNameColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetFullNameNull() {
                this[this.tableBank.FullNameColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsAddNull() {
                return this.IsNull(this.tableBank.AddColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetAddNull() {
                this[this.tableBank.AddColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTelNull() {
                return this.IsNull(this.tableBank.TelColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTelNull() {
                this[this.tableBank.TelColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTel2Null() {
                return this.IsNull(this.tableBank.Tel2Column);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTel2Null() {
                this[this.tableBank.Tel2Column] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsSTNull() {
                return this.IsNull(this.tableBank.STColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetSTNull() {
                this[this.tableBank.STColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsDescriptionNull() {
                return this.IsNull(this.tableBank.DescriptionColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetDescriptionNull() {
                this[this.tableBank.DescriptionColumn] = global::System.Convert.DBNull;
            }
        }

        /// <summary>
        ///Represents strongly named DataRow class.
        ///</summary>
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")]
        public class BankSuggestRow : global::System.Data.DataRow {

            private BankSuggestDataTable tableBankSuggest;

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal BankSuggestRow(global::System.Data.DataRowBuilder rb) : 
                    base(rb) {
                this.tableBankSuggest = ((BankSuggestDataTable)(this.Table));
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int ID {
                get {
                    return ((int)(this[this.tableBankSuggest.IDColumn]));
                }
                set {
                    this[this.tableBankSuggest.IDColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string Name {
                get {
                    try {
                        return ((string)(this[this.tableBankSuggest.NameColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'Name\' in table \'BankSuggest\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableBankSuggest.NameColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsNameNull() {
                return this.IsNull(this.tableBankSuggest.NameColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetNameNull() {
                this[this.tableBankSuggest.NameColumn] = global::System.Convert.DBNull;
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
        public class DasteCheckRow : global::System.Data.DataRow {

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
            public int BankID {
                get {
                    try {
                        return ((int)(this[this.tableDasteCheck.BankIDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'BankID\' in table \'DasteCheck\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableDasteCheck.BankIDColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string BankName {
                get {
                    try {
                        return ((string)(this[this.tableDasteCheck.BankNameColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'BankName\' in table \'DasteCheck\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableDasteCheck.BankNameColumn] = value;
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

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string STName {
                get {
                    try {
                        return ((string)(this[this.tableDasteCheck.STNameColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'STName\' in table \'DasteCheck\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableDasteCheck.STNameColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsBankIDNull() {
                return this.IsNull(this.tableDasteCheck.BankIDColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetBankIDNull() {
                this[this.tableDasteCheck.BankIDColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsBankNameNull() {
                return this.IsNull(this.tableDasteCheck.BankNameColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetBankNameNull() {
                this[this.tableDasteCheck.BankNameColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsSTNull() {
                return this.IsNull(this.tableDasteCheck.STColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetSTNull() {
                this[this.tableDasteCheck.STColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsSTNameNull() {
                return this.IsNull(this.tableDasteCheck.STNameColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetSTNameNull() {
                this[this.tableDasteCheck.STNameColumn] = global::System.Convert.DBNull;
            }
        }

        /// <summary>
        ///Represents strongly named DataRow class.
        ///</summary>
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")]
        public partial class PhoneBookGRPRow : global::System.Data.DataRow {

            private PhoneBookGRPDataTable tablePhoneBookGRP;

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal PhoneBookGRPRow(global::System.Data.DataRowBuilder rb) : 
                    base(rb) {
                this.tablePhoneBookGRP = ((PhoneBookGRPDataTable)(this.Table));
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int ID {
                get {
                    return ((int)(this[this.tablePhoneBookGRP.IDColumn]));
                }
                set {
                    this[this.tablePhoneBookGRP.IDColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string Name {
                get {
                    try {
                        return ((string)(this[this.tablePhoneBookGRP.NameColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'Name\' in table \'PhoneBookGRP\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tablePhoneBookGRP.NameColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string Parent {
                get {
                    try {
                        return ((string)(this[this.tablePhoneBookGRP.ParentColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'Parent\' in table \'PhoneBookGRP\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tablePhoneBookGRP.ParentColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int ParentID {
                get {
                    try {
                        return ((int)(this[this.tablePhoneBookGRP.ParentIDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ParentID\' in table \'PhoneBookGRP\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tablePhoneBookGRP.ParentIDColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool ST {
                get {
                    try {
                        return ((bool)(this[this.tablePhoneBookGRP.STColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ST\' in table \'PhoneBookGRP\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tablePhoneBookGRP.STColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int Count {
                get {
                    try {
                        return ((int)(this[this.tablePhoneBookGRP.CountColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'Count\' in table \'PhoneBookGRP\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tablePhoneBookGRP.CountColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string Description {
                get {
                    try {
                        return ((string)(this[this.tablePhoneBookGRP.DescriptionColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'Description\' in table \'PhoneBookGRP\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tablePhoneBookGRP.DescriptionColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsNameNull() {
                return this.IsNull(this.tablePhoneBookGRP.NameColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetNameNull() {
                this[this.tablePhoneBookGRP.NameColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsParentNull() {
                return this.IsNull(this.tablePhoneBookGRP.ParentColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetParentNull() {
                this[this.tablePhoneBookGRP.ParentColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsParentIDNull() {
                return this.IsNull(this.tablePhoneBookGRP.ParentIDColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetParentIDNull() {
                this[this.tablePhoneBookGRP.ParentIDColumn] = global::System.Convert.DBNull;
            }
        }

        /// <summary>
        ///Represents strongly named DataRow class.
        ///</summary>
        public partial class PhoneBookRow : global::System.Data.DataRow {

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string Title {
                get {
                    try {
                        return ((string)(this[this.tablePhoneBook.TitleColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'Title\' in table \'PhoneBook\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tablePhoneBook.TitleColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int TitleID {
                get {
                    try {
                        return ((int)(this[this.tablePhoneBook.TitleIDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TitleID\' in table \'PhoneBook\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tablePhoneBook.TitleIDColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int GRPID {
                get {
                    try {
                        return ((int)(this[this.tablePhoneBook.GRPIDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'GRPID\' in table \'PhoneBook\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tablePhoneBook.GRPIDColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string GRPName {
                get {
                    try {
                        return ((string)(this[this.tablePhoneBook.GRPNameColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'GRPName\' in table \'PhoneBook\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tablePhoneBook.GRPNameColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string Add1 {
                get {
                    try {
                        return ((string)(this[this.tablePhoneBook.Add1Column]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'Add1\' in table \'PhoneBook\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tablePhoneBook.Add1Column] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string Add2 {
                get {
                    try {
                        return ((string)(this[this.tablePhoneBook.Add2Column]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'Add2\' in table \'PhoneBook\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tablePhoneBook.Add2Column] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string Zip {
                get {
                    try {
                        return ((string)(this[this.tablePhoneBook.ZipColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'Zip\' in table \'PhoneBook\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tablePhoneBook.ZipColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string Meli {
                get {
                    try {
                        return ((string)(this[this.tablePhoneBook.MeliColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'Meli\' in table \'PhoneBook\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tablePhoneBook.MeliColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool ST {
                get {
                    try {
                        return ((bool)(this[this.tablePhoneBook.STColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ST\' in table \'PhoneBook\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tablePhoneBook.STColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.DateTime DateM {
                get {
                    try {
                        return ((global::System.DateTime)(this[this.tablePhoneBook.DateMColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'DateM\' in table \'PhoneBook\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tablePhoneBook.DateMColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsNameNull() {
                return this.IsNull(this.tablePhoneBook.NameColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetNameNull() {
                this[this.tablePhoneBook.NameColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsFamilyNull() {
                return this.IsNull(this.tablePhoneBook.FamilyColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetFamilyNull() {
                this[this.tablePhoneBook.FamilyColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsFullNameNull() {
                return this.IsNull(this.tablePhoneBook.FullNameColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetFullNameNull() {
                this[this.tablePhoneBook.FullNameColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTitleNull() {
                return this.IsNull(this.tablePhoneBook.TitleColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTitleNull() {
                this[this.tablePhoneBook.TitleColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTitleIDNull() {
                return this.IsNull(this.tablePhoneBook.TitleIDColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTitleIDNull() {
                this[this.tablePhoneBook.TitleIDColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsGRPIDNull() {
                return this.IsNull(this.tablePhoneBook.GRPIDColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetGRPIDNull() {
                this[this.tablePhoneBook.GRPIDColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsGRPNameNull() {
                return this.IsNull(this.tablePhoneBook.GRPNameColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetGRPNameNull() {
                this[this.tablePhoneBook.GRPNameColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTel1Null() {
                return this.IsNull(this.tablePhoneBook.Tel1Column);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTel1Null() {
                this[this.tablePhoneBook.Tel1Column] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTel2Null() {
                return this.IsNull(this.tablePhoneBook.Tel2Column);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTel2Null() {
                this[this.tablePhoneBook.Tel2Column] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTel3Null() {
                return this.IsNull(this.tablePhoneBook.Tel3Column);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTel3Null() {
                this[this.tablePhoneBook.Tel3Column] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTel4Null() {
                return this.IsNull(this.tablePhoneBook.Tel4Column);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTel4Null() {
                this[this.tablePhoneBook.Tel4Column] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsMob1Null() {
                return this.IsNull(this.tablePhoneBook.Mob1Column);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetMob1Null() {
                this[this.tablePhoneBook.Mob1Column] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsMob2Null() {
                return this.IsNull(this.tablePhoneBook.Mob2Column);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetMob2Null() {
                this[this.tablePhoneBook.Mob2Column] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsAdd1Null() {
                return this.IsNull(this.tablePhoneBook.Add1Column);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetAdd1Null() {
                this[this.tablePhoneBook.Add1Column] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsAdd2Null() {
                return this.IsNull(this.tablePhoneBook.Add2Column);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetAdd2Null() {
                this[this.tablePhoneBook.Add2Column] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsZipNull() {
                return this.IsNull(this.tablePhoneBook.ZipColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetZipNull() {
                this[this.tablePhoneBook.ZipColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsMeliNull() {
                return this.IsNull(this.tablePhoneBook.MeliColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetMeliNull() {
                this[this.tablePhoneBook.MeliColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsSTNull() {
                return this.IsNull(this.tablePhoneBook.STColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetSTNull() {
                this[this.tablePhoneBook.STColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsDescriptionNull() {
                return this.IsNull(this.tablePhoneBook.DescriptionColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetDescriptionNull() {
                this[this.tablePhoneBook.DescriptionColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsDateMNull() {
                return this.IsNull(this.tablePhoneBook.DateMColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetDateMNull() {
                this[this.tablePhoneBook.DateMColumn] = global::System.Convert.DBNull;
            }
        }
    }
}

#pragma warning restore 1591
