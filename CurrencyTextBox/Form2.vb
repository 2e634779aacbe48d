''' <summary>
''' Test form: its text box turns each CR LF pair into a lone CR and puts the caret back by applying
''' the same replacement to the text before it, so a caret at 4 after "a", CR, LF, "b" lands at 3;
''' on load it shows a CLSTime difference.
''' </summary>
Public Class Form2

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Dim pos As Integer = TextBox1.SelectionStart
        Dim before As String = TextBox1.Text.Substring(0, pos).Replace(vbCrLf, vbCr)
        Dim newText As String = TextBox1.Text.Replace(vbCrLf, vbCr)
        If newText <> TextBox1.Text Then
            TextBox1.Text = newText
            TextBox1.SelectionStart = before.Length
        End If
    End Sub

    Private Sub Form2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MessageBox.Show(CLSTime.Int2Time(CLSTime.Diff(Date.Now, "2014/12/17 17:20")))
        CLSTime.Int2Time(CLSTime.Diff(Date.Now, "2014/12/17 17:20"))
    End Sub
End Class
