''' <summary>
''' Same wrapper as ClsCheckM for the cheque layout.
''' </summary>
Public Class ClsCheck
    ''' <summary>
    ''' Holds the Check layout for the chosen paper, with DS registered once in the constructor and
    ''' reused by each call below.
    ''' </summary>
    Private CLS As ReportGenerator
    Sub New(ByVal PaPer As Printcls.ENPrinterType, ByVal DS As DataSet)
        CLS = New ReportGenerator(STIType.Check, PaPer, DS)
    End Sub
    ''' <summary>
    ''' Returns True whenever the call returns; a failure comes back as an exception instead.
    ''' </summary>
    Public Function Print() As Boolean
        CLS.Print()
        Return True
    End Function
    Public Function PrintPreview() As Boolean
        CLS.PrintPreview()
        Return True
    End Function
    Public Function Design() As Boolean
        CLS.Design()
        Return True
    End Function
End Class
