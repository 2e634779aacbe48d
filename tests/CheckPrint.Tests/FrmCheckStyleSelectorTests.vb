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

End Class
