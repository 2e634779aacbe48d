/*
 * Typed row classes give callers named, typed members for reading and writing dataset table
 * columns instead of raw column indexers. Each row class caches its owning typed table when the
 * DataTable machinery builds the row. Every property getter then indexes the row by that table's
 * DataColumn object and casts the stored object to the column's CLR type. Most getters wrap the
 * cast so that reading a DBNull cell throws StrongTypingException, and the user-check, vagozari
 * and property rows add Is...Null and Set...Null methods so a caller can test or clear a cell
 * before a typed read. The property row also follows named child relations to fetch linked
 * check-print rows, and returns an empty array when a relation is absent.
 */
namespace CheckMain {
    public partial class CheckPrintDataSet : global::System.Data.DataSet {
        /// <summary>
        ///Represents strongly named DataRow class.
        ///</summary>
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")]
        public partial class PropertyRow : global::System.Data.DataRow {

            /// <summary>
            /// Tests the ForeColor cell before a typed read: DataRow.IsNull on the column object
            /// held in tableProperty returns true when the cell holds DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsForeColorNull() {
                // IsNull(DataColumn) reads the row's default version, so inside an open edit it
                // reports on the proposed value rather than the stored one.
                return this.IsNull(this.tableProperty.ForeColorColumn);
            }
            
            /// <summary>
            /// Writes DBNull into ForeColor through the row indexer; outside BeginEdit the change
            /// takes effect at once and an Unchanged row becomes Modified.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetForeColorNull() {
                // Convert.DBNull is the same object as DBNull.Value, which is what IsForeColorNull
                // tests for.
                this[this.tableProperty.ForeColorColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// DBNull test for the Backcolor cell, paired with SetBackcolorNull below.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsBackcolorNull() {
                return this.IsNull(this.tableProperty.BackcolorColumn);
            }
            
            /// <summary>
            /// Stores DBNull in Backcolor; after this, IsBackcolorNull on this row returns true
            /// until a value is assigned again.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetBackcolorNull() {
                this[this.tableProperty.BackcolorColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// DBNull test for BorderColor, to run before any typed read of that cell.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsBorderColorNull() {
                return this.IsNull(this.tableProperty.BorderColorColumn);
            }
            
            /// <summary>
            /// Clears BorderColor to DBNull via the row indexer, which raises the table's
            /// ColumnChanging and ColumnChanged events like any other assignment.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetBorderColorNull() {
                this[this.tableProperty.BorderColorColumn] = global::System.Convert.DBNull;
            }

