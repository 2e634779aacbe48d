/*
 * Holds the ten text fields of a deposit form's account header, each in a private backing field
 * behind a property whose setter stores value.FixString() instead of the raw text. The only
 * constructor assigns all ten through those properties, so constructor arguments and later
 * assignments take the same path. ReportGenerator.PrintCheckVagozar passes an instance, together
 * with the cheque list, to ChVagozar or FRMSelect.
 */
using CurrencyTextBox;



namespace CheckRPT
{
    /// <summary>
    /// The account header of a deposit form. Every string passes through FixString on assignment,
    /// as in CheckInfo.
    /// </summary>
    public class BankInfo
    {
        /// <summary>
        /// These empty-string initializers are always overwritten, because the only constructor
        /// sets all ten properties.
        /// </summary>
        string _HesabNO = "";
        string _TypeHesab = "";
        string _NameDarande = "";
        string _NameShobe = "";
        string _CodeShobe = "";
        string _DateVagozar = "";
        string _NameVagozar = "";
        string _Mob = "";
        string _CodeMeli = "";
        string _ZIP = "";

        public BankInfo(string HesabNO, string TypeHesab, string NameDarande, string NameShobe, string CodeShobe, string DateVagozar, string NameVagozar, string Mob, string CodeMeli, string ZIP)
        {
            // Assigning the properties rather than the fields is what sends each argument through
            // FixString; writing _HesabNO directly would store the text unchanged.
            this.HesabNO = HesabNO;
            this.TypeHesab = TypeHesab;
            this.NameDarande = NameDarande;
            this.NameShobe = NameShobe;
            this.CodeShobe = CodeShobe;
            this.DateVagozar = DateVagozar;
            this.NameVagozar = NameVagozar;
            this.Mob = Mob;
            this.CodeMeli = CodeMeli;
            this.ZIP = ZIP;
        }
        public string HesabNO
        {
            // The conversion runs once, on assignment, and the getter returns the stored result;
            // the other nine properties work the same way.
            set { _HesabNO = value.FixString(); }
            get { return _HesabNO; }
        }
        public string TypeHesab
        {
            set { _TypeHesab = value.FixString(); }
            get { return _TypeHesab; }
        }
        public string NameDarande
        {
            set { _NameDarande = value.FixString(); }
            get { return _NameDarande; }
        }
        public string NameShobe
        {
            set { _NameShobe = value.FixString(); }
            get { return _NameShobe; }
        }
        public string CodeShobe
        {
            set { _CodeShobe = value.FixString(); }
            get { return _CodeShobe; }
        }
        public string DateVagozar
        {
            set { _DateVagozar = value.FixString(); }
            get { return _DateVagozar; }
        }
        public string NameVagozar
        {
            set { _NameVagozar = value.FixString(); }
            get { return _NameVagozar; }
        }
        public string Mob
        {
            set { _Mob = value.FixString(); }
            get { return _Mob; }
        }
        public string CodeMeli
        {
            set { _CodeMeli = value.FixString(); }
            get { return _CodeMeli; }
        }
        public string ZIP
        {
            set { _ZIP = value.FixString(); }
            get { return _ZIP; }
        }
    }

}
