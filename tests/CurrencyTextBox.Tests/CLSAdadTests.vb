''' <summary>
''' Checks Adad's Persian number words for zero, a number with empty middle groups, seven digits and
''' the largest fifteen-digit value, calling it both on the class and on an instance.
''' </summary>
Public Class CLSAdadTests

    <Fact>
    Public Sub AdadWritesNumbersInPersianWords()
        Assert.Equal("صفر", Calendar.CLSAdad.Adad(0))
        ' An empty group of three digits is left out.
        Assert.Equal("دو میلیون و پنج", Calendar.CLSAdad.Adad(2000005))
        Assert.Equal("یک میلیون و دویست و سی و چهار هزار و پانصد و شصت و هفت", New Calendar.CLSAdad().Adad(1234567))
        Assert.Equal("نهصد و نود و نه تریلیون و نهصد و نود و نه میلیارد و نهصد و نود و نه میلیون و نهصد و نود و نه هزار و نهصد و نود و نه",
                     Calendar.CLSAdad.Adad(999999999999999))
    End Sub

End Class
