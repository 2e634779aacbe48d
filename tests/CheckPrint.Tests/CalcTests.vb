Imports System.Linq

''' <summary>
''' Checks that two calls to Calc.show leave one visible FRMCalc, then closes it so later tests
''' start without one.
''' </summary>
Public Class CalcTests

    <Fact>
    Public Sub ShowKeepsOneCalculatorWindow()
        Calc.show()
        Calc.show()
        Dim Open As FRMCalc() = Application.OpenForms.OfType(Of FRMCalc)().ToArray()
        Assert.Equal(1, Open.Length)
        Assert.True(Open(0).Visible)
        Open(0).Close()
    End Sub

End Class
