''' <summary>
''' Shows a small calculator window that the user can drag or move with the keyboard. Calc.show
''' keeps at most one such window from this class: it closes and disposes the previous form before
''' it creates and shows a new one.
''' </summary>
Public Class Calc
    Private Shared _Calc As New FRMCalc
    Public Shared Sub show()
        ' Each step has its own Try, so a form that was already closed or disposed does not stop
        ' the new one from opening.
        Try
            _Calc.Close()
        Catch ex As Exception

        End Try
        Try
            _Calc.Dispose()
        Catch ex As Exception

        End Try
        Try
            _Calc = New FRMCalc()
            _Calc.Show()
        Catch ex As Exception

        End Try
    End Sub
End Class
Public Class FRMCalc
    Private _Start As New Point

    Private Sub netCalculator2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles netCalculator2.MouseDown
        ' Stores the cursor's offset from the form's corner. With the form at (100,100) and a
        ' press at (130,120), the offset is (30,20); moving the cursor to (200,150) then puts the
        ' form at (170,130).
        _Start = MousePosition - New Point(Left, Top)
    End Sub

    Private Sub netCalculator2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles netCalculator2.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Left = (MousePosition - _Start).X
            Top = (MousePosition - _Start).Y
        End If
    End Sub

    Private Sub FRMCalc_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
            Case Keys.Up
                Top -= 10
            Case Keys.Down
                Top += 10
            Case Keys.Left
                Left -= 10
            Case Keys.Right
                Left += 10
        End Select
    End Sub

    Private Sub netCalculator2_CloseClick() Handles netCalculator2.CloseClick
        DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
End Class
