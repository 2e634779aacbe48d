''' <summary>
''' Holds a Shamsi date as text and edits it from the keyboard instead of by typing characters, with
''' the year at positions 0–3, the month at 5–6 and the day at 8–9, as FD's selection offsets
''' assume. Each key press is suppressed and handed to FD.ProgressKey, which returns the new text
''' and moves the selection through ByRef arguments. Every text change goes back through MiladiDate
''' and CLSCalendar to refill Year, Month and Day, then shows a tooltip. The Year, Month, Day and
''' AllowNull setters also copy into FD's Shared fields, so that copy is common to all instances.
''' </summary>
Public Class FarsiDate
    Inherits TextBox
    ''' <summary>
    ''' The text holds only a date, so the time of day is kept here: it starts as the construction
    ''' moment, MiladiDate's setter replaces it and its getter appends it.
    ''' </summary>
    Dim _time As TimeSpan = Now.TimeOfDay
    ''' <summary>
    ''' Persian and the aliases share values with DisplayToolTip or none, so ShowToolTip's Select
    ''' Case treats them exactly like those two.
    ''' </summary>
    Public Enum ENFarsyDateStyle As Short
        none = 0
        DisplayToolTip = 1
        ' Names other parts' designers set: Persian shows the date in words, the others nothing more.
        Persian = DisplayToolTip
        numbers = none
        Isoformat = none
    End Enum
    ''' <summary>
    ''' Created in New and reused by ShowToolTip for every message.
    ''' </summary>
    WithEvents TT As ToolTip
    Private _FarsyDateStyle As ENFarsyDateStyle = ENFarsyDateStyle.DisplayToolTip
    Private _BackcolorTooltip As Color = Color.Red
    Private _TootTipDelay As Integer = 500

    Private _Year As Short
    Private _Month As Short
    Private _Day As Short
    Private _AllowNull As Boolean = False
    ''' <summary>
    ''' KeyDown reads this instance's value when the result is empty: the text stays empty only when
    ''' this is true, otherwise it becomes today's date.
    ''' </summary>
    Public Property AllowNull() As Boolean
        Get
            Return _AllowNull
        End Get
        Set(ByVal value As Boolean)
            _AllowNull = value
            FD._AllowNull = value
        End Set
    End Property
    ''' <summary>
    ''' TextChanged fills this from the parsed text; setting it directly changes no text, only the
    ''' field and FD's Shared copy.
    ''' </summary>
    Public Property year() As Short
        Get
            Return _Year
        End Get
        Set(ByVal value As Short)
            _Year = value
            FD._Year = value
        End Set
    End Property
    Public Property Month() As Short
        Get
            Return _Month
        End Get
        Set(ByVal value As Short)
            _Month = value
            FD._Month = value
        End Set
    End Property
    Public Property Day() As Short
        Get
            Return _Day
        End Get
        Set(ByVal value As Short)
            _Day = value
            FD._Day = value
        End Set
    End Property

    ''' <summary>
    ''' A fresh CLSCalendar checks the current text on every read.
    ''' </summary>
    Public ReadOnly Property TrueDate() As Boolean
        Get
            Dim cls1 As New CLSCalendar
            Return cls1.CheckShamsiDate(Me.Text)
        End Get
    End Property

    Public Property ShamsiDate() As String
        Get
            Return Me.Text
        End Get
        Set(ByVal value As String)
            ' A value that fails CheckShamsiDate is ignored without error, and the old text stays.
            Dim cls1 As New CLSCalendar
            If cls1.CheckShamsiDate(value) Then
                Me.Text = value
            End If
        End Set
    End Property

    Public Property MiladiDate() As Date
        Get
            Dim s As String

            ' The converted date goes through a string and is parsed back into a Date by VB's
            ' implicit conversion, so the result follows the current culture's date format.
            s = CLSCalendar.ShamsiToMiladi(Me.Text).Date.ToString
            Dim dae As Date = s

            ' Appends _time and returns the string, which VB again converts implicitly to the Date
            ' return type.
            Return dae.Year.ToString & "/" & dae.Month.ToString & "/" & dae.Day.ToString & " " _
                                        & _time.Hours.ToString & ":" & _time.Minutes.ToString & ":" & _time.Seconds.ToString

        End Get
        Set(ByVal value As Date)
            _time = value.TimeOfDay
            Me.Text = CLSCalendar.MiladiToShamsi(value)
        End Set
    End Property

    Public Property BackcolorTooltip() As Color
        Get
            Return _BackcolorTooltip
        End Get
        Set(ByVal value As Color)
            _BackcolorTooltip = value
        End Set
    End Property

    Public Property ToolTipDelay() As Integer
        Get
            Return _TootTipDelay
        End Get
        Set(ByVal value As Integer)
            _TootTipDelay = value
        End Set
    End Property

    Public Property FarsyDateStyle() As ENFarsyDateStyle
        Get
            Return _FarsyDateStyle
        End Get
        Set(ByVal value As ENFarsyDateStyle)
            _FarsyDateStyle = value
        End Set
    End Property
    ''' <summary>
    ''' Field initializers such as cls run before this body, so TextChanged can use cls once the
    ''' text is set here; TT is assigned afterwards, so any ShowToolTip error before then ends in
    ''' its Catch.
    ''' </summary>
    Public Sub New()
        Dim cls1 As New CLSCalendar
        Me.Text = cls1.Miladi2Shamsi(Now.Date)
        TT = New ToolTip
    End Sub

    Private Sub me_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Click
        ' Widens the caret to the whole segment it sits in: a caret at 6 gives Select(5, 2), the
        ' month.
        Me.Select(FD.GetSelStart(Me.SelectionStart), FD.GetSelLen(Me.SelectionStart))
    End Sub

    Private Sub me_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles Me.DoubleClick
        Me.Select(FD.GetSelStart(Me.SelectionStart), FD.GetSelLen(Me.SelectionStart))
    End Sub

    Private Sub ShowToolTip()
        Try

            Dim selStart As Integer = Me.SelectionStart
            Dim mesg As String = ""
            TT.BackColor = _BackcolorTooltip
            TT.Active = True
            Select Case _FarsyDateStyle
                Case ENFarsyDateStyle.DisplayToolTip
                    ' Converts the text to Miladi and back to a Shamsi date in words; only
                    ' DisplayToolTip (and Persian) gets a message, none shows an empty one, and
                    ' any other value returns without showing.
                    mesg = (New CLSCalendar).Miladi2ShamsiFarsi((New CLSCalendar).Shamsi2Miladi(Me.Text))
                Case ENFarsyDateStyle.none
                    mesg = ""
                Case Else
                    Return
            End Select
            TT.RemoveAll()
            ' The tooltip shows just below the control for ToolTipDelay milliseconds.
            TT.Show(mesg, Me, 0, Me.Height, ToolTipDelay)
        Catch ex As Exception

        End Try
    End Sub
    Private Sub FarsiDate_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown
        Dim str As String = Me.Text
        ' Suppressing the key stops the character from being typed; all edits come from
        ' ProgressKey's returned text.
        e.Handled = True
        e.SuppressKeyPress = True
        Dim StartSel As Integer = Me.SelectionStart
        Dim SellLen As Integer = Me.SelectionLength
        Dim s As String = FD.ProgressKey(e, str, StartSel, SellLen)
        Me.SelectionLength = SellLen
        Me.SelectionStart = StartSel
        Dim se As Integer = Me.SelectionStart
        Dim le As Integer = Me.SelectionLength

        Select Case s
            Case ""
                ' An empty result comes from the clear key (Space by default).
                If AllowNull Then
                    Me.Text = s
                Else
                    Me.Text = CLSCalendar.MiladiToShamsi(Now)
                End If
            Case Else
                Me.Text = s

        End Select
        Me.SelectionStart = se
        Me.SelectionLength = le
    End Sub

    Dim cls As New CLSCalendar
    Private Sub FarsiDate_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Me.TextChanged
        ' Reads the parts from the shared cls right after Miladi2Shamsi fills D, Y and M, so the
        ' call must come first.
        cls.Miladi2Shamsi(Me.MiladiDate)
        Me.Day = cls.D
        Me.year = CShort(cls.Y)
        Me.Month = cls.M
        ShowToolTip()
    End Sub

    Public Sub GotoStartOfMonthInThisYear(ByVal ShamsiMonth As enMonth)
        ' Converts today only to get the current Shamsi year from cls.Y.
        cls.Miladi2Shamsi(Now.Date)
        GotoStartOfMonth(ShamsiMonth, cls.Y)
    End Sub

    Public Sub GotoStartOfMonth(ByVal ShamsiMonth As enMonth, ByVal Year As Integer)
        ' Builds "year/month/1" from the enum's numeric value; MiladiDate's setter then sets the
        ' text.
        Me.MiladiDate = cls.Shamsi2Miladi(Year.ToString & "/" & Val(ShamsiMonth).ToString & "/1")
    End Sub

    Public Sub GotoEndOfMonthInThisYear(ByVal ShamsiMonth As enMonth)
        cls.Miladi2Shamsi(Now.Date)
        GotoEndOfMonth(ShamsiMonth, cls.Y)
    End Sub

    Public Sub GotoEndOfMonth(ByVal ShamsiMonth As enMonth, ByVal Year As Integer)
        ' EndDayOfMonth supplies the last day for that month and year, which becomes the day part
        ' of the date string.
        Dim EndDayOfMonthInThisYear As Integer = cls.EndDayOfMonth(CShort(ShamsiMonth), Year)
        Me.MiladiDate = cls.Shamsi2Miladi(Year.ToString & "/" & Val(ShamsiMonth).ToString & "/" & EndDayOfMonthInThisYear.ToString)
    End Sub
    Public Sub Today()
        ' Now.Date is midnight, so _time becomes zero as well as the text moving to today.
        Me.MiladiDate = Now.Date
    End Sub

End Class
''' <summary>
''' Shared helpers and settings behind FarsiDate's keyboard editing; the key bindings and step sizes
''' are Shared, so they are the same for all instances.
''' </summary>
Friend Class FD
    Friend Shared _Year As Short, _Month As Short, _Day As Short
    Friend Shared _AllowNull As Boolean = False
    Friend Shared _ClearKey As Integer = Keys.Space
    Friend Shared _TodayKey As Integer = Keys.Escape
    Friend Shared _AddYearWithStepKey As Integer = Keys.Y
    Friend Shared _AddMonthWithStepKey As Integer = Keys.M
    Friend Shared _AddDayWithStepKey As Integer = Keys.D
    Friend Shared _YearStep As Short = 1
    Friend Shared _MonthStep As Short = 1
    Friend Shared _DayStep As Short = 1


    Friend Shared Function GetSelStart(ByVal SelStart As Integer) As Object
        Select Case SelStart
            ' The three ranges cover every integer, so the final Return 0 is never reached; a
            ' caret at 4 (after the year) still selects the year.
            Case Is <= 4
                Return 0
            Case 5 To 7
                Return 5
            Case Is >= 8
                Return 8
        End Select
        Return 0
    End Function

    Friend Shared Function GetSelLen(ByVal SelStart As Integer) As Object
        Select Case SelStart
            Case Is <= 4
                Return 4
            Case 5 To 7
                Return 2
            Case Is >= 8
                Return 2
        End Select
        Return 0
    End Function


    Friend Shared Function ProgressKey(ByRef e As KeyEventArgs, ByVal txt As String, ByRef SelStart As Integer, ByRef Sellen As Integer) As String
        Dim cls1 As New CLSCalendar, res As String
        ' ChangeDate always runs first; its text stands unless the key matches one of the
        ' configured keys, which then recompute from the original txt and override it, while the
        ' selection it moved is kept.
        res = ChangeDate(e, txt, SelStart, Sellen)
        Select Case e.KeyCode
            Case Is = _AddDayWithStepKey
                res = cls1.AddToShamsiDate(_DayStep, txt, CLSCalendar.ENPartDate.Day)
            Case Is = _AddMonthWithStepKey
                res = cls1.AddToShamsiDate(_MonthStep, txt, CLSCalendar.ENPartDate.Month)
            Case Is = _AddYearWithStepKey
                res = cls1.AddToShamsiDate(_YearStep, txt, CLSCalendar.ENPartDate.Year)
            Case Is = _ClearKey  'Keys.Space
                res = ""
            Case Is = _TodayKey ' Keys.Escape
                res = cls1.Miladi2Shamsi(Now.Date)
        End Select

        ' Replacing e only changes the caller's variable; the suppression set on the original
        ' arguments in KeyDown still applies.
        e = New KeyEventArgs(Keys.None)
        e.Handled = True

        Return res
    End Function

    Private Shared Function ChangeDate(ByRef e As KeyEventArgs, ByVal txt As String, ByRef SelStart As Integer, ByRef Sellen As Integer) As String
        Dim a As Short = 0
        ' Up adds 1 and Down subtracts 1 from the selected part; any other key adds 0.
        If e.KeyCode = Keys.Up Then a = 1
        If e.KeyCode = Keys.Down Then a = -1

        Dim st As String
        Dim cls1 As New CLSCalendar

        ' Right moves year→month→day→year and Left goes the other way; a caret at 4 or 7 falls to
        ' Case Else, leaving the text and selection unchanged.
        Select Case SelStart
            Case 0 To 3
                ' if year part is clicked
                Select Case e.KeyValue
                    Case Keys.Right
                        SelStart = 5 : Sellen = 2
                    Case Keys.Left
                        SelStart = 8 : Sellen = 2
                    Case Else
                        SelStart = 0 : Sellen = 4
                End Select
                st = cls1.AddToShamsiDate(a, txt, CLSCalendar.ENPartDate.Year)
            Case 5 To 6
                ' if month part is clicked
                Select Case e.KeyValue
                    Case Keys.Right
                        SelStart = 8 : Sellen = 2
                    Case Keys.Left
                        SelStart = 0 : Sellen = 4
                    Case Else
                        SelStart = 5 : Sellen = 2
                End Select
                st = cls1.AddToShamsiDate(a, txt, CLSCalendar.ENPartDate.Month)

            Case 8 To 9
                ' if day part is clicked
                Select Case e.KeyValue
                    Case Keys.Right
                        SelStart = 0 : Sellen = 4
                    Case Keys.Left
                        SelStart = 5 : Sellen = 2
                    Case Else
                        SelStart = 8 : Sellen = 2
                End Select
                st = cls1.AddToShamsiDate(a, txt, CLSCalendar.ENPartDate.Day)
            Case Else
                st = txt
        End Select
        Return st


    End Function

End Class
