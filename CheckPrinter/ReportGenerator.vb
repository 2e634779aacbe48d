Imports Stimulsoft.Report

''' <summary>
''' The lists a ReportGenerator prints; each has its own layouts in ReportLayouts.vb.
''' </summary>
Public Enum STIType
    Check
    CheckM
    CheckSH
    ' Check's received- and issued-cheque lists (Print.STIType there), on the CheckM and CheckSH layouts.
    CheckList
    CheckSHList
End Enum

''' <summary>
''' Loads the layout of one list for one paper, registers the data handed in and prints, previews
''' or designs it, as CLSPrint does for a given report.
''' </summary>
Public Class ReportGenerator
    Private _rpt As StiReport = New StiReport()

    Public Sub New(ByVal Type As STIType, ByVal Paper As ENPrinterType)
        Select Case Type
            Case STIType.Check
                Check.GetSTI(_rpt, Paper)
            Case STIType.CheckM, STIType.CheckList
                CheckM.GetSTI(_rpt, Paper)
            Case STIType.CheckSH, STIType.CheckSHList
                CheckSH.GetSTI(_rpt, Paper)
        End Select
    End Sub
    ''' <summary>Check's lists, on A4 paper.</summary>
    Public Sub New(ByVal Type As STIType)
        Me.New(Type, ENPrinterType.AllA4Printers)
    End Sub
    Public Sub New(ByVal Type As STIType, ByVal Paper As ENPrinterType, ByVal DS As DataSet)
        Me.New(Type, Paper)
        _rpt.RegData(DS)
    End Sub
    Public Sub New(ByVal Type As STIType, ByVal Paper As ENPrinterType, ByVal DV As DataView)
        Me.New(Type, Paper)
        AddView(DV)
    End Sub

    ''' <summary>
    ''' Registers the rows the view shows now, under the name of its table.
    ''' </summary>
    Public Sub AddView(ByVal dv As DataView)
        Dim ds As New DataSet(dv.Table.TableName)
        ds.Tables.Add(dv.ToTable(dv.Table.TableName))
        _rpt.RegData(ds)
    End Sub

    ''' <summary>
    ''' Prints after the print dialog; Print2Printer prints one copy on the default printer.
    ''' </summary>
    Public Sub Print()
        _rpt.Print(True, 1)
    End Sub
    Public Sub Print2Printer()
        _rpt.Print(False, 1)
    End Sub
    Public Sub PrintPreview()
        _rpt.Show(True)
    End Sub
    Public Sub Design()
        _rpt.Design()
    End Sub
End Class
