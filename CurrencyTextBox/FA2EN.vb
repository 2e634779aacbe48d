' Turns a key press into one Latin character. Each listed Persian letter, after Text.FixString,
' gives one fixed character, and upper-case Latin letters, digits and a few signs are returned
' through Text.FixString; any other key gives an empty string.
Imports System.Windows.Forms
Public Class FA2EN

    ''' <summary>
    ''' Both alef forms give "H". The Case Else test reads the raw key char, not Harf, so a
    ''' lower-case letter such as "a" gives an empty string, while "7" gives Text.FixString("7").
    ''' </summary>
    Public Shared Function Negasht(ByRef e As KeyPressEventArgs) As String

        Dim Harf As String = Text.FixString(e.KeyChar.ToString)
        Select Case Harf
            Case "ا"
                Return "H"
            Case "آ"
                Return "H"
            Case "ب"
                Return "F"
            Case "پ"
                Return "\"
            Case "ت"
                Return "J"
            Case "ت"
                Return "J"
            Case "ث"
                Return "E"
            Case "ج"
                Return "["
            Case "چ"
                Return "]"
            Case "ح"
                Return "P"
            Case "خ"
                Return "O"
            Case "د"
                Return "N"
            Case "ذ"
                Return "B"
            Case "ر"
                Return "V"
            Case "ز"
                Return "C"
            Case "س"
                Return "S"
            Case "ش"
                Return "A"
            Case "ص"
                Return "W"
            Case "ض"
                Return "Q"
            Case "ط"
                Return "X"
            Case "ظ"
                Return "Z"
            Case "ع"
                Return "U"
            Case "غ"
                Return "Y"
            Case "ف"
                Return "T"
            Case "ق"
                Return "R"
            Case "ک"
                Return ";"
            Case "گ"
                Return """"
            Case "ل"
                Return "G"
            Case "م"
                Return "L"
            Case "ن"
                Return "K"
            Case "و"
                Return ","
            Case "ه"
                Return "I"
            Case "ی"
                Return "D"
            Case "ئ"
                Return "M"
            Case Else : If "ABCDEFGHIJKLMNOPQRSTUVWXYZ-+=/\1234567890".Contains(e.KeyChar) = True Then
                    Harf = e.KeyChar
                    Return Text.FixString(Harf.ToString)
                Else
                    Return ""
                End If
        End Select

    End Function

End Class
