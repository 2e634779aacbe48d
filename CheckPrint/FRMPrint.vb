' Collects a date, an amount and a TXTDarVajhe value for a StiReport, validates them, and passes
' them to CLSPrint to preview or print. Clicking BTNPrint runs SetPrint, which checks the inputs
' and builds the CLSPrint object kept in _cls. The handler then calls PrintPreview or
' Print2Printer depending on _Preview, which the two context-menu items set before they click the
' button. The form closes with OK after printing, or with Cancel from the cancel button or Escape.
Imports Stimulsoft.Report
Public Class FRMPrint
    ''' <summary>
    ''' Starts False, so a plain click or Ctrl+P prints directly. Only CMPrintPreview sets it to
    ''' True, and it stays True for any later click.
    ''' </summary>
    Private _Preview As Boolean = False
    Private _rpt As StiReport
    Private _cls As CLSPrint
    Private _darVajhe As String

    ''' <summary>
    ''' Defaults the date to the current time and TXTDarVajhe to a fixed text. The price is left as
    ''' the control holds it.
    ''' </summary>
    Sub New(ByVal rpt As StiReport)

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        TXTDate.MiladiDate = Now
        _rpt = rpt
        _darVajhe = "حامــــل"
    End Sub
    Public Sub New(ByVal rpt As StiReport, ByVal Price As Decimal, ByVal dateM As DateTime, ByVal DarVajh As String)
        InitializeComponent()
        _rpt = rpt
        _darVajhe = DarVajh
        TXTDate.MiladiDate = dateM
        ' The price is stored as text and read back later with Decimal.Parse.
        TXTPrice.Value = Price.ToString
    End Sub

    Private Sub BTNCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
    Private Sub BTNOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim r As New CLSPrint(TXTDate.MiladiDate, Decimal.Parse(TXTPrice.Value), TXTDarVajhe.Text, _rpt)
        r.Print2Printer()
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    Private Sub BTNPrint2Printer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNPrint.Click
        ' Moves focus off TXTDarVajhe, so its LostFocus handler runs before the values are read.
        TXTDate.Focus()
        ' When validation fails, a message has already been shown and the form stays open.
        If SetPrint() = False Then Exit Sub
        If _Preview Then
            _cls.PrintPreview()
        Else
            _cls.Print2Printer()

        End If
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    Private Sub BTNPrintPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
    Private Function SetPrint() As Boolean
        If TXTDarVajhe.Text.Trim = "" Then
            TXTDarVajhe.Focus()
            MessageBox.Show("مشخص نشده چک در وجه چه کسی صادر شده .", "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign)
            Return False
        End If
        ' Val reads the leading number, so an empty field or "0" gives 0 and is rejected here.
        If Val(TXTPrice.Value) <= 0 Then
            TXTPrice.Focus()
            MessageBox.Show("لطفا مبلغ صحیح وارد کنید . ", "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign)
            Return False
        End If
        ' Rebuilt on each successful check, so a print always uses the current field values.
        _cls = New CLSPrint(TXTDate.MiladiDate, Decimal.Parse(TXTPrice.Value), TXTDarVajhe.Text, _rpt)
        Return True
    End Function


    Private Sub FRMPrint_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.P
                ' Ctrl+P goes through BTNPrint, so it uses whatever mode _Preview currently holds.
                If e.Control Then BTNPrint.PerformClick()
            Case Keys.Escape
                ' BTNCancel's Click handler closes the form with DialogResult Cancel.
                BTNCancel.PerformClick()
        End Select
    End Sub

    Private Sub FRMPrint_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Places DropDownIMG inside BTNPrint as a square at its left edge, as tall as the button.
        ' Clicking it opens the print menu instead of printing.
        BTNPrint.Controls.Add(DropDownIMG)
        DropDownIMG.Left = 0
        DropDownIMG.Top = 0
        DropDownIMG.Height = BTNPrint.Height
        DropDownIMG.Width = BTNPrint.Height

        TXTDarVajhe.DataSource = DAL.DS.DarVajhe
        ' Set after the binding, so the text passed to the constructor is what the user first
        ' sees.
        TXTDarVajhe.Text = _darVajhe
    End Sub

    Private Sub TXTDarVajhe_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXTDarVajhe.GotFocus
        TXTDarVajhe.BackColor = Color.Yellow
    End Sub

    Private Sub TXTDarVajhe_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TXTDarVajhe.KeyDown
        ' Enter moves to the next control only once the field has text.
        If e.KeyCode.Equals(Keys.Enter) And Not TXTDarVajhe.Text.Trim = "" Then
            SendKeys.Send("{Tab}")
        End If
    End Sub

    Private Sub TXTDarVajhe_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXTDarVajhe.LostFocus
        TXTDarVajhe.BackColor = Color.White
    End Sub

    Private Sub DropDownIMG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DropDownIMG.Click
        ' Offsets the image position by the form and button positions to get screen coordinates
        ' for the menu. The -10 lifts the menu slightly.
        CMPrint.Show(DropDownIMG.Left + Me.Left + Me.BTNPrint.Left, DropDownIMG.Bottom + Me.BTNPrint.Bottom + Me.Top - 10)
    End Sub

    ''' <summary>
    ''' Sets the mode and then reuses the button path, so validation still applies.
    ''' </summary>
    Private Sub CMPrint2Printer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMPrint2Printer.Click
        _Preview = False
        BTNPrint.PerformClick()
    End Sub

    Private Sub CMPrintPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMPrintPreview.Click
        _Preview = True
        BTNPrint.PerformClick()
    End Sub

    Private Sub TXTDate_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXTDate.GotFocus
        TXTDate.BackColor = Color.Yellow
    End Sub

    Private Sub TXTDate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TXTDate.KeyDown
        If e.KeyCode.Equals(Keys.Enter) Then
            SendKeys.Send("{Tab}")
        End If
    End Sub

    Private Sub TXTDate_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXTDate.LostFocus
        TXTDate.BackColor = Color.White
    End Sub
End Class
