' Implements the FRMCheck form's handling of two check lists, the M list in DGCheckM and the SH
' list in DGCheckSH, bound through VCheckSHBindingSource and the DS dataset. Tab changes, search
' text and key presses all lead to UpdateDataCheckSH or UpdateDataCheckM, which rebuild a filter,
' refresh the totals labels and then reset which menu items and buttons are shown. Row selection
' reads the current row's hidden ID column and asks CLSCheckSH for its state to decide which
' actions appear. Both constructors must run InitializeComponent before any control is touched,
' and they fetch data before the first filter is applied.
Imports Hesab.Hesab

Partial Public Class FRMCheck
    Inherits System.Windows.Forms.Form

    Friend WithEvents LBLSanadNO As System.Windows.Forms.Label
    Friend WithEvents CheckSDID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGCheckSH_Check As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DGCheckSHIDSanad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NumberDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateSarresidDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PardakhtDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BankNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckSHStatuse As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustomerFullNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGCheckshPrice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CMSabeghe As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BTNPint_FormCheck As System.Windows.Forms.Button

    ''' <summary>
    ''' Public so callers can set or read it; nothing in this file uses it.
    ''' </summary>
    Public ID As Integer
    ''' <summary>
    ''' Set to True only through the SelectCheck property.
    ''' </summary>
    Private SelectCheckM As Boolean = False
    ''' <summary>
    ''' Set only by the list constructor, from the caller's array.
    ''' </summary>
    Public checkList() As Integer
#Region "Function"

    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Data is loaded first so the later UpdateData calls have rows to filter and total.
        FetchCheckSHData()
        UpdateCheckM()

        IDCheckM.Visible = False
        CheckSDID.Visible = False
        Try
            ' Failure to load the picture resource is swallowed so the form still opens.
            PictureBox1.Image = My.Resources.Search_Pic
        Catch ex As Exception

        End Try
        DGCheckM.Font = Settings.APPSettings.font
        DGCheckSH.Font = Settings.APPSettings.font
        TCCheckKoli.SelectedIndex = 0
        TCCheckM.SelectedIndex = 1
        ' The date boxes are filled from C's fields after converting today's date with
        ' Miladi2Shamsi, and both ranges start on the same day.
        Dim C As New Calendar.CLSCalendar
        Dim TimeSRT As String = ""
        C.Miladi2Shamsi(Now.Date)
        TXTCheckDateDay1.Value = C.D
        TXTCheckDateMonth1.Value = C.M
        TXTCheckDateYear1.Value = C.Y
        TXTCheckDateDay2.Value = C.D
        TXTCheckDateMonth2.Value = C.M
        TXTCheckDateYear2.Value = C.Y
        ' The date boxes stay disabled and the ChbFromdate and CHBToDate boxes unchecked, so no
        ' date range is in force when the form opens.
        TXTCheckDateDay1.Enabled = False
        TXTCheckDateDay2.Enabled = False

        TXTCheckDateMonth1.Enabled = False
        TXTCheckDateMonth2.Enabled = False

        TXTCheckDateYear1.Enabled = False
        TXTCheckDateYear2.Enabled = False

        ChbFromdate.Checked = False
        CHBToDate.Checked = False
        UpdateDataCheckM()
        UpdateDataCheckSH()
    End Sub

    ''' <summary>
    ''' Same setup as the parameterless constructor but keeps the passed array in checkList, and
    ''' leaves the date boxes and date checkboxes at their designer values.
    ''' </summary>
    Sub New(ByVal List() As Integer)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        checkList = List
        FetchCheckSHData()
        UpdateCheckM()

        IDCheckM.Visible = False
        CheckSDID.Visible = False
        Try
            PictureBox1.Image = My.Resources.Search_Pic
        Catch ex As Exception

        End Try
        DGCheckM.Font = Settings.APPSettings.font
        DGCheckSH.Font = Settings.APPSettings.font
        TCCheckKoli.SelectedIndex = 0
        TCCheckM.SelectedIndex = 1

        UpdateDataCheckM()
        UpdateDataCheckSH()
    End Sub
    ''' <summary>
    ''' Declared with no type, so it holds an Object; nothing in this file assigns it, and the
    ''' property returns its converted value.
    ''' </summary>
    Private _CountOFSelectedCheckM
    Public ReadOnly Property CountOFSelectedCheckM() As Integer
        Get
            Return _CountOFSelectedCheckM
        End Get
    End Property

    ''' <summary>
    ''' Reads the ID from the hidden IDCheckM column of DGCheckM's current row, so DGCheckM must
    ''' have a current row when this is called.
    ''' </summary>
    Private Function GetCheckMInfo() As STRCheck
        GetCheckMInfo = (New CLSCheckM).GetInfo(DGCheckM(IDCheckM.Index, DGCheckM.CurrentRow.Index).Value)
    End Function
    ''' <summary>
    ''' Setting True removes tabs from both tab controls and cannot be undone; setting False does
    ''' nothing.
    ''' </summary>
    Public WriteOnly Property SelectCheck() As Boolean
        Set(ByVal value As Boolean)
            If value = True Then
                Me.TCCheckKoli.TabPages(1).Dispose()
                SelectCheckM = True

                ' Pages are disposed from the highest index down so earlier indices do not shift;
                ' after 7 to 2 and then 0 are removed, only the page that was at index 1 remains
                ' in TCCheckM.
                Call Me.TCCheckM.TabPages(7).Dispose()
                Call Me.TCCheckM.TabPages(6).Dispose()
                Call Me.TCCheckM.TabPages(5).Dispose()
                Call Me.TCCheckM.TabPages(4).Dispose()
                Call Me.TCCheckM.TabPages(3).Dispose()
                Call Me.TCCheckM.TabPages(2).Dispose()
                Call Me.TCCheckM.TabPages(0).Dispose()
            End If
        End Set
    End Property
#End Region
#Region "SH"
    Private Sub TCCheckSH_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TCCheckSH.GotFocus
        SendKeys.Send("{Tab}")
    End Sub


    ''' <summary>
    ''' The form is disabled while the filter is rebuilt, then the ID column is hidden again and the
    ''' selection list is refreshed.
    ''' </summary>
    Private Sub TCCheckSH_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TCCheckSH.SelectedIndexChanged
        DGCheckSH.Focus()
        Me.Enabled = False
        ' The status column is shown only on tab 0, the only tab whose filter does not fix
        ' Statuse.
        If TCCheckSH.SelectedIndex <> 0 Then
            CheckSHStatuse.Visible = False
        Else
            CheckSHStatuse.Visible = True
        End If
        UpdateDataCheckSH()

        Me.Enabled = True
        CheckSDID.Visible = False
        RefreshSelectionListSH()
    End Sub

    Private _Key As New System.Windows.Forms.KeyEventArgs(Keys.None)

    ''' <summary>
    ''' Every key is stored in _Key before it is handled.
    ''' </summary>
    Private Sub FRMCheck_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        _Key = e
        Select Case e.KeyCode
            Case Keys.Escape
                e.Handled = True
                ' Escape closes the form with a Cancel result.
                Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
                Me.Close()
            Case Keys.F12
                Settings.Calc.show()
        End Select
        ' Letters, top-row digits and numpad digits typed anywhere except DGCheckM or the date
        ' fields send focus to the TXTCheckMSearch box.
        If ((e.KeyCode >= Keys.A) And (e.KeyCode <= Keys.Z)) _
    Or (e.KeyCode = Keys.OemSemicolon) _
    Or ((e.KeyCode >= Keys.D0) And (e.KeyCode <= Keys.D9)) _
    Or ((e.KeyCode >= Keys.NumPad0) And (e.KeyCode <= Keys.NumPad9)) _
    Or (e.KeyCode = Keys.OemCloseBrackets) _
    Or (e.KeyCode = Keys.Oemcomma) _
    Or (e.KeyCode = Keys.OemOpenBrackets) _
    Or (e.KeyCode = Keys.OemQuotes) _
    Or (e.KeyCode = Keys.OemPipe) _
    Or (e.KeyCode = Keys.Oemtilde) Then
            ' Typing inside DGCheckM or a date box is left where it is instead of moving focus to
            ' the search box.
            If DGCheckM.Focused Then Exit Sub
            If TXTCheckDateDay1.Focused Or TXTCheckDateMonth1.Focused Or TXTCheckDateYear1.Focused _
        Or TXTCheckDateDay2.Focused Or TXTCheckDateMonth2.Focused Or TXTCheckDateYear2.Focused Then
                Exit Sub
            End If
            TXTCheckMSearch.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Tab index selects the Statuse filter: 0 shows all rows, 1 to 4 map to 101, 102, 104 and 103,
    ''' in that order.
    ''' </summary>
    Private Sub UpdateDataCheckSH()
        Dim WHERE As String = ""
        Select Case TCCheckSH.SelectedIndex
            Case 0
                WHERE = ""
            Case 1
                WHERE = "Statuse=101"
            Case 2
                WHERE = "Statuse=102"
            Case 3
                WHERE = "Statuse=104"
            Case 4
                WHERE = "Statuse=103"

        End Select

        ' Search text is OR-ed across four text columns and an exact price match, then AND-ed with
        ' any status filter.
        If TXTCheckSHSearch.Text.Trim <> "" Then
            Dim SRT As String = ""
            Dim S As Decimal = Nothing
            Dim S3 As Decimal = Nothing
            ' Single quotes are doubled so the text cannot end the quoted literal in the filter
            ' expression.
            Dim s2 As String = CurrencyTextBox.Text.FixString(TXTCheckSHSearch.Text).Replace("'", "''")
            ' S stays zero when the text does not parse, so the last clause then compares Price
            ' with 0.
            Decimal.TryParse(s2, S)

            SRT = "Number like '%" & s2 & "%' or "
            SRT &= "DateSarresid like '%" & s2 & "%' or "
            SRT &= "BankName like '%" & s2 & "%' or "
            SRT &= "CustomerFullName like '%" & s2 & "%' or "
            SRT &= "Price =" & S.ToString

            ' For example, on tab 1 with search "12" the filter becomes "Statuse=101 and (Number
            ' like '%12%' or ... or Price =12)".
            If WHERE <> "" Then
                WHERE &= " and (" & SRT & ")"
            Else
                WHERE = SRT
            End If

        End If

        ' Rows are sorted by DateSarresid before the filter is applied.
        VCheckSHBindingSource.Sort = "DateSarresid"
        VCheckSHBindingSource.Filter = WHERE
        Dim SS As Decimal = Nothing
        ' The sum covers only the rows that pass the filter, since it walks the binding source
        ' rather than the table.
        For i As Integer = 0 To VCheckSHBindingSource.Count - 1
            SS += VCheckSHBindingSource.Item(i).Item("Price")
        Next
        LBLSHCountOFAll.Text = Format(DGCheckSH.RowCount, "N0")
        LBLSHSumOFAll.Text = Format(SS, "N0")
        ' Called directly with dummy arguments so the menu and buttons match the new contents even
        ' when the selection event does not fire.
        DG_SelectionChanged(New Object, New System.EventArgs)
    End Sub

    Private Sub DGCheckSH_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGCheckSH.CellClick
        ' Only clicks on the check column in a data row toggle; the header row has index -1.
        If e.ColumnIndex = DGCheckSH_Check.Index AndAlso e.RowIndex >= 0 Then
            If DGCheckSH.RowCount <= 0 Then Exit Sub
            Dim i As Integer = 0
            ' The DS.VCheckSH row whose ID matches the hidden CheckSDID value of the current grid
            ' row is found, and its Check flag is flipped, so the flag lives in the table rather
            ' than the grid cell.
            For j As Integer = 0 To DS.VCheckSH.Rows.Count - 1
                If DS.VCheckSH(j).ID = DGCheckSH(CheckSDID.Index, DGCheckSH.CurrentRow.Index).Value Then
                    i = j
                    Exit For
                End If
            Next
            DS.VCheckSH(i).Check = Not DS.VCheckSH(i).Check
            RefreshSelectionListSH()
        End If

    End Sub


    Private Sub DG_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DGCheckSH.KeyDown
        ' Enter opens the CMCheckSH drop-down at the mouse position instead of moving to the next
        ' row.
        If e.KeyCode = Keys.Enter Then
            e.Handled = True
            CMCheckSH.DropDown.Show(MousePosition.X, MousePosition.Y)

        ElseIf e.KeyCode = Keys.Space Then
            If DGCheckSH.RowCount <= 0 Then Exit Sub
            ' In the check column the checkbox cell handles Space itself, so the manual toggle
            ' runs only for the other columns; the list is refreshed either way.
            If DGCheckSH.CurrentCell.ColumnIndex <> DGCheckSH_Check.Index Then
                Dim i As Integer = 0
                For j As Integer = 0 To DS.VCheckSH.Rows.Count - 1
                    If DS.VCheckSH(j).ID = DGCheckSH(CheckSDID.Index, DGCheckSH.CurrentRow.Index).Value Then
                        i = j
                        Exit For
                    End If
                Next
                DS.VCheckSH(i).Check = Not DS.VCheckSH(i).Check
            End If
            RefreshSelectionListSH()
        End If
    End Sub

    ''' <summary>
    ''' With no current row this returns at once.
    ''' </summary>
    Private Sub EditCheckSH()
        Dim IDCheckSH As Integer = 0
        If DGCheckSH.RowCount = 0 Then Exit Sub
        Dim x As New CLSCheckSH
        IDCheckSH = DGCheckSH(CheckSDID.Index, DGCheckSH.CurrentRow.Index).Value
        ' The ID is replaced by the check's IDSanad; 0 sends the user to FRMCheckSHA2re with the
        ' check's own ID, any other value to FRMPardakht with that IDSanad.
        IDCheckSH = x.GetInfo(IDCheckSH).IDSanad

        If IDCheckSH = 0 Then
            IDCheckSH = DGCheckSH(CheckSDID.Index, DGCheckSH.CurrentRow.Index).Value
            Dim Frm As New FRMCheckSHA2re(IDCheckSH)
            ' Data is fetched again only when the dialog returns OK.
            If Frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                FetchCheckSHData()
            End If
            Frm.Dispose()
        Else
            Dim FRM As New Pardakht.FRMPardakht(IDCheckSH)
            If FRM.ShowDialog() = Windows.Forms.DialogResult.OK Then
                FetchCheckSHData()
            End If
            FRM.Dispose()

        End If

    End Sub


#End Region
#Region "Menu SH"
    ''' <summary>
    ''' Every menu item and button is hidden first, then only those that fit the current row's state
    ''' are shown again.
    ''' </summary>
    Private Sub DG_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DGCheckSH.SelectionChanged
        If IsNothing(DGCheckSH) Then Exit Sub
        ToolStripSeparator4.Visible = True
        Dim IDCheckSD As Integer = 0
        ' With an empty grid only the two add items stay visible, since no row exists to act on.
        If DGCheckSH.RowCount = 0 Then
            For Each item In CMCheckSH.DropDownItems
                item.visible = False
            Next
            For Each item In FlowLayoutPanel2.Controls
                If TypeOf item Is Button Then
                    CType(item, Button).Visible = False
                End If
            Next
            CMAddCheckSHA2re.Visible = True
            CMAddCheckSH.Visible = True
            Exit Sub
        Else
            For Each item In CMCheckSH.DropDownItems
                item.visible = False
            Next
            For Each item In FlowLayoutPanel2.Controls
                If TypeOf item Is Button Then
                    CType(item, Button).Visible = False
                End If
            Next

        End If
        IDCheckSD = 0

        ' Without a current row the add items also stay hidden.
        If IsNothing(DGCheckSH.CurrentRow) = True Then Exit Sub
        IDCheckSD = DGCheckSH(CheckSDID.Index, DGCheckSH.CurrentRow.Index).Value
        CMAddCheckSHA2re.Visible = True
        CMAddCheckSH.Visible = True
        ToolStripSeparator2.Visible = True
        'ebtal-barBargasht-pardaht-chek pardakhtShodePardakhtani
        CMCheckSHViewSanad.Visible = True
        ToolStripSeparator3.Visible = True
        Dim ST As STRPardakhtCheckSH
        Dim CSH As New CLSCheckSH
        ' The state comes from CLSCheckSH.GetCheckST for the selected ID, not from the grid cell.
        ST.Status = CSH.GetCheckST(IDCheckSD)
        ' Each state shows a matching pair of button and menu item; Pardakhtani shows three pairs,
        ' and a state not listed shows no state actions at all.
        Select Case ST.Status
            Case ENCheckSH.BargashtShode
                BTNSHBargashty2Pardakhtani.Visible = True
                CMBargashtyTpPardakhtaniCheckSH.Visible = True
            Case ENCheckSH.BatelShode
                BTNSHBatel2Pardakhtani.Visible = True
                CMBatelToPardakhtaniCheckSH.Visible = True
            Case ENCheckSH.Pardakhtani
                BTNSHPardakht.Visible = True
                BTNSHEbtal.Visible = True
                BTNSHBargasht.Visible = True

                CMPardakhtCheckSH.Visible = True
                CMEbtalCheckSH.Visible = True
                CMBargashtCheckSH.Visible = True
            Case ENCheckSH.vosolShode
                BTNSHPardakhtShode2Pardakhtani.Visible = True
                CMPardakhtShode2PardakhtaniCheckSH.Visible = True

        End Select
    End Sub

#End Region
#Region "Tab M & Koli"
    Private Sub TCCheckKoli_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TCCheckKoli.GotFocus
        SendKeys.Send("{Tab}")
    End Sub
    ''' <summary>
    ''' Changing the outer tab resets the inner tab control on the chosen page to its index 1.
    ''' </summary>
    Private Sub TCCheckKoli_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TCCheckKoli.SelectedIndexChanged
        If TCCheckKoli.SelectedIndex = 0 Then
            TCCheckM.SelectedIndex = 1
        ElseIf TCCheckKoli.SelectedIndex = 1 Then
            TCCheckSH.SelectedIndex = 1
        End If
    End Sub
    Private Sub TCCheckM_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TCCheckM.GotFocus
        SendKeys.Send("{Tab}")
    End Sub
    ''' <summary>
    ''' The form is disabled while DGCheckM is refiltered, and DGSTCheckM is visible only on tab 0.
    ''' </summary>
    Private Sub TCCheckM_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TCCheckM.SelectedIndexChanged

        DGCheckM.Focus()
        Me.Enabled = False
        If TCCheckM.SelectedIndex <> 0 Then
            Me.DGSTCheckM.Visible = False
        Else
            DGSTCheckM.Visible = True
        End If
        UpdateDataCheckM()

        Me.Enabled = True
    End Sub

#End Region



End Class
