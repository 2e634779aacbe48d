''' <summary>
''' Printing choices shared by the print dialogs: the paper a layout is made for and the list a
''' FRMPrint shows. A module, so that both enums are reached unqualified inside this part.
''' </summary>
Public Module Printcls
    Public Enum ENPrinterType
        AllA4Printers = 0
        AllA5Printers
        RecieptPrinter8cm
    End Enum

    ''' <summary>
    ''' CheckRizLicstModel (the received-cheque list) and CheckSH (the issued-cheque list) are the
    ''' names the main program uses for FRMCheckM and FRMCheckSH.
    ''' </summary>
    Public Enum FRMPrintShow
        FRMCheck
        FRMCheckM
        FRMCheckSH
        CheckRizLicstModel = FRMCheckM
        CheckSH = FRMCheckSH
    End Enum
End Module

''' <summary>
''' The bank forms a stored template prints: deposit of cheques, cash deposit and cash withdrawal.
''' </summary>
Public Enum TypeForm As Integer
    FormVagozari
    FormVariz
    FormBardasht
End Enum
