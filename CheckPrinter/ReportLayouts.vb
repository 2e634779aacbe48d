' Three classes, one per check report kind, fill a caller's StiReport with a layout chosen by
' paper type. GetSTI creates the report root folder and the kind's subfolder, then maps
' AllA5Printers and RecieptPrinter8cm to their own layouts and every other value to A4. Each
' layout method writes its embedded resource to disk only when the .mrt file is absent, so a file
' already there, even one changed later, is loaded instead of the built-in copy. Every method
' returns the same StiReport it was given.
Imports System.IO
Public Class Check
    Public Shared ReadOnly Property FolderName() As String
        Get
            ' FolderName is the subfolder of ReportPath.ReportPathName that holds this kind's
            ' layout files.
            Return "چک"
        End Get
    End Property
#Region "CreatePath"
    Public Shared Function GetSTI(ByVal sti As Stimulsoft.Report.StiReport, ByVal Paper As ENPrinterType) As Stimulsoft.Report.StiReport
        ' The root is created first, then the subfolder. Both exist before any layout method calls
        ' File.WriteAllBytes, which throws when the target folder is missing.
        ReportPath.CreatePath(ReportPath.ReportPathName)
        ReportPath.CreatePath(ReportPath.ReportPathName + "\" + FolderName)

        Select Case Paper

            Case ENPrinterType.AllA5Printers
                Return Check_A5(sti)
            Case ENPrinterType.RecieptPrinter8cm
                Return Check_8cm(sti)
            ' Any other paper value, AllA4Printers included, falls back to the A4 layout.
            Case Else
                Return Check_A4(sti)
        End Select

    End Function

#End Region

    ''' <summary>
    ''' Builds ReportPathName\&lt;FolderName&gt;\Check_A4.mrt. When called directly rather than
    ''' through GetSTI, it needs that folder to exist already.
    ''' </summary>
    Public Shared Function Check_A4(ByVal sti As Stimulsoft.Report.StiReport) As Stimulsoft.Report.StiReport
        Dim filePath1 As String = ReportPath.ReportPathName + "\" + FolderName + "\Check_A4.mrt"
        If Not File.Exists(filePath1) Then
            File.WriteAllBytes(filePath1, My.Resources.Check_A4)
        End If

        ' Load replaces the report's layout with this file's, and the same instance is returned to
        ' the caller.
        sti.Load(filePath1)
        Return sti
    End Function
    Public Shared Function Check_A5(ByVal sti As Stimulsoft.Report.StiReport) As Stimulsoft.Report.StiReport
        Dim filePath1 As String = ReportPath.ReportPathName + "\" + FolderName + "\Check_A5.mrt"
        If Not File.Exists(filePath1) Then
            File.WriteAllBytes(filePath1, My.Resources.Check_A5)
        End If

        sti.Load(filePath1)
        Return sti
    End Function
    ''' <summary>
    ''' Example: RecieptPrinter8cm passed to GetSTI lands here and loads ...\Check_8cm.mrt,
    ''' extracting it from My.Resources.Check_8cm on first use.
    ''' </summary>
    Public Shared Function Check_8cm(ByVal sti As Stimulsoft.Report.StiReport) As Stimulsoft.Report.StiReport
        Dim filePath1 As String = ReportPath.ReportPathName + "\" + FolderName + "\Check_8cm.mrt"
        If Not File.Exists(filePath1) Then
            File.WriteAllBytes(filePath1, My.Resources.Check_8cm)
        End If

        sti.Load(filePath1)
        Return sti
    End Function
End Class
Public Class CheckM
    Public Shared ReadOnly Property FolderName() As String
        Get
            Return "اسناد دریافتنی"
        End Get
    End Property

#Region "CreatePath"

    ''' <summary>
    ''' Same dispatch as Check.GetSTI, but under CheckM.FolderName and with the CheckM_ layouts.
    ''' </summary>
    Public Shared Function GetSTI(ByVal sti As Stimulsoft.Report.StiReport, ByVal Paper As ENPrinterType) As Stimulsoft.Report.StiReport
        ReportPath.CreatePath(ReportPath.ReportPathName)
        ReportPath.CreatePath(ReportPath.ReportPathName + "\" + FolderName)

        Select Case Paper

            Case ENPrinterType.AllA5Printers
                Return CheckM_A5(sti)
            Case ENPrinterType.RecieptPrinter8cm
                Return CheckM_8cm(sti)
            ' A4 is the fallback for any paper value not matched above.
            Case Else
                Return CheckM_A4(sti)
        End Select

    End Function

#End Region

    Public Shared Function CheckM_A4(ByVal sti As Stimulsoft.Report.StiReport) As Stimulsoft.Report.StiReport
        Dim filePath1 As String = ReportPath.ReportPathName + "\" + FolderName + "\CheckM_A4.mrt"
        ' An existing CheckM_A4.mrt is never overwritten, so changes to that file last until it is
        ' deleted.
        If Not File.Exists(filePath1) Then
            File.WriteAllBytes(filePath1, My.Resources.CheckM_A4)
        End If

        sti.Load(filePath1)
        Return sti
    End Function

    ''' <summary>
    ''' Example: AllA5Printers passed to CheckM.GetSTI loads ...\CheckM_A5.mrt from the CheckM
    ''' subfolder.
    ''' </summary>
    Public Shared Function CheckM_A5(ByVal sti As Stimulsoft.Report.StiReport) As Stimulsoft.Report.StiReport
        Dim filePath1 As String = ReportPath.ReportPathName + "\" + FolderName + "\CheckM_A5.mrt"
        If Not File.Exists(filePath1) Then
            File.WriteAllBytes(filePath1, My.Resources.CheckM_A5)
        End If

        sti.Load(filePath1)
        Return sti
    End Function
    Public Shared Function CheckM_8cm(ByVal sti As Stimulsoft.Report.StiReport) As Stimulsoft.Report.StiReport
        Dim filePath1 As String = ReportPath.ReportPathName + "\" + FolderName + "\CheckM_8cm.mrt"
        If Not File.Exists(filePath1) Then
            File.WriteAllBytes(filePath1, My.Resources.CheckM_8cm)
        End If

        sti.Load(filePath1)
        Return sti
    End Function
End Class
Public Class CheckSH
    Public Shared ReadOnly Property FolderName() As String
        Get
            Return "اسناد پرداختنی"
        End Get
    End Property
#Region "CreatePath"
    ''' <summary>
    ''' CheckSH dispatches by paper type like the other two classes, inside the CheckSH.FolderName
    ''' subfolder.
    ''' </summary>
    Public Shared Function GetSTI(ByVal sti As Stimulsoft.Report.StiReport, ByVal Paper As ENPrinterType) As Stimulsoft.Report.StiReport
        ReportPath.CreatePath(ReportPath.ReportPathName)
        ReportPath.CreatePath(ReportPath.ReportPathName + "\" + FolderName)

        Select Case Paper

            Case ENPrinterType.AllA5Printers
                Return CheckSH_A5(sti)
            Case ENPrinterType.RecieptPrinter8cm
                Return CheckSH_8cm(sti)
            Case Else
                Return CheckSH_A4(sti)
        End Select

    End Function

#End Region

    Public Shared Function CheckSH_A4(ByVal sti As Stimulsoft.Report.StiReport) As Stimulsoft.Report.StiReport
        Dim filePath1 As String = ReportPath.ReportPathName + "\" + FolderName + "\CheckSH_A4.mrt"
        If Not File.Exists(filePath1) Then
            File.WriteAllBytes(filePath1, My.Resources.CheckSH_A4)
        End If

        sti.Load(filePath1)
        Return sti
    End Function
    Public Shared Function CheckSH_A5(ByVal sti As Stimulsoft.Report.StiReport) As Stimulsoft.Report.StiReport
        Dim filePath1 As String = ReportPath.ReportPathName + "\" + FolderName + "\CheckSH_A5.mrt"
        If Not File.Exists(filePath1) Then
            File.WriteAllBytes(filePath1, My.Resources.CheckSH_A5)
        End If

        sti.Load(filePath1)
        Return sti
    End Function

    Public Shared Function CheckSH_8cm(ByVal sti As Stimulsoft.Report.StiReport) As Stimulsoft.Report.StiReport
        Dim filePath1 As String = ReportPath.ReportPathName + "\" + FolderName + "\CheckSH_8cm.mrt"
        ' Extraction happens once per missing file: deleting CheckSH_8cm.mrt makes the next call
        ' restore the resource copy.
        If Not File.Exists(filePath1) Then
            File.WriteAllBytes(filePath1, My.Resources.CheckSH_8cm)
        End If

        sti.Load(filePath1)
        Return sti
    End Function
End Class
