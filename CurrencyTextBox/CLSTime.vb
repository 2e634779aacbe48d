''' <summary>
''' Computes the minute difference between two date strings and formats a minute count as "hh:mm"
''' text; Int2Time drops the sign that Diff can return.
''' </summary>
Public Class CLSTime
    Public Shared Function Diff(ByVal D1 As String, ByVal D2 As String) As Integer
        Try
            If IsNothing(D1) OrElse IsNothing(D2) Then Return 0
            If String.IsNullOrEmpty(D1) OrElse String.IsNullOrEmpty(D2) Then Return 0
            ' CDate throws on text it cannot read, and the Catch then returns 0.
            Dim DD1 As Date = CDate(D1)
            Dim DD2 As Date = CDate(D2)
            If Date.TryParse(D1, DD1) AndAlso Date.TryParse(D2, DD2) Then
                ' Gives D2 minus D1, so it is negative when D2 is earlier; "10:00" to "11:30"
                ' gives 90.
                Return DateDiff(DateInterval.Minute, DD1, DD2)
            Else
                Return 0
            End If
        Catch ex As Exception
            Return 0
        End Try
    End Function
    Public Shared Function Int2Time(ByVal min As Integer) As String
        Try
            ' Both -90 and 90 give "01:30"; Integer.MinValue overflows here and yields "00:00".
            min = Math.Abs(min)
            ' Hours are not wrapped at 24, so 1500 minutes gives "25:00".
            Dim hr As Integer = min \ 60
            Dim mm As Integer = min Mod 60
            Dim ret As String = hr.ToString
            If hr < 10 Then ret = "0" & hr.ToString
            ret = ret & ":"
            If mm > 9 Then
                ret = ret & mm.ToString
            Else
                ret = ret & "0" & mm.ToString
            End If
            Return ret
        Catch ex As Exception
            Return "00:00"
        End Try
    End Function
End Class
