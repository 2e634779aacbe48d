' Exposes the current culture's number group separator and currency decimal separator as Shared
' properties; their setters do nothing, so reads always follow NumberFormatInfo.CurrentInfo.
Imports System.Globalization
Imports System.Math


Namespace FormatNumbers
Public Class NumberFormat

    Public Shared Property NumberGroupSeparator() As String
        Get
            Return NumberFormatInfo.CurrentInfo.NumberGroupSeparator

        End Get
        Set(ByVal value As String)
        End Set
    End Property

    Public Shared Property DecimalSeparator() As String

        Get
            ' The currency decimal separator can differ from the number one in some cultures.
            Return NumberFormatInfo.CurrentInfo.CurrencyDecimalSeparator.ToString

        End Get
        Set(ByVal value As String)
        End Set
    End Property
End Class
End Namespace
