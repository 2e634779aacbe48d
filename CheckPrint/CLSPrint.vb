' Feeds a check's due date, amount and payee into a Stimulsoft report, then prints it, previews it
' or opens it in the designer. Each of these three methods first calls SetReportData, so the
' report always gets the current field values. Printing and previewing also pass the payee to DAL,
' which adds it to the stored list of payees.
Imports System.IO
Public Class CLSPrint
    Public Sub New(ByVal DateM As Date, ByVal Price As Decimal, ByVal DarVajh As String, ByVal rpt As Stimulsoft.Report.StiReport)
        _DateM = DateM
        _Price = Price
        _DarVajh = DarVajh
        _rpt = rpt
    End Sub
    ''' <summary>
    ''' Fills fixed sample values, with the current time as the due date, so a report can be shown
    ''' or designed without a real check.
    ''' </summary>
    Public Sub New(ByVal RPT As Stimulsoft.Report.StiReport)
        _rpt = RPT
        _DarVajh = "حامـــــــل"
        _DateM = Now
        _Price = 92500000
    End Sub
    Private _DateM As Date
    Private _Price As Decimal
    Private _DarVajh As String
    Private _rpt As Stimulsoft.Report.StiReport
    Private _ds As DataSet
    ''' <summary>
    ''' Empties the Temp folder and then returns the first rptN path that does not exist. A file
    ''' that cannot be deleted keeps its number, so if rpt1 is locked the result is rpt2.
    ''' </summary>
    Private Shared ReadOnly Property Temp() As String
        Get
            Dim path As String = Application.StartupPath & "\Temp"
            If Not Directory.Exists(path) Then
                Directory.CreateDirectory(path)
            End If
            For Each i As String In Directory.GetFiles(path)
                Try
                    File.Delete(i)
                Catch ex As Exception

                End Try
            Next
            Dim c As Integer = 1
            Do While File.Exists(path & "\rpt" & c.ToString)
                c += 1
            Loop
            Return path & "\rpt" & c.ToString
        End Get
    End Property
    Private Sub SetReportData()
        ' A new dataset is built on every call, and it is registered under the same source name
        ' each time.
        _ds = New DataSet

        _ds.Tables.Add("داده های چک")
        _ds.Tables("داده های چک").Rows.Add()
        ' Columns added by name alone hold text, so the date and the amount are stored as strings.
        ' The row is added before the columns, and each new column starts empty in that row until
        ' it is assigned.
        _ds.Tables("داده های چک").Columns.Add("سررسید میلادی")
        _ds.Tables("داده های چک").Rows(0)("سررسید میلادی") = _DateM

        _ds.Tables("داده های چک").Columns.Add("مبلغ")
        _ds.Tables("داده های چک").Rows(0)("مبلغ") = _Price

        _ds.Tables("داده های چک").Columns.Add("در وجه")
        _ds.Tables("داده های چک").Rows(0)("در وجه") = _DarVajh

        _rpt.RegData("منبع داده ها", _ds)
    End Sub
    Public Sub Print2Printer()
        SetReportData()
        _rpt.Print(False, 1)
        DAL.AddDarVajhe(_DarVajh)
    End Sub
    Public Sub PrintPreview()
        SetReportData()
        _rpt.Show(True)
        DAL.AddDarVajhe(_DarVajh)
    End Sub
    Public Sub Design()
        SetReportData()
        _rpt.Save(Temp)
        _rpt.Design()
    End Sub
    Public Property RPT() As Stimulsoft.Report.StiReport
        Get
            Return _rpt
        End Get
        Set(value As Stimulsoft.Report.StiReport)
            _rpt = value
        End Set
    End Property
End Class
