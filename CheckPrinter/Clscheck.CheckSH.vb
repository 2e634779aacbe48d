' ClsCheckSH does for the STIType.CheckSH report what ClsCheckM does for CheckM. It builds one
' ReportGenerator per instance from the paper type and an optional DataSet or DataView, then
' passes Print, PrintToPrinter, PrintPreview, Design and AddView straight through. Each Boolean
' result is True whenever no exception is thrown.
Imports Printcls.ENPrinterType
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Components
Imports Stimulsoft.Report.Export
Public Class ClsCheckSH
    Private _DV As DataView = New DataView()
    Private _DS As DataSet = New DataSet()
    Private CLS As ReportGenerator
    Private _Paper As Printcls.ENPrinterType
    Sub New(ByVal PaPer As Printcls.ENPrinterType)
        _Paper = PaPer
        CLS = New ReportGenerator(STIType.CheckSH, _Paper)
    End Sub
    ''' <summary>
    ''' With no arguments, the paper type is AllA4Printers and the generator gets no data.
    ''' </summary>
    Sub New()
        _Paper = Printcls.ENPrinterType.AllA4Printers
        CLS = New ReportGenerator(STIType.CheckSH, _Paper)
    End Sub
    Sub New(ByVal PaPer As Printcls.ENPrinterType, ByVal DS As DataSet)
        _Paper = PaPer
        _DS = DS
        CLS = New ReportGenerator(STIType.CheckSH, _Paper, DS)
    End Sub
    Sub New(ByVal PaPer As Printcls.ENPrinterType, ByVal Dv As DataView)
        _Paper = PaPer
        _DV = Dv
        CLS = New ReportGenerator(STIType.CheckSH, _Paper, _DV)
    End Sub
    Public Function Print() As Boolean
        CLS.Print()
        Return True
    End Function
    Public Function PrintToPrinter() As Boolean
        CLS.Print2Printer()
        Return True
    End Function
    Public Function PrintPreview() As Boolean
        CLS.PrintPreview()
        Return True
    End Function
    Public Function Design() As Boolean
        CLS.Design()
        Return True
    End Function

    ''' <summary>
    ''' Adds a view to the generator after construction, for example when the parameterless
    ''' constructor supplied no data.
    ''' </summary>
    Public Sub AddView(ByVal dv As DataView)
        CLS.AddView(dv)
    End Sub
End Class
