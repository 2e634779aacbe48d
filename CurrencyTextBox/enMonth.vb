''' <summary>
''' The Shamsi months, numbered as in a date: FarsiDate's Goto methods take one.
''' </summary>
Public Enum enMonth
    Farvardin = 1
    Ordibehesht = 2
    Khordad = 3
    Tir = 4
    Mordad = 5
    Shahrivar = 6
    Mehr = 7
    Aban = 8
    Azar = 9
    Dey = 10
    Bahman = 11
    Esfand = 12
End Enum
