''' <summary>
''' Turns the inherited form into a picker. The constructor stores the bank id, shows the select
''' button and locks both status checkboxes with only CBSaderNashode ticked. Enter and double-click
''' on the grid both go through BTNSelect, which closes with OK only when the grid has rows and
''' Serial is positive.
''' </summary>
Public Class FRMDasteCheckMain_Inherited

#Region "Constrctor"
    Public Sub New(ByVal BankID As Short)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        _BankID = BankID
        Me.BTNSelect.Visible = True
        Me.BTNSelect.Enabled = True
        ' Fixed filter: the user cannot change these two boxes here.
        Me.CBSaderNashode.Checked = True
        Me.CBSaderShode.Checked = False
        Me.CBSaderShode.Enabled = False
        Me.CBSaderNashode.Enabled = False
    End Sub
#End Region

#Region "Form And Controls Events"

    Public Overrides Sub DGrid_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            ' Marking Enter handled keeps the grid from also moving to the next row.
            e.Handled = True
            BTNSelect.PerformClick()
        End If
    End Sub

    Public Overrides Sub DGrid_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.BTNSelect.PerformClick()
    End Sub

    Private Sub BTNSelect_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTNSelect.Click
        ' The grid shortcuts reach here through PerformClick, so a hidden or disabled button makes
        ' them do nothing.
        If Not BTNSelect.Enabled Or Not BTNSelect.Visible Then Exit Sub
        If DGrid.RowCount > 0 Then
            If Serial > 0 Then
                Me.DialogResult = Windows.Forms.DialogResult.OK
                Me.Close()
            Else
                MessageBox.Show("هیچ سریالی انتخاب نشده است .", "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, Windows.Forms.MessageBoxOptions.RightAlign)
            End If
        Else
            MessageBox.Show("ابتدا باید دسته چک تعریف کنید ، سپس اقدام به صدور چک نمایید .", "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, Windows.Forms.MessageBoxOptions.RightAlign)
            ' An empty grid sends the user straight to BTNAdd to define one first.
            BTNAdd.PerformClick()
        End If
    End Sub

#End Region

End Class
