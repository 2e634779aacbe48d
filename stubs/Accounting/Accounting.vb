' Stand-in for the accounting program that hosts Check (stubs/Accounting): vouchers, users,
' accounts, receptions, payments, banks, customers, instalments, SMS and log, with only the types and
' members the module uses. Forms open empty; data calls answer from what they are handed.
Namespace Sanad
    Public Enum SanadST As Short
        PardakhtCheckSH = 1
        VagozarCheckM = 2
        BargashtCheckM = 3
        NaghdCheckM = 4
        VosolCheckM = 5
        OdatCheckM = 6
        BargashtCheckSH = 7
    End Enum
    Public Class CLSSanad
        ''' <summary>The next voucher number, read inside the caller's transaction.</summary>
        Public Shared Function NextID(ByVal tr As SqlTransaction) As Integer
            Dim Cm As New SqlCommand("SELECT ISNULL(MAX(SanadNO), 0) + 1 FROM Sanad", tr.Connection, tr)
            Return CInt(Cm.ExecuteScalar())
        End Function
    End Class
End Namespace

Namespace User
    Public Class CLSUser
        Public Shared UserID As Short
    End Class
End Namespace

Namespace Hesab
    Public Enum HesabType As Short
        Customer = 1
        Bank = 2
        Hazine = 3
        Bardasht = 4
        HesabSH = 5
    End Enum
End Namespace

Namespace Hesab.Bussiness
    Public Class CLSHesabTree
        Public Name As String = ""
        Public Sub New()
        End Sub
        Public Sub New(ByVal ID As Integer, ByVal type As HesabType)
        End Sub
    End Class
End Namespace

Namespace Reception
    Public Structure STRCheckA2re
        Public ReceptionDate As Date
        Public HID As Integer
        Public HType As Hesab.HesabType
    End Structure
    Public Structure ReceptionCheck
        Public ID As Integer
        Public Number As String
        Public Bank As String
        Public Price As Decimal
        Public Personal As Boolean
        Public DateM As Date
        Public Hesab As String
        Public Status As Short
        Public Aval2re As Boolean
        Public PoshtNomre As String
        Public STRA2re As STRCheckA2re
    End Structure
    Public Structure ReceptionHavale
        Public Price As Decimal
        Public DateM As Date
    End Structure
    Public Structure ReceptionNaghd
        Public Price As Decimal
    End Structure
    Public Structure STRReception
        Public ID As Integer
        Public DateM As String
        Public CustomerID As Integer
    End Structure
    Public Class CLSReception
        Public Function GetInfo(ByVal ID As Integer) As STRReception
            Return New STRReception With {.ID = ID, .DateM = ""}
        End Function
    End Class
    Public Class FRMReception
        Inherits Form
        Public str As STRReception
        Public Sub New()
            Text = "سند دريافت"
        End Sub
    End Class
    Public Class FRMReceptionDetail
        Inherits Form
        Public str As ReceptionCheck
        Public Sub New()
            Text = "مشخصات چک"
        End Sub
    End Class
End Namespace

Namespace Pardakht
    Public Structure STRPardakhtSTRCheckM
        Public IDCheck As Integer
    End Structure
    Public Structure STRPardakhtNaghd
        Public Price As Decimal
    End Structure
    Public Structure STRPardakht
        Public ID As Integer
        Public Arr() As STRPardakhtSTRCheckM
        Public Type As Hesab.HesabType
        Public IDCustomer As Integer
        Public CustomerFactorName As String
        Public DateSH As String
    End Structure
    Public Class CLSPardakht
        Public Function GetInfo(ByVal ID As Integer) As STRPardakht
            Return New STRPardakht With {.ID = ID, .CustomerFactorName = "", .DateSH = ""}
        End Function
    End Class
    Public Class FRMPardakht
        Inherits Form
        Public STR As STRPardakht
        Public Sub New()
            Text = "سند پرداخت"
        End Sub
        Public Sub New(ByVal ID As Integer)
            Me.New()
            STR.ID = ID
        End Sub
    End Class
End Namespace

Namespace Bank
    Public Structure STRBank
        Public ID As Integer
        Public Name, Shobe, HesabNO, HesabType, DarandeName, ShobeCode, VName, VTel, VMeli, VPosti As String
    End Structure
    Public Class CLSBank
        Public Function GetInfo(ByVal ID As Integer) As STRBank
            Return New STRBank With {.ID = ID}
        End Function
    End Class
    ''' <summary>Picks a bank account; the caller reads ID after OK.</summary>
    Public Class FRMBankHesabInherited
        Inherits Form
        Public ID As Integer
        Public Sub New()
            Text = "انتخاب حساب بانکی"
        End Sub
    End Class
    Public Class FRMBankHesabMain
        Inherits Form
        Public Sub New()
            Text = "حساب هاي بانکي"
        End Sub
    End Class
End Namespace

