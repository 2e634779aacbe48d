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
        ''' <summary>
        ''' A key as the window gets it, so the box's own editing follows KeyDown.
        ''' </summary>
        Public Sub KeyMessage(ByVal Key As Keys)
            Dim M As Message = Message.Create(Handle, &H100, New IntPtr(Key), IntPtr.Zero)
            WndProc(M)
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

    <Fact>
    Public Sub EditsInTheMiddleKeepTheCaretAtTheEditedDigit()
        Thread.CurrentThread.CurrentCulture = New CultureInfo("en-US")
        Dim B As New Box
        B.Text = "1234"
        ' A 5 typed after the 2 of 1,234 gives 12,534, with the caret after the 5.
        B.Select(3, 0)
        B.Paste("5")
        Assert.Equal("12,534", Shown(B))
        Assert.Equal(4, B.SelectionStart)
        ' Delete removes the 3 after the caret, which stays after the 5.
        B.KeyMessage(Keys.Delete)
        Assert.Equal("1,254", Shown(B))
        Assert.Equal(4, B.SelectionStart)
    End Sub

End Class
