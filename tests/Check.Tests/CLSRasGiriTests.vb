Public Class CLSRasGiriTests
    Implements IDisposable
    Private ReadOnly Start As Date = New Date(2024, 3, 20)

    ' The host stand-in hands over the Card edition, which has no ras; these tests set another.
    Public Sub New()
        Settings.VersionManagment.Code = 0
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Settings.VersionManagment.Code = Settings.VersionC.Card
    End Sub

    Private Function Cheque(ByVal Price As Decimal, ByVal Days As Integer) As STRCheck
        ' DateCheck is a string, so the due date goes in through Date.ToString in the current
        ' culture.
        Return New STRCheck With {.Price = Price, .DateCheck = Start.AddDays(Days).ToString}
    End Function

    <Fact>
    Public Sub WeightsEachDueDateByItsAmount()
        Dim Ras As New CLSRasGiri With {.StartDate = Start}
        ' (100 * 10 + 300 * 30) / 400 = 25 days.
        Assert.Equal(25, Ras.CalCulateRas(New List(Of STRCheck) From {Cheque(100, 10), Cheque(300, 30)}))
        Assert.Equal(25, Ras.Days)
        ' Month is expected in months of 30 days, rounded to two places: 25 / 30 = 0.833… gives
        ' 0.83.
        Assert.Equal(0.83, Ras.Month)
        Assert.Equal(400D, Ras.TotalSum)
        Assert.Equal(Calendar.CLSCalendar.MiladiToShamsi(Start.AddDays(25)), Ras.RasDateSH)
        ' A second list on the same calculator counts only its own items.
        Ras.CalCulateRas(New List(Of STRCheck) From {Cheque(50, 4)})
        Assert.Equal(1D, Ras.TotalItem)
        Assert.Equal(4, Ras.Days)
    End Sub

    <Fact>
    Public Sub OverdueItemsAndCashCountAsDueAtTheStart()
        Dim Ras As New CLSRasGiri With {.StartDate = Now.Date}
        Dim Items As New List(Of Object) From {
            New Reception.ReceptionCheck With {.Price = 100, .DateM = Now.Date.AddDays(-10)},
            New Reception.ReceptionNaghd With {.Price = 100},
            New STRPardakhtCheckSH With {.Price = 200, .DateSarresid = Now.Date.AddDays(20)}}
        ' (0 + 0 + 200 * 20) / 400 = 10 days.
        Assert.Equal(10, Ras.CalCulateRas(Items))
        Assert.Equal(3D, Ras.TotalItem)
        ' An empty list gives 0 days instead of dividing by a zero total.
        Assert.Equal(0, Ras.CalCulateRas(New List(Of Object)))
    End Sub

    <Fact>
    Public Sub CardEditionHasNoRas()
        ' xUnit makes a new instance for each test, so the next test's constructor clears this
        ' Card setting again.
        Settings.VersionManagment.Code = Settings.VersionC.Card
        Dim Ras As New CLSRasGiri With {.StartDate = Start}
        Assert.Equal(0, Ras.CalCulateRas(New List(Of STRCheck) From {Cheque(100, 10)}))
    End Sub

    <Fact>
    Public Sub RasFormShowsMonthlyAndTotalInterest()
        Settings.CLSBahre.Bahre = 2
        ' 250,000 at 15 days and 750,000 at 55 days average 45 days; 2% a month is 20,000 a month,
        ' and 2 * 45 / 30 = 3% over the period, 30,000.
        Dim F As New FRMRas(New List(Of STRCheck) From {Cheque(250000, 15), Cheque(750000, 55)}, Start)
        ' Find with True also searches nested containers, and (0) throws if no control has that
        ' name.
        Assert.Equal("45 روز", F.Controls.Find("LBLRasDay", True)(0).Text)
        ' Format with N0 follows the current culture's digit grouping, so the expected text is
        ' built the same way and not written out as a literal.
        Assert.Equal(Format(20000, "N0") & " ریال ", F.Controls.Find("LBLBahreMonth", True)(0).Text)
        Assert.Equal(Format(30000, "N0") & " ریال ", F.Controls.Find("LBLBahreTotal", True)(0).Text)
        F.Dispose()
    End Sub
End Class
