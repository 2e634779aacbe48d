' Runs the cheque-management form's actions for two grids: DGCheckM for the M cheques and
' DGCheckSH for the SH cheques. Each action reads the ticked cheques from its grid, or the current
' row when none are ticked. It passes that list to a shared method on CLSCheckM or
' CLSCheckChangeSHST, then reloads the grid through UpdateCheckM or through FetchCheckSHData
' followed by UpdateDataCheckSH. Toolbar buttons do no work of their own; they forward to
' context-menu items with PerformClick. Entering a tab decides which of the two menus is enabled.
' The date-range boxes chain focus on Enter and re-filter the M grid on every change.
Imports Settings
Partial Public Class FRMCheck
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each radio-button click handler here only forwards to the matching CheckM method, so any
    ''' change in behaviour belongs in that method rather than here.
    ''' </summary>
    Private Sub RBMOdat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CheckMOdat()
    End Sub

    Private Sub RBMBargashty2Ghabl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CheckMBargashty2Ghabl()
    End Sub

    Private Sub RBMVagozar2Mojod_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CheckMVagozar2Mojood()
    End Sub

    Private Sub RBMNaghd2Mojood_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CheckMNaghd2Mojood()
    End Sub

    Private Sub RBMBatel2Mojood_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CheckMBatelShode2Mojood()
    End Sub

    Private Sub RBMVosol2Vagozar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CheckMVosolShode2Vagozar()
    End Sub
    'اعلام شده که آماده واگذاری است
    Private Sub CheckMVagozar()
        ' The bank-account dialog supplies f.ID, and nothing is sent to CLSCheckM.VagozarKardan
        ' unless the dialog closes with OK. Printing happens before UpdateCheckM, so the second
        ' CheckMGetSelectedList call reads the same ticked rows as the first.
        Dim f As New Bank.FRMBankHesabInherited
        If f.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim Result = CLSCheckM.VagozarKardan(CheckMGetSelectedList, f.ID)
            If Result Then
                If Settings.Check.FRMBedihiTalab.PrintVagozari Then PrintFormeVagozari(f.ID, CheckMGetSelectedList)
                UpdateCheckM()
            End If
        End If
        ' Forms shown with ShowDialog are not disposed when they close, so the dialog is released
        ' here whatever result it returned.
        f.Dispose()
    End Sub

    Private Sub checkMBargasht()
        Dim Result As String = "" 'اعلام شده و برگشت خورده است
        Result = CLSCheckM.BargashtZadan(CheckMGetSelectedList)
        ' BargashtZadan returns a string rather than a Boolean. Any value other than the literal
        ' text "False" counts as success and is shown to the user as the document number.
        If Result <> "False" Then
            MessageBox.Show("چک (ها) طی شماره سند " & Result & " برگشت گردید", "شماره سند", MessageBoxButtons.OK, MessageBoxIcon.Information, System.Windows.Forms.MessageBoxDefaultButton.Button1, System.Windows.Forms.MessageBoxOptions.RightAlign)
            UpdateCheckM()
        End If
    End Sub

    Private Sub CheckMNaghd()
        ' The chosen F.ID is passed with the selection to NaghdKardan. Cancelling the dialog skips
        ' the call entirely, and the form is still disposed afterwards.
        Dim F As New Sandogh.FRMSandogh_Inherited
        Dim Result As String = ""
        If F.ShowDialog = Windows.Forms.DialogResult.OK Then
            Result = CLSCheckM.NaghdKardan(CheckMGetSelectedList, F.ID)
            ' This uses the same "False" sentinel as checkMBargasht: the returned text is either
            ' that word or the number shown in the message, after which the grid is reloaded.
            If Result <> "False" Then
                MessageBox.Show("چک (ها) طی شماره سند " & Result & " نقد گردید", "شماره سند", MessageBoxButtons.OK, MessageBoxIcon.Information, System.Windows.Forms.MessageBoxDefaultButton.Button1, System.Windows.Forms.MessageBoxOptions.RightAlign)
                UpdateCheckM()
            End If
        End If
        F.Dispose()
    End Sub
    Private Sub CheckMBatel()
        ' These one-line actions call a Boolean CLSCheckM method with the current selection. The
        ' grid is reloaded only when that method returns True, so a failed action leaves the rows
        ' on screen unchanged.
        If CLSCheckM.Ebtal(CheckMGetSelectedList) Then UpdateCheckM()
    End Sub
    Private Sub CheckMVosol()
        Dim Result As String = ""
        ' VosolKardan needs no dialog. It follows the same string-result rule as the cashing and
        ' bounce actions.
        Result = CLSCheckM.VosolKardan(CheckMGetSelectedList)
        If Result <> "False" Then
            MessageBox.Show("چک (ها) طی شماره سند " & Result & " وصول گردید", "شماره سند", MessageBoxButtons.OK, MessageBoxIcon.Information, System.Windows.Forms.MessageBoxDefaultButton.Button1, System.Windows.Forms.MessageBoxOptions.RightAlign)
            UpdateCheckM()
        End If
    End Sub

    Private Sub CheckMOdat()
        If CLSCheckM.OdatKardan(CheckMGetSelectedList) Then UpdateCheckM()
    End Sub
    Private Sub CheckMBargashty2Ghabl()
        If CLSCheckM.Bargashty2Ghabl(CheckMGetSelectedList) Then UpdateCheckM()
    End Sub
    Private Sub CheckMVagozar2Mojood()
        If CLSCheckM.Vagozar2Mojood(CheckMGetSelectedList) Then UpdateCheckM()
    End Sub
    Private Sub CheckMNaghd2Mojood()
        If CLSCheckM.Naghd2Mojood(CheckMGetSelectedList) Then UpdateCheckM()
    End Sub
    Private Sub CheckMBatelShode2Mojood()
        If CLSCheckM.Batel2Mojood(CheckMGetSelectedList) Then UpdateCheckM()
    End Sub

    Private Sub CheckMVosolShode2Vagozar()
        If CLSCheckM.Vosol2Vagozar(CheckMGetSelectedList) Then UpdateCheckM()
    End Sub

    ''' <summary>
    ''' Returns Nothing when the grid has no rows or a ticked cheque cannot be looked up. If no box
    ''' is ticked, the current row is used instead, so every action always has at least one cheque
    ''' to work on.
    ''' </summary>
    Public Function CheckMGetSelectedList() As List(Of STRCheck)
        ' Errors do not stop the method. If the grid has no current row, the fallback lookup fails
        ' and is skipped, so the method returns an empty list rather than raising. A ticked cheque
        ' that cannot be looked up is shown and Nothing is returned, so no action runs on the rest.
        On Error Resume Next
        Dim List As New List(Of STRCheck)
        Dim CLS As New CLSCheckM
        If DGCheckM.RowCount = 0 Then Return Nothing
        For i = 0 To DGCheckM.RowCount - 1
            ' The tick column is compared with True row by row, so the list keeps the grid's
            ' display order. For example, ticks on rows 1 and 3 give a list of those two cheques
            ' in that order.
            If DGCheckM(CheckMSelected.Index, i).Value = True Then
                Dim Info As STRCheck = CLS.GetInfo(DGCheckM(IDCheckM.Index, i).Value)
                ' Err is checked straight after GetInfo, so one failed lookup shows its error and
                ' discards every cheque gathered so far.
                If Err.Number <> 0 Then
                    MessageBox.Show(Err.Description, "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign)
                    Return Nothing
                End If
                List.Add(Info)
            End If
        Next
        ' This is the fallback for when nothing is ticked. With five rows, no ticks and the cursor
        ' on row 2, the list holds just row 2's cheque.
        If List.Count = 0 AndAlso DGCheckM.RowCount > 0 Then
            List.Add(CLS.GetInfo(DGCheckM(IDCheckM.Index, DGCheckM.CurrentRow.Index).Value))
        End If
        Return List
    End Function

    Private Sub TPCheckA_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TPCheckA.Enter
        ' The SH menu is disabled on tab A and the M menu on tab SH, so each tab's menu can only
        ' act on its own grid.
        CMCheckSH.Enabled = False ' فعال یا غیر فعال کردن منوی فرعی
        CMCheckM.Enabled = True
    End Sub

    Private Sub TPCheckSH_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TPCheckSH.Enter
        CMCheckSH.Enabled = True
        CMCheckM.Enabled = False
    End Sub

    Private Sub CMCheckM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMCheckM.Click
        Dim Xlocation As Integer = 0
        Dim Ylocatin As Integer = 0

        ' Y is twice the menu height plus 2, for example 24 + 24 + 2 = 50. X is the form width
        ' minus CMA's width, so CMA's right edge lines up with the form's width.
        Ylocatin = CMCheckM.Height + CMCheckM.Height + 2
        Xlocation = Me.Width - CMA.Width

        CMA.Show(Xlocation, Ylocatin)
    End Sub

    Private Sub BTNVagozar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTNVagozar.Click
        ' Each toolbar button raises the matching CMA menu item's Click through PerformClick, so
        ' the button and the menu item share one handler. Nothing runs unless the button is both
        ' enabled and visible at that moment.
        If BTNVagozar.Enabled And BTNVagozar.Visible Then
            CMAVagozar.PerformClick()
        End If
    End Sub

    Private Sub BTNBargasht_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTNBargasht.Click
        If BTNBargasht.Enabled And BTNBargasht.Visible Then
            CMABargasht.PerformClick()
        End If
    End Sub

    Private Sub BTNNaghd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTNNaghd.Click
        If BTNNaghd.Enabled And BTNNaghd.Visible Then
            CMANaghd.PerformClick()
        End If
    End Sub

    Private Sub BTNBatel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTNBatel.Click
        If BTNBatel.Enabled And BTNBatel.Visible Then
            CMABatel.PerformClick()
        End If
    End Sub

    Private Sub BTNVosool_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTNVosool.Click
        If BTNVosool.Enabled And BTNVosool.Visible Then
            CMAVosool.PerformClick()
        End If
    End Sub

    Private Sub BTNOdat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTNOdat.Click
        If BTNOdat.Enabled And BTNOdat.Visible Then
            CMAOdat.PerformClick()
        End If
    End Sub

    Private Sub BTNBargasht2Ghabl_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTNBargasht2Ghabl.Click
        If BTNBargasht2Ghabl.Enabled And BTNBargasht2Ghabl.Visible Then
            CMAConvertBargashty2Ghabl.PerformClick()
        End If
    End Sub

    Private Sub BTNVagozar2Mojood_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTNVagozar2Mojood.Click
        If BTNVagozar2Mojood.Enabled And BTNVagozar2Mojood.Visible Then
            CMAConvertVagozar2Mojood.PerformClick()
        End If
    End Sub

    Private Sub BTNNaghd2Mojood_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTNNaghd2Mojood.Click
        If BTNNaghd2Mojood.Enabled And BTNNaghd2Mojood.Visible Then
            CMAConvertNaghd2Mojood.PerformClick()
        End If
    End Sub

    Private Sub BTNBatel2Mojood_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTNBatel2Mojood.Click
        If BTNBatel2Mojood.Enabled And BTNBatel2Mojood.Visible Then
            CMAConvertBatel2Mojood.PerformClick()
        End If
    End Sub

    Private Sub BTNVosool2Vagozar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTNVosool2Vagozar.Click
        If BTNVosool2Vagozar.Enabled And BTNVosool2Vagozar.Visible Then
            CMAConvertVosol2Vagozar.PerformClick()
        End If
    End Sub

#Region "چک های شخصی"

    ''' <summary>
    ''' Each SH action handles both its button and its menu item. The return value of the
    ''' CLSCheckChangeSHST call is not examined, so the data is always refetched and re-filtered
    ''' afterwards.
    ''' </summary>
    Private Sub BTNSHPardakht_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNSHPardakht.Click, CMPardakhtCheckSH.Click
        CLSCheckChangeSHST.Pardakht(CheckSHGetSelectedList)
        FetchCheckSHData()
        UpdateDataCheckSH()
    End Sub

    Private Function getCheckSHID() As Integer
        ' An empty grid yields 0; otherwise the value is the hidden CheckSDID cell of the current
        ' row, converted to Integer.
        If DGCheckSH.RowCount = 0 Then Return 0
        Return DGCheckSH(CheckSDID.Index, DGCheckSH.CurrentRow.Index).Value
    End Function

    Private Sub BTNSHEbtal_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTNSHEbtal.Click, CMEbtalCheckSH.Click
        CLSCheckChangeSHST.Ebtal(CheckSHGetSelectedList)
        FetchCheckSHData()
        UpdateDataCheckSH()
    End Sub

    Private Sub BTNSHBargasht_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTNSHBargasht.Click, CMBargashtCheckSH.Click
        CLSCheckChangeSHST.Bargasht(CheckSHGetSelectedList)
        FetchCheckSHData()
        UpdateDataCheckSH()
    End Sub

    Private Sub BTNSHPardakhtShode2Pardakhtani_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTNSHPardakhtShode2Pardakhtani.Click, CMPardakhtShode2PardakhtaniCheckSH.Click
        CLSCheckChangeSHST.PardakhtShode2Pardakhtani(CheckSHGetSelectedList)
        FetchCheckSHData()
        UpdateDataCheckSH()
    End Sub

    Private Sub BTNSHBatel2Pardakhtani_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTNSHBatel2Pardakhtani.Click, CMBatelToPardakhtaniCheckSH.Click
        CLSCheckChangeSHST.Ebtal2Pardakhtani(CheckSHGetSelectedList)
        FetchCheckSHData()
        UpdateDataCheckSH()
    End Sub

    Private Sub BTNSHBargashty2Pardakhtani_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTNSHBargashty2Pardakhtani.Click, CMBargashtyTpPardakhtaniCheckSH.Click
        CLSCheckChangeSHST.Bargashty2Pardakhtani(CheckSHGetSelectedList)
        FetchCheckSHData()
        UpdateDataCheckSH()
    End Sub

    Private Sub CMCheckSHViewSanad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMCheckSHViewSanad.Click
        EditCheckSH()
    End Sub

    Private Sub CMAddCheckSHA2re_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMAddCheckSHA2re.Click
        Dim f As New FRMCheckSHA2re
        ' ShowDialog's DialogResult is converted to Boolean here. Any result other than None,
        ' Cancel included, therefore counts as true and reloads the SH data.
        If f.ShowDialog Then
            FetchCheckSHData()
        End If
        f.Dispose()
    End Sub


    Private Sub CMAAddNewAvale2re_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMAAddNewAvale2re.Click
        Dim F As New FRMCheckA2reDetail
        ' Only OK reloads the M grid; any other result just disposes the detail form.
        If F.ShowDialog() = DialogResult.OK Then
            UpdateCheckM()
        End If
        F.Dispose()
    End Sub

    Private Sub CMAddCheckSH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMAddCheckSH.Click
        Dim F As New Pardakht.FRMPardakht
        ' On OK both steps run in order: FetchCheckSHData reloads the data, then UpdateDataCheckSH
        ' applies the display update.
        If F.ShowDialog() = DialogResult.OK Then
            FetchCheckSHData()
            UpdateDataCheckSH()
        End If
        F.Dispose()
    End Sub


