''' <summary>
''' Form that holds a list of STRCheck items for SMS. BTNFori sends with Send(True) and BTNZaman
''' with Send(False), and both then close the form; Escape closes it without sending.
''' </summary>
Public Class FRMSelectSMS
    Private _ListM As List(Of STRCheck)
    Sub New(ByVal list As List(Of STRCheck))
        ' This call is required by the designer.
        InitializeComponent()
        ' Only the reference is kept, so changes the caller makes to the list before a button is
        ' clicked are still seen by SMS.
        _ListM = list
        ' Add any initialization after the InitializeComponent() call.
    End Sub
    Private Sub FRMSelectSMS_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub BTNFori_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNFori.Click
        Dim sms As New SMS(_ListM)
        sms.Send(True)
        Me.Close()
    End Sub

    Private Sub BTNZaman_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNZaman.Click
        Dim sms As New SMS(_ListM)
        sms.Send(False)
        Me.Close()
    End Sub
End Class
