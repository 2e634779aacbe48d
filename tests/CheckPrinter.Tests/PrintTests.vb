<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The layouts and the lists through the report stand-in, whose Print writes the layout's first
''' line and the registered rows to standard output. The layouts are written beside the test host
''' on first use; each test starts and ends without them.
''' </summary>
Public Class PrintTests
    Implements IDisposable

    Public Sub New()
        ' xUnit builds a new instance for each test, so calling Dispose here means every test
        ' starts with no layout folder on disk.
        Dispose()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The Exists check is needed because Directory.Delete throws on a missing folder; the True
        ' argument removes the written layouts with it.
        If Directory.Exists(ReportPath.ReportPathName) Then Directory.Delete(ReportPath.ReportPathName, True)
    End Sub

    Private Shared Function ReceivedCheques() As DataSet
        Dim Ds As New DataSet("DS")
        Dim T As DataTable = Ds.Tables.Add("CheckM")
        T.Columns.Add("Number")
        T.Columns.Add("Bank")
        T.Columns.Add("Price", GetType(Decimal))
        ' These two rows print as "100234, ملت, 1500000 | 100235, صادرات, 2750000" under the
        ' CheckM table name.
        T.Rows.Add("100234", "ملت", 1500000D)
        T.Rows.Add("100235", "صادرات", 2750000D)
        Return Ds
    End Function

    Private Shared Function Printed(ByVal Job As Action) As String
        Dim Out As TextWriter = Console.Out
        Dim Captured As New StringWriter()
        ' Only text written while Job runs is captured; the Finally block restores the old writer
        ' even when Job throws.
        Console.SetOut(Captured)
        Try
            Job()
        Finally
            Console.SetOut(Out)
        End Try
        Return Captured.ToString()
    End Function

    ''' <summary>
    ''' Depth-first recursion: each grid is yielded before any grids nested inside it, at any depth.
    ''' </summary>
    Private Shared Iterator Function Grids(ByVal Parent As Control) As IEnumerable(Of DataGridView)
        For Each Child As Control In Parent.Controls
            If TypeOf Child Is DataGridView Then Yield CType(Child, DataGridView)
            For Each G As DataGridView In Grids(Child)
                Yield G
            Next
        Next
    End Function

    ''' <summary>
    ''' Runs Job while a timer closes the first window whose title starts with Title, after reading
    ''' the row counts of the tables its grids show.
    ''' </summary>
    Private Shared Function Closing(ByVal Title As String, ByVal Job As Action) As List(Of Integer)
        Dim Rows As New List(Of Integer)
        Dim Closer As New Timer() With {.Interval = 100}
        AddHandler Closer.Tick, Sub()
                                    For Each F As Form In Application.OpenForms
                                        If F.Text.StartsWith(Title) Then
                                            ' Stopping first keeps later ticks from reading or
                                            ' closing another window while this one is handled.
                                            Closer.Stop()
                                            For Each G As DataGridView In Grids(F)
                                                ' This assumes each grid is bound directly to a
                                                ' DataTable; a DataView or binding source would make
                                                ' the cast throw.
                                                Rows.Add(CType(G.DataSource, DataTable).Rows.Count)
                                            Next
                                            F.Close()
                                            ' Leaving the loop right after Close avoids
                                            ' enumerating OpenForms again after it has changed.
                                            Exit For
                                        End If
                                    Next
                                End Sub
        Closer.Start()
        Job()
        Closer.Dispose()
        Return Rows
    End Function

    <Fact>
    Public Sub ReceivedChequeListPrintsAndPreviewsBothRows()
        Using Frm As New FRMPrint(Printcls.FRMPrintShow.CheckRizLicstModel, ReceivedCheques())
            Frm.Show()
            Dim Output As String = Printed(Sub() CType(Frm.Controls.Find("BtnPrint", True)(0), Button).PerformClick())
            Assert.Contains("CheckM_A4 ", Output)
            Assert.Contains("CheckM: 100234, ملت, 1500000 | 100235, صادرات, 2750000", Output)

            Dim Shown As List(Of Integer) = Closing("Report preview", Sub() CType(Frm.Controls.Find("BtnPrintPreview", True)(0), Button).PerformClick())
            ' One grid showing two rows: the preview holds every received cheque.
            Assert.Equal(New List(Of Integer) From {2}, Shown)
        End Using
    End Sub

    <Fact>
    Public Sub ChequeListFromAViewPrintsItsRowsOnTheReceiptLayout()
        ' The filter keeps only 100235 (2750000 > 2000000); 100234 at 1500000 drops out.
        Dim View As New DataView(ReceivedCheques().Tables(0), "Price > 2000000", "", DataViewRowState.CurrentRows)
        Using Frm As New FRMPrint(Printcls.FRMPrintShow.FRMCheck, View)
            Frm.Show()
            Dim Output As String = Printed(Sub() CType(Frm.Controls.Find("BtnPrint", True)(0), Button).PerformClick())
            Assert.StartsWith("StiReport print, copy 1 of 1: Check_8cm ", Output)
            ' The newline right after the row shows it is the last row printed, so the
            ' filtered-out cheque is absent.
            Assert.Contains("CheckM: 100235, صادرات, 2750000" + Environment.NewLine, Output)
        End Using
    End Sub

    <Fact>
    Public Sub EachListAndPaperGetsItsOwnLayout()
        ' CheckList and CheckSHList (Check's lists) print on the CheckM and CheckSH layouts.
        For Each Type As STIType In {STIType.Check, STIType.CheckM, STIType.CheckSH}
            For Each Paper As Printcls.ENPrinterType In [Enum].GetValues(GetType(Printcls.ENPrinterType))
                Dim Gen As New ReportGenerator(Type, Paper, ReceivedCheques())
                ' The enum value indexes the suffix array, so the members must run 0, 1, 2 as A4,
                ' A5, 8cm; for example, CheckM with value 2 expects CheckM_8cm.
                Dim Name As String = Type.ToString() + "_" + {"A4", "A5", "8cm"}(Paper)
                Assert.StartsWith("StiReport print, copy 1 of 1: " + Name + " ", Printed(AddressOf Gen.Print2Printer))
            Next
        Next
        ' A layout edited on disk wins over the built-in one.
        File.WriteAllText(ReportPath.ReportPathName + "\" + Check.FolderName + "\Check_A4.mrt", "edited layout")
        ' The file written just above sits in Check's folder under ReportPathName, so the A4 Check
        ' layout is read from disk; Dispose deletes it afterwards.
        Dim Edited As New ReportGenerator(STIType.Check, Printcls.ENPrinterType.AllA4Printers, ReceivedCheques())
        Assert.StartsWith("StiReport print, copy 1 of 1: edited layout ", Printed(AddressOf Edited.Print2Printer))
    End Sub

    <Fact>
    Public Sub SingleChequePrintsItsAmountAndPayee()
        Dim R As New Stimulsoft.Report.StiReport()
        R.LoadFromString("cheque layout")
        ' FRMPrintCheck takes the date first and the report last, unlike FRMPrint's amount-first
        ' order.
        Using Frm As New FRMPrintCheck(New Date(2025, 3, 20), 2500000D, "علی رضایی", R)
            Frm.Show()
            Dim Output As String = Printed(Sub() CType(Frm.Controls.Find("BtnAccept", True)(0), Button).PerformClick())
            Assert.StartsWith("StiReport print, copy 1 of 1: cheque layout :: داده های چک: ", Output)
            ' The amount is printed without grouping, followed by the payee.
            Assert.Contains(", 2500000, علی رضایی", Output)
        End Using
    End Sub

End Class
