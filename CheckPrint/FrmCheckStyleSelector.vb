' Shows a dialog for choosing a check template and printing it with the amount, date and text
' given to the constructor. On load the template table is bound through a name-sorted view, and
' the grid cursor returns to the row saved in CLSSettings.LastRowIndex. Typing in the search box
' filters the rows by name, and letter or digit keys pressed on the form send focus to that box.
' The print button, a double-click or Enter in the grid saves the row's position, loads that
' template's report and opens it modally in FRMPrint.
Imports System.ComponentModel

Public Class FrmCheckStyleSelector

#Region "Default Constructor"
    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        _dateM = Now()
        ' With no arguments the print form gets the current time, empty text and a zero amount.
        _darVajh = ""
        _price = 0
    End Sub
    Public Sub New(ByVal Price As Decimal, ByVal dateM As Date, ByVal DarVajh As String)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        _darVajh = DarVajh
        _dateM = dateM
        _price = Price
    End Sub
#End Region

#Region "Properties"
    Public Property SearchString() As String
        Get
            Return CurrencyTextBox.Text.FixString(Me.TXTSearch.Text.Trim)
        End Get
        Set(ByVal value As String)
            Me.TXTSearch.Text = CurrencyTextBox.Text.FixString(value.Trim)
        End Set
    End Property
#End Region

#Region "Variables"
    Dim _price As Decimal
    Dim _dateM As Date
    Dim _darVajh As String

#End Region

#Region "Methods"

#End Region

