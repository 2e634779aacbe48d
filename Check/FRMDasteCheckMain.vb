' Manages the list of cheque books (DasteCheck rows) for a bank account picked in CMBBank. On load
' it fills the cheque table, then the bank table, then filters the grid by the chosen bank and the
' two SaderShode check boxes. Add, delete and keyboard shortcuts open other forms or a
' CLSDasteCheckOne object, then reload the cheque rows and reapply the filter so the grid and the
' count label stay in step. Serial and BankID expose the current row's number and the selected
' bank to callers.
Imports System.Data.SqlClient
Imports Settings
Imports Bank
Public Class FRMDasteCheckMain
    ''' <summary>
    ''' When nonzero, LoadBankData narrows the bank binding source to the row with this ID; zero
    ''' leaves every bank listed. Being Protected, derived forms can set it.
    ''' </summary>
    Protected _BankID As Short

    Private Sub BTNAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNAdd.Click
        ' The guards are repeated after DGrid.Focus because moving focus can run other handlers
        ' that disable or hide the button before the action proceeds.
        If BTNAdd.Enabled = False Then Exit Sub
        If BTNAdd.Visible = False Then Exit Sub
        DGrid.Focus()
        If BTNAdd.Enabled = False Or BTNAdd.Visible = False Then Exit Sub
        ' With no bank rows a cheque book cannot be tied to a bank, so the bank form is opened
        ' instead and the bank list is reloaded afterwards to pick up any bank added there.
        If DS.Bank_hesab.Count = 0 Then
            MessageBox.Show("برای تعریف دسته چک ابتدا باید بانک تعریف کنید .", "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign)
            Dim frmBankMain As New FRMBankHesabMain
            frmBankMain.ShowDialog()
            frmBankMain.Dispose()
            Call LoadBankData()
        Else
            ' The new cheque book form receives the selected bank ID; only an OK result triggers a
            ' reload and refilter.
            Dim frm As New FRMDasteCheck(CShort(CMBBank.SelectedValue))
            If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                LoadData()
                Call RefreshData()
            End If
            frm.Dispose()
        End If
    End Sub
    Private Sub LoadData()
        Try
            Dim cn As New SqlClient.SqlConnection(APPSettings.DefaultCN)
            ' Rows are ordered by the database function String2Int applied to Number, not by the
            ' raw Number text.
            Dim cmd As New SqlClient.SqlCommand("SELECT [Number],[BankID],[SaderShode] FROM [DasteCheck] order by dbo.String2Int([Number])", cn)
            Dim da As New SqlClient.SqlDataAdapter(cmd)
            cmd.CommandType = CommandType.Text
            ' Clearing first makes a reload replace the table contents instead of adding to them.
            DS.DasteCheck.Clear()
            cn.Open()
            ' The inner Finally closes the connection even when Fill throws; the outer Catch only
            ' shows the message, so AccessControl still runs.
            Try
                da.Fill(DS.DasteCheck)
            Finally
                cn.Close()
            End Try
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        AccessControl()
    End Sub

    Private Sub BTNDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNDelete.Click
        If BTNDelete.Enabled = False Then Exit Sub
        If BTNDelete.Visible = False Then Exit Sub
        DGrid.Focus()
        If BTNDelete.Enabled = False Or BTNDelete.Visible = False Then Exit Sub
        If DGrid.RowCount > 0 Then
            ' The default button is the second one, so pressing Enter on the prompt answers No.
            If MessageBox.Show("مایل به اعلام ابطال چک با سریال " + Serial.ToString + " هستید ؟", "هشدار", MessageBoxButtons.YesNo, MessageBoxIcon.Error, MessageBoxDefaultButton.Button2, MessageBoxOptions.RightAlign) = Windows.Forms.DialogResult.Yes Then
                Dim obj As New CLSDasteCheckOne(Serial)
                ' The grid is reloaded and refiltered only when Delete reports success.
                If obj.Delete Then
                    LoadData()
                    RefreshData()
                End If
            End If
        End If
    End Sub

    Private Sub BTNEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNEdit.Click
        If BTNEdit.Enabled = False Then Exit Sub
        If BTNEdit.Visible = False Then Exit Sub
        DGrid.Focus()
        If BTNEdit.Enabled = False Or BTNEdit.Visible = False Then Exit Sub
    End Sub
    Public ReadOnly Property Serial() As Long
        Get
            ' Returns 0 for an empty grid; otherwise parses the current row's Number cell, so a
            ' cell holding "1205" gives 1205 and non-numeric text makes Long.Parse throw.
            If DGrid.RowCount = 0 Then
                Return 0
            Else
                Return Long.Parse(DGrid(DGNumber.Index, DGrid.CurrentRow.Index).Value.ToString)
            End If
        End Get
    End Property

    Private Sub DGrid_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGrid.CellContentClick

    End Sub
    Private Sub CMBBank_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMBBank.SelectedIndexChanged
        RefreshData()
    End Sub
    Private Sub RefreshData()
        Try
            Dim Filtr As String = ""
            ' Without a selected bank or any bank rows, the method leaves the existing filter and
            ' count label untouched.
            If IsNothing(CMBBank.SelectedValue) = True Then Exit Sub
            If DS.Bank_hesab.Rows.Count = 0 Then Exit Sub
            Filtr = "BankID=" + CMBBank.SelectedValue.ToString

            ' Both boxes checked keeps the bank-only filter; one box adds its SaderShode
            ' condition, e.g. bank 3 with only CBSaderShode gives "BankID=3 and
            ' SaderShode='True'".
            If CBSaderNashode.Checked = True And CBSaderShode.Checked = True Then
            Else
                If CBSaderNashode.Checked = True Then
                    Filtr += " and SaderShode='False'"
                Else
                    If CBSaderShode.Checked = True Then
                        Filtr += " and SaderShode='True'"
                    Else
                        ' With neither box checked the two conditions cannot both hold, so the
                        ' view is empty and the count shows 0.
                        Filtr += " and SaderShode='true' and SaderShode='False'"
                    End If
                End If

            End If
            DasteCheckBindingSource.Filter = Filtr

            ' The count is read after the filter is applied, so it reflects only the visible rows.
            LBLCount.Text = "تعداد : " + DasteCheckBindingSource.Count.ToString
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub LoadBankData()
        Try
            Dim cn As New SqlClient.SqlConnection(APPSettings.DefaultCN)
            Dim cmd As New SqlClient.SqlCommand("[sp_Bank_hesab_SelectAll]", cn)
            Dim da As New SqlClient.SqlDataAdapter(cmd)
            cmd.CommandType = CommandType.StoredProcedure
            DS.Bank_hesab.Clear()
            cn.Open()
            Try
                da.Fill(DS.Bank_hesab)
            Finally
                cn.Close()
            End Try
            ' A nonzero _BankID leaves only the matching bank in the bank binding source, e.g. 4
            ' gives "ID=4".
            If _BankID <> 0 Then
                BankhesabBindingSource.Filter = "ID=" + _BankID.ToString
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub FRMDasteCheckMain_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.DialogResult = Windows.Forms.DialogResult.Cancel
                Me.Close()
            Case Keys.F7
                BTNEdit.PerformClick()
            Case Keys.Insert
                BTNAdd.PerformClick()
            Case Keys.Delete
                ' Delete acts only while the grid has focus, so the key still edits text in other
                ' controls.
                If DGrid.Focused = True Then
                    BTNDelete.PerformClick()
                End If
            Case Keys.F12
                Call Calc.show()
        End Select

    End Sub

    ''' <summary>
    ''' Cheque rows load before the bank rows, and RefreshData runs last because it needs both the
    ''' bank table and a selected bank to build its filter.
    ''' </summary>
    Private Sub FRMDasteCheckMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        LoadData()
        Call LoadBankData()
        Call RefreshData()
    End Sub
    Private Sub CBSaderNashode_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBSaderNashode.CheckedChanged
        DGrid.Focus()
        RefreshData()
    End Sub
    Private Sub CBSaderShode_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBSaderShode.CheckedChanged
        DGrid.Focus()
        RefreshData()
    End Sub
    Private Sub CMBBank_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CMBBank.KeyDown, CBSaderNashode.KeyDown, CBSaderShode.KeyDown
        ' Enter in the bank box or either check box moves focus to the grid.
        If e.KeyCode = Keys.Enter Then
            DGrid.Focus()
        End If
    End Sub

    Public Overridable Sub DGrid_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DGrid.DoubleClick
        ' An empty grid turns a double-click into Add; otherwise it acts as Edit on the current
        ' row.
        If DGrid.RowCount = 0 Then
            BTNAdd.PerformClick()
        Else
            BTNEdit.PerformClick()
        End If
    End Sub


    Public Overridable Sub DGrid_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DGrid.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Marking the key handled stops the grid's default Enter behaviour of moving to the
            ' next row, so the current row stays the one passed on to Edit.
            e.Handled = True
            BTNEdit.PerformClick()
        ElseIf e.KeyCode = Keys.F7 Then
            BTNEdit.PerformClick()
        End If

    End Sub

    Public ReadOnly Property BankID() As Short
        Get
            ' Returns 0 when no bank is selected, otherwise the selected value converted to Short.
            If IsNothing(CMBBank.SelectedValue) = True Then
                Return 0
            Else
                Return CShort(CMBBank.SelectedValue)
            End If
        End Get
    End Property
    Private Sub AccessControl()
        If VersionManagment.Code = 1000 Then

        End If

    End Sub


End Class
