Public Class FrmCheckStyleSelectorTests
    Inherits FirstRun

    ''' <summary>
    ''' DAL has loaded the data file before a template was saved to it (by another window or
    ''' program); the selector reloads the file before it shows the list.
    ''' </summary>
    <Fact>
    Public Sub ShowsTheTemplatesOfTheDataFileWhenItOpens()
        Dim Saved As New DSCheckPrint
        Saved.CheckTemplate.Rows.Add()
        Saved.CheckTemplate(0).Name = "ملت"
        Saved.CheckTemplate(0).RPT = "layout"
        Saved.WriteXml(Path.Combine(Application.StartupPath, "CheckPrint.Data"))

        Using Frm As New FrmCheckStyleSelector()
            Frm.Show()
            Dim Grid As DataGridView = CType(Frm.Controls.Find("DGrid", True)(0), DataGridView)
            Assert.Equal(1, Grid.RowCount)
            Assert.Equal("ملت", Grid(0, 0).Value)
            ' The template has no picture: the blank placeholder is shown.
            Assert.NotNull(CType(Frm.Controls.Find("PictureBox1", True)(0), PictureBox).Image)
        End Using
    End Sub

    ''' <summary>
    ''' A template printed from a search is preselected by its place in the whole list.
    ''' </summary>
    <Fact>
    Public Sub RemembersATemplatePrintedFromASearchByItsPlaceInTheWholeList()
        Dim Saved As New DSCheckPrint
        For Each Name As String In {"ملت", "ملی"}
            Dim Row As DSCheckPrint.CheckTemplateRow = CType(Saved.CheckTemplate.Rows.Add(), DSCheckPrint.CheckTemplateRow)
            Row.Name = Name
            Row.RPT = "layout"
        Next
        Saved.WriteXml(Path.Combine(Application.StartupPath, "CheckPrint.Data"))
        Dim LastRow As Integer = CheckSettings.CLSSettings.LastRowIndex
        CheckSettings.CLSSettings.LastRowIndex = 0
        Dim T As New Timer With {.Interval = 200}
        AddHandler T.Tick, Sub()
                               For Each F As Form In New ArrayList(Application.OpenForms)
                                   If TypeOf F Is FRMPrint Then F.Close()
                               Next
                           End Sub
        Try
            Using Frm As New FrmCheckStyleSelector(1000D, Now, "")
                Frm.Show()
                Frm.SearchString = "ملی"
                T.Start()
                CType(Frm.Controls.Find("BTNPrint", True)(0), Button).PerformClick()
            End Using
            Assert.Equal(1, CheckSettings.CLSSettings.LastRowIndex)
        Finally
            T.Dispose()
            CheckSettings.CLSSettings.LastRowIndex = LastRow
        End Try
    End Sub

End Class
