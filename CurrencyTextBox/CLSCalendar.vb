Imports System.Globalization
Public Class CLSCalendar
    ''' <summary>
    ''' D, M and Y hold the last parsed or converted date parts. Shamsi2Miladi, CheckShamsiDate and
    ''' Miladi2Shamsi overwrite them on every call. A failed parse can leave only some of them
    ''' updated.
    ''' </summary>
    Public D As Int16
    Public M As Int16
    Public Y As Int32
    ''' <summary>
    ''' These values choose which part GetPartday returns and which unit AddToShamsiDate adds.
    ''' </summary>
    Public Enum ENPartDate As Int16
        Year = 1
        Month = 2
        Day = 3
    End Enum
    ''' <summary>
    ''' Each shared wrapper builds its own instance, so no caller's D, M and Y fields are touched.
    ''' </summary>
    Public Shared Function ShamsiToMiladi(ByVal dateParm As String) As DateTime
        Dim objCal As New CLSCalendar
        Return objCal.Shamsi2Miladi(dateParm)

    End Function
    Public Shared Function MiladiToShamsi(ByVal DateParm As DateTime) As String
        Dim objCal As New CLSCalendar
        Return objCal.Miladi2Shamsi(DateParm)
    End Function
    ''' <summary>
    ''' For a date that may be unset (CheckMain's CLSCheckM); Nothing gives "".
    ''' </summary>
    Public Shared Function MiladiToShamsi(ByVal DateParm As DateTime?) As String
        If Not DateParm.HasValue Then Return ""
        Return MiladiToShamsi(DateParm.Value)
    End Function
    ''' <summary>
    ''' Returns today's date in the Persian calendar, in the same yyyy/MM/dd form that Miladi2Shamsi
    ''' produces.
    ''' </summary>
    Public Function Today() As String
        Return Miladi2Shamsi(Now.Date)
    End Function
    Public Function Shamsi2Miladi(ByVal DateParam As String) As DateTime
        Try
            Shamsi2Miladi = New DateTime
            DateParam = Trim(DateParam)
            ' Y is the text before the first slash, M the text between the first and last slash,
            ' and D the text after the last slash. For example, "1402/7/15" gives Y=1402, M=7,
            ' D=15. Without a slash, InStr returns 0, so Left gets length -1 and throws into the
            ' Catch.
            Y = (Left(DateParam, InStr(DateParam, "/") - 1))
            M = CInt(Mid(DateParam, InStr(DateParam, "/") + 1, InStrRev(DateParam, "/") - InStr(DateParam, "/") - 1))
            D = CInt(Mid(DateParam, InStrRev(DateParam, "/") + 1))
            Dim mCalendar As PersianCalendar = New PersianCalendar
            ' ToDateTime rejects a day beyond the month's length. A valid result carries the time
            ' 01:01:01.001, not midnight.
            Shamsi2Miladi = mCalendar.ToDateTime(Y, M, D, 1, 1, 1, 1)
        Catch ex As Exception
            ' Any parse or range failure yields today's date. CheckShamsiDate runs the same parse
            ' and reports that case as False instead.
            Shamsi2Miladi = Now.Date
        End Try
    End Function
    ''' <summary>
    ''' Uses the same parsing steps as Shamsi2Miladi. It returns True only when PersianCalendar
    ''' accepts the year, month and day.
    ''' </summary>
    Public Function CheckShamsiDate(ByVal DateParam As String) As Boolean
        Try
            Dim T As New DateTime
            DateParam = Trim(DateParam)
            Y = (Left(DateParam, InStr(DateParam, "/") - 1))
            M = CInt(Mid(DateParam, InStr(DateParam, "/") + 1, InStrRev(DateParam, "/") - InStr(DateParam, "/") - 1))
            D = CInt(Mid(DateParam, InStrRev(DateParam, "/") + 1))
            Dim mCalendar As PersianCalendar = New PersianCalendar
            T = mCalendar.ToDateTime(Y, M, D, 1, 1, 1, 1)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Probes day 31, then day 30, and otherwise answers 29. For example, month 12 of a non-leap
    ''' year fails both probes and gives 29. An invalid month or year also gives 29, where
    ''' GetDaysInMonth gives 0. Each probe overwrites D, M and Y.
    ''' </summary>
    Public Function EndDayOfMonth(ByVal CivilMonth As Int16, ByVal Civilyear As Integer) As Integer
        If CheckShamsiDate(Civilyear & "/" & CivilMonth & "/" & 31) Then
            Return 31
        End If
        If CheckShamsiDate(Civilyear & "/" & CivilMonth & "/" & 30) Then
            Return 30
        End If
        Return 29

    End Function
    Public Function Miladi2Shamsi(ByVal miladi As DateTime) As String
        Try
            Dim dateS As String = ""
            Dim mCalendar As PersianCalendar = New PersianCalendar
            dateS = mCalendar.GetYear(miladi).ToString & "/"
            ' The month and day are padded to two digits, so month 7 and day 5 of 1402 give
            ' "1402/07/05".
            If mCalendar.GetMonth(miladi) >= 10 Then
                dateS = dateS + mCalendar.GetMonth(miladi).ToString
            Else
                dateS = dateS & "0" & mCalendar.GetMonth(miladi).ToString
            End If
            dateS = dateS & "/"
            If mCalendar.GetDayOfMonth(miladi) >= 10 Then
                dateS = dateS + mCalendar.GetDayOfMonth(miladi).ToString
            Else
                dateS = dateS & "0" & mCalendar.GetDayOfMonth(miladi).ToString
            End If
            ' The fields are set only after the whole string has been built.
            Y = mCalendar.GetYear(miladi)
            M = mCalendar.GetMonth(miladi)
            D = mCalendar.GetDayOfMonth(miladi)

            Return dateS
        Catch ex As Exception
            ' Any exception from PersianCalendar yields an empty string rather than a date.
            Return ""
        End Try

    End Function
    ''' <summary>
    ''' Joins the weekday name, the day text from CLSAdad.Adad, the month name and the year,
    ''' separated by spaces. Any exception yields "".
    ''' </summary>
    Public Function Miladi2ShamsiFarsi(ByVal DatePar As Date) As String

        Try
            Dim dateS As String = ""
            Select Case DatePar.DayOfWeek
                Case DayOfWeek.Friday
                    dateS = dateS + "جمعه"
                Case DayOfWeek.Saturday
                    dateS = dateS + "شنبه"
                Case DayOfWeek.Thursday
                    dateS = dateS + "پنج شنبه"
                Case DayOfWeek.Wednesday
                    dateS = dateS + "چهار شنبه"
                Case DayOfWeek.Tuesday
                    dateS = dateS + "سه شنبه"
                Case DayOfWeek.Sunday
                    dateS = dateS + "يکشنبه"
                Case DayOfWeek.Monday
                    dateS = dateS + "دوشنبه"
            End Select
            Dim mCalendar As PersianCalendar = New PersianCalendar

            dateS = dateS + " " + CLSAdad.Adad(mCalendar.GetDayOfMonth(DatePar)) + " "
            ' GetMonth returns 1 to 12, and that number is compared with the enMonth members. A
            ' value with no matching member adds no month name.
            Select Case mCalendar.GetMonth(DatePar)
                Case enMonth.Farvardin
                    dateS = dateS + "فروردين"
                Case enMonth.Ordibehesht
                    dateS = dateS + "ارديبهشت"
                Case enMonth.Khordad
                    dateS = dateS + "خرداد"
                Case enMonth.Tir
                    dateS = dateS + "تير"
                Case enMonth.Mordad
                    dateS = dateS + "مرداد"
                Case enMonth.Shahrivar
                    dateS = dateS + "شهريور"
                Case enMonth.Mehr
                    dateS = dateS + "مهر"
                Case enMonth.Aban
                    dateS = dateS + "آبان"
                Case enMonth.Azar
                    dateS = dateS + "آذر"
                Case enMonth.Dey
                    dateS = dateS + "دي"
                Case enMonth.Bahman
                    dateS = dateS + "بهمن"
                Case enMonth.Esfand
                    dateS = dateS + "اسفند"
            End Select
            dateS = dateS & " " & mCalendar.GetYear(DatePar)
            Return dateS
        Catch ex As Exception
            Return ""
        End Try
    End Function
    ''' <summary>
    ''' Reads fixed positions: characters 0–3 for the year, 5–6 for the month and 8–9 for the day.
    ''' This matches Miladi2Shamsi output that has a four-digit year. A shorter string throws
    ''' ArgumentOutOfRangeException. A Type outside the enum returns 0, converted to "0".
    ''' </summary>
    Public Overloads Shared Function GetPartday(ByVal dat As String, ByVal Type As CLSCalendar.ENPartDate) As String
        Dim y, m, d As String

        y = dat.Substring(0, 4).ToString
        m = dat.Substring(5, 2).ToString
        d = dat.Substring(8, 2).ToString

        If (Type = ENPartDate.Year) Then
            Return y
        ElseIf (Type = ENPartDate.Month) Then
            Return m
        ElseIf (Type = ENPartDate.Day) Then
            Return d
        End If

        Return 0

    End Function
    Public Overloads Shared Function GetDaysInMonth(ByVal y As Integer, ByVal m As Integer) As Integer
        ' A non-positive year or a month outside 1–12 returns 0 instead of throwing.
        If y <= 0 Or m <= 0 Or m > 12 Then
            Return 0
        End If
        Dim calendar As PersianCalendar = New PersianCalendar()
        Return calendar.GetDaysInMonth(y, m)
    End Function

    ''' <summary>
    ''' Month and Year keep the day, or take the last day of the new month where it is shorter. An
    ''' unparsable DateSH starts from today.
    ''' </summary>
    Public Function AddToShamsiDate(ByVal Days As Integer, ByVal DateSH As String, ByVal Part As ENPartDate) As String

        Dim dt As DateTime = Shamsi2Miladi(DateSH)
        Dim daysAdd As Integer = 0

        ' Day uses DateTime.AddDays. Month and Year go through PersianCalendar so Persian month
        ' lengths apply. Any other Part adds nothing and just reformats the parsed date. For
        ' example, 5 days on "1402/01/10" gives "1402/01/15".
        Select Case Part
            Case ENPartDate.Day
                daysAdd = (Days)
            Case ENPartDate.Month
                Return Miladi2Shamsi(New PersianCalendar().AddMonths(dt, Days))
            Case ENPartDate.Year
                Return Miladi2Shamsi(New PersianCalendar().AddYears(dt, Days))
        End Select

        dt = dt.AddDays(daysAdd)
        Return Miladi2Shamsi(dt)

    End Function

End Class
