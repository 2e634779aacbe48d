' Wraps a StiReport and a data set given at construction, and each action first registers that
' data with RegData, so Print2Printer, PrintPreview and Design can be called in any order. Design
' also saves the report to a fresh path in the application's Temp folder before it opens the
' designer. RPT lets a caller swap the report afterwards.
Imports System.IO
Imports Stimulsoft.Report.Export
Imports Stimulsoft.Report

Public Class CLSPrint
#Region "Constructor"
    Public Sub New(ByVal RPT As StiReport, ByVal DS As DS)
        _rpt = RPT
        _ds = DS
    End Sub
#End Region

#Region "Property"
    Private _DateM As DateTime
    Private _rpt As StiReport
    Private _ds As DataSet
    ''' <summary>
    ''' Each read makes sure StartupPath\Temp exists and tries to delete every file in it, skipping
    ''' any delete that throws. It then returns the first rpt&lt;n&gt; name not on disk: if rpt1 is
    ''' locked and survives the sweep, the result is ...\Temp\rpt2. The name has no extension.
    ''' </summary>
    Private Shared ReadOnly Property Temp() As String
        Get

            Dim temp1 As String = Application.StartupPath + "\Temp"
            If (Not Directory.Exists(temp1)) Then
                Directory.CreateDirectory(temp1)
            End If
            For Each filePath As String In Directory.GetFiles(temp1)
                Try
                    File.Delete(filePath)
                Catch error1 As Exception

                End Try
            Next

            Dim i As Integer = 1

            While (File.Exists(temp1 + "\rpt" + i.ToString()))
                i += 1
            End While
            Return temp1 + "\rpt" + i.ToString()

        End Get
    End Property
#End Region


#Region "Function"
    Public Sub Print2Printer()
        _rpt.RegData(_ds)
        _rpt.Print(False, 1)
    End Sub
    Public Sub PrintPreview()
        _rpt.RegData(_ds)
        _rpt.Show(True)
    End Sub
    Public Sub Design()
        _rpt.RegData(_ds)
        _rpt.Save(Temp)
        _rpt.Design()
    End Sub
    Public Property RPT() As StiReport
        Get
            Return _rpt
        End Get
        Set(ByVal value As StiReport)
            _rpt = value
        End Set
    End Property

#End Region

End Class
