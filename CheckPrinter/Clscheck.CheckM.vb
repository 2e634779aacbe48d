' ClsCheckM fixes the report kind to STIType.CheckM and forwards every action to a ReportGenerator
' created in its constructor. The constructors differ only in paper type, which defaults to
' AllA4Printers, and in the DataSet or DataView handed to the generator. The Boolean actions
' return True once the forwarded call returns, and failures reach the caller as exceptions.
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Components
Imports Stimulsoft.Report.Export
Public Class ClsCheckM
    Private _DV As DataView = New DataView()
    Private _DS As DataSet = New DataSet()
    Private CLS As ReportGenerator
    Private _Paper As Printcls.ENPrinterType
    Sub New(ByVal PaPer As Printcls.ENPrinterType)
        _Paper = PaPer
        CLS = New ReportGenerator(STIType.CheckM, _Paper)
    End Sub
    Sub New()
        _Paper = Printcls.ENPrinterType.AllA4Printers
        CLS = New ReportGenerator(STIType.CheckM, _Paper)
    End Sub
    Sub New(ByVal PaPer As Printcls.ENPrinterType, ByVal DS As DataSet)
        _Paper = PaPer
        _DS = DS
        CLS = New ReportGenerator(STIType.CheckM, _Paper, DS)
    End Sub
    Sub New(ByVal PaPer As Printcls.ENPrinterType, ByVal Dv As DataView)
        _Paper = PaPer
        _DV = Dv
        CLS = New ReportGenerator(STIType.CheckM, _Paper, _DV)
    End Sub
    ''' <summary>
    ''' Calls ReportGenerator.Print, which is separate from the Print2Printer path used by
    ''' PrintToPrinter.
    ''' </summary>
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

    Public Sub AddView(ByVal dv As DataView)
        CLS.AddView(dv)
    End Sub
End Class
