''' <summary>
''' Form that holds a list of STRPardakhtCheckSH items and hands it to SMS. BTNFori calls Send(True)
''' and BTNZaman calls Send(False), and each then closes the form, as Escape does.
''' </summary>
Public Class FRMSSMSSH

    Private _ListSH As List(Of STRPardakhtCheckSH)
    Public Sub New(ByVal list As List(Of STRPardakhtCheckSH))
        InitializeComponent()
        _ListSH = list
    End Sub
    Private Sub FRMSSMSSH_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub BTNFori_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNFori.Click
        ' A new SMS is built on each click, and it copies the list at that point, dropping null
        ' entries.
        Dim sms As New SMS(_ListSH)
        sms.Send(True)
        Me.Close()
    End Sub

    Private Sub BTNZaman_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNZaman.Click
        Dim sms As New SMS(_ListSH)
        sms.Send(False)
        Me.Close()
    End Sub
End Class
