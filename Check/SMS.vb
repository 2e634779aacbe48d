' Turns check and Aghsat records into Payamak_Hesabdari message items and sends them as one batch.
' Each typed constructor copies the non-null entries of its list into one shared object list, or
' takes an object list as it is. Send walks that list and chooses the item type by runtime type.
' It reads sender settings from CLSPayamak and passes the result to Check_Aghsat, whose answer it
' returns. The Fori flag chooses between items built with only the due date and items given an
' extra time derived from Check_Aghsat_DaysAutoCount.
Imports Settings

Public Class SMS
    ''' <summary>
    ''' The list starts empty, so a null list passed to a typed constructor leaves nothing to send,
    ''' and Send returns False.
    ''' </summary>
    Private _List As New List(Of Object)
    ''' <summary>
    ''' Copies the entries rather than keeping the list, and skips nulls; the three typed
    ''' constructors below follow the same pattern.
    ''' </summary>
    Sub New(ByVal l As List(Of STRCheck))
        If IsNothing(l) Then
            Exit Sub
        End If
        For Each strcheck As STRCheck In l
            If IsNothing(strcheck) = False Then
                _List.Add(strcheck)
            End If
        Next
    End Sub
    Sub New(ByVal l As List(Of STRPardakhtCheckSH))
        If IsNothing(l) Then
            Exit Sub
        End If
        For Each strcheck As STRPardakhtCheckSH In l
            If IsNothing(strcheck) = False Then
                _List.Add(strcheck)
            End If
        Next
    End Sub
    Sub New(ByVal l As List(Of Aghsat.AghsateSH))
        If IsNothing(l) Then
            Exit Sub
        End If
        For Each STRAghsate As Aghsat.AghsateSH In l
            If IsNothing(STRAghsate) = False Then
                _List.Add(STRAghsate)
            End If
        Next

    End Sub
    Sub New(ByVal l As List(Of Aghsat.AghsateM))
        If IsNothing(l) Then
            Exit Sub
        End If
        For Each STRAghsate As Aghsat.AghsateM In l
            If IsNothing(STRAghsate) = False Then
                _List.Add(STRAghsate)
            End If
        Next

    End Sub
    ''' <summary>
    ''' Keeps the caller's list itself, so later changes to it reach Send, and a null argument makes
    ''' Send return False.
    ''' </summary>
    Sub New(ByVal l As List(Of Object))
        _List = l
    End Sub
    Function Send(ByVal Fori As Boolean) As Boolean
        Dim ListMessage As New List(Of Object)
        If IsNothing(_List) Then
            Return False
        End If
        If _List.Count = 0 Then
            Return False
        End If
        ' Because dispatch is by runtime type, an object list may mix the supported types; any
        ' other type raises a message box and is skipped.
        For Each item As Object In _List
            If TypeOf item Is STRCheck Then
                Dim CheckM As STRCheck = item
                Dim DateAutoSend As DateTime
                ' If DateCheck cannot be parsed, Date.Parse throws, which ends the whole batch
                ' before anything is sent.
                Dim DateAutoStart As DateTime = Date.Parse(CheckM.DateCheck)
                ' Steps back by the configured day count and then adds 9 hours. With a count of 3
                ' and a date with no time part, this gives 09:00 three days before DateCheck.
                DateAutoSend = DateAutoStart.AddDays(0 - CLSPayamak.Check_Aghsat_DaysAutoCount)
                DateAutoSend = DateAutoSend.AddHours(9)
                Dim C As New Customers.Customer(CheckM.reception.CustomerID)
                If Fori = True Then
                    ' This item carries DateSarresid; the other branch passes the parsed DateCheck
                    ' together with the computed time.
                    Dim item2 As New Payamak_Hesabdari.CheckItem(CLSPayamak.UserName, CLSPayamak.Pass, CLSPayamak.Number, CLSPayamak.Domain, CheckM.Number, CheckM.DateSarresid, CheckM.Price, C.FullName, C.Mobiles)
                    ListMessage.Add(item2)
                Else
                    Dim item2 As New Payamak_Hesabdari.CheckItem(CLSPayamak.UserName, CLSPayamak.Pass, CLSPayamak.Number, CLSPayamak.Domain, CheckM.Number, DateAutoStart, DateAutoSend, CheckM.Price, C.FullName, C.Mobiles)
                    ListMessage.Add(item2)
                End If
            ElseIf TypeOf item Is STRPardakhtCheckSH Then
                Dim STCShC As STRPardakhtCheckSH = item
                Dim DateAutoStart As DateTime
                ' Here the offset is taken from DateSarresid, not from DateCheck as in the
                ' STRCheck branch.
                DateAutoStart = STCShC.DateSarresid.AddDays(0 - CLSPayamak.Check_Aghsat_DaysAutoCount)
                DateAutoStart = DateAutoStart.AddHours(9)
                Dim clsH As New Hesab.Bussiness.CLSHesabTree(STCShC.GirandeID, Hesab.HesabType.HesabSH)
                Dim clsbank As New Bank.CLSBank
                ' Joins the bank name and the branch with a space, calling GetInfo once for each
                ' part.
                Dim bankString As String = clsbank.GetInfo(STCShC.IDBank).Name & " " & clsbank.GetInfo(STCShC.IDBank).Shobe

                If Fori Then
                    ' CheckSH items take CheckSH_Number as an extra first argument, ahead of the
                    ' shared sender settings.
                    Dim item2 As New Payamak_Hesabdari.CheckItemSH(CLSPayamak.CheckSH_Number, CLSPayamak.UserName, CLSPayamak.Pass, CLSPayamak.Number, CLSPayamak.Domain, STCShC.Number, STCShC.DateSarresid, STCShC.Price, clsH.Name, bankString)
                    ListMessage.Add(item2)
                Else
                    Dim item2 As New Payamak_Hesabdari.CheckItemSH(CLSPayamak.CheckSH_Number, CLSPayamak.UserName, CLSPayamak.Pass, CLSPayamak.Number, CLSPayamak.Domain, STCShC.Number, STCShC.DateSarresid, DateAutoStart, STCShC.Price, clsH.Name, bankString)
                    ListMessage.Add(item2)
                End If
            ElseIf TypeOf item Is Aghsat.AghsateM Then
                Dim STCShC As Aghsat.AghsateM = item
                Dim DateAutoStart As DateTime
                ' Uses the same offset rule, based on DateSarresid; the customer is loaded by HID,
                ' and ID2 identifies the item.
                DateAutoStart = STCShC.DateSarresid.AddDays(0 - CLSPayamak.Check_Aghsat_DaysAutoCount)
                DateAutoStart = DateAutoStart.AddHours(9)
                Dim C As New Customers.Customer(STCShC.HID)
                If Fori = True Then
                    Dim item2 As New Payamak_Hesabdari.GhestMItem(CLSPayamak.UserName, CLSPayamak.Pass, CLSPayamak.Number, CLSPayamak.Domain, STCShC.ID2, STCShC.DateSarresid, STCShC.Price, C.FullName, C.Mobiles)
                    ListMessage.Add(item2)
                Else
                    Dim item2 As New Payamak_Hesabdari.GhestMItem(CLSPayamak.UserName, CLSPayamak.Pass, CLSPayamak.Number, CLSPayamak.Domain, STCShC.ID2, STCShC.DateSarresid, DateAutoStart, STCShC.Price, C.FullName, C.Mobiles)
                    ListMessage.Add(item2)
                End If
            ElseIf TypeOf item Is Aghsat.AghsateSH Then
                Dim STCShC As Aghsat.AghsateSH = item
            Else
                MsgBox("err")
            End If
        Next
        ' Passes both message texts with the mixed item list, and forwards Check_Aghsat_ShowForm
        ' as the last argument.
        Dim payamak As New Payamak_Hesabdari.Check_Aghsat(CLSPayamak.CheckM_Message, CLSPayamak.CheckSH_Message, "", "", ListMessage, CLSPayamak.Check_Aghsat_ShowForm)
        Return payamak.Send()
    End Function
End Class
''' <summary>
''' Explicit values keep each member's number fixed even if members are reordered or added.
''' </summary>
Public Enum CheckMWhereSearch
    DateSarresdi = 1
    DateDaryaft = 2
    CustomerPardazande = 3
    Price = 4
    Bank = 5
    HesabNumber = 6
    All = 10
End Enum
Public Enum CheckMPositionSearch
    StartWhith = 1
    EndWith = 2
    Equel = 3
    Instr = 4
End Enum
