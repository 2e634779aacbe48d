''' <summary>
''' The opening-balance cheques: received ones on the first tab, issued ones on the second. Each is
''' added and edited in its own form, and the lists are reloaded after OK.
''' </summary>
Public Class FRMCheckAval2re
    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Private Sub FRMCheckAval2re_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PictureBox1.Image = My.Resources.Search_Pic
        LoadData()
    End Sub

    Private Sub LoadData()
        VCheckMBindingSource.Filter = "Aval2re = True"
        VCheckSHBindingSource.Filter = "Aval2re = True"
        DSCheck2.VCheckM.Clear()
        DSCheck2.VCheckSH.Clear()
        Try
            Dim SqlDA As New SqlClient.SqlDataAdapter("Select * from VCheckM", Settings.APPSettings.DefaultCN)
            SqlDA.Fill(DSCheck2.VCheckM)
            SqlDA.SelectCommand.CommandText = "sp_PardakhtCheckSH_VSelectAll"
            SqlDA.Fill(DSCheck2.VCheckSH)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "پیغام سیستم")
        End Try
    End Sub

    Private Sub BTNInsert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNInsert.Click
        Dim F As Form
        If TCCheckKoli.SelectedTab Is TPCheckA Then
            F = New FRMCheckA2reDetail
        Else
            F = New FRMCheckSHA2re
        End If
        If F.ShowDialog() = Windows.Forms.DialogResult.OK Then LoadData()
        F.Dispose()
    End Sub

    Private Sub BTNUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNUpdate.Click
        Dim F As Form
        If TCCheckKoli.SelectedTab Is TPCheckA Then
            If IsNothing(DGCheckM.CurrentRow) Then Exit Sub
            F = New FRMCheckA2reDetail(DGCheckM(DGID.Index, DGCheckM.CurrentRow.Index).Value)
        Else
            If IsNothing(DGCheckSH.CurrentRow) Then Exit Sub
            F = New FRMCheckSHA2re(DGCheckSH(DGRID.Index, DGCheckSH.CurrentRow.Index).Value)
        End If
        If F.ShowDialog() = Windows.Forms.DialogResult.OK Then LoadData()
        F.Dispose()
    End Sub

    Private Sub DGCheckM_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGCheckM.CellContentClick
        ' The click has already made the row current, so it opens as BTNUpdate does.
        If e.RowIndex >= 0 Then BTNUpdate.PerformClick()
    End Sub
End Class
