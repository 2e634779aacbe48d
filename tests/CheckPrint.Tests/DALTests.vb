' The tests share DAL's data file beside the test host, so they run one after another.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test starts from no data file, as on a first run: DAL.Reset writes the bundled empty one
''' and loads it. The file is deleted again when the test ends.
''' </summary>
Public MustInherit Class FirstRun
    Implements IDisposable

    Protected Sub New()
        Dispose()
        Call New DAL().Reset()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        File.Delete(Path.Combine(Application.StartupPath, "CheckPrint.Data"))
    End Sub
End Class

Public Class DALTests
    Inherits FirstRun

    Private Shared Function Template(ByVal Name As String, ByVal RPT As String) As STRCheckPrint
        Dim T As New STRCheckPrint
        T.Name = Name
        T.RPT = RPT
        Return T
    End Function

    <Fact>
    Public Sub AddGetInfoEditDeleteGoThroughTheFile()
        Dim Pic As Byte() = {1, 2, 3}
        Dim T As STRCheckPrint = Template("بانك ملت", "layout 1")
        T.Pic = Pic
        DAL.Add(T)
        DAL.Add(Template("صادرات", "layout 2"))

        Call New DAL().Reset()
        Assert.Equal(2, DAL.DS.CheckTemplate.Rows.Count)
        Dim ID As Integer = DAL.DS.CheckTemplate(0).ID
        Dim Got As STRCheckPrint = DAL.getInfo(ID)
        Assert.Equal(ID, Got.ID)
        Assert.Equal("بانک ملت", Got.Name)
        Assert.Equal("layout 1", Got.RPT)
        Assert.Equal(Pic, Got.Pic)
        Assert.Null(DAL.getInfo(DAL.DS.CheckTemplate(1).ID).Pic)

        Got.RPT = "layout 1b"
        Assert.True(DAL.Edit(Got))
        Call New DAL().Reset()
        Assert.Equal("layout 1b", DAL.getInfo(ID).RPT)

        Assert.True(DAL.Delete(ID))
        Assert.False(DAL.Delete(ID))
        Call New DAL().Reset()
        Assert.Equal(1, DAL.DS.CheckTemplate.Rows.Count)
        Assert.Equal("صادرات", DAL.DS.CheckTemplate(0).Name)
        ' A new template gets an ID no other one had.
        DAL.Add(Template("ملی", "layout 3"))
        Assert.NotEqual(ID, DAL.DS.CheckTemplate(1).ID)
        Assert.NotEqual(DAL.DS.CheckTemplate(0).ID, DAL.DS.CheckTemplate(1).ID)
    End Sub

    <Fact>
    Public Sub AddDarVajheKeepsOneOfEachName()
        DAL.AddDarVajhe("علی رضایی")
        DAL.AddDarVajhe("  علی رضایی ")
        DAL.AddDarVajhe("حامل")
        Call New DAL().Reset()
        Assert.Equal(2, DAL.DS.DarVajhe.Rows.Count)
        Assert.Equal("علی رضایی", DAL.DS.DarVajhe(0).Name)
        Assert.Equal("حامل", DAL.DS.DarVajhe(1).Name)
    End Sub

End Class
