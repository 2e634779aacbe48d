' Shows a summary for a list of items, computed by CLSRasGiri from a start date, plus two amounts
' derived from the rate typed in TXTBahreZarib. Each constructor stores the list and date, loads
' the saved rate from CLSBahre.Bahre and runs Calculate. Every later edit of the rate box reruns
' Calculate. The save menu item writes the rate back to CLSBahre.Bahre.
Imports Check.Settings

Public Class FRMRas
    ''' <summary>
    ''' Starts as an empty list so the STRCheck constructor can Add to it; the Object constructor
    ''' replaces it with the caller's own list reference.
    ''' </summary>
    Private _List As New List(Of Object)
    Private _DateM As Date
#Region "Constractor"
    Public Sub New(ByVal list As List(Of Object), ByVal DateM As Date)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' On a null or empty list Calculate is skipped and the labels keep their designer text.
        If IsNothing(list) OrElse list.Count = 0 Then
            DialogResult = Windows.Forms.DialogResult.Cancel
            Exit Sub
        Else
            _List = list
        End If
        _DateM = DateM
        ' Setting the text raises TextChanged, which already runs Calculate, so _List and _DateM
        ' must be set before this line.
        TXTBahreZarib.Text = CLSBahre.Bahre
        Calculate()
    End Sub
    Public Sub New(ByVal list As List(Of STRCheck), ByVal DateM As Date)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        If IsNothing(list) OrElse list.Count = 0 Then
            DialogResult = Windows.Forms.DialogResult.Cancel
            Exit Sub
        Else
            ' Each STRCheck is added one by one into a new List(Of Object), so later changes to
            ' the caller's list don't reach this form.
            For Each itim As STRCheck In list
                _List.Add(itim)

            Next
        End If
        _DateM = DateM
        TXTBahreZarib.Text = CLSBahre.Bahre
        Calculate()
    End Sub
#End Region
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
    Private Sub TXTBahreZarib_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TXTBahreZarib.KeyDown
        ' Allows only one decimal point: a period key is swallowed once the text already has one,
        ' and every other key goes to CurrencyTextBox.Float.
        If (e.KeyCode = Keys.Decimal Or e.KeyCode = Keys.OemPeriod) And (TXTBahreZarib.Text.Contains(".")) Then
            e.SuppressKeyPress = True
        Else
            CurrencyTextBox.Float(sender, e)
        End If


    End Sub

    Private Sub Calculate()
        ' A new CLSRasGiri is built on every call, and StartDate is set before CalCulateRas runs.
        Dim BCLSRas As New CLSRasGiri
        BCLSRas.StartDate = _DateM
        BCLSRas.CalCulateRas(_List)
        LBLComent.Text = "وجوه انتخاب شده معادل با یک فقره چک به مبلغ  " & Format(BCLSRas.TotalSum, "N0") & " در تاریخ " & BCLSRas.RasDateSH & " میبایشد ."
        LBLTotalSum.Text = Format(BCLSRas.TotalSum, "N0") & " ریال"
        LBLCount.Text = BCLSRas.TotalItem.ToString & " فقره"
        LBLRasDay.Text = BCLSRas.Days.ToString & " روز"
        LBLRasMonth.Text = BCLSRas.Month.ToString & " ماه "
        ' The rate is a percent of the total, e.g. rate 2 on 1,000,000 gives 20,000.
        LBLBahreMonth.Text = Format(Math.Round(CDec(BahreZarib * BCLSRas.TotalSum / 100), 0), "N0") & " ریال "
        ' The same percent is scaled by days over 30, e.g. rate 2, 45 days and 1,000,000 give
        ' 2*45/30 = 3 percent, so 30,000.
        LBLBahreTotal.Text = Format(Math.Round(CDec(((BahreZarib * BCLSRas.Days) / 30) * BCLSRas.TotalSum / 100), 0), "N0") & " ریال "

    End Sub

    Private Sub TXTBahreZarib_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXTBahreZarib.TextChanged
        Calculate()
    End Sub
    Public Property BahreZarib() As Double
        Get
            ' Val reads the leading number, so empty or non-numeric text gives 0 and "12abc" gives
            ' 12.
            Return Val(TXTBahreZarib.Text)
        End Get
        Set(ByVal value As Double)
            TXTBahreZarib.Text = value
        End Set
    End Property

    Private Sub FRMRas_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Escape and F5 both close with OK.
        Select Case e.KeyCode
            Case Keys.Escape

                DialogResult = Windows.Forms.DialogResult.OK
                Close()
            Case Keys.F5
                DialogResult = Windows.Forms.DialogResult.OK
                Close()
            Case Keys.F12
                Calc.show()
        End Select
    End Sub

    Private Sub CMASave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMASave.Click
        CLSBahre.Bahre = Val(TXTBahreZarib.Text)
    End Sub

    Private Sub BTNOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNOK.Click
        DialogResult = Windows.Forms.DialogResult.OK
        Close()
    End Sub

    Private Sub FRMRas_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