Namespace Sandogh
    ''' <summary>Picks a cash box; the caller reads ID after OK.</summary>
    Public Class FRMSandogh_Inherited
        Inherits Form
        Public ID As Integer
        Public Sub New()
            Text = "انتخاب صندوق"
        End Sub
    End Class
End Namespace

Namespace Customers
    Public Class Customer
        Public ID As Integer
        Public FullName As String = ""
        Public Mobiles As String = ""
        Public Sub New(ByVal ID As Integer)
            Me.ID = ID
        End Sub
    End Class
    Public Class FRMCustomer
        Inherits Form
        Public Sub New(ByVal ID As Integer)
            Text = "مشتري " & ID
        End Sub
    End Class
End Namespace

Namespace Bardasht
    Public Class FRMBardasht
        Inherits Form
        Public Sub New(ByVal ID As Integer)
            Text = "برداشت " & ID
        End Sub
    End Class
End Namespace

Namespace Hazine
    Public Class FRMHazine
        Inherits Form
        Public Sub New(ByVal ID As Integer)
            Text = "هزينه " & ID
        End Sub
    End Class
End Namespace

Namespace Aghsat
    Public Class AghsateSH
    End Class
    Public Class AghsateM
        Public DateSarresid As Date
        Public HID As Integer
        Public ID2 As Integer
        Public Price As Decimal
    End Class
End Namespace

Namespace Payamak_Hesabdari
    ''' <summary>An SMS for a received cheque: sent now (due date) or scheduled (start and send dates).</summary>
    Public Class CheckItem
        Public Sub New(ByVal UserName As String, ByVal Pass As String, ByVal Number As String, ByVal Domain As String, ByVal CheckNumber As String, ByVal DateSarresid As Date, ByVal Price As Decimal, ByVal FullName As String, ByVal Mobiles As String)
        End Sub
        Public Sub New(ByVal UserName As String, ByVal Pass As String, ByVal Number As String, ByVal Domain As String, ByVal CheckNumber As String, ByVal DateStart As Date, ByVal DateSend As Date, ByVal Price As Decimal, ByVal FullName As String, ByVal Mobiles As String)
        End Sub
    End Class
    Public Class CheckItemSH
        Public Sub New(ByVal SHNumber As String, ByVal UserName As String, ByVal Pass As String, ByVal Number As String, ByVal Domain As String, ByVal CheckNumber As String, ByVal DateSarresid As Date, ByVal Price As Decimal, ByVal HesabName As String, ByVal Bank As String)
        End Sub
        Public Sub New(ByVal SHNumber As String, ByVal UserName As String, ByVal Pass As String, ByVal Number As String, ByVal Domain As String, ByVal CheckNumber As String, ByVal DateSarresid As Date, ByVal DateSend As Date, ByVal Price As Decimal, ByVal HesabName As String, ByVal Bank As String)
        End Sub
    End Class
    Public Class GhestMItem
        Public Sub New(ByVal UserName As String, ByVal Pass As String, ByVal Number As String, ByVal Domain As String, ByVal ID2 As Integer, ByVal DateSarresid As Date, ByVal Price As Decimal, ByVal FullName As String, ByVal Mobiles As String)
        End Sub
        Public Sub New(ByVal UserName As String, ByVal Pass As String, ByVal Number As String, ByVal Domain As String, ByVal ID2 As Integer, ByVal DateStart As Date, ByVal DateSend As Date, ByVal Price As Decimal, ByVal FullName As String, ByVal Mobiles As String)
        End Sub
    End Class
    ''' <summary>A batch of SMS items. There is no SMS service here, so Send sends nothing and answers False.</summary>
    Public Class Check_Aghsat
        Public Sub New(ByVal MessageM As String, ByVal MessageSH As String, ByVal MessageGhestM As String, ByVal MessageGhestSH As String, ByVal Items As List(Of Object), ByVal ShowForm As Boolean)
        End Sub
        Public Function Send() As Boolean
            Return False
        End Function
    End Class
End Namespace

Namespace Log
    ''' <summary>The log search window.</summary>
    Public Class FRMLogMain
        Inherits Form
        Public Sub New(ByVal UserID As Integer, ByVal Text As String, ByVal Type As Integer, ByVal DateFrom As String, ByVal DateTo As String, ByVal Count As Integer)
            Me.Text = "سابقه " & Text
        End Sub
    End Class
End Namespace

Namespace Log.[Class]
    Public Enum ENAction
        ADD = 1
    End Enum
    Public Enum ENSanadType
        CheckM = 1
        Pardakht = 2
    End Enum
    Public Class LogStatus
        Public Shared Enanble As Boolean
    End Class
    ''' <summary>One log entry. The host's log is not rebuilt: Save keeps nothing.</summary>
    Public Class Log
        Public Sub New(ByVal ID As Integer, ByVal SanadType As ENSanadType, ByVal Text As String, ByVal Title As String, ByVal LogDate As Date, ByVal UserID As Integer, ByVal Extra As String, ByVal Data As Object, ByVal Action As ENAction, ByVal ParentType As ENSanadType)
        End Sub
        Public Sub Save()
        End Sub
    End Class
End Namespace
