namespace CheckMain {
    /// <summary>
    ///Represents a strongly typed in-memory cache of data.
    ///</summary>
    public partial class CheckPrintDataSet : global::System.Data.DataSet {
        public delegate void CheckPrintRowChangeEventHandler(object sender, CheckPrintRowChangeEvent e);
        public delegate void BankSuggestRowChangeEventHandler(object sender, BankSuggestRowChangeEvent e);
        public delegate void BardashtRowChangeEventHandler(object sender, BardashtRowChangeEvent e);
        public delegate void YaddashtRowChangeEventHandler(object sender, YaddashtRowChangeEvent e);
        public delegate void PrintCHeckRowChangeEventHandler(object sender, PrintCHeckRowChangeEvent e);
        public delegate void CheckMRowChangeEventHandler(object sender, CheckMRowChangeEvent e);
        public delegate void CheckSHRowChangeEventHandler(object sender, CheckSHRowChangeEvent e);
        public delegate void DasteCheckRowChangeEventHandler(object sender, DasteCheckRowChangeEvent e);
        public delegate void PropertyRowChangeEventHandler(object sender, PropertyRowChangeEvent e);
        public delegate void PhoneBookRowChangeEventHandler(object sender, PhoneBookRowChangeEvent e);
        public delegate void UserCheckRowChangeEventHandler(object sender, UserCheckRowChangeEvent e);
        public delegate void VarizRowChangeEventHandler(object sender, VarizRowChangeEvent e);
        public delegate void VagozariRowChangeEventHandler(object sender, VagozariRowChangeEvent e);
        public delegate void PhoneBookGRPRowChangeEventHandler(object sender, PhoneBookGRPRowChangeEvent e);
        public delegate void PhoneBookTitleRowChangeEventHandler(object sender, PhoneBookTitleRowChangeEvent e);
        public delegate void L2FRowChangeEventHandler(object sender, L2FRowChangeEvent e);
    }
}

#pragma warning restore 1591
