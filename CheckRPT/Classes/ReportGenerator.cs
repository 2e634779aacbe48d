using System;
using System.Collections.Generic;
using System.Data;
using CheckPrinter;
using CheckRPT.Forms;
using CurrencyTextBox;

namespace CheckRPT.Classes
{
    /// <summary>
    /// Prints the forms of the cheque module.
    /// </summary>
    public static class ReportGenerator
    {
        /// <summary>
        /// Previews the deposit form of the given cheques on the template named after the bank;
        /// without one, the user picks a deposit-form template.
        /// </summary>
        public static void PrintCheckVagozar(List<CheckInfo> Main, BankInfo Header, string bankName)
        {
            DataView dv = ClsRPTForms.GetTypeN(bankName.FixString(), (int)TypeForm.FormVagozari);
            if (dv.Count > 0)
            {
                new ChVagozar(Main, Header, Convert.ToInt32(dv[0]["ID"])).PrintPreview();
            }
            else
            {
                FRMSelect form = new FRMSelect(TypeForm.FormVagozari, Main, Header);
                form.ShowDialog();
                form.Dispose();
            }
        }
    }
}
