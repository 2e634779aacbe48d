''' <summary>
''' Groups of fixed integer codes whose values are set explicitly, so reordering members never
''' changes a stored number.
''' </summary>
Public Enum TabIndex As Int16
    Daryaftani = 0
    Pardakhtani = 1
End Enum
Public Enum ENUMCheck
    Mojod = 1
    bargashti = 2
    kharjshode = 3
    vagozarshode = 4
    naghdshode = 5
    batelshode = 6
    vosolshode = 7
End Enum
Public Enum ENCheckSH
    Pardakhtani = 101
    vosolShode = 102
    BargashtShode = 103
    BatelShode = 104
End Enum
