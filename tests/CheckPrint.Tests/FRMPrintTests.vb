Imports Stimulsoft.Report

Public Class FRMPrintTests
    Inherits FirstRun

    ''' <summary>
    ''' Find searches the whole control tree, nested containers included, and returns the first
    ''' match; a name that matches nothing gives an empty array, so indexing it throws.
    ''' </summary>
    Private Shared Function Find(Of T As Control)(ByVal Frm As Form, ByVal Name As String) As T
        Return CType(Frm.Controls.Find(Name, True)(0), T)
    End Function

    ''' <summary>
    ''' Clicks print with the given payee. A message box that the click opens is closed, and its
    ''' title is returned; Nothing when none opened.
    ''' </summary>
    Private Shared Function ClickPrint(ByVal Frm As FRMPrint, ByVal DarVajhe As String) As String
        Dim Message As String = Nothing
        ' A modal box opened by the click runs its own message loop, and this WinForms timer still
        ' ticks inside it, so Tick can close the box and let PerformClick return.
        Dim T As New Timer With {.Interval = 200}
        AddHandler T.Tick, Sub()
                               ' OpenForms is copied first because closing a form changes it
                               ' during the loop; if several extra windows are open, the title of
                               ' the last one is returned.
                               For Each F As Form In New ArrayList(Application.OpenForms)
                                   If F IsNot Frm Then
                                       Message = F.Text
                                       F.Close()
                                   End If
                               Next
                           End Sub
        ' The timer must start before the click, since PerformClick does not return while a modal
        ' box is open.
        T.Start()
        Find(Of ComboBox)(Frm, "TXTDarVajhe").Text = DarVajhe
        Find(Of Button)(Frm, "BTNPrint").PerformClick()
        ' Disposing the timer stops it, so it cannot close windows opened by later tests.
        T.Dispose()
        Return Message
    End Function

    <Fact>
    Public Sub RefusesAnEmptyPayeeAndPrintsAndRecordsAFilledOne()
        Dim R As New StiReport
        R.LoadFromString("cheque layout")
        Dim Printed As New StringWriter
        Dim Out As TextWriter = Console.Out
        Console.SetOut(Printed)
        Try
            Using Frm As New FRMPrint(R, 2500000D, New Date(2025, 3, 20), "")
                Frm.Show()
                ' A payee of two spaces is refused: the click opens a box titled "خطا", the form
                ' stays shown, nothing is printed and no DarVajhe row is added.
                Assert.Equal("خطا", ClickPrint(Frm, "  "))
                Assert.True(Frm.Visible)
                Assert.Equal("", Printed.ToString())
                Assert.Equal(0, DAL.DS.DarVajhe.Rows.Count)

                ' Nothing returned means no box opened, so the filled payee passed.
                Assert.Null(ClickPrint(Frm, "علی رضایی"))
                Assert.Equal(DialogResult.OK, Frm.DialogResult)
            End Using
        Finally
            ' Restored in Finally so a failed assertion still gives the console back.
            Console.SetOut(Out)
        End Try
        Assert.Contains("cheque layout", Printed.ToString())
        Assert.Contains("2500000", Printed.ToString())
        Assert.Contains("علی رضایی", Printed.ToString())
        ' After Reset, the first DarVajhe row holds the payee, which shows the accepted print
        ' recorded it.
        Call New DAL().Reset()
        Assert.Equal("علی رضایی", DAL.DS.DarVajhe(0).Name)
    End Sub

    <Fact>
    Public Sub RefusesAZeroAmount()
        Using Frm As New FRMPrint(New StiReport, 0D, Now, "علی رضایی")
            Frm.Show()
            Assert.Equal("خطا", ClickPrint(Frm, "علی رضایی"))
            Assert.True(Frm.Visible)
            Assert.Equal(0, DAL.DS.DarVajhe.Rows.Count)
        End Using
    End Sub

End Class
