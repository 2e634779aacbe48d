' Provides the dialog for creating or editing one check template record, made of a name, a
' Stimulsoft report layout kept as a string, and a picture. The parameterless constructor starts a
' record with ID 0 and calls CLSPrint.Design at once; the ID constructor fills the record from
' DAL.getInfo and rebuilds the report from its stored layout. Saving re-serializes the layout,
' requires a non-blank name, then sends the record to DAL.Add or DAL.Edit and returns OK. The Load
' handler closes the dialog when no report was built.
Imports CheckPrint.DAL
Imports CheckPrint.Class1
Imports System.Data.SqlClient
Imports CheckPrint.Clases
Public Class FRMDesigner

#Region "متد سازنده"
    ''' <summary>
    ''' Holds the record being edited; ID 0 marks a new record, which makes the save go to DAL.Add
    ''' instead of DAL.Edit.
    ''' </summary>
    Dim _str As New STRCheckPrint
    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _str.ID = 0

        ' Design runs during construction, before the form is shown, and the layout is then saved
        ' as a string into RPT so a new record has a layout even if the design button is never
        ' used.
        Dim R As New Stimulsoft.Report.StiReport
        _clsPrint = New CLSPrint(R)
        _clsPrint.Design()
        _str.RPT = _clsPrint.RPT.SaveToString
    End Sub
    Sub New(ByVal ID As Integer)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Dim R As New Stimulsoft.Report.StiReport()
        _str = DAL.getInfo(ID)
        ' getInfo has told the user that the ID is unknown; Load then closes the dialog.
        If _str.ID = 0 Then Exit Sub
        ' _clsPrint is only created after a successful lookup; FRMDesigner_Load depends on it
        ' staying Nothing otherwise.
        R.LoadFromString(_str.RPT)
        _clsPrint = New CLSPrint(R)
        Me.TXTName.Text = _str.Name
        ' A failure to assign the picture is ignored so the record still opens for editing.
        Try
            Me.PictureBox1.Image = _str.IMG
        Catch ex As Exception

        End Try
    End Sub
#End Region

    Private _clsPrint As CLSPrint
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' The layout is serialized before validation so designer changes are captured; a blank or
    ''' whitespace-only name keeps the dialog open.
    ''' </summary>
    Private Sub BTNOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNOK.Click
        _str.Name = Me.TXTName.Text
        _str.RPT = _clsPrint.RPT.SaveToString


        If _str.Name.Trim = "" Then
            Me.TXTName.Focus()
            MessageBox.Show("نام بانک چک وارد نشده است", "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign)
            Exit Sub
        End If

        ' The return values of Add and Edit are not checked, so the dialog reports OK either way.
        If _str.ID = 0 Then
            DAL.Add(_str)
        Else
            DAL.Edit(_str)
        End If
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub


    Private Sub BTNDesign_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNDesign.Click
        _clsPrint.Design()
    End Sub

    ''' <summary>
    ''' Escape cancels, Enter moves focus by sending Tab, and F5 saves.
    ''' </summary>
    Private Sub FRMDesigner_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                BTNCancel.PerformClick()
            Case Keys.Enter
                SendKeys.Send("{Tab}")
            Case Keys.F5
                BTNOK.PerformClick()
        End Select
    End Sub

    Private Sub BTNCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNCancel.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub TXTName_GiveFeedback(ByVal sender As Object, ByVal e As System.Windows.Forms.GiveFeedbackEventArgs) Handles TXTName.GiveFeedback

    End Sub

    ''' <summary>
    ''' Highlights the name box while it has focus; LostFocus restores white.
    ''' </summary>
    Private Sub TXTName_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXTName.GotFocus
        TXTName.BackColor = Color.Yellow
    End Sub

    Private Sub TXTName_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXTName.LostFocus
        TXTName.BackColor = Color.White
    End Sub

    Private Sub TXTName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXTName.TextChanged

    End Sub

    ''' <summary>
    ''' Only a single JPG can be chosen; the preview loads from the file and its bytes go into Pic,
    ''' which is stored on the next save.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Using DLG As New OpenFileDialog
            DLG.Multiselect = False
            DLG.Filter = "JPG|*.Jpg"
            If DLG.ShowDialog = Windows.Forms.DialogResult.OK Then
                Me.PictureBox1.Load(DLG.FileName)
                Dim Path As String = DLG.FileName
                _str.Pic = DAL.IMGToBinary(Path)
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Closing here ends ShowDialog without OK, so the caller does not reload its list.
    ''' </summary>
    Private Sub FRMDesigner_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If _clsPrint Is Nothing Then Me.Close()
    End Sub
End Class