#End Region

    Private Sub LBLRas_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LBLRas.LinkClicked
        DGCheckM.Focus()
        ' The selection is read twice: once to stop when it is Nothing, and again to pass to
        ' FRMRas together with the current time.
        If IsNothing(CheckMGetSelectedList()) Then Exit Sub
        Dim F As New FRMRas(CheckMGetSelectedList(), Now)
        F.ShowDialog()
        F.Dispose()
    End Sub

    Private Sub DGCheckM_RowStateChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowStateChangedEventArgs) Handles DGCheckM.RowStateChanged
        ' RowStateChanged fires for every selection or state change of a row, so the M totals are
        ' recomputed each time.
        RefreshSelectionListM()
    End Sub

    Private Sub RefreshSelectionListSH()
        ' Totals are rebuilt from scratch on each call. Any error ends the method silently and
        ' leaves the labels with their previous text.
        Try
            Dim Count As Integer = 0
            Dim Sum As Decimal = 0
            Dim SumOfAll As Decimal = 0
            ' MultiSelect is switched on again at every refresh, whatever the designer set.
            DGCheckSH.MultiSelect = True
            For i As Integer = 0 To DGCheckSH.RowCount - 1
                ' The all-rows sum reads Price from the binding source at the same index i as the
                ' grid row, so it relies on grid rows and binding-source items staying in the same
                ' order.
                SumOfAll += VCheckSHBindingSource.Item(i).Item("Price")
                ' Take three rows priced 100, 200 and 300 with only the second ticked. Count
                ' becomes 1, Sum 200 and SumOfAll 600, and only that row turns aqua.
                If DGCheckSH(DGCheckSH_Check.Index, i).Value = True Then
                    DGCheckSH.Rows(i).DefaultCellStyle.BackColor = Color.Aqua
                    Sum += DGCheckSH(DGCheckshPrice.Index, i).Value
                    Count += 1
                Else
                    ' The back colour is written only when it is not already white, which avoids
                    ' restyling every unticked row on each refresh.
                    If DGCheckSH.Rows(i).DefaultCellStyle.BackColor <> Color.White Then DGCheckSH.Rows(i).DefaultCellStyle.BackColor = Color.White
                End If
            Next
            ' "N0" formats the figures with group separators and no decimal places.
            LBLSHCountOFSelected.Text = Format(Count, "N0") & " فقره "
            LBLSHSelectedSum.Text = Format(Sum, "N0") & " ریال "
            LBLSHCountOFAll.Text = Format(DGCheckSH.RowCount, "N0") & " فقره "
            LBLSHSumOFAll.Text = Format(SumOfAll, "N0") & " ریال "

        Catch
        End Try
    End Sub

    Private Sub DGCheckM_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGCheckM.RowEnter
        RefreshSelectionListM()
    End Sub


    Private Sub FRMCheck_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' Typing inside any search or date box is left alone, so these boxes keep their own
        ' keystrokes.
        If TXTCheckMSearch.Focused Or TXTCheckSHSearch.Focused Or TXTCheckDateDay1.Focused Or TXTCheckDateDay2.Focused Or TXTCheckDateMonth1.Focused Or TXTCheckDateMonth2.Focused Or TXTCheckDateYear1.Focused Or TXTCheckDateYear2.Focused Then Exit Sub

        ' A printable key pressed elsewhere moves focus to the search box of the active tab, which
        ' is found by comparing tab captions. The box's text is replaced with that one character.
        If CurrencyTextBox.Text.IsStringOrNumber(e.KeyChar) Then
            If TCCheckKoli.SelectedTab.Text = TPCheckA.Text Then
                TXTCheckMSearch.Focus()
                TXTCheckMSearch.Text = e.KeyChar
                ' A SelectionStart past the text length is clamped to the end, so the caret lands
                ' after the typed character.
                TXTCheckMSearch.SelectionStart = 100
            ElseIf TCCheckKoli.SelectedTab.Text = TPCheckSH.Text Then
                TXTCheckSHSearch.Focus()
                TXTCheckSHSearch.Text = e.KeyChar
                TXTCheckSHSearch.SelectionStart = 100
            End If
        End If
    End Sub

    Private Sub FRMCheck_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BTNPrintCheckM.BackgroundImage = My.Resources.PrintIcon
        BTNPrintCheckSH.BackgroundImage = My.Resources.PrintIcon
        PictureBox1.Image = My.Resources.Search_Pic
        PictureBox2.Image = My.Resources.Search_Pic
        ' The ID columns are hidden from view, but CheckMGetSelectedList and getCheckSHID still
        ' read their values.
        IDCheckM.Visible = False
        CheckSDID.Visible = False
    End Sub

    Private Sub BTNPrintCheckM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNPrintCheckM.Click
        DGCheckM.Focus()
        ' The DataView copies the binding source's Sort and Filter strings, so the printed list
        ' has the same rows and order as the grid shows.
        Dim View As New DataView(DS.VCheckM)
        View.Sort = VCheckMBindingSource.Sort
        View.RowFilter = VCheckMBindingSource.Filter
        Dim rpt As New Print.ReportGenerator(Print.STIType.CheckList)
        rpt.AddView(View)
        rpt.Print()

    End Sub

    Private Sub BTNPrintCheckSH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNPrintCheckSH.Click
        DGCheckSH.Focus()
        ' This works like the M print: the SH view takes its sort and filter from
        ' VCheckSHBindingSource before it is handed to the report.
        Dim View As New DataView(DS.VCheckSH)
        View.Sort = VCheckSHBindingSource.Sort
        View.RowFilter = VCheckSHBindingSource.Filter

        Dim rpt As New Print.ReportGenerator(Print.STIType.CheckSHList)
        rpt.AddView(View)
        rpt.Print()
    End Sub

    Private Sub TXTCheckSHSearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXTCheckSHSearch.TextChanged
        ' The SH grid is re-filtered on every keystroke in its search box.
        UpdateDataCheckSH()
    End Sub

    Public Function CheckSHGetSelectedList() As List(Of STRPardakhtCheckSH)
        On Error Resume Next
        Dim List As New List(Of STRPardakhtCheckSH)
        Dim CLS As New CLSCheckSH

        ' Like the received-cheque list, this returns Nothing for an empty grid or a ticked cheque
        ' that cannot be looked up, and falls back to the current row when nothing is ticked.
        If DGCheckSH.RowCount = 0 Then Return Nothing
        For i = 0 To DGCheckSH.RowCount - 1
            ' Here GetInfo's result goes straight into List.Add. A failed lookup makes the whole
            ' statement skip, and the following Err check then returns Nothing.
            If DGCheckSH(DGCheckSH_Check.Index, i).Value = True Then
                List.Add(CLS.GetInfo(DGCheckSH(CheckSDID.Index, i).Value))
                If Err.Number <> 0 Then
                    MessageBox.Show(Err.Description, "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign)
                    Return Nothing
                End If
            End If
        Next
        ' The fallback matches the M list: with no ticks, only the current row's cheque is
        ' returned.
        If List.Count = 0 AndAlso DGCheckSH.RowCount > 0 Then
            List.Add(CLS.GetInfo(DGCheckSH(CheckSDID.Index, DGCheckSH.CurrentRow.Index).Value))
        End If
        Return List
    End Function

    Private Sub CM_CheckM_SelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CM_CheckM_SelectAll.Click
        ' The three selection commands only write the tick column; totals and colours update
        ' through the grid's own row events.
        If DGCheckM.RowCount <= 0 Then Return
        For i As Integer = 0 To DGCheckM.RowCount - 1
            DGCheckM(CheckMSelected.Index, i).Value = True
        Next
    End Sub

    Private Sub CM_CheckM_DESelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CM_CheckM_DESelectAll.Click
        If DGCheckM.RowCount <= 0 Then Return
        For i As Integer = 0 To DGCheckM.RowCount - 1
            DGCheckM(CheckMSelected.Index, i).Value = False
        Next
    End Sub

    Private Sub CM_CheckM_SelectInvert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CM_CheckM_SelectInvert.Click
        If DGCheckM.RowCount <= 0 Then Return
        For i As Integer = 0 To DGCheckM.RowCount - 1
            ' Invert flips each row independently, so rows 1 and 3 ticked out of 4 become rows 2
            ' and 4.
            DGCheckM(CheckMSelected.Index, i).Value = Not DGCheckM(CheckMSelected.Index, i).Value
        Next
    End Sub
    Private Sub CMAPayamak_Send_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMAPayamak_Send.Click
        ' Any exception from building the selection or from the SMS form is caught and reported as
        ' a failure to reach the SMS service, along with its message.
        Try
            Dim Data = CheckMGetSelectedList()
            Dim Frm As New FRMSelectSMS(Data)
            Frm.ShowDialog()
            Frm.Dispose()
        Catch ex As Exception
            MessageBox.Show("خطا در برقراری ارتباط با سامانه پیامک" & vbNewLine & ex.Message, "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, System.Windows.Forms.MessageBoxDefaultButton.Button1)
        End Try

    End Sub

    Private Sub Send_SMS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Send_SMS.Click
        Try
            ' This is the SH counterpart of the M SMS action: the SH selection goes to FRMSSMSSH,
            ' with the same error handling.
            Dim Data = CheckSHGetSelectedList()
            Dim Frm As New FRMSSMSSH(Data)
            Frm.ShowDialog()
            Frm.Dispose()
        Catch ex As Exception
            MessageBox.Show("خطا در برقراری ارتباط با سامانه پیامک" & vbNewLine & ex.Message, "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, System.Windows.Forms.MessageBoxDefaultButton.Button1)
        End Try

    End Sub

#Region "Check Dates"
    Private Sub TXTCheckDateDay1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXTCheckDateDay1.GotFocus
        ' On focus the box takes the focused colour and selects its whole text. A length of 999 is
        ' clamped to the actual text.
        TXTCheckDateDay1.BackColor = APPSettings.TXTBackColorFocused
        TXTCheckDateDay1.Select(0, 999)

    End Sub

    Private Sub TXTCheckDateDay1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TXTCheckDateDay1.KeyDown
        ' Enter moves through the date fields in a fixed chain: Day1, Month1, Year1, CHBToDate,
        ' Day2, Month2, Year2 and finally the M grid. ChbFromdate's Enter also jumps to Day1.
        If e.KeyCode = Keys.Enter Then TXTCheckDateMonth1.Focus()
    End Sub

    Private Sub TXTCheckDateDay1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXTCheckDateDay1.LostFocus
        TXTCheckDateDay1.BackColor = APPSettings.TXTColorLosetFocuse
    End Sub

    Private Sub TXTCheckDateDay1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXTCheckDateDay1.ValueChanged
        ' Every change to any part of either date re-runs UpdateDataCheckM immediately.
        UpdateDataCheckM()
    End Sub

    Private Sub ChbFromdate_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChbFromdate.CheckedChanged
        ' The from-date boxes are enabled only while ChbFromdate is ticked, and the M data is
        ' re-filtered straight away.
        TXTCheckDateDay1.Enabled = ChbFromdate.Checked
        TXTCheckDateMonth1.Enabled = ChbFromdate.Checked
        TXTCheckDateYear1.Enabled = ChbFromdate.Checked
        UpdateDataCheckM()
    End Sub

    Private Sub CHBToDate_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CHBToDate.CheckedChanged
        ' The to-date boxes follow CHBToDate the same way the from-date boxes follow ChbFromdate.
        TXTCheckDateDay2.Enabled = CHBToDate.Checked
        TXTCheckDateMonth2.Enabled = CHBToDate.Checked
        TXTCheckDateYear2.Enabled = CHBToDate.Checked
        UpdateDataCheckM()
    End Sub

    Private Sub TXTCheckDateMonth1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXTCheckDateMonth1.GotFocus
        TXTCheckDateMonth1.BackColor = APPSettings.TXTBackColorFocused
        TXTCheckDateMonth1.Select(0, 999)
    End Sub

    Private Sub TXTCheckDateMonth1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TXTCheckDateMonth1.KeyDown
        If e.KeyCode = Keys.Enter Then TXTCheckDateYear1.Focus()
    End Sub

    Private Sub TXTCheckDateMonth1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXTCheckDateMonth1.LostFocus
        TXTCheckDateMonth1.BackColor = APPSettings.TXTColorLosetFocuse
    End Sub

    Private Sub TXTCheckDateMonth1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXTCheckDateMonth1.ValueChanged
        UpdateDataCheckM()
    End Sub

    Private Sub TXTCheckDateYear1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXTCheckDateYear1.GotFocus
        TXTCheckDateYear1.BackColor = APPSettings.TXTBackColorFocused
        TXTCheckDateYear1.Select(0, 999)
    End Sub

    Private Sub TXTCheckDateYear1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TXTCheckDateYear1.KeyDown
        If e.KeyCode = Keys.Enter Then CHBToDate.Focus()
    End Sub

    Private Sub TXTCheckDateYear1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXTCheckDateYear1.LostFocus
        TXTCheckDateYear1.BackColor = APPSettings.TXTColorLosetFocuse
    End Sub

    Private Sub TXTCheckDateYear1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXTCheckDateYear1.ValueChanged
        UpdateDataCheckM()
    End Sub

    Private Sub TXTCheckDateDay2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXTCheckDateDay2.GotFocus
        TXTCheckDateDay2.BackColor = APPSettings.TXTBackColorFocused
        TXTCheckDateDay2.Select(0, 999)
    End Sub

    Private Sub TXTCheckDateDay2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TXTCheckDateDay2.KeyDown
        If e.KeyCode = Keys.Enter Then TXTCheckDateMonth2.Focus()
    End Sub

    Private Sub TXTCheckDateDay2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXTCheckDateDay2.LostFocus
        TXTCheckDateDay2.BackColor = APPSettings.TXTColorLosetFocuse
    End Sub

    Private Sub TXTCheckDateDay2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXTCheckDateDay2.ValueChanged
        UpdateDataCheckM()
    End Sub

    Private Sub TXTCheckDateMonth2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXTCheckDateMonth2.GotFocus
        TXTCheckDateMonth2.BackColor = APPSettings.TXTBackColorFocused
        TXTCheckDateMonth2.Select(0, 999)
    End Sub

    Private Sub TXTCheckDateMonth2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TXTCheckDateMonth2.KeyDown
        If e.KeyCode = Keys.Enter Then TXTCheckDateYear2.Focus()
    End Sub

    Private Sub TXTCheckDateMonth2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXTCheckDateMonth2.LostFocus
        TXTCheckDateMonth2.BackColor = APPSettings.TXTColorLosetFocuse
    End Sub

    Private Sub TXTCheckDateMonth2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXTCheckDateMonth2.ValueChanged
        UpdateDataCheckM()
    End Sub

    Private Sub TXTCheckDateYear2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXTCheckDateYear2.GotFocus
        TXTCheckDateYear2.BackColor = APPSettings.TXTBackColorFocused
        TXTCheckDateYear2.Select(0, 999)
    End Sub

    Private Sub TXTCheckDateYear2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TXTCheckDateYear2.KeyDown
        If e.KeyCode = Keys.Enter Then DGCheckM.Focus()
    End Sub

    Private Sub TXTCheckDateYear2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXTCheckDateYear2.LostFocus
        TXTCheckDateYear2.BackColor = APPSettings.TXTColorLosetFocuse
    End Sub

    Private Sub TXTCheckDateYear2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXTCheckDateYear2.ValueChanged
        UpdateDataCheckM()
    End Sub

    Private Sub CHBToDate_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CHBToDate.KeyDown
        If e.KeyCode = Keys.Enter Then TXTCheckDateDay2.Focus()
    End Sub

    Private Sub ChbFromdate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ChbFromdate.KeyDown
        If e.KeyCode = Keys.Enter Then TXTCheckDateDay1.Focus()
    End Sub

    Private Sub View_SanadNO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles View_SanadNO.Click
        Dim x As Integer = 0
        Dim SanadNO As Integer = 0

        ' An empty grid or voucher id clears the label and stops here.
        If DGCheckSH.RowCount > 0 AndAlso DGCheckSH(DGCheckSHIDSanad.Index, DGCheckSH.CurrentRow.Index).Value.ToString() <> "" Then
            x = DGCheckSH(DGCheckSHIDSanad.Index, DGCheckSH.CurrentRow.Index).Value
        Else
            LBLSanadNO.Text = ""
            Exit Sub
        End If

        Dim CN As New SqlClient.SqlConnection(APPSettings.DefaultCN)
        ' The IDSanad value is passed as a parameter rather than joined into the SQL text.
        Dim CMD As New SqlClient.SqlCommand("SELECT dbo.CheckSHPardakht.SanadNO FROM dbo.PardakhtCheckSH INNER JOIN  dbo.CheckSHPardakht ON dbo.PardakhtCheckSH.ID = dbo.CheckSHPardakht.ID WHERE (dbo.PardakhtCheckSH.IDSanad = @IDSanad)", CN)
        CMD.Parameters.AddWithValue("@IDSanad", x)
        CN.Open()
        Try
            ' ExecuteScalar returns the first column of the first row. When no row matches,
            ' Nothing converts to 0 here.
            SanadNO = CMD.ExecuteScalar
        Finally
            ' Finally closes the connection even when the query throws. The exception still leaves
            ' the method, and the label is not changed.
            CN.Close()
        End Try
        ' A zero result leaves LBLSanadNO as it was, so it can still show the number from a
        ' previous row.
        If SanadNO <> 0 Then
            LBLSanadNO.Text = "شماره سند اعلام پرداخت چک : " & SanadNO.ToString
        End If
    End Sub

#End Region

    Private Sub CMSabeghe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMSabeghe.Click
        ' The current row's Number column is wrapped in % signs and passed as a pattern to
        ' FRMLogMain, with fixed values for the other arguments.
        Dim ID As String = DGCheckM(NumberDataGridViewTextBoxColumn.Index, DGCheckM.CurrentRow.Index).Value.ToString
        Dim F As New Log.FRMLogMain(0, "%" & ID & "%", 1, "1900/01/01", "3000/12/20", 20)
        F.ShowDialog()
        F.Dispose()
    End Sub

    Private Sub BTNPint_FormCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNPint_FormCheck.Click
        DGCheckM.Focus()
        ' The print uses 0 as the account ID, unlike CheckMVagozar, which passes the account
        ' chosen in its dialog.
        PrintFormeVagozari(0, CheckMGetSelectedList)

    End Sub

End Class
