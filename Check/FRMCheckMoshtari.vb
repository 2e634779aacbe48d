' Filters, selects and acts on the grid of received checks: the selected status tab, an optional
' Shamsi date range and a free-text search combine into one binding-source filter.
' UpdateDataCheckM builds that filter, then calls RefreshSelectionListM and the SelectionChanged
' handler so the totals, row colours, context-menu items and action buttons match the rows now
' shown. RefreshSelectionListM keeps _CountOFSelectedCheckM current, and CMAKharjKardan_Click
' reads it to choose between the current row and the ticked rows. Dialogs opened from the menu
' reload the whole check view through UpdateCheckM when they return OK. Status-change menu items
' forward to the class's CheckM* routines.
Imports Hesab.HesabClass
Imports Check.clsCheck
Imports Reception
Imports User.CLSUser
Imports System.Data.SqlClient
Imports Calendar
Imports Sanad.CLSSanad
Imports Log.Class
Imports Pardakht
Imports Settings.APPSettings

Partial Public Class FRMCheck
    Inherits Form


#Region "CheckM"

    ''' <summary>
    ''' Rebuilds the filter in stages: a Status clause chosen by the caption of the selected tab,
    ''' then a date clause and a search clause joined into DateFilter, which is ANDed onto the
    ''' status clause in parentheses. With the first tab, a checkList of 4 and 9, only a from-date
    ''' ticked and no search text, the result is "Status=1 And ID not in (4,9) and
    ''' ((DateCheckM&gt;='…'))".
    ''' </summary>
    Private Sub UpdateDataCheckM()
        ' The date boxes raise ValueChanged inside InitializeComponent, before the binding source can filter.
        If Not CType(VCheckMBindingSource, System.ComponentModel.ISupportInitializeNotification).IsInitialized Then Exit Sub

        ' The three optional columns are hidden and the filter is cleared first, so each tab
        ' branch shows only the columns it needs and nothing carries over from the previous tab.
        Me.CheckMDateBargashtORVosol.Visible = False
        Me.CheckMPlace.Visible = False
        Me.CheckMDateToPlace.Visible = False
        Me.VCheckMBindingSource.Filter = ""

        Dim DateFilter As String
        ' The FixString form of the text goes into the like terms. The raw text still decides
        ' whether a search clause is added at all and feeds the Price parse.
        Dim TextToCompare As String = CurrencyTextBox.Text.FixString(TXTCheckMSearch.Text.Trim)

        '*********************************************************************************************
        '*********************************************************************************************
        '
        '
        'Fetch By Status
        '
        '********************************************************************************************
        '*********************************************************************************************

        Select Case TCCheckM.TabPages(TCCheckM.SelectedIndex).Text
            '
            'Fetch Mojood
            '
            Case sar_mojod.Text
                ' Tabs are matched by caption text against each status page's Text. If no caption
                ' matches, the status clause stays empty and only the date and search clauses
                ' apply.
                VCheckMBindingSource.Filter = "Status=1"
                Dim checkFilterlist As String = ""
                ' A missing or empty checkList adds nothing. Otherwise the first ID opens " And ID
                ' not in (" and each later ID adds ",ID". IDs 4 and 9 give " And ID not in (4,9".
                If Not IsNothing(checkList) AndAlso checkList.Length > 0 Then

                    For Each ID As Integer In checkList

                        If checkFilterlist = "" Then
                            checkFilterlist = " And ID not in (" & ID
                        Else
                            checkFilterlist &= "," & ID

                        End If

                    Next
                    ' The closing parenthesis is added only inside this branch, so it is written
                    ' only when the list was opened above.
                    checkFilterlist += ")"
                End If

                ' Appending an empty string leaves "Status=1" unchanged when no IDs are excluded.
                VCheckMBindingSource.Filter += checkFilterlist
                '
                'Fetch Bargashti
                '

            Case sar_bargashti.Text
                ' Returned checks show the extra date column under its own header text.
                VCheckMBindingSource.Filter = "Status=2"
                CheckMDateBargashtORVosol.HeaderText = "ت برگشت"
                Me.CheckMDateBargashtORVosol.Visible = True
                '
                'Fetch Kharj SHode
                '

            Case sar_kharjshode.Text
                ' Spent checks reuse the place and date columns, with header texts for the
                ' recipient and the payment date.
                VCheckMBindingSource.Filter = "Status=3"
                Me.CheckMPlace.Visible = True
                Me.CheckMPlace.HeaderText = "گيرنده"

                Me.CheckMDateToPlace.Visible = True
                Me.CheckMDateToPlace.HeaderText = "ت پرداخت"
                '
                'Fetch Vagozar SHode
                '

            Case sar_vagozarshode.Text
                ' Deposited checks use the same two columns with bank-related headers. The minimum
                ' width set here is not reset at the top of this method, so it stays in effect
                ' after switching tabs.
                VCheckMBindingSource.Filter = "Status=4"
                Me.CheckMPlace.Visible = True
                Me.CheckMPlace.HeaderText = "بانک"
                Me.CheckMDateToPlace.Visible = True
                Me.CheckMDateToPlace.HeaderText = "ت واگذاري"
                Me.CheckMPlace.MinimumWidth = 150
                '
                'Fetch Naghd SHode
                '

            Case sar_naghdshode.Text
                VCheckMBindingSource.Filter = "Status=5"
                Me.CheckMPlace.Visible = True
                Me.CheckMPlace.HeaderText = "صندوق"
                Me.CheckMDateToPlace.Visible = True
                Me.CheckMDateToPlace.HeaderText = "ت نقد"
                '
                'Fetch Batel SHode
                '

            Case sar_batelshode.Text
                VCheckMBindingSource.Filter = "Status=6"
                '
                'Fetch Vosol SHode
                '

            Case sar_vosolshode.Text
                ' Collected checks show all three optional columns.
                VCheckMBindingSource.Filter = "Status=7"
                Me.CheckMDateBargashtORVosol.Visible = True
                Me.CheckMDateBargashtORVosol.HeaderText = "ت وصول"
                Me.CheckMPlace.Visible = True
                Me.CheckMPlace.HeaderText = "بانک"
                Me.CheckMDateToPlace.Visible = True
                Me.CheckMDateToPlace.HeaderText = "ت واگذاري"
        End Select

        ' The sort is applied whatever tab is selected, including when no tab caption matched.
        VCheckMBindingSource.Sort = "DateCheck"
        '*********************************************************************************************
        '*********************************************************************************************
        '
        '
        '                       Fetch By Date
        '
        '
        '*********************************************************************************************
        '*********************************************************************************************
        DateFilter = ""
        ' A date clause is built only when at least one of the two boxes is ticked. Both dates are
        ' converted even when only one of them is used.
        If (ChbFromdate.Checked = True Or CHBToDate.Checked = True) Then

            Dim Y1 As Int32 = Convert.ToInt32(TXTCheckDateYear1.Value)
            Dim M1 As Int32 = Convert.ToInt32(TXTCheckDateMonth1.Value)
            Dim D1 As Int32 = Convert.ToInt32(TXTCheckDateDay1.Value)

            Dim Y2 As Int32 = Convert.ToInt32(TXTCheckDateYear2.Value)
            Dim M2 As Int32 = Convert.ToInt32(TXTCheckDateMonth2.Value)
            Dim D2 As Int32 = Convert.ToInt32(TXTCheckDateDay2.Value)

            Dim FromDateStr As String = ""
            Dim ToDateStr As String = ""

            ' The Shamsi strings are written without zero padding, for example 1402/3/5, and
            ' Shamsi2Miladi turns each one into a Gregorian Date whose time part is dropped.
            FromDateStr = Y1.ToString + "/" + M1.ToString + "/" + D1.ToString
            ToDateStr = Y2.ToString + "/" + M2.ToString + "/" + D2.ToString

            Dim objShamsiDate As New CLSCalendar
            Dim FromDate As Date
            Dim ToDate As Date
            FromDate = objShamsiDate.Shamsi2Miladi(FromDateStr).Date

            ToDate = objShamsiDate.Shamsi2Miladi(ToDateStr).Date

            ' The upper bound is moved one day forward so that checks dated on the chosen end day
            ' pass the <= test. An end of 1402/3/5 becomes midnight of the following Gregorian
            ' day.
            ToDate = ToDate.AddDays(+1)

            If ChbFromdate.Checked And CHBToDate.Checked Then
                ' Each Date is turned into text by the default conversion and quoted, so the
                ' filter compares DateCheckM against that text form.
                DateFilter = "(DateCheckM>='" & FromDate & "' and DateCheckM<='" & ToDate & "')"
            ElseIf ChbFromdate.Checked And Not CHBToDate.Checked Then
                ' DateFilter is empty at this point, so &= has the same effect as assignment here
                ' and in the next branch.
                DateFilter &= "(DateCheckM>='" & FromDate & "')"
            ElseIf Not ChbFromdate.Checked And CHBToDate.Checked Then
                DateFilter &= "(DateCheckM<='" & ToDate & "')"
            End If

        End If

        ' The search clause is added only for non-empty raw text, and is joined to an existing
        ' date clause with " and ".
        If Not TXTCheckMSearch.Text = "" Then
            If DateFilter <> "" Then
                DateFilter += " and "
            End If

            Dim SearchDecimal As Decimal
            ' The TryParse result is not checked. For text such as "abc", SearchDecimal stays 0
            ' and the price term becomes Price ='0'.
            Decimal.TryParse(TXTCheckMSearch.Text, SearchDecimal)

            ' The text is matched anywhere inside five text columns with like '*…*', ORed with an
            ' exact price match. A search for 120 also yields Price ='120'.
            DateFilter += "(BankName like '*" + TextToCompare + "*' " + "or Place like '*" + TextToCompare + "*' " + "or Number like '*" + TextToCompare + "*' " + "or CustomerFullName like '*" + TextToCompare + "*' " + "or HesabNum like '*" + TextToCompare + "*' " + "or Price ='" + SearchDecimal.ToString + "')"

        End If

        ' When a status clause exists, the date and search clause is ANDed onto it. Otherwise the
        ' filter becomes DateFilter alone, and an empty DateFilter shows every row.
        If Not VCheckMBindingSource.Filter.Trim = "" Then
            ' If the combined expression is rejected when assigned, the search text is cleared and
            ' the filter is rebuilt without it. If that is rejected too, the error is shown.
            Try
                If DateFilter = "" Then
                    ' When there is nothing to add, the same filter is assigned back, so the
                    ' assignment stays inside the Try.
                    VCheckMBindingSource.Filter = VCheckMBindingSource.Filter

                Else
                    VCheckMBindingSource.Filter += " and (" + DateFilter + ")"
                End If

            Catch ex As Exception
                If TXTCheckMSearch.Text <> "" Then
                    TXTCheckMSearch.Text = ""
                    ' The recursive call runs with empty search text, so it adds no search clause
                    ' and does its own refresh. Exit Sub keeps this call from refreshing a second
                    ' time.
                    UpdateDataCheckM()
                    Exit Sub
                End If
                MsgBox(ex.Message)
            End Try
        Else
            VCheckMBindingSource.Filter = DateFilter
        End If


        ' The totals and colours are recomputed for the filtered rows. The selection handler then
        ' runs with placeholder arguments, because the current row may have changed.
        RefreshSelectionListM()
        DGCheckM_SelectionChanged(New Object, New EventArgs)

    End Sub

    ''' <summary>
    ''' Totals are recalculated whenever an edit begins or a cell value changes, so the labels
    ''' follow tick-box changes.
    ''' </summary>
    Private Sub DGCheckM_CellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs) Handles DGCheckM.CellBeginEdit
        RefreshSelectionListM()
    End Sub

    Private Sub DGCheckM_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DGCheckM.CellValueChanged
        RefreshSelectionListM()
    End Sub

    ''' <summary>
    ''' Enter outside selection mode opens the action menu at the mouse pointer. In selection mode,
    ''' Enter returns the current row's ID through Me.ID and closes with OK. Space flips the current
    ''' row's tick box, except when the current cell is already in the tick-box column.
    ''' </summary>
    Private Sub DGCheckM_KeyDown(sender As Object, e As KeyEventArgs) Handles DGCheckM.KeyDown
        If e.KeyCode = Keys.Enter And Not SelectCheckM Then
            e.Handled = True
            CMA.Left = DGCheckM.Left
            CMA.Top = DGCheckM.Top
            CMA.Show(MousePosition.X, MousePosition.Y)

        ElseIf e.KeyCode = Keys.Enter And SelectCheckM And DGCheckM.RowCount > 0 Then
            ' Callers that open the form for picking a check read Me.ID after DialogResult OK.
            Me.ID = DGCheckM.Item(Me.IDCheckM.Index, DGCheckM.CurrentRow.Index).Value
            DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        ElseIf e.KeyCode = Keys.Space And DGCheckM.RowCount > 0 Then
            If Not DGCheckM.CurrentCell.ColumnIndex = CheckMSelected.Index Then
                DGCheckM.Item(Me.CheckMSelected.Index, DGCheckM.CurrentRow.Index).Value = Not DGCheckM.Item(Me.CheckMSelected.Index, DGCheckM.CurrentRow.Index).Value
            End If
        End If
        ' The totals are refreshed after every key, including keys that change nothing.
        RefreshSelectionListM()

    End Sub

    ''' <summary>
    ''' Rebuilds the action menu for the current row. Every CMA item is hidden and every CMCheckM
    ''' drop-down item disabled, the generic items are shown again, and then the items allowed for
    ''' the check's status are shown. Buttons in FlowLayoutPanel1 are then made to follow the menu
    ''' items.
    ''' </summary>
    Private Sub DGCheckM_SelectionChanged(sender As Object, e As EventArgs) Handles DGCheckM.SelectionChanged

        Me.CMCheckM.Enabled = True
        Me.CMCheckSH.Enabled = False
        Me.sp4.Visible = True

        For Each TSI As Object In CMA.Items

            ' TSI is typed Object, so Visible and Enabled are resolved late, at run time, for
            ' whatever item types the collections hold.
            TSI.visible = False

        Next

        For Each TSI As Object In Me.CMCheckM.DropDownItems

            ' These drop-down items are disabled here and no later line in this method enables
            ' them again.
            TSI.Enabled = False

        Next

        ' These items stay available whatever the current row is, including when the grid is
        ' empty.
        Me.CMAAddNewAvale2re.Visible = True
        Me.CMAAddNewCheck.Visible = True
        Me.CMA_CheckM_GroupSelection.Visible = True
        Me.CM_CheckM_DESelectAll.Visible = True
        Me.CM_CheckM_SelectAll.Visible = True
        Me.CM_CheckM_SelectInvert.Visible = True
        Me.SP3.Visible = True
        Me.SP2.Visible = True
        Me.sp4.Visible = True

        If DGCheckM.RowCount > 0 AndAlso Not IsNothing(DGCheckM.CurrentRow) Then
            ' The status comes from CLSCheckM.GetCheckST for the row's ID, not from a grid column.
            Dim IDCheckM As Integer = DGCheckM.Item(Me.IDCheckM.Index, DGCheckM.CurrentRow.Index).Value
            Dim StructCheck As New STRCheck
            Dim oCheck As New CLSCheckM
            StructCheck.Status = oCheck.GetCheckST(IDCheckM)
            ' Each status shows only the actions valid from it. A status with no case leaves just
            ' the generic items.
            Select Case StructCheck.Status

                Case ENUMCheck.bargashti
                    CMACheck.Visible = True
                    CMAPreviewReception.Visible = True
                    CMAPardazandeInfo.Visible = True
                    CMAConvertBargashty2Ghabl.Visible = True
                    CMSabeghe.Visible = True
                Case ENUMCheck.batelshode
                    CMAConvertBatel2Mojood.Visible = True
                    CMSabeghe.Visible = True
                Case ENUMCheck.kharjshode
                    CMACheck.Visible = True
                    CMAPreviewReception.Visible = True
                    CMAPreviewPardakht.Visible = True
                    CMAPardazandeInfo.Visible = True
                    CMAGirandeInfo.Visible = True
                    CMAOdat.Visible = True
                    CMAPayamak_Send.Visible = True
                    CMSabeghe.Visible = True
                    CMABargasht.Visible = True

                Case ENUMCheck.Mojod

                    CMACheck.Visible = True

                    CMAPreviewReception.Visible = True
                    CMAPardazandeInfo.Visible = True
                    CMAKharjKardan.Visible = True
                    CMAVagozar.Visible = True
                    CMABargasht.Visible = True
                    CMANaghd.Visible = True
                    CMABatel.Visible = True
                    CMAPayamak_Send.Visible = True
                    CMSabeghe.Visible = True

                Case ENUMCheck.naghdshode
                    CMACheck.Visible = True

                    CMAPreviewReception.Visible = True
                    CMAPardazandeInfo.Visible = True
                    CMAConvertNaghd2Mojood.Visible = True
                    CMSabeghe.Visible = True
                Case ENUMCheck.vagozarshode
                    CMACheck.Visible = True
                    CMAPreviewReception.Visible = True
                    CMAPardazandeInfo.Visible = True
                    CMABargasht.Visible = True
                    CMAVosool.Visible = True
                    CMAConvertVagozar2Mojood.Visible = True
                    CMAPayamak_Send.Visible = True
                    CMSabeghe.Visible = True
                Case ENUMCheck.vosolshode
                    CMACheck.Visible = True
                    CMAPreviewReception.Visible = True
                    CMAPardazandeInfo.Visible = True
                    CMAConvertVosol2Vagozar.Visible = True
                    CMSabeghe.Visible = True

            End Select
        End If

        ' Every button in the panel is shown first. The lines below then narrow the action
        ' buttons, and any button not named there stays visible.
        For Each C In FlowLayoutPanel1.Controls
            If TypeOf C Is Button Then
                DirectCast(C, Button).Visible = True
            End If
        Next

        ' Available reflects the item's own visibility setting even while the menu is closed, so
        ' each button mirrors the menu item set above. BTNVagozar checks only Available, while the
        ' other buttons also require Enabled.
        Me.BTNVagozar.Visible = CMAVagozar.Available
        Me.BTNBargasht.Visible = (CMABargasht.Enabled And CMABargasht.Available)
        Me.BTNNaghd.Visible = (CMANaghd.Enabled And CMANaghd.Available)
        Me.BTNBatel.Visible = (CMABatel.Enabled And CMABatel.Available)
        Me.BTNVosool.Visible = (CMAVosool.Enabled And CMAVosool.Available)
        Me.BTNOdat.Visible = (CMAOdat.Enabled And CMAOdat.Available)

        Me.BTNBargasht2Ghabl.Visible = (CMAConvertBargashty2Ghabl.Enabled And CMAConvertBargashty2Ghabl.Available)
        Me.BTNVagozar2Mojood.Visible = (CMAConvertVagozar2Mojood.Enabled And CMAConvertVagozar2Mojood.Available)
        Me.BTNNaghd2Mojood.Visible = (CMAConvertNaghd2Mojood.Enabled And CMAConvertNaghd2Mojood.Available)
        Me.BTNBatel2Mojood.Visible = (CMAConvertBatel2Mojood.Enabled And CMAConvertBatel2Mojood.Available)
        Me.BTNVosool2Vagozar.Visible = (CMAConvertVosol2Vagozar.Enabled And CMAConvertVosol2Vagozar.Available)

    End Sub

    ''' <summary>
    ''' Reloads every row of the VCheckM view. The Using block closes the connection even when Fill
    ''' throws.
    ''' </summary>
    Private Sub UpdateCheckM()

        DS.VCheckM.Clear()
        Using SqlCN As New SqlConnection(Settings.APPSettings.DefaultCN)
            Dim SqlCmd As New SqlCommand("Select * from VCheckM", SqlCN)
            Dim SqlDA As New SqlDataAdapter(SqlCmd)
            SqlCN.Open()
            SqlDA.Fill(DS.VCheckM)
            SqlCN.Close()
        End Using

    End Sub

    ''' <summary>
    ''' Refills the VCheckSH table from the stored procedure, then UpdateDataCheckSH filters that
    ''' grid again.
    ''' </summary>
    Private Sub FetchCheckSHData()

        Using SqlCN As New SqlConnection(Settings.APPSettings.DefaultCN)
            Dim SqlCmd As New SqlCommand("sp_PardakhtCheckSH_VSelectAll", SqlCN)
            Dim SqlDA As New SqlDataAdapter(SqlCmd)

            DS.VCheckSH.Clear()
            SqlCN.Open()

            SqlDA.Fill(DS.VCheckSH)
            SqlCN.Close()
        End Using

        UpdateDataCheckSH()

    End Sub

    ''' <summary>
    ''' Gathers the checks to spend and passes them to the payment dialog. With no tick boxes set,
    ''' it uses the current cell's row. Otherwise it uses every ticked row. In both cases only
    ''' checks whose stored status is Mojod are added. On OK it reloads the view and, if logging is
    ''' on, writes one log entry per check.
    ''' </summary>
    Private Sub CMAKharjKardan_Click(sender As Object, e As EventArgs) Handles CMAKharjKardan.Click


        Dim Str As New STRPardakht
        Dim strCheck As New STRPardakhtSTRCheckM

        Dim CheckM As New CLSCheckM

        Dim IDCheckM As Integer = 0
        Dim CountArray As Integer = 0
        ' At least one fully selected row is needed, even though the IDs are then read from the
        ' current cell or the tick boxes.
        If DGCheckM.SelectedRows.Count = 0 Then
            Exit Sub
        End If

        ' The array starts with one element before any check is examined, so the dialog always
        ' receives an array even when no check qualifies.
        ReDim Str.Arr(CountArray)

        ' _CountOFSelectedCheckM is set by RefreshSelectionListM, so its value is only as current
        ' as the last refresh.
        If Me.CountOFSelectedCheckM = 0 Then

            IDCheckM = DGCheckM.Item(Me.IDCheckM.Index, DGCheckM.CurrentCell.RowIndex).Value
            If CheckM.GetInfo(IDCheckM).Status = ENUMCheck.Mojod Then

                strCheck.IDCheck = IDCheckM

                ' Resizing to CountArray keeps the earlier entries and adds one slot. The second
                ' qualifying check lands in Arr(1).
                ReDim Preserve Str.Arr(CountArray)
                Str.Arr(CountArray) = strCheck
                CountArray += 1
            End If


        Else

            Dim i As Integer
            For i = 0 To Me.DGCheckM.RowCount - 1

                ' Tick boxes are compared as Object values with = True.
                If DGCheckM.Item(Me.CheckMSelected.Index, i).Value = True Then
                    IDCheckM = Me.DGCheckM.Item(Me.IDCheckM.Index, i).Value

                    If CheckM.GetInfo(IDCheckM).Status = ENUMCheck.Mojod Then
                        strCheck.IDCheck = IDCheckM

                        ReDim Preserve Str.Arr(CountArray)
                        Str.Arr(CountArray) = strCheck
                        CountArray += 1
                    End If
                End If

            Next

        End If

        Dim f As New Pardakht.FRMPardakht

        f.STR = Str
        ' The dialog result is saved before disposal, because the form cannot be queried
        ' afterwards.
        Dim Paid As Boolean = (f.ShowDialog() = Windows.Forms.DialogResult.OK)
        f.Dispose()
        If Paid Then
            UpdateCheckM()
        End If

        ' Logging needs both the global switch and a confirmed payment, and the loop covers
        ' exactly the CountArray checks added above.
        If LogStatus.Enanble AndAlso Paid Then
            Dim LogEntry As Log.Class.Log
            Dim S As STRCheck
            Dim LogAction As Log.Class.ENAction
            Dim LogTime As Date

            LogAction = Log.Class.ENAction.ADD
            ' One timestamp, cut to whole seconds, is shared by all entries from this action.
            LogTime = New Date(Now.Year, Now.Month, Now.Day, Now.Hour, Now.Minute, Now.Second)

            ' One entry is written for each check handed to the payment dialog, only when the
            ' payment dialog returned OK.
            For k As Integer = 0 To CountArray - 1
                IDCheckM = Str.Arr(k).IDCheck
                ' Check details are read again after the dialog closed, so each entry reflects the
                ' check's stored data at that moment.
                S = CheckM.GetInfo(IDCheckM)

                LogEntry = New Log.Class.Log(IDCheckM, Log.Class.ENSanadType.CheckM, "خرج چک شماره ی:  " & S.Number & " پردازنده : " & S.CustomerName & " | گیرنده : " & S.Pardakht.CustomerFactorName & " | تاریخ پرداخت : " & S.Pardakht.DateSH, "خرج چک شماره ی:  " & S.Number, LogTime, User.CLSUser.UserID, "", Nothing, LogAction, Log.Class.ENSanadType.Pardakht)
                LogEntry.Save()
            Next
        End If

    End Sub

    ''' <summary>
    ''' A PardakhtID of 0 means the check has no payment record, and then no dialog is opened.
    ''' </summary>
    Private Sub CMAPreviewPardakht_Click(sender As Object, e As EventArgs) Handles CMAPreviewPardakht.Click

        Dim PardakhtID As Integer = GetCheckMInfo.PardakhtID
        If Not PardakhtID = 0 Then

            Dim f As New Pardakht.FRMPardakht
            f.STR.ID = PardakhtID
            If f.ShowDialog() = Windows.Forms.DialogResult.OK Then
                UpdateCheckM()
            End If
            f.Dispose()

        End If

    End Sub

    ''' <summary>
    ''' Aval2re decides the view: a normal check opens its reception document by IdSanad, and
    ''' otherwise the check's own detail form opens by ID.
    ''' </summary>
    Private Sub CMAPreviewReception_Click(sender As Object, e As EventArgs) Handles CMAPreviewReception.Click

        Dim IDSanad As Integer = GetCheckMInfo.IdSanad
        If Not GetCheckMInfo.Aval2re Then
            Dim f As New Reception.FRMReception
            f.str.ID = IDSanad
            If f.ShowDialog = Windows.Forms.DialogResult.OK Then
                UpdateCheckM()
            End If
            f.Dispose()


        Else

            Dim f As New FRMCheckA2reDetail(GetCheckMInfo.ID)

            If f.ShowDialog() = Windows.Forms.DialogResult.OK Then
                UpdateCheckM()
            End If
            f.Dispose()

        End If

    End Sub

    ''' <summary>
    ''' For a normal check, the payer is the reception's customer. For the other kind, only
    ''' PardazandeType 1 opens a customer form, any other type does nothing, and no reload follows.
    ''' </summary>
    Private Sub CMAPardazandeInfo_Click(sender As Object, e As EventArgs) Handles CMAPardazandeInfo.Click

        Dim Check As STRCheck = GetCheckMInfo()

        If Not GetCheckMInfo.Aval2re Then
            Dim f As New Customers.FRMCustomer(Check.reception.CustomerID)
            If f.ShowDialog() = Windows.Forms.DialogResult.OK Then
                UpdateCheckM()
            End If
            f.Dispose()

        Else

            Select Case Check.PardazandeType

                Case 1
                    Dim f As New Customers.FRMCustomer(Check.PardazandeID)

                    f.ShowDialog()
                    f.Dispose()

            End Select

        End If

    End Sub

    ''' <summary>
    ''' The recipient form depends on the payment's account type. All three forms take IDCustomer,
    ''' and an unrecognised type shows a message and returns without a dialog.
    ''' </summary>
    Private Sub CMAGirandeInfo_Click(sender As Object, e As EventArgs) Handles CMAGirandeInfo.Click

        Dim check As STRCheck

        check = GetCheckMInfo()
        If Not check.PardakhtID = 0 Then


            Dim f As Form
            Select Case check.Pardakht.Type
                Case Hesab.HesabType.Bardasht
                    f = New Bardasht.FRMBardasht(check.Pardakht.IDCustomer)
                Case Hesab.HesabType.Customer
                    f = New Customers.FRMCustomer(check.Pardakht.IDCustomer)
                Case Hesab.HesabType.Hazine
                    f = New Hazine.FRMHazine(check.Pardakht.IDCustomer)

                Case Else
                    MsgBox("نوع حساب قابل تشخيص نيست")
                    Exit Sub
            End Select
            If f.ShowDialog = Windows.Forms.DialogResult.OK Then
                UpdateCheckM()
            End If
            f.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Opens an empty reception form for entering new checks, and reloads when it is saved with OK.
    ''' </summary>
    Private Sub CMAAddNewCheck_Click(sender As Object, e As EventArgs) Handles CMAAddNewCheck.Click

        Dim f As New Reception.FRMReception
        If f.ShowDialog = Windows.Forms.DialogResult.OK Then
            UpdateCheckM()
        End If
        f.Dispose()

    End Sub

    ''' <summary>
    ''' Copies the check's fields into a ReceptionCheck and shows the detail form without blocking.
    ''' The form is disabled and kept on top, so it serves only as a view. Any exception is shown in
    ''' a message box.
    ''' </summary>
    Private Sub CMACheck_Click(sender As Object, e As EventArgs) Handles CMACheck.Click

        Try
            Dim Check As STRCheck = GetCheckMInfo()

            If Not IsNothing(Check) Then
                Dim CheckS As New Reception.ReceptionCheck
                Dim f As New Reception.FRMReceptionDetail

                With CheckS
                    .Bank = Check.BankName
                    .DateM = Check.DateCheck
                    .Hesab = Check.Hesab
                    .ID = Check.ID
                    .Number = Check.Number
                    .Personal = Check.Personal
                    .Price = Check.Price
                    .PoshtNomre = Check.PoshtNomreh
                End With

                With f
                    .str = CheckS
                    .Enabled = False
                    .Show()
                    .TopMost = True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Each of these menu handlers only forwards to the class's routine for that status change.
    ''' </summary>
    Private Sub CMAVagozar_Click(sender As Object, e As EventArgs) Handles CMAVagozar.Click
        CheckMVagozar()
    End Sub

    Private Sub CMABargasht_Click(sender As Object, e As EventArgs) Handles CMABargasht.Click
        checkMBargasht()
    End Sub

    Private Sub CMANaghd_Click(sender As Object, e As EventArgs) Handles CMANaghd.Click
        CheckMNaghd()
    End Sub

    Private Sub CMABatel_Click(sender As Object, e As EventArgs) Handles CMABatel.Click
        CheckMBatel()
    End Sub

    Private Sub CMAVosool_Click(sender As Object, e As EventArgs) Handles CMAVosool.Click
        CheckMVosol()
    End Sub

    Private Sub CMAOdat_Click(sender As Object, e As EventArgs) Handles CMAOdat.Click
        CheckMOdat()
    End Sub

    Private Sub CMAConvertBargashty2Ghabl_Click(sender As Object, e As EventArgs) Handles CMAConvertBargashty2Ghabl.Click
        CheckMBargashty2Ghabl()
    End Sub

    Private Sub CMAConvertVagozar2Mojood_Click(sender As Object, e As EventArgs) Handles CMAConvertVagozar2Mojood.Click
        CheckMVagozar2Mojood()
    End Sub

    Private Sub CMAConvertNaghd2Mojood_Click(sender As Object, e As EventArgs) Handles CMAConvertNaghd2Mojood.Click
        CheckMNaghd2Mojood()
    End Sub

    Private Sub CMAConvertBatel2Mojood_Click(sender As Object, e As EventArgs) Handles CMAConvertBatel2Mojood.Click
        CheckMBatelShode2Mojood()
    End Sub

    Private Sub CMAConvertVosol2Vagozar_Click(sender As Object, e As EventArgs) Handles CMAConvertVosol2Vagozar.Click
        CheckMVosolShode2Vagozar()
    End Sub

    ''' <summary>
    ''' Clicking anywhere in the tick-box column flips the value, not only a click on the box
    ''' itself. Header clicks have RowIndex -1 and are ignored.
    ''' </summary>
    Private Sub DGCheckM_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGCheckM.CellClick
        If e.RowIndex < 0 Then
            Exit Sub
        End If
        If e.ColumnIndex = CheckMSelected.Index Then
            DGCheckM.Item(e.ColumnIndex, e.RowIndex).Value = Not DGCheckM.Item(e.ColumnIndex, e.RowIndex).Value
            RefreshSelectionListM()
        End If
    End Sub

    Private Sub DGCheckM_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGCheckM.CellContentClick
        RefreshSelectionListM()
    End Sub

    ''' <summary>
    ''' Walks every grid row, adding each price to the total and colouring ticked rows, then writes
    ''' the count and sum labels. It also writes the days figure from CLSRasGiri.CalCulateRas over
    ''' the selected list and stores the ticked count used by CMAKharjKardan_Click. Any exception
    ''' ends the update silently, which can leave the labels partly updated.
    ''' </summary>
    Private Sub RefreshSelectionListM()
        Try

            Dim Total As Decimal = 0
            Dim SumSelected As Decimal = 0
            Dim CountSelected As Integer = 0


            ' Multi-row selection is switched on again at every refresh.
            DGCheckM.MultiSelect = True

            For i As Integer = 0 To Me.DGCheckM.RowCount - 1
                ' The total reads Price through the binding source by position, while the selected
                ' sum reads the grid's price cell of the same row index.
                Total += VCheckMBindingSource(i).Item("Price")
                If DGCheckM.Item(CheckMSelected.Index, i).Value = True Then
                    DGCheckM.Rows(i).DefaultCellStyle.BackColor = Color.Aqua
                    SumSelected += DGCheckM.Item(DGCheckMPrice.Index, i).Value
                    CountSelected += 1
                Else
                    DGCheckM.Rows(i).DefaultCellStyle.BackColor = Color.White
                End If
            Next

            ' N0 gives grouped whole numbers, so 1500000 is shown as 1,500,000 with the current
            ' culture's separator.
            LBLMCountOFSelected.Text = Format(CountSelected, "N0") + " فقره "
            LBLMSelectedSum.Text = Format(SumSelected, "N0") + " ریال "
            LBLMCountOFAll.Text = Format(DGCheckM.RowCount, "N0") + " فقره "
            LBLMTotalSum.Text = Format(Total, "N0") + " ریال "
            Dim oRasGiri As New CLSRasGiri
            LBLRas.Text = oRasGiri.CalCulateRas(Me.CheckMGetSelectedList).ToString + " روز "


            '----------------------------------------------------------------

            _CountOFSelectedCheckM = CountSelected


        Catch

        End Try


    End Sub

    Private Sub TXTCheckMSearch_GotFocus(sender As Object, e As EventArgs) Handles TXTCheckMSearch.GotFocus
        TXTCheckMSearch.BackColor = TXTBackColorFocused
    End Sub

    ''' <summary>
    ''' Enter reapplies the filter. Enter or Down then moves focus to the grid of the outer tab now
    ''' selected. The empty Down case exists only so that key falls through to that focus step.
    ''' </summary>
    Private Sub TXTCheckMSearch_KeyDown(sender As Object, e As KeyEventArgs) Handles TXTCheckMSearch.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                UpdateDataCheckM()
                '
                'aquire focus by datagridview
                '
            Case Keys.Down
        End Select

        If TCCheckKoli.SelectedTab.Text = TPCheckA.Text Then
            If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Down Then
                Me.DGCheckM.Focus()
            End If
        ElseIf TCCheckKoli.SelectedTab.Text = TPCheckSH.Text Then
            If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Down Then
                Me.DGCheckSH.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Losing focus reapplies the filter. Moving focus to the grid after Enter therefore runs
    ''' UpdateDataCheckM a second time.
    ''' </summary>
    Private Sub TXTCheckMSearch_LostFocus(sender As Object, e As EventArgs) Handles TXTCheckMSearch.LostFocus
        TXTCheckMSearch.BackColor = TXTColorLosetFocuse
        UpdateDataCheckM()
    End Sub

    ''' <summary>
    ''' These handlers have no Handles clause, so they run only when attached with AddHandler.
    ''' </summary>
    Private Sub RBMVagozar_Click(sender As Object, e As EventArgs)
        CheckMVagozar()
    End Sub

    Private Sub RBMBargasht_Click(sender As Object, e As EventArgs)
        checkMBargasht()
    End Sub

    Private Sub RBMNaghd_Click(sender As Object, e As EventArgs)
        CheckMNaghd()
    End Sub

    Private Sub RBMBatel_Click(sender As Object, e As EventArgs)
        CheckMBatel()
    End Sub

    Private Sub RBMVosol_Click(sender As Object, e As EventArgs)
        CheckMVosol()
    End Sub

    ''' <summary>
    ''' Typing does nothing by itself, because filtering waits for Enter or for the box to lose
    ''' focus.
    ''' </summary>
    Private Sub TXTCheckMSearch_TextChanged(sender As Object, e As EventArgs) Handles TXTCheckMSearch.TextChanged

    End Sub
#End Region


End Class
