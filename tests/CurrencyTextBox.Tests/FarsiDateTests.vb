Public Class FarsiDateTests

    Private Class DateBox
        Inherits CurrencyTextBox.FarsiDate
        Public Sub Press(ByVal Key As Keys)
            OnKeyDown(New KeyEventArgs(Key))
        End Sub
    End Class

    <Fact>
    Public Sub ShortcutKeysStepDayMonthAndYear()
        Dim B As New DateBox
        B.ShamsiDate = "1403/06/31"
        B.Press(Keys.D)
        Assert.Equal("1403/07/01", B.ShamsiDate)
        ' Mehr has no 31st, so a month step from Shahrivar 31 ends at Mehr's last day.
        B.ShamsiDate = "1403/06/31"
        B.Press(Keys.M)
        Assert.Equal("1403/07/30", B.ShamsiDate)
        ' 1404 is no leap year, so Esfand 30 gives Esfand 29.
        B.ShamsiDate = "1403/12/30"
        B.Press(Keys.Y)
        Assert.Equal("1404/12/29", B.ShamsiDate)
    End Sub

    <Fact>
    Public Sub SpaceClearsOnlyWhenNullIsAllowed()
        Dim B As New DateBox
        Dim Today As String = CurrencyTextBox.CLSCalendar.MiladiToShamsi(Now)
        B.ShamsiDate = "1403/06/31"
        B.Press(Keys.Space)
        Assert.Equal(Today, B.ShamsiDate)
        B.AllowNull = True
        B.Press(Keys.Space)
        Assert.Equal("", B.ShamsiDate)
    End Sub

End Class
