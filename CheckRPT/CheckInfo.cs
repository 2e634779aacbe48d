/*
 * Holds one check's details for the deposit report. Every string property passes its value through
 * FixString on the way in, and the constructor assigns through the properties, so the stored
 * strings are always FixString results; Price is kept exactly as given.
 */
using CurrencyTextBox;



namespace CheckRPT
{
    public class CheckInfo
    {
        string _CheckNO = "";
        string _HesabNO = "";
        string _DateSaresidSH = "";
        string _NameBank = "";
        string _CodeBank = "";
        string _ShobeBank = "";
        decimal _Price;
        
        /// <summary>
        /// Parameter order is number, account, due date, bank name, bank code, branch, price; since
        /// the first six are all strings, a swapped call still compiles, so callers must keep this
        /// order.
        /// </summary>
        public CheckInfo(string CheckNO, string HesabNO, string DateSaresidSH, string NameBank, string CodeBank,string ShobeBank,decimal price)
        {
            this.CheckNO = CheckNO;
            this.HesabNO = HesabNO;
            this.DateSaresidSH = DateSaresidSH;
            this.NameBank = NameBank;
            this.CodeBank = CodeBank;
            this.ShobeBank = ShobeBank;
            this.Price = price;
        }
        public string CheckNO
        {
            set { _CheckNO = value.FixString(); }
            get { return _CheckNO; }
        }
        public string HesabNO
        {
            set { _HesabNO = value.FixString(); }
            get { return _HesabNO; }
        }
        public string DateSaresidSH
        {
            set { _DateSaresidSH = value.FixString(); }
            get { return _DateSaresidSH; }
        }
        public string NameBank
        {
            set { _NameBank = value.FixString(); }
            get { return _NameBank; }
        }
        public string CodeBank
        {
            set { _CodeBank = value.FixString(); }
            get { return _CodeBank; }
        }
        public string ShobeBank
        {
            set { _ShobeBank = value.FixString(); }
            get { return _ShobeBank; }
        }
        public decimal Price
        {
            set
            {
                _Price = value;
            }
            get { return _Price; }
        }
    }

}
