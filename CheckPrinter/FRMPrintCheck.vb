''' <summary>
''' Holds one check's date, amount and a text value, plus a Stimulsoft report, and sends them to the
''' printer, a preview or the designer. Each of those actions first rebuilds a one-row DataSet from
''' the stored values and registers it with the report. The parameterless constructor leaves the
''' report unset, so RPT must be assigned before any output method runs.
''' </summary>
Public Class FRMPrintCheck

    Dim _DateM As DateTime
    Dim _Price As Decimal
    Dim _DarVajh As String
    Dim _rpt As Stimulsoft.Report.StiReport
    Public Sub New(ByVal DateM As DateTime, ByVal Price As Decimal, ByVal DarVajh As String, ByVal rpt As Stimulsoft.Report.StiReport)
        InitializeComponent()
        _DateM = DateM
        _Price = Price
        _DarVajh = DarVajh
        _rpt = rpt
    End Sub

    Public Sub New()
        InitializeComponent()
        _DarVajh = "حامـــــــل"
        _DateM = Now
        _Price = 92500000
    End Sub
    Private Shared ReadOnly Property Temp() As String
        Get
            Dim strTempPath As String = Application.StartupPath & "\Temp"

            Dim intI As Integer = 1
            If Not System.IO.Directory.Exists(strTempPath) Then
                System.IO.Directory.CreateDirectory(strTempPath)
            End If
            Dim strFileName As String
            ' Files that cannot be deleted, such as locked ones, are skipped silently, so the
            ' numbering loop below may then step past them.
            For Each strFileName In System.IO.Directory.GetFiles(strTempPath)
                Try
                    System.IO.File.Delete(strFileName)
                Catch ex As Exception
                End Try
            Next
            ' Picks the first free name: if rpt1 survived the cleanup, this returns the path
            ' ending rpt2.
            Do While (System.IO.File.Exists(strTempPath & "\rpt" & intI.ToString()))
                intI += 1
            Loop
            Return strTempPath & "\rpt" & intI.ToString()
        End Get
    End Property
    Dim _ds As DataSet
    Private Sub SetReportData()
        _ds = New DataSet()
        _ds.Tables.Add("داده های چک")
        ' The row is added before any column exists; each column added afterwards gets an empty
        ' cell in that row, which is then filled.
        _ds.Tables("داده های چک").Rows.Add()
        ' Columns added by name alone are of type String, so the date and amount are stored as
        ' their text forms.
        _ds.Tables("داده های چک").Columns.Add("سررسید میلادی")
        _ds.Tables("داده های چک").Rows(0).Item("سررسید میلادی") = _DateM
        _ds.Tables("داده های چک").Columns.Add("مبلغ")
        _ds.Tables("داده های چک").Rows(0).Item("مبلغ") = _Price
        _ds.Tables("داده های چک").Columns.Add("در وجه")
        _ds.Tables("داده های چک").Rows(0).Item("در وجه") = _DarVajh
        RPT.RegData("منبع داده ها", _ds)
    End Sub
    Public Sub Print2Printer()
        SetReportData()
        _rpt.Print(False, CShort(1))
    End Sub
    Public Sub PrintPreview()
        SetReportData()
        _rpt.Show(True)
    End Sub
    Public Sub Design()
        SetReportData()
        ' Writes the report to a fresh temp file before the designer opens.
        _rpt.Save(Temp)
        _rpt.Design()
    End Sub

    Public Property RPT() As Stimulsoft.Report.StiReport
        Get
            Return _rpt
        End Get
        Set(ByVal value As Stimulsoft.Report.StiReport)
            _rpt = value
        End Set
    End Property

    Private Sub BtnAccept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAccept.Click
        Print2Printer()
    End Sub

    Private Sub BtnPrintPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrintPreview.Click
        PrintPreview()
    End Sub
End Class
