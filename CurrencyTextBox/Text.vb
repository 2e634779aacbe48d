''' <summary>
''' Text helpers the other parts call as CurrencyTextBox.Text.X, or as CurrencyTextBox.Float.
''' </summary>
Public Module Text

    ''' <summary>
    ''' Turns the Arabic letter forms into the Persian ones (ي and ى into ی, ك into ک), so that typed,
    ''' stored and searched text compare equal. Nothing else changes and nothing is trimmed; Nothing
    ''' gives "".
    ''' </summary>
    <System.Runtime.CompilerServices.Extension()>
    Public Function FixString(ByVal Str As String) As String
        If Str Is Nothing Then Return ""
        Return Str.Replace(ChrW(&H64A), ChrW(&H6CC)).Replace(ChrW(&H649), ChrW(&H6CC)).Replace(ChrW(&H643), ChrW(&H6A9))
    End Function

    ''' <summary>
    ''' True for a letter or a digit, so a typed key can start a search; false for control keys.
    ''' </summary>
    Public Function IsStringOrNumber(ByVal C As Char) As Boolean
        Return Char.IsLetterOrDigit(C)
    End Function

    ''' <summary>
    ''' KeyDown filter for a decimal number: digits, one decimal point, editing and moving keys pass;
    ''' every other key is suppressed.
    ''' </summary>
    Public Sub Float(ByVal sender As Object, ByVal e As KeyEventArgs)
        If e.Modifiers <> Keys.None Then
            e.SuppressKeyPress = True
            Return
        End If
        Select Case e.KeyCode
            Case Keys.D0 To Keys.D9, Keys.NumPad0 To Keys.NumPad9, Keys.Back, Keys.Delete,
                 Keys.Left, Keys.Right, Keys.Up, Keys.Down, Keys.Home, Keys.End, Keys.Tab, Keys.Enter
            Case Keys.Decimal, Keys.OemPeriod
                Dim Box As Control = TryCast(sender, Control)
                If Box IsNot Nothing AndAlso Box.Text.Contains(".") Then e.SuppressKeyPress = True
            Case Else
                e.SuppressKeyPress = True
        End Select
    End Sub

End Module
