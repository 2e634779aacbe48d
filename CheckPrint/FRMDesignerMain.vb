' Lists check templates in a tree view, one node per record, with the node text from Name and the
' node key from ID. Add and edit open FRMDesigner and reload the list only when it returns OK;
' delete asks for confirmation and reloads only when DAL.Delete succeeds. The ID property links
' the tree selection to a record key, and Load calls DAL.Reset before the first listing.
Imports CheckPrint.DAL
Imports CheckPrint.Class1
Imports System.Data.SqlClient
Imports CheckPrint.Clases
Public Class FRMDesignerMain


#Region "متد سازنده"
    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

#End Region


    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Escape closes with Cancel, F7 edits, Delete deletes and Insert adds, all through the
    ''' matching buttons.
    ''' </summary>
    Private Sub FRMDesignerMain_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.DialogResult = DialogResult.Cancel
                Me.Close()
            Case Keys.F7
                BTNEdit.PerformClick()
            Case Keys.Delete
                BTNDelete.PerformClick()
            Case Keys.Insert
                BTNAdd.PerformClick()
        End Select

    End Sub

    ''' <summary>
    ''' Reset runs on a new DAL instance before LoadData reads the shared DAL.DS.
    ''' </summary>
    Private Sub FRMDesigner_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim D As New DAL
        D.Reset()
        LoadData()
    End Sub

    Private Sub BTNAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNAdd.Click
        TV.Focus()
        Dim DLG As New FRMDesigner()
        If DLG.ShowDialog = DialogResult.OK Then
            LoadData()
        End If
        DLG.Dispose()
    End Sub


    ''' <summary>
    ''' Rebuilds from scratch, adding one root node per CheckTemplate row and then sorting by text;
    ''' rows (3,"B") and (7,"A") give node "A" keyed "7" first and node "B" keyed "3" second.
    ''' </summary>
    Private Sub LoadData()
        TV.Nodes.Clear()
        Dim dt As DSCheckPrint
        dt = DAL.DS
        For i As Integer = 0 To dt.CheckTemplate.Rows.Count - 1
            Dim itm As New TreeNode
            itm.Text = dt.CheckTemplate(i).Name
            itm.Name = dt.CheckTemplate(i).ID.ToString
            TV.Nodes.Add(itm)
        Next
        TV.Sort()
    End Sub

    ''' <summary>
    ''' With nothing selected, ID is 0 and the dialog is built for ID 0; if getInfo returns no
    ''' record, the dialog closes itself and nothing reloads.
    ''' </summary>
    Private Sub BTNEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNEdit.Click
        TV.Focus()
        Dim DLG As New FRMDesigner(ID)
        If DLG.ShowDialog = DialogResult.OK Then
            LoadData()
        End If
        DLG.Dispose()
    End Sub

    ''' <summary>
    ''' The confirmation defaults to No through Button2.
    ''' </summary>
    Private Sub BTNDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNDelete.Click
        TV.Focus()
        If MessageBox.Show("مایل به حذف چک هستید ؟", "پیغام سیستم", MessageBoxButtons.YesNo, MessageBoxIcon.Error, MessageBoxDefaultButton.Button2, MessageBoxOptions.RightAlign) = Windows.Forms.DialogResult.No Then Exit Sub
        If DAL.Delete(ID) Then
            LoadData()
        End If
    End Sub

    ''' <summary>
    ''' Gives 0 when no node is selected. Otherwise it gives the selected node's key as an Integer.
    ''' Setting 12 selects the node keyed "12".
    ''' </summary>
    Private Property ID() As Integer
        Get
            ' The string key converts implicitly to Integer; keys written by LoadData are
            ' ID.ToString, so they convert back.
            If TV.SelectedNode Is Nothing Then Return 0
            Return TV.SelectedNode.Name
        End Get
        Set(ByVal Value As Integer)
            ' Nodes.Item searches only root nodes by key and returns Nothing when none matches,
            ' which clears the selection.
            TV.SelectedNode = TV.Nodes.Item(Value.ToString)
        End Set
    End Property

    Private Sub TV_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TV.DoubleClick
        BTNEdit.PerformClick()
    End Sub

    ''' <summary>
    ''' Enter in the tree opens editing, the same as a double click.
    ''' </summary>
    Private Sub TV_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TV.KeyDown
        If e.KeyCode = Keys.Enter Then
            BTNEdit.PerformClick()
        End If
    End Sub

    Private Sub TV_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TV.AfterSelect

    End Sub


End Class
