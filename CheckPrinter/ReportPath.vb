Imports System.IO
''' <summary>
''' Root folder of the report layouts, beside the program.
''' </summary>
Public Class ReportPath
    Public Shared ReadOnly Property ReportPathName() As String
        Get
            Return Application.StartupPath + "\Reports"
        End Get
    End Property

    Public Shared Sub CreatePath(ByVal path As String)
        If Not Directory.Exists(path) Then
            Directory.CreateDirectory(path)
        End If
    End Sub
End Class
