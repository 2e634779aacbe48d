namespace CheckMain.FORMS
{
    /// <summary>
    /// The calculator window that Classes.Calc opens: 007's CheckPrint.FRMCalc under the name this
    /// program uses.
    /// </summary>
    public class FRMCalc : CheckPrint.FRMCalc
    {
    }

    /// <summary>
    /// "طراحی چک": 007's cheque template designer, CheckPrint.FRMDesignerMain.
    /// </summary>
    public class FRMDesignCheck : CheckPrint.FRMDesignerMain
    {
    }

    /// <summary>
    /// "چاپ چک": 007's choice of template and print, CheckPrint.FrmCheckStykeSelector.
    /// </summary>
    public class FRMSelectCheck : CheckPrint.FrmCheckStykeSelector
    {
    }
}