#Region "Events"
    Private Sub FrmCheckStyleSelector_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode

            Case Keys.Escape
                Me.DialogResult = Windows.Forms.DialogResult.Cancel
                Me.Close()

        End Select
        ' In VB And binds tighter than Or, so each range test is grouped before the alternatives
        ' are joined.
        If e.KeyCode >= Keys.A And e.KeyCode <= Keys.Z Or
           e.KeyCode = Keys.OemSemicolon Or
           e.KeyCode >= Keys.D0 And e.KeyCode <= Keys.D9 Or
          e.KeyCode >= Keys.NumPad0 And e.KeyCode <= Keys.NumPad9 Or
           e.KeyCode = Keys.OemCloseBrackets Or
           e.KeyCode = Keys.Oemcomma Or
           e.KeyCode = Keys.OemOpenBrackets Or
           e.KeyCode = Keys.OemQuotes Or
           e.KeyCode = Keys.OemPipe Or
           e.KeyCode = Keys.Oemtilde _
           Then
            Me.TXTSearch.Focus()
        End If
       
    End Sub

    Private Sub FrmCheckStyleSelector_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Reset runs before the binding below reads DAL.DS.CheckTemplate.
        With New DAL
            .Reset()
        End With
        AddHandler PictureBox1.DataBindings("Image").Format, AddressOf Pic_Format
        Dim dv As New DataView(DAL.DS.CheckTemplate)
        dv.Sort = "name"
        Me.CheckTemplateBindingSource.DataSource = dv
        Try
            ' If the saved index is outside the rows now loaded, the indexer throws and the grid
            ' keeps its default current cell.
            Me.DGrid.CurrentCell = DGrid(Me.DGTitle.Index, CLSSettings.LastRowIndex)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub BTNPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNPrint.Click
        If Me.DGrid.CurrentRow Is Nothing Then Exit Sub
        ' Saved before the checks below, so the row is remembered even when printing is then
        ' skipped.
        ' The position is taken in the unfiltered, name-sorted view that the form opens with.
        ' Under Mono a row that a search left stays current with no data behind it; its grid
        ' index is kept then.
        Dim curView As DataRowView = TryCast(Me.DGrid.CurrentRow.DataBoundItem, DataRowView)
        If curView Is Nothing Then
            CLSSettings.LastRowIndex = Me.DGrid.CurrentRow.Index
        Else
            ' This view has no filter and the same name sort as the one built on load, so i is the
            ' row's position when the form opens next. For example, if a search leaves one row and
            ' it is fifth by name, LastRowIndex becomes 4.
            Dim allRows As New DataView(curView.DataView.Table, "", "name", DataViewRowState.CurrentRows)
            For i As Integer = 0 To allRows.Count - 1
                If allRows(i).Row Is curView.Row Then
                    CLSSettings.LastRowIndex = i
                    Exit For
                End If
            Next
        End If
        ' Printing runs only when the button is visible and enabled, though the row position is
        ' already saved.
        If Not (BTNPrint.Visible And BTNPrint.Enabled) Then Exit Sub
        If DGrid.RowCount = 0 Then Exit Sub
        Dim v As CheckPrint.STRCheckPrint

        ' The template ID is read from the DGID column of the current row.
        Dim TempID As Integer = CInt(DGrid(Me.DGID.Index, Me.DGrid.CurrentRow.Index).Value)
        v = CheckPrint.DAL.getInfo(TempID)
        Dim R As New Stimulsoft.Report.StiReport

        ' The template's RPT text is the report definition that the print form receives.
        R.LoadFromString(v.RPT)
        Dim Frm As FRMPrint

        ' The form is shown modally and disposed once it closes.
        Frm = New CheckPrint.FRMPrint(R, _price, _dateM, _darVajh)
        Frm.ShowDialog()
        Frm.Dispose()

    End Sub

    Private Sub DGrid_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DGrid.DoubleClick
        BTNPrint.PerformClick()
    End Sub
   
    Private Sub DGrid_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DGrid.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.Handled = True
            BTNPrint.PerformClick()
        End If

    End Sub

    Private Sub DGrid_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGrid.CellContentClick

    End Sub

    Private Sub DGrid_RowStateChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowStateChangedEventArgs) Handles DGrid.RowStateChanged
        ' Falls back to the default picture whenever a row change leaves the preview empty.
        If IsNothing(PictureBox1.Image) Then PictureBox1.Image = My.Resources.CheckTemp
    End Sub

    ''' <summary>
    ''' A template without a picture has a null Pic, which is no Image: the default preview is shown.
    ''' </summary>
    Private Sub Pic_Format(ByVal sender As Object, ByVal e As ConvertEventArgs)
        If IsDBNull(e.Value) Then e.Value = My.Resources.CheckTemp
    End Sub

    Private Sub search()
        ' An empty search clears the filter, so every template is listed again.
        If SearchString = "" Then
            Me.CheckTemplateBindingSource.Filter = ""
        Else
            Dim pattern As New System.Text.StringBuilder
            For Each ch As Char In SearchString
                Select Case ch
                    ' Bracketing these characters makes the LIKE filter match them literally, and
                    ' a doubled quote keeps the text inside the string literal. For example, 50%
                    ' becomes Name like '%50[%]%'.
                    Case "["c, "]"c, "*"c, "%"c
                        pattern.Append("[").Append(ch).Append("]")
                    Case "'"c
                        pattern.Append("''")
                    Case Else
                        pattern.Append(ch)
                End Select
            Next
            Me.CheckTemplateBindingSource.Filter = "Name like '%" & pattern.ToString() & "%'"

        End If

    End Sub

    Private Sub TXTSearch_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXTSearch.GotFocus
        Me.TXTSearch.BackColor = Color.Yellow
    End Sub

    Private Sub TXTSearch_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TXTSearch.KeyDown
        ' Enter or Down moves into the grid, where Enter prints the current row.
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Down Then
            Me.DGrid.Focus()
        End If

    End Sub

    Private Sub TXTSearch_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXTSearch.LostFocus
        Me.TXTSearch.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' The filter is rebuilt on each change to the search text.
    ''' </summary>
    Private Sub TXTSearch_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXTSearch.TextChanged
        search()
    End Sub

#End Region

End Class
