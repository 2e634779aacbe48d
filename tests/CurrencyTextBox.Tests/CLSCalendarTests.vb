Public Class CLSCalendarTests

    <Fact>
    Public Sub ConvertsBothWaysAtMonthEndAndLeapDay()
        ' 1403 is a leap year: its Esfand, the year's last month, has 30 days; 1402's has 29.
        Assert.Equal(New Date(2025, 3, 20), Calendar.CLSCalendar.ShamsiToMiladi("1403/12/30").Date)
        Assert.Equal("1403/12/30", Calendar.CLSCalendar.MiladiToShamsi(New Date(2025, 3, 20)))
        Dim C As New Calendar.CLSCalendar
        Assert.True(C.CheckShamsiDate("1403/12/30"))
        Assert.False(C.CheckShamsiDate("1402/12/30"))
    End Sub

End Class
