#pragma warning disable 1591

namespace CheckMain {
    
    
    /// <summary>
    ///Represents a strongly typed in-memory cache of data.
    ///</summary>
    public partial class DS : global::System.Data.DataSet {
        
        /// <summary>
        ///Represents strongly named DataRow class.
        ///</summary>
        public partial class PhoneBookGRPRow : global::System.Data.DataRow {

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsDescriptionNull() {
                return this.IsNull(this.tablePhoneBookGRP.DescriptionColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetDescriptionNull() {
                this[this.tablePhoneBookGRP.DescriptionColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsSTNull() {
                return this.IsNull(this.tablePhoneBookGRP.STColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetSTNull() {
                this[this.tablePhoneBookGRP.STColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsCountNull() {
                return this.IsNull(this.tablePhoneBookGRP.CountColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetCountNull() {
                this[this.tablePhoneBookGRP.CountColumn] = global::System.Convert.DBNull;
            }
        }
        
        /// <summary>
        ///Represents strongly named DataRow class.
        ///</summary>
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")]
        public class PhoneBookTitleRow : global::System.Data.DataRow {
            
            private PhoneBookTitleDataTable tablePhoneBookTitle;

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal PhoneBookTitleRow(global::System.Data.DataRowBuilder rb) : 
                    base(rb) {
                this.tablePhoneBookTitle = ((PhoneBookTitleDataTable)(this.Table));
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int ID {
                get {
                    return ((int)(this[this.tablePhoneBookTitle.IDColumn]));
                }
                set {
                    this[this.tablePhoneBookTitle.IDColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string Name {
                get {
                    try {
                        return ((string)(this[this.tablePhoneBookTitle.NameColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'Name\' in table \'PhoneBookTitle\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tablePhoneBookTitle.NameColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string Description {
                get {
                    try {
                        return ((string)(this[this.tablePhoneBookTitle.DescriptionColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'Description\' in table \'PhoneBookTitle\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tablePhoneBookTitle.DescriptionColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool ST {
                get {
                    try {
                        return ((bool)(this[this.tablePhoneBookTitle.STColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ST\' in table \'PhoneBookTitle\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tablePhoneBookTitle.STColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsNameNull() {
                return this.IsNull(this.tablePhoneBookTitle.NameColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetNameNull() {
                this[this.tablePhoneBookTitle.NameColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsDescriptionNull() {
                return this.IsNull(this.tablePhoneBookTitle.DescriptionColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetDescriptionNull() {
                this[this.tablePhoneBookTitle.DescriptionColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsSTNull() {
                return this.IsNull(this.tablePhoneBookTitle.STColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetSTNull() {
                this[this.tablePhoneBookTitle.STColumn] = global::System.Convert.DBNull;
            }
        }
        
        /// <summary>
        ///Represents strongly named DataRow class.
        ///</summary>
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")]
        public class PropertyRow : global::System.Data.DataRow {
            
            private PropertyDataTable tableProperty;

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal PropertyRow(global::System.Data.DataRowBuilder rb) : 
                    base(rb) {
                this.tableProperty = ((PropertyDataTable)(this.Table));
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int IDProperty {
                get {
                    return ((int)(this[this.tableProperty.IDPropertyColumn]));
                }
                set {
                    this[this.tableProperty.IDPropertyColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string Name {
                get {
                    try {
                        return ((string)(this[this.tableProperty.NameColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'Name\' in table \'Property\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProperty.NameColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int Height {
                get {
                    try {
                        return ((int)(this[this.tableProperty.HeightColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'Height\' in table \'Property\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProperty.HeightColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int Width {
                get {
                    try {
                        return ((int)(this[this.tableProperty.WidthColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'Width\' in table \'Property\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProperty.WidthColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int X {
                get {
                    try {
                        return ((int)(this[this.tableProperty.XColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'X\' in table \'Property\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProperty.XColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int Y {
                get {
                    try {
                        return ((int)(this[this.tableProperty.YColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'Y\' in table \'Property\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProperty.YColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool Visible {
                get {
                    try {
                        return ((bool)(this[this.tableProperty.VisibleColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'Visible\' in table \'Property\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProperty.VisibleColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string FontType {
                get {
                    try {
                        return ((string)(this[this.tableProperty.FontTypeColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'FontType\' in table \'Property\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProperty.FontTypeColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int FontSize {
                get {
                    try {
                        return ((int)(this[this.tableProperty.FontSizeColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'FontSize\' in table \'Property\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProperty.FontSizeColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool FontU {
                get {
                    try {
                        return ((bool)(this[this.tableProperty.FontUColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'FontU\' in table \'Property\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProperty.FontUColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool FontB {
                get {
                    try {
                        return ((bool)(this[this.tableProperty.FontBColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'FontB\' in table \'Property\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProperty.FontBColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool FontI {
                get {
                    try {
                        return ((bool)(this[this.tableProperty.FontIColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'FontI\' in table \'Property\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProperty.FontIColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool FontS {
                get {
                    try {
                        return ((bool)(this[this.tableProperty.FontSColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'FontS\' in table \'Property\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProperty.FontSColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int TextDirection {
                get {
                    try {
                        return ((int)(this[this.tableProperty.TextDirectionColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TextDirection\' in table \'Property\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProperty.TextDirectionColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string ForeColor {
                get {
                    try {
                        return ((string)(this[this.tableProperty.ForeColorColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ForeColor\' in table \'Property\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProperty.ForeColorColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string Backcolor {
                get {
                    try {
                        return ((string)(this[this.tableProperty.BackcolorColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'Backcolor\' in table \'Property\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProperty.BackcolorColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string BorderColor {
                get {
                    try {
                        return ((string)(this[this.tableProperty.BorderColorColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'BorderColor\' in table \'Property\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProperty.BorderColorColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int TypeBorder {
                get {
                    try {
                        return ((int)(this[this.tableProperty.TypeBorderColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TypeBorder\' in table \'Property\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProperty.TypeBorderColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int Rotate {
                get {
                    try {
                        return ((int)(this[this.tableProperty.RotateColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'Rotate\' in table \'Property\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProperty.RotateColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsNameNull() {
                return this.IsNull(this.tableProperty.NameColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetNameNull() {
                this[this.tableProperty.NameColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsHeightNull() {
                return this.IsNull(this.tableProperty.HeightColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetHeightNull() {
                this[this.tableProperty.HeightColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsWidthNull() {
                return this.IsNull(this.tableProperty.WidthColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetWidthNull() {
                this[this.tableProperty.WidthColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsXNull() {
                return this.IsNull(this.tableProperty.XColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetXNull() {
                this[this.tableProperty.XColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsYNull() {
                return this.IsNull(this.tableProperty.YColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetYNull() {
                this[this.tableProperty.YColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsVisibleNull() {
                return this.IsNull(this.tableProperty.VisibleColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetVisibleNull() {
                this[this.tableProperty.VisibleColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsFontTypeNull() {
                return this.IsNull(this.tableProperty.FontTypeColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetFontTypeNull() {
                this[this.tableProperty.FontTypeColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsFontSizeNull() {
                return this.IsNull(this.tableProperty.FontSizeColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetFontSizeNull() {
                this[this.tableProperty.FontSizeColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsFontUNull() {
                return this.IsNull(this.tableProperty.FontUColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetFontUNull() {
                this[this.tableProperty.FontUColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsFontBNull() {
                return this.IsNull(this.tableProperty.FontBColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetFontBNull() {
                this[this.tableProperty.FontBColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsFontINull() {
                return this.IsNull(this.tableProperty.FontIColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetFontINull() {
                this[this.tableProperty.FontIColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsFontSNull() {
                return this.IsNull(this.tableProperty.FontSColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetFontSNull() {
                this[this.tableProperty.FontSColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTextDirectionNull() {
                return this.IsNull(this.tableProperty.TextDirectionColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTextDirectionNull() {
                this[this.tableProperty.TextDirectionColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsForeColorNull() {
                return this.IsNull(this.tableProperty.ForeColorColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetForeColorNull() {
                this[this.tableProperty.ForeColorColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsBackcolorNull() {
                return this.IsNull(this.tableProperty.BackcolorColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetBackcolorNull() {
                this[this.tableProperty.BackcolorColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsBorderColorNull() {
                return this.IsNull(this.tableProperty.BorderColorColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetBorderColorNull() {
                this[this.tableProperty.BorderColorColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTypeBorderNull() {
                return this.IsNull(this.tableProperty.TypeBorderColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTypeBorderNull() {
                this[this.tableProperty.TypeBorderColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRotateNull() {
                return this.IsNull(this.tableProperty.RotateColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRotateNull() {
                this[this.tableProperty.RotateColumn] = global::System.Convert.DBNull;
            }
        }
        
        /// <summary>
        ///Represents strongly named DataRow class.
        ///</summary>
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")]
        public class YaddashtRow : global::System.Data.DataRow {
            
            private YaddashtDataTable tableYaddasht;

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal YaddashtRow(global::System.Data.DataRowBuilder rb) : 
                    base(rb) {
                this.tableYaddasht = ((YaddashtDataTable)(this.Table));
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int ID {
                get {
                    return ((int)(this[this.tableYaddasht.IDColumn]));
                }
                set {
                    this[this.tableYaddasht.IDColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string Title {
                get {
                    try {
                        return ((string)(this[this.tableYaddasht.TitleColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'Title\' in table \'Yaddasht\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableYaddasht.TitleColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string Text {
                get {
                    try {
                        return ((string)(this[this.tableYaddasht.TextColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'Text\' in table \'Yaddasht\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableYaddasht.TextColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime DateM {
                get {
                    try {
                        return ((global::System.DateTime)(this[this.tableYaddasht.DateMColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'DateM\' in table \'Yaddasht\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableYaddasht.DateMColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string DateSH {
                get {
                    try {
                        return ((string)(this[this.tableYaddasht.DateSHColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'DateSH\' in table \'Yaddasht\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableYaddasht.DateSHColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime YadAvariDateM {
                get {
                    try {
                        return ((global::System.DateTime)(this[this.tableYaddasht.YadAvariDateMColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'YadAvariDateM\' in table \'Yaddasht\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableYaddasht.YadAvariDateMColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string YadAvariDateSH {
                get {
                    try {
                        return ((string)(this[this.tableYaddasht.YadAvariDateSHColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'YadAvariDateSH\' in table \'Yaddasht\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableYaddasht.YadAvariDateSHColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTitleNull() {
                return this.IsNull(this.tableYaddasht.TitleColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTitleNull() {
                this[this.tableYaddasht.TitleColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTextNull() {
                return this.IsNull(this.tableYaddasht.TextColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTextNull() {
                this[this.tableYaddasht.TextColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsDateMNull() {
                return this.IsNull(this.tableYaddasht.DateMColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetDateMNull() {
                this[this.tableYaddasht.DateMColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsDateSHNull() {
                return this.IsNull(this.tableYaddasht.DateSHColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetDateSHNull() {
                this[this.tableYaddasht.DateSHColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsYadAvariDateMNull() {
                return this.IsNull(this.tableYaddasht.YadAvariDateMColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetYadAvariDateMNull() {
                this[this.tableYaddasht.YadAvariDateMColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsYadAvariDateSHNull() {
                return this.IsNull(this.tableYaddasht.YadAvariDateSHColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetYadAvariDateSHNull() {
                this[this.tableYaddasht.YadAvariDateSHColumn] = global::System.Convert.DBNull;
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
        }
    }
}

#pragma warning restore 1591
