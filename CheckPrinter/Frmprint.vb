' Form that designs, previews or prints one of three check reports, chosen by the FRMPrintShow
' value given to its constructor. Each button handler builds a new wrapper for that kind from
' _Paper and _DS, calls one action, and turns any exception into a message box, so a failure never
' escapes the form. Only the DataView constructor sets _Paper, to the 8 cm receipt type; every
' other constructor leaves it at the enum's default value. Enter is turned into Tab to move focus.
Imports System.Data
Imports Printcls.FRMPrintShow
Imports Printcls.ENPrinterType

Public Class FRMPrint
#Region "Field"
    ''' <summary>
    ''' Starts as an empty DataSet, so the handlers pass a non-null set even after the parameterless
    ''' or ID constructor.
    ''' </summary>
    Private _DS As DataSet = New DataSet()
    Private _DV As DataView = New DataView()
    Private _style As ENPrinterType
    Private _Paper As ENPrinterType
    Private _PrintType As Printcls.FRMPrintShow


    Private _ID As Integer

#End Region
#Region "Constructor"


    Public Sub New()
        InitializeComponent()
    End Sub
    Public Sub New(ByVal PrintType As Printcls.FRMPrintShow)
        InitializeComponent()
        _PrintType = PrintType
    End Sub
    Public Sub New(ByVal PrintType As Printcls.FRMPrintShow, ByVal Dv As DataView)
        InitializeComponent()
        _PrintType = PrintType
        _DV = Dv
        ' ToTable copies the rows the view currently exposes, with its filter and sort applied,
        ' into a new table named after the source table. That copy is what the wrappers later
        ' receive.
        _DS.Tables.Add(Dv.ToTable(Dv.Table.TableName))
        _Paper = ENPrinterType.RecieptPrinter8cm
    End Sub
    Public Sub New(ByVal PrintType As Printcls.FRMPrintShow, ByVal Ds As DataSet)
        InitializeComponent()
        _PrintType = PrintType
        _DS = Ds
    End Sub
    Public Sub New(ByVal ID As Integer, ByVal PrintType As Printcls.FRMPrintShow)
        InitializeComponent()
        _PrintType = PrintType
        _ID = ID
    End Sub
#End Region

#Region "Method"

    ''' <summary>
    ''' All three handlers give the wrappers _DS; a form built with a DataView holds the view's rows
    ''' there.
    ''' </summary>
    Public Sub BtnDesign_Click(sender As Object, e As EventArgs) Handles BtnDesign.Click
        Try

            ' There is no Case Else, so a FRMPrintShow value other than these three makes the
            ' click do nothing.
            Select Case _PrintType
                Case FRMCheck
                    Dim cp As ClsCheck
                    cp = New ClsCheck(_Paper, _DS)
                    cp.Design()

                Case FRMCheckM
                    Dim cpCheckM As ClsCheckM
                    cpCheckM = New ClsCheckM(_Paper, _DS)
                    cpCheckM.Design()

                Case FRMCheckSH
                    Dim cpCheckSH As ClsCheckSH
                    cpCheckSH = New ClsCheckSH(_Paper, _DS)
                    cpCheckSH.Design()

            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "پيغام سيستم")
        End Try

    End Sub
    Public Sub BtnPrintPreview_Click(sender As Object, e As EventArgs) Handles BtnPrintPreview.Click
        Try
            Select Case _PrintType
                Case FRMCheck
                    Dim cp As ClsCheck
                    cp = New ClsCheck(_Paper, _DS)
                    cp.PrintPreview()
                Case FRMCheckM
                    Dim cpCheckM As ClsCheckM
                    cpCheckM = New ClsCheckM(_Paper, _DS)
                    cpCheckM.PrintPreview()

                Case FRMCheckSH
                    Dim cpCheckSH As ClsCheckSH
                    cpCheckSH = New ClsCheckSH(_Paper, _DS)
                    cpCheckSH.PrintPreview()


            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "پيغام سيستم")
        End Try
    End Sub
    Private Sub BtnPrint_Click(sender As Object, e As EventArgs) Handles BtnPrint.Click
        Try
            Select Case _PrintType
                Case FRMCheck
                    Dim cp As ClsCheck
                    cp = New ClsCheck(_Paper, _DS)
                    ' Each wrapper's Print calls ReportGenerator.Print, not the Print2Printer path
                    ' behind PrintToPrinter.
                    cp.Print()
                Case FRMCheckM
                    Dim cpCheckM As ClsCheckM
                    cpCheckM = New ClsCheckM(_Paper, _DS)
                    cpCheckM.Print()
                Case FRMCheckSH
                    Dim cpCheckSH As ClsCheckSH
                    cpCheckSH = New ClsCheckSH(_Paper, _DS)
                    cpCheckSH.Print()
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "پيغام سيستم")
        End Try
    End Sub
#End Region

    Private Sub FRMPrint_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' SendKeys sends Tab to the focused control, so Enter moves to the next control in tab
        ' order.
        If e.KeyCode = Keys.Enter Then SendKeys.Send("{TAB}")

    End Sub


End Class
