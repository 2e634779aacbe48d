' The forms are drawn through libgdiplus, which two test threads at once can crash under Mono.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The module's rules that stop before the database: nothing qualifies, so nothing is asked or
''' written. DefaultCN points at no server here, so a query would fail these tests.
''' </summary>
Public Class CheckRulesTests

    <Fact>
    Public Sub StatusChangesSkipChequesInAnotherStatus()
        Dim Vosolshode As New List(Of STRCheck) From {New STRCheck With {.ID = 1, .Status = ENUMCheck.vosolshode}}
        Dim Mojod As New List(Of STRCheck) From {New STRCheck With {.ID = 2, .Status = ENUMCheck.Mojod}}
        Assert.False(CLSCheckM.VagozarKardan(Vosolshode, 1))
        Assert.Equal("False", CLSCheckM.NaghdKardan(Vosolshode, 1))
        Assert.Equal("False", CLSCheckM.VosolKardan(Mojod))
        Assert.False(CLSCheckM.Vosol2Vagozar(Mojod))
        Assert.False(CLSCheckM.Bargashty2Ghabl(Mojod))
        ' An empty grid hands on no list at all.
        Assert.Equal("False", CLSCheckM.BargashtZadan(Nothing))
    End Sub

    <Fact>
    Public Sub OpeningBalanceChequeNeedsAnAccount()
        Dim Received As New Reception.ReceptionCheck With {.Aval2re = True}
        Assert.False(New CLSCheckA2re().Insert(Received))
        Dim Issued As New STRPardakhtCheckSH With {.Aval2re = False}
        Issued.STRA2re.HID = 5
        Assert.False(New CLSCheckSHA2re().Insert(Issued))
    End Sub

    <Fact>
    Public Sub ChequeWindowStopsOnlyAtItsDatabase()
        ' Without SQL Server the window's first query fails; nothing before it does.
        Assert.ThrowsAny(Of Data.Common.DbException)(Function() New FRMCheck())
    End Sub
End Class
