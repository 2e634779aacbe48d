''' <summary>
''' The host's part: the accounting program opens the cheque module's windows from its menu. Here
''' the window is named on the command line: FRMCheck (the default), FRMCheckAval2re or
''' FRMDasteCheckMain. The module's database is Settings.APPSettings.DefaultCN.
''' </summary>
Module Program
    Sub Main(ByVal Args() As String)
        Application.EnableVisualStyles()
        Dim Name As String = If(Args.Length > 0, Args(0), "FRMCheck")
        Dim F As Form
        Try
            Select Case Name
                Case "FRMCheckAval2re"
                    F = New Check.FRMCheckAval2re
                Case "FRMDasteCheckMain"
                    F = New Check.FRMDasteCheckMain
                Case Else
                    F = New Check.FRMCheck
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "پیغام سیستم")
            Return
        End Try
        Application.Run(F)
    End Sub
End Module
