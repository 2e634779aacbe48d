''' <summary>
''' Computes a price-weighted average number of days from StartDate until each payment item is due,
''' over a mixed list of check, transfer and cash items. The typed overloads copy their items into a
''' List(Of Object) and pass it to the general overload, which sorts items by runtime type and adds
''' up price times days. It keeps the total amount, item count and average days in fields. The
''' read-only properties report those values after a call, so StartDate must be set before
''' CalCulateRas runs.
''' </summary>
Public Class CLSRasGiri

    Private _TotalSum As Decimal = 0
    Private _Days As Integer

    Private _StartDate As Date = Now.Date
    Private _TotalItem As Integer = 0
    Public Function CalCulateRas(ByVal List As List(Of STRCheck)) As Integer
        If IsNothing(List) Then Return 0
        ' Copies the items into an object list so the general overload can do the work.
        Dim L As New List(Of Object) '<ENG>Hack
        For Each Item As STRCheck In List
            L.Add(Item)
        Next
        Return CalCulateRas(L)
    End Function
    Public Function CalCulateRas(ByVal list As List(Of STRPardakhtCheckSH)) As Integer
        ' In the Card version this returns 0 without changing any totals.
        If Settings.VersionManagment.Code = VersionC.Card Then Return 0
        Dim L As New List(Of Object)
        If Not IsNothing(list) Then
            For Each Item As STRPardakhtCheckSH In list
                L.Add(Item)
            Next
        End If
        Return CalCulateRas(L)
    End Function
    ''' <summary>
    ''' A null or empty list resets the total and the count and returns 0, but leaves _Days at its
    ''' old value.
    ''' </summary>
    Public Function CalCulateRas(ByVal List As List(Of Object)) As Integer
        If Settings.VersionManagment.Code = VersionC.Card Then Return 0
        ' Adds up price times days. Dividing by the total price later gives the weighted average.
        Dim Days As Decimal = 0.0
        _TotalSum = 0.0
        _TotalItem = 0
        If IsNothing(List) OrElse List.Count = 0 Then Return 0
        For Each x As Object In List
            If TypeOf x Is Reception.ReceptionCheck Then
                Dim CheckItem As Reception.ReceptionCheck = CType(x, Reception.ReceptionCheck)
                Days += (CheckItem.Price * CalDateS(CheckItem.DateM))
                _TotalSum += CheckItem.Price
                _TotalItem += 1
            ElseIf TypeOf x Is STRCheck Then
                Dim CheckItem As STRCheck = CType(x, STRCheck)
                Days += (CheckItem.Price * CalDateS(CDate(CheckItem.DateCheck)))
                _TotalSum += CheckItem.Price
                _TotalItem += 1
            ElseIf TypeOf x Is Reception.ReceptionHavale Then
                Dim Havale As Reception.ReceptionHavale = CType(x, Reception.ReceptionHavale)
                Days += (Havale.Price * CalDateS(Havale.DateM))
                _TotalSum += Havale.Price
                _TotalItem += 1
            ElseIf TypeOf x Is Reception.ReceptionNaghd Then
                Dim Naghd As Reception.ReceptionNaghd = CType(x, Reception.ReceptionNaghd)
                ' Cash counts as due today, so it adds days from StartDate to now, or 0 if
                ' StartDate is in the future.
                Days += (Naghd.Price * CalDateS(Now))
                _TotalSum += Naghd.Price
                _TotalItem += 1
            ElseIf TypeOf x Is STRPardakhtCheckSH Then
                Dim D As STRPardakhtCheckSH = CType(x, STRPardakhtCheckSH)
                Days += (D.Price * CalDateS(D.DateSarresid))
                _TotalSum += D.Price
                _TotalItem += 1
            ElseIf TypeOf x Is Pardakht.STRPardakhtSTRCheckM Then
                Dim D As Pardakht.STRPardakhtSTRCheckM = CType(x, Pardakht.STRPardakhtSTRCheckM)
                ' Only the ID is set here. Price and due date come from PriceFromDB and
                ' DateSarresid, and PriceFromDB is called twice.
                Dim SH = New STRCheck()
                SH.ID = D.IDCheck
                Days += (SH.PriceFromDB() * CalDateS(SH.DateSarresid()))
                _TotalSum += SH.PriceFromDB()
                _TotalItem += 1
            ElseIf TypeOf x Is Pardakht.STRPardakhtNaghd Then
                Dim D As Pardakht.STRPardakhtNaghd = CType(x, Pardakht.STRPardakhtNaghd)
                Days += (D.Price * CalDateS(Now))
                _TotalSum += D.Price
                _TotalItem += 1
            Else
                ' Any other type is shown in a message box and left out of all totals.
                MsgBox(x.ToString)
            End If
        Next
        ' If the total is zero, _Days is set to 0 and the function returns its default 0.
        If TotalSum = 0 Then
            _Days = 0
        Else
            ' Example: a price of 100 due in 10 days and 300 due in 30 days gives (1000+9000)/400
            ' = 25.
            _Days = CInt(Days / _TotalSum)
            Return CInt(Days / _TotalSum)
        End If
    End Function

    Private Function CalDateS(ByVal d As Date) As Integer
        ' Compares only the date parts, and clamps dates before StartDate to 0.
        Dim x = d.Date.Subtract(StartDate.Date).Days
        If x < 0 Then Return 0
        Return x
    End Function

    Public ReadOnly Property TotalSum As Decimal
        Get
            Return _TotalSum
        End Get
    End Property
    Public ReadOnly Property TotalItem As Decimal
        Get
            Return _TotalItem
        End Get
    End Property
    Public ReadOnly Property Days As Integer
        Get
            Return _Days
        End Get
    End Property

    Public ReadOnly Property Month As Double
        Get
            ' For example, 45 days becomes 1.5.
            Dim x = Days / 30.0
            x = Math.Round(x, 2)
            Return x
        End Get
    End Property
    Public Property StartDate As Date
        Get
            Return _StartDate
        End Get
        Set(ByVal value As Date)
            _StartDate = value
        End Set
    End Property


    Public ReadOnly Property RasDateSH As String
        Get
            ' Uses the Days value from the most recent calculation.
            Dim d = StartDate.AddDays(Days)
            Return Calendar.CLSCalendar.MiladiToShamsi(d)
        End Get
    End Property
End Class
