' Prints a deposit form for a list of checks. The bank comes from the first deposited check, then
' from the argument, and finally from a bank-account picker dialog. Bank details and one entry per
' check are then passed to the report generator.
Partial Public Class FRMCheck
    Inherits System.Windows.Forms.Form

    Private Sub PrintFormeVagozari(ByVal bankID As Integer, ByVal list As List(Of STRCheck))
        If IsNothing(list) Then
            Exit Sub
        End If
        If list.Count = 0 Then
            Exit Sub
        End If

        ' The first check with status vagozarshode replaces the passed bankID with its deposit
        ' bank.
        For Each _ch As STRCheck In list
            If _ch.Status = ENUMCheck.vagozarshode Then
                bankID = _ch.Bank_Vagozar_ID
                Exit For
            End If
        Next

        ' If the user cancels the picker, bankID stays at zero or below and nothing is printed.
        If bankID <= 0 Then
            Using HesabFRM As New Bank.FRMBankHesabInherited
                If HesabFRM.ShowDialog = Windows.Forms.DialogResult.OK Then
                    bankID = HesabFRM.ID
                End If
            End Using
        End If

        If bankID > 0 Then
            Dim bank As New Bank.CLSBank
            Dim _BankInfo As Bank.STRBank = bank.GetInfo(bankID)


            Dim _checkList As New List(Of CheckRPT.CheckInfo)


            ' The form is dated today, converted to the Shamsi calendar.
            Dim _BankInfoNew As New CheckRPT.BankInfo(_BankInfo.HesabNO, _BankInfo.HesabType, _BankInfo.DarandeName, _BankInfo.Shobe, _BankInfo.ShobeCode, Calendar.CLSCalendar.MiladiToShamsi(Now), _BankInfo.VName, _BankInfo.VTel, _BankInfo.VMeli, _BankInfo.VPosti)

            For Each _check As STRCheck In list
                ' Each check becomes one report row with its due date converted to Shamsi and two
                ' fields left empty.
                Dim _checkInfo As New CheckRPT.CheckInfo(_check.Number, _check.Hesab, Calendar.CLSCalendar.MiladiToShamsi(_check.DateSarresid), _check.BankName, "", "", _check.Price)
                _checkList.Add(_checkInfo)
            Next
            CheckRPT.Classes.ReportGenerator.PrintCheckVagozar(_checkList, _BankInfoNew, _BankInfo.Name)
        End If

    End Sub

End Class
