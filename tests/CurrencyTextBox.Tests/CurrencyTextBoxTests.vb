Imports System.Reflection.Emit

' The controls are built through libgdiplus, which two test threads at once can crash under Mono.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class CurrencyTextBoxTests

    ''' <summary>
    ''' Gives access to KeyDown, as a key press would.
    ''' </summary>
    Private Class Box
        Inherits CurrencyTextBox.CurrencyTextBox
        Public Sub Press(ByVal Key As Keys)
            OnKeyDown(New KeyEventArgs(Key))
        End Sub
    End Class

    ''' <summary>
    ''' The text the box shows: TextBoxBase.Text, read past the override that drops the grouping.
    ''' </summary>
    Private Shared Function Shown(ByVal B As TextBox) As String
        Dim M As New DynamicMethod("Shown", GetType(String), {GetType(TextBox)}, GetType(CurrencyTextBoxTests).Module, True)
        Dim IL As ILGenerator = M.GetILGenerator()
        IL.Emit(OpCodes.Ldarg_0)
        IL.Emit(OpCodes.Call, GetType(TextBoxBase).GetProperty("Text").GetGetMethod())
        IL.Emit(OpCodes.Ret)
        Return CType(M.Invoke(Nothing, {B}), String)
    End Function

    <Fact>
    Public Sub GroupsAnAmountAndValueDropsTheGrouping()
        Thread.CurrentThread.CurrentCulture = New CultureInfo("en-US")
        Dim B As New Box
        B.Text = "1234567"
        Assert.Equal("1,234,567", Shown(B))
        Assert.Equal("1234567", B.Value)
        Assert.Equal("1234567", B.Text)
    End Sub

    <Fact>
    Public Sub MultiplyKeyScalesTheAmountUpToTheLimit()
        Thread.CurrentThread.CurrentCulture = New CultureInfo("en-US")
        Dim B As New Box
        B.Text = "2500"
        B.Press(Keys.Multiply)
        Assert.Equal("2,500,000,000", Shown(B))
        ' Another 10^6 passes 10^15, so the amount stays as it was.
        B.Press(Keys.Multiply)
        Assert.Equal("2500000000", B.Value)
    End Sub

End Class
