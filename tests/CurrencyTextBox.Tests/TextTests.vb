Public Class TextTests

    <Fact>
    Public Sub FixStringMapsArabicLettersToPersianOnly()
        ' ي ى ك become ی ی ک; spaces, digits, Latin and the other letters stay, nothing is trimmed.
        Assert.Equal(" علی موسی بانک 12 ab ", CurrencyTextBox.Text.FixString(" علي موسى بانك 12 ab "))
        Assert.Equal("", CurrencyTextBox.Text.FixString(Nothing))
    End Sub

    <Fact>
    Public Sub FloatPassesDigitsAndSuppressesLettersAndASecondPoint()
        Dim Box As New TextBox With {.Text = "1.5"}
        Dim Digit As New KeyEventArgs(Keys.D7), Letter As New KeyEventArgs(Keys.A), Point As New KeyEventArgs(Keys.OemPeriod)
        For Each Key As KeyEventArgs In {Digit, Letter, Point}
            CurrencyTextBox.Float(Box, Key)
        Next
        Assert.False(Digit.SuppressKeyPress)
        Assert.True(Letter.SuppressKeyPress)
        Assert.True(Point.SuppressKeyPress)
    End Sub

End Class
