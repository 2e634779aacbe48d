namespace CheckMain.FORMS
{
    /// <summary>
    /// The calculator window that Classes.Calc opens: CheckPrint's FRMCalc under the name this
    /// program uses.
    /// </summary>
    public class FRMCalc : CheckPrint.FRMCalc
    {
    }

    /// <summary>
    /// "طراحی چک": CheckPrint's cheque template designer, CheckPrint.FRMDesignerMain.
    /// </summary>
    public class FRMDesignCheck : CheckPrint.FRMDesignerMain
    {
    }

    /// <summary>
    /// "چاپ چک": CheckPrint's choice of template and print, CheckPrint.FrmCheckStyleSelector.
    /// </summary>
    public class FRMSelectCheck : CheckPrint.FrmCheckStyleSelector
    {
    }
}
