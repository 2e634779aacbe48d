Public Class TextTests

    <Fact>
    Public Sub FixStringMapsArabicLettersToPersianOnly()
        ' ي ى ك become ی ی ک; spaces, digits, Latin and the other letters stay, nothing is trimmed.
        Assert.Equal(" علی موسی بانک 12 ab ", CurrencyTextBox.Text.FixString(" علي موسى بانك 12 ab "))
        Assert.Equal("", CurrencyTextBox.Text.FixString(Nothing))
    End Sub

End Class