            /// <summary>
            /// Reports whether TypeBorder holds DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTypeBorderNull() {
                return this.IsNull(this.tableProperty.TypeBorderColumn);
            }
            
            /// <summary>
            /// Sets TypeBorder to DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTypeBorderNull() {
                this[this.tableProperty.TypeBorderColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Reports whether Rotate holds DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRotateNull() {
                return this.IsNull(this.tableProperty.RotateColumn);
            }
            
            /// <summary>
            /// Sets Rotate to DBNull through the indexer, so change tracking and events behave as
            /// they do for a normal value write.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRotateNull() {
                this[this.tableProperty.RotateColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Returns the check-print rows that reference this property row through the relation
            /// named PropertyCheckPrint. Each call looks the relation up by name in the owning
            /// table's ChildRelations, and DataRow.GetChildRows follows it using the row's default
            /// version.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public CheckPrintRow[] GetCheckPrintRowsByPropertyCheckPrint() {
                // DataRelationCollection's string indexer yields null for an unknown name, so a
                // dataset without this relation gets a zero-length array instead of an exception,
                // and callers can loop over the result without a null check.
                if ((this.Table.ChildRelations["PropertyCheckPrint"] == null))
                    return new CheckPrintRow[0];
                else
                    return ((CheckPrintRow[])(base.GetChildRows(this.Table.ChildRelations["PropertyCheckPrint"])));
            }
            
            /// <summary>
            /// Same lookup through the relation named PropertyCheckPrint1. Each of the seven
            /// lookups names a different relation, so this array holds only rows linked by that
            /// relation; a row linked through PropertyCheckPrint alone appears only in the first
            /// method's result.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public CheckPrintRow[] GetCheckPrintRowsByPropertyCheckPrint1() {
                // When PropertyCheckPrint1 is missing the result is new CheckPrintRow[0], with
                // Length 0, and never null.
                if ((this.Table.ChildRelations["PropertyCheckPrint1"] == null))
                    return new CheckPrintRow[0];
                else
                    return ((CheckPrintRow[])(base.GetChildRows(this.Table.ChildRelations["PropertyCheckPrint1"])));
            }
            
            /// <summary>
            /// Child rows reached through the relation named PropertyCheckPrint2, with the same
            /// empty-array result when that relation is absent.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public CheckPrintRow[] GetCheckPrintRowsByPropertyCheckPrint2() {
                if ((this.Table.ChildRelations["PropertyCheckPrint2"] == null))
                    return new CheckPrintRow[0];
                else
                    return ((CheckPrintRow[])(base.GetChildRows(this.Table.ChildRelations["PropertyCheckPrint2"])));
            }
            
            /// <summary>
            /// Child rows reached through the relation named PropertyCheckPrint3.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public CheckPrintRow[] GetCheckPrintRowsByPropertyCheckPrint3() {
                // The cast turns the DataRow[] from GetChildRows into CheckPrintRow[]; it holds
                // only when the array's element type is CheckPrintRow.
                if ((this.Table.ChildRelations["PropertyCheckPrint3"] == null))
                    return new CheckPrintRow[0];
                else
                    return ((CheckPrintRow[])(base.GetChildRows(this.Table.ChildRelations["PropertyCheckPrint3"])));
            }
            
            /// <summary>
            /// Child rows reached through the relation named PropertyCheckPrint4.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public CheckPrintRow[] GetCheckPrintRowsByPropertyCheckPrint4() {
                if ((this.Table.ChildRelations["PropertyCheckPrint4"] == null))
                    return new CheckPrintRow[0];
                else
                    return ((CheckPrintRow[])(base.GetChildRows(this.Table.ChildRelations["PropertyCheckPrint4"])));
            }
            
            /// <summary>
            /// Child rows reached through the relation named PropertyCheckPrint5.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public CheckPrintRow[] GetCheckPrintRowsByPropertyCheckPrint5() {
                if ((this.Table.ChildRelations["PropertyCheckPrint5"] == null))
                    return new CheckPrintRow[0];
                else
                    return ((CheckPrintRow[])(base.GetChildRows(this.Table.ChildRelations["PropertyCheckPrint5"])));
            }
            
            /// <summary>
            /// Child rows reached through the relation named PropertyCheckPrint6. When the relation
            /// exists but links no rows, GetChildRows returns an empty array, so to the caller an
            /// unused relation looks the same as a missing one.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public CheckPrintRow[] GetCheckPrintRowsByPropertyCheckPrint6() {
                if ((this.Table.ChildRelations["PropertyCheckPrint6"] == null))
                    return new CheckPrintRow[0];
                else
                    return ((CheckPrintRow[])(base.GetChildRows(this.Table.ChildRelations["PropertyCheckPrint6"])));
            }
        }
        
        /// <summary>
        ///Represents strongly named DataRow class.
        ///</summary>
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")]
        public class UserCheckRow : global::System.Data.DataRow {
            
            /// <summary>
            /// Typed view of this row's owning table, set once in the constructor; every property
            /// below takes its DataColumn objects from it rather than looking columns up by name.
            /// </summary>
            private UserCheckDataTable tableUserCheck;
            
            /// <summary>
            /// Called by the DataTable machinery with a DataRowBuilder when the table creates a
            /// row, not by application code; the builder ties the row to its table before the body
            /// runs.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal UserCheckRow(global::System.Data.DataRowBuilder rb) : 
                    base(rb) {
                // Casting Table to UserCheckDataTable throws InvalidCastException if the row was
                // built for any other table type, so a constructed UserCheckRow always has a typed
                // table reference.
                this.tableUserCheck = ((UserCheckDataTable)(this.Table));
            }

            /// <summary>
            /// ID casts without a try block and has no IsIDNull pair, so a DBNull in this cell
            /// surfaces as a plain InvalidCastException rather than StrongTypingException.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int ID {
                get {
                    // Unboxing succeeds only when the stored object is a boxed Int32; the column's
                    // data type decides what the cell holds.
                    return ((int)(this[this.tableUserCheck.IDColumn]));
                }
                set {
                    this[this.tableUserCheck.IDColumn] = value;
                }
            }
            
            /// <summary>
            /// Reads NameUser as a string: a stored "abc" comes back as "abc", while a stored
            /// DBNull makes the cast throw InvalidCastException, which the catch below rewraps.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string NameUser {
                get {
                    try {
                        return ((string)(this[this.tableUserCheck.NameUserColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // StrongTypingException keeps the cast failure as InnerException and names
                        // both column and table; callers that may meet an empty cell should call
                        // IsNameUserNull first.
                        throw new global::System.Data.StrongTypingException("The value for column \'NameUser\' in table \'UserCheck\' is DBNull.", e);
                    }
                }
                // Assigning through the indexer raises ColumnChanging and ColumnChanged on the
                // owning table before the value is stored.
                set {
                    this[this.tableUserCheck.NameUserColumn] = value;
                }
            }

            /// <summary>
            /// PassUser follows the NameUser pattern: a string cast, DBNull reported as
            /// StrongTypingException, and IsPassUserNull and SetPassUserNull as companions.
            /// </summary>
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

            /// <summary>
            /// Code unboxes an int: with 42 stored it returns 42; with DBNull stored the unboxing
            /// fails and the catch reports the column as DBNull.
            /// </summary>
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
                // Setting Code boxes the int into the cell; an int cannot carry DBNull, so
                // SetCodeNull is the way to empty this column.
                set {
                    this[this.tableUserCheck.CodeColumn] = value;
                }
            }

            /// <summary>
            /// ST unboxes a bool; a DBNull cell makes this getter throw, so IsSTNull is the only
            /// way to tell an empty cell from false.
            /// </summary>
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

            /// <summary>
            /// Description is read as a string, with the same DBNull handling as NameUser.
            /// </summary>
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

            /// <summary>
            /// True when NameUser holds DBNull; this is the test to run before the NameUser getter.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsNameUserNull() {
                return this.IsNull(this.tableUserCheck.NameUserColumn);
            }
            
            /// <summary>
            /// Puts DBNull in NameUser; after this the NameUser getter throws StrongTypingException
            /// until a string is assigned again.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetNameUserNull() {
                this[this.tableUserCheck.NameUserColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// DBNull test for PassUser.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPassUserNull() {
                return this.IsNull(this.tableUserCheck.PassUserColumn);
            }
            
            /// <summary>
            /// Clears PassUser to DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPassUserNull() {
                this[this.tableUserCheck.PassUserColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// DBNull test for Code, needed because the int getter has no null value it could
            /// return.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsCodeNull() {
                return this.IsNull(this.tableUserCheck.CodeColumn);
            }
            
            /// <summary>
            /// Clears Code to DBNull, the only way to empty this int column through the typed row.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetCodeNull() {
                this[this.tableUserCheck.CodeColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// DBNull test for ST.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsSTNull() {
                return this.IsNull(this.tableUserCheck.STColumn);
            }
            
            /// <summary>
            /// Clears ST to DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetSTNull() {
                this[this.tableUserCheck.STColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// DBNull test for Description.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsDescriptionNull() {
                return this.IsNull(this.tableUserCheck.DescriptionColumn);
            }
            
            /// <summary>
            /// Clears Description to DBNull, after which the Description getter throws until a new
            /// string is stored.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetDescriptionNull() {
                this[this.tableUserCheck.DescriptionColumn] = global::System.Convert.DBNull;
            }
        }

        /// <summary>
        ///Represents strongly named DataRow class.
        ///</summary>
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")]
        public class VagozariRow : global::System.Data.DataRow {
            
            /// <summary>
            /// Typed owning table, cached by the constructor; every getter and setter below indexes
            /// the row with a DataColumn taken from it.
            /// </summary>
            private VagozariDataTable tableVagozari;

            /// <summary>
            /// Built by the table through a DataRowBuilder; the cast below throws
            /// InvalidCastException unless the row's table is a VagozariDataTable.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal VagozariRow(global::System.Data.DataRowBuilder rb) : 
                    base(rb) {
                this.tableVagozari = ((VagozariDataTable)(this.Table));
            }

            /// <summary>
            /// ID is read without catching the cast failure and, unlike the other Vagozari columns,
            /// has no null-check pair here.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int ID {
                get {
                    return ((int)(this[this.tableVagozari.IDColumn]));
                }
                set {
                    this[this.tableVagozari.IDColumn] = value;
                }
            }
            
            /// <summary>
            /// Name is read as a string; a DBNull cell turns the cast failure into
            /// StrongTypingException naming Name and Vagozari.
            /// </summary>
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
            
            /// <summary>
            /// Image returns the cell cast to byte[]; a DBNull cell fails the cast and is reported
            /// as StrongTypingException, so IsImageNull is how callers learn whether any bytes are
            /// stored.
            /// </summary>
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
                // Assigning a byte array stores it in the cell through the indexer; SetImageNull
                // is the way to remove it.
                set {
                    this[this.tableVagozari.ImageColumn] = value;
                }
            }
            
            /// <summary>
            /// W unboxes an int from WColumn and throws StrongTypingException when the cell is
            /// DBNull.
            /// </summary>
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
            
            /// <summary>
            /// H unboxes an int from HColumn, with the same DBNull handling as W.
            /// </summary>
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
            
            /// <summary>
            /// PathImage is a separate string column from Image; neither setter writes the other
            /// column, so keeping the two consistent is up to the caller.
            /// </summary>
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
            
            /// <summary>
            /// DateVagozariID unboxes an int; a DBNull cell is reported as StrongTypingException
            /// naming this column.
            /// </summary>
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
            
            /// <summary>
            /// TypeHESAB is an int with the standard translation of a DBNull read into
            /// StrongTypingException.
            /// </summary>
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
            
            /// <summary>
            /// NumberHesabID unboxes an int; test IsNumberHesabIDNull first when the cell may be
            /// empty.
            /// </summary>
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

            /// <summary>
            /// NameHesabID unboxes an int with the same DBNull handling.
            /// </summary>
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
            
            /// <summary>
            /// SumKolNumID unboxes an int; a stored DBNull throws StrongTypingException.
            /// </summary>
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
            
            /// <summary>
            /// SumKolTextID unboxes an int, following the same pattern as SumKolNumID.
            /// </summary>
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
            
            /// <summary>
            /// NameBankID unboxes an int with the same DBNull handling.
            /// </summary>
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
            
            /// <summary>
            /// KodShobeID unboxes an int; a DBNull read throws StrongTypingException naming
            /// KodShobeID.
            /// </summary>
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

            /// <summary>
            /// ShobeID unboxes an int, held in a column separate from KodShobeID.
            /// </summary>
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

            /// <summary>
            /// SeriID unboxes an int with the same DBNull handling.
            /// </summary>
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

            /// <summary>
            /// VagozarandeID unboxes an int; test IsVagozarandeIDNull before reading when the cell
            /// may be empty.
            /// </summary>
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

            /// <summary>
            /// KodMeli unboxes an Int32; setting it boxes the int into the cell.
            /// </summary>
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
            
            /// <summary>
            /// Zip unboxes an Int32 with the standard DBNull handling.
            /// </summary>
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
            
            /// <summary>
            /// Address is read as a string; a DBNull read throws StrongTypingException naming
            /// Address.
            /// </summary>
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
            
            /// <summary>
            /// Tel unboxes an Int32; a DBNull read throws StrongTypingException naming Tel.
            /// </summary>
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
            
            /// <summary>
            /// True when Name holds DBNull; check this before reading Name.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsNameNull() {
                return this.IsNull(this.tableVagozari.NameColumn);
            }
            
            /// <summary>
            /// Clears Name to DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetNameNull() {
                this[this.tableVagozari.NameColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// True when no bytes are stored in Image, meaning the Image getter would throw.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsImageNull() {
                return this.IsNull(this.tableVagozari.ImageColumn);
            }
            
            /// <summary>
            /// Clears Image to DBNull without touching PathImage.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetImageNull() {
                this[this.tableVagozari.ImageColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// DBNull test for W, the guard before the int getter.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsWNull() {
                return this.IsNull(this.tableVagozari.WColumn);
            }
            
            /// <summary>
            /// Clears W to DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetWNull() {
                this[this.tableVagozari.WColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// DBNull test for H.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsHNull() {
                return this.IsNull(this.tableVagozari.HColumn);
            }
            
            /// <summary>
            /// Clears H to DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetHNull() {
                this[this.tableVagozari.HColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// DBNull test for PathImage.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPathImageNull() {
                return this.IsNull(this.tableVagozari.PathImageColumn);
            }
            
            /// <summary>
            /// Clears PathImage to DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPathImageNull() {
                this[this.tableVagozari.PathImageColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// DBNull test for DateVagozariID.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsDateVagozariIDNull() {
                return this.IsNull(this.tableVagozari.DateVagozariIDColumn);
            }
            
            /// <summary>
            /// Clears DateVagozariID to DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetDateVagozariIDNull() {
                this[this.tableVagozari.DateVagozariIDColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// DBNull test for TypeHESAB.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTypeHESABNull() {
                return this.IsNull(this.tableVagozari.TypeHESABColumn);
            }
            
            /// <summary>
            /// Clears TypeHESAB to DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTypeHESABNull() {
                this[this.tableVagozari.TypeHESABColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// DBNull test for NumberHesabID.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsNumberHesabIDNull() {
                return this.IsNull(this.tableVagozari.NumberHesabIDColumn);
            }
            
            /// <summary>
            /// Clears NumberHesabID to DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetNumberHesabIDNull() {
                this[this.tableVagozari.NumberHesabIDColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// DBNull test for NameHesabID.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsNameHesabIDNull() {
                return this.IsNull(this.tableVagozari.NameHesabIDColumn);
            }

            /// <summary>
            /// Clears NameHesabID to DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetNameHesabIDNull() {
                this[this.tableVagozari.NameHesabIDColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// DBNull test for SumKolNumID.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsSumKolNumIDNull() {
                return this.IsNull(this.tableVagozari.SumKolNumIDColumn);
            }
            
            /// <summary>
            /// Clears SumKolNumID to DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetSumKolNumIDNull() {
                this[this.tableVagozari.SumKolNumIDColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// DBNull test for SumKolTextID.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsSumKolTextIDNull() {
                return this.IsNull(this.tableVagozari.SumKolTextIDColumn);
            }
            
            /// <summary>
            /// Clears SumKolTextID to DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetSumKolTextIDNull() {
                this[this.tableVagozari.SumKolTextIDColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// DBNull test for NameBankID.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsNameBankIDNull() {
                return this.IsNull(this.tableVagozari.NameBankIDColumn);
            }
            
            /// <summary>
            /// Clears NameBankID to DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetNameBankIDNull() {
                this[this.tableVagozari.NameBankIDColumn] = global::System.Convert.DBNull;
            }

            /// <summary>
            /// DBNull test for KodShobeID.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsKodShobeIDNull() {
                return this.IsNull(this.tableVagozari.KodShobeIDColumn);
            }
            
            /// <summary>
            /// Clears KodShobeID to DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetKodShobeIDNull() {
                this[this.tableVagozari.KodShobeIDColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// DBNull test for ShobeID.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsShobeIDNull() {
                return this.IsNull(this.tableVagozari.ShobeIDColumn);
            }
            
            /// <summary>
            /// Clears ShobeID to DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetShobeIDNull() {
                this[this.tableVagozari.ShobeIDColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// DBNull test for SeriID.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsSeriIDNull() {
                return this.IsNull(this.tableVagozari.SeriIDColumn);
            }
            
            /// <summary>
            /// Clears SeriID to DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetSeriIDNull() {
                this[this.tableVagozari.SeriIDColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// DBNull test for VagozarandeID.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsVagozarandeIDNull() {
                return this.IsNull(this.tableVagozari.VagozarandeIDColumn);
            }
            
            /// <summary>
            /// Clears VagozarandeID to DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetVagozarandeIDNull() {
                this[this.tableVagozari.VagozarandeIDColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// DBNull test for KodMeli; an int getter cannot report emptiness, so this is the only
            /// check available.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsKodMeliNull() {
                return this.IsNull(this.tableVagozari.KodMeliColumn);
            }
            
            /// <summary>
            /// Clears KodMeli to DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetKodMeliNull() {
                this[this.tableVagozari.KodMeliColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// DBNull test for Zip.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsZipNull() {
                return this.IsNull(this.tableVagozari.ZipColumn);
            }
            
            /// <summary>
            /// Clears Zip to DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetZipNull() {
                this[this.tableVagozari.ZipColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// DBNull test for Address.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsAddressNull() {
                return this.IsNull(this.tableVagozari.AddressColumn);
            }
            
            /// <summary>
            /// Clears Address to DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetAddressNull() {
                this[this.tableVagozari.AddressColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// DBNull test for Tel.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTelNull() {
                return this.IsNull(this.tableVagozari.TelColumn);
            }
            
            /// <summary>
            /// Clears Tel to DBNull; like every Set...Null method here, it writes through the
            /// indexer, so row state and column events follow.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTelNull() {
                this[this.tableVagozari.TelColumn] = global::System.Convert.DBNull;
            }
        }

        /// <summary>
        ///Represents strongly named DataRow class.
        ///</summary>
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")]
        public partial class VarizRow : global::System.Data.DataRow {
            
            /// <summary>
            /// Typed owning table for VarizRow, cached once so each property uses its column
            /// objects directly.
            /// </summary>
            private VarizDataTable tableVariz;

            /// <summary>
            /// Created by the table through a DataRowBuilder rather than by callers; the typed
            /// table reference is captured before any property runs.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal VarizRow(global::System.Data.DataRowBuilder rb) : 
                    base(rb) {
                // The cast throws InvalidCastException unless the row belongs to a VarizDataTable.
                this.tableVariz = ((VarizDataTable)(this.Table));
            }

            /// <summary>
            /// ID casts directly with no try block, so a DBNull here surfaces as
            /// InvalidCastException.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int ID {
                get {
                    return ((int)(this[this.tableVariz.IDColumn]));
                }
                set {
                    this[this.tableVariz.IDColumn] = value;
                }
            }
            
            /// <summary>
            /// Name is read as a string; a DBNull cell is reported as StrongTypingException naming
            /// Name and Variz.
            /// </summary>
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
            
            /// <summary>
            /// Image returns the cell cast to byte[]; an empty cell throws StrongTypingException
            /// rather than returning null.
            /// </summary>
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
            
            /// <summary>
            /// W unboxes an int from WColumn, throwing StrongTypingException on DBNull.
            /// </summary>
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
            
            /// <summary>
            /// H unboxes an int from HColumn, with the same DBNull handling.
            /// </summary>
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
            
            /// <summary>
            /// DateVarizID unboxes an int; a DBNull read is reported under this column's name.
            /// </summary>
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
            
            /// <summary>
            /// TypeHESAB unboxes an int with the standard DBNull translation.
            /// </summary>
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
            
            /// <summary>
            /// NumberHesabID unboxes an int with the standard DBNull translation.
            /// </summary>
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
            
            /// <summary>
            /// NameHesabID unboxes an int with the standard DBNull translation.
            /// </summary>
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
            
            /// <summary>
            /// SumKolNumID unboxes an int; with 7 stored it returns 7, and with DBNull stored it
            /// throws StrongTypingException.
            /// </summary>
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
            
            /// <summary>
            /// SumKolTextID unboxes an int with the same DBNull handling.
            /// </summary>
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
                // Assigning SumKolTextID writes through the indexer, so the row's state and the
                // table's column-change events follow as they do for every other column.
                set {
                    this[this.tableVariz.SumKolTextIDColumn] = value;
                }
            }
        }
    }
}

#pragma warning restore 1591
