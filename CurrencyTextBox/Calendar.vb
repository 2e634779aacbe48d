''' <summary>
''' The names other parts reach through Imports Calendar / using Calendar.
''' </summary>
Namespace Global.Calendar

    ''' <summary>
    ''' CurrencyTextBox.CLSCalendar under the name the other parts use.
    ''' </summary>
    Public Class CLSCalendar
        Inherits Global.CurrencyTextBox.CLSCalendar
    End Class

    ''' <summary>
    ''' Writes a whole number in Persian words, e.g. 1234 gives "یک هزار و دویست و سی و چهار".
    ''' Fractions are dropped. It covers 0 up to 999,999,999,999,999, CurrencyTextBox's largest amount.
    ''' </summary>
    Public Class CLSAdad
        Private Shared ReadOnly Yekan() As String = {"", "یک", "دو", "سه", "چهار", "پنج", "شش", "هفت", "هشت", "نه",
            "ده", "یازده", "دوازده", "سیزده", "چهارده", "پانزده", "شانزده", "هفده", "هجده", "نوزده"}
        Private Shared ReadOnly Dahgan() As String = {"", "", "بیست", "سی", "چهل", "پنجاه", "شصت", "هفتاد", "هشتاد", "نود"}
        Private Shared ReadOnly Sadgan() As String = {"", "یکصد", "دویست", "سیصد", "چهارصد", "پانصد", "ششصد", "هفتصد", "هشتصد", "نهصد"}
        Private Shared ReadOnly Bakhsh() As String = {"", " هزار", " میلیون", " میلیارد", " تریلیون"}

        Public Shared Function Adad(ByVal Number As Double) As String
            Dim N As Long = CLng(Fix(Number))
            If N = 0 Then Return "صفر"
            Dim Parts As New List(Of String)
            Dim i As Integer = 0
            Do While N > 0
                If N Mod 1000 > 0 Then Parts.Insert(0, SeRaghami(CInt(N Mod 1000)) & Bakhsh(i))
                N \= 1000
                i += 1
            Loop
            Return String.Join(" و ", Parts)
        End Function

        ''' <summary>
        ''' One group of three digits, 1 to 999.
        ''' </summary>
        Private Shared Function SeRaghami(ByVal Se As Integer) As String
            Dim Parts As New List(Of String)
            If Se >= 100 Then Parts.Add(Sadgan(Se \ 100))
            Se = Se Mod 100
            If Se >= 20 Then
                Parts.Add(Dahgan(Se \ 10))
                Se = Se Mod 10
            End If
            If Se > 0 Then Parts.Add(Yekan(Se))
            Return String.Join(" و ", Parts)
        End Function
    End Class

End Namespace
