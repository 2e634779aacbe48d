/*
 * Builds a check-deposit report: the constructor fills a typed data set with one CheckInfo row per
 * check and one BankInfo row for the header, then loads the layout stored under FormID. Design,
 * PrintPreview and Print each hand that report and data set to a new CLSPrint and return true.
 */
using System.Collections.Generic;
using CheckPrinter;

namespace CheckRPT
{
    public class ChVagozar
    {
        public Stimulsoft.Report.StiReport _rpt;
        CheckPrinter.DS _ds = new CheckPrinter.DS();
        public ChVagozar(List<CheckInfo> Main, BankInfo Header, int FormID)
        {

            _rpt = new Stimulsoft.Report.StiReport();

            foreach (var item in Main)
            {
                // Arguments follow the row's column order, with the due date before the account
                // number, which differs from the CheckInfo constructor order.
                _ds.CheckInfo.AddCheckInfoRow(item.CheckNO, item.DateSaresidSH, item.HesabNO, item.NameBank, item.CodeBank,item.ShobeBank,item.Price);
            }
            _ds.BankInfo.AddBankInfoRow(Header.HesabNO, Header.TypeHesab, Header.NameDarande, Header.NameShobe, Header.CodeShobe, Header.DateVagozar, Header.NameVagozar, Header.Mob, Header.CodeMeli, Header.ZIP);
            ClsRPTForms clsform = ClsRPTForms.getInfo(FormID);
            _rpt.LoadFromString(clsform.RPT);
        }
        public bool Design()
        {
            var p = new CLSPrint(_rpt, _ds);
            p.Design();
            return true;
        }

        public bool PrintPreview()
        {
            var p = new CLSPrint(_rpt, _ds);
            p.PrintPreview();
            return true;
        }
        public bool Print()
        {
            var p = new CLSPrint(_rpt, _ds);
            p.Print2Printer();
            return true;
        }
    }
}
