' Stand-in for the accounting program that hosts Check (stubs/Accounting): its settings, with
' only the members the module reads. The host is not rebuilt; these let the module's code run.
Namespace Settings
    Public Class APPSettings
        ''' <summary>
        ''' The module's SQL Server database. ACCOUNTING_DEFAULTCN overrides the default, which is a
        ''' SQL Server on this machine.
        ''' </summary>
        Public Shared ReadOnly Property DefaultCN As String
            Get
                Dim CN As String = Environment.GetEnvironmentVariable("ACCOUNTING_DEFAULTCN")
                If String.IsNullOrEmpty(CN) Then CN = "Data Source=localhost;Initial Catalog=Accounting;Integrated Security=True;Connect Timeout=5"
                Return CN
            End Get
        End Property
        Public Shared font As New Font("Tahoma", 8.25!)
        Public Shared TXTBackColorFocused As Color = Color.LightYellow
        Public Shared TXTColorLosetFocuse As Color = Color.White
    End Class

    ''' <summary>The product edition; the module turns some figures off in the Card edition.</summary>
    Public Enum VersionC
        Card = 1
    End Enum
    ''' <summary>
    ''' The edition the host was bought as. The stand-in hands over the restricted Card edition;
    ''' only a test's own call sets another.
    ''' </summary>
    Public Class VersionManagment
        Public Shared Code As Integer = VersionC.Card
    End Class

    ''' <summary>SMS account and message settings.</summary>
    Public Class CLSPayamak
        Public Shared UserName As String = ""
        Public Shared Pass As String = ""
        Public Shared Number As String = ""
        Public Shared Domain As String = ""
        Public Shared CheckSH_Number As String = ""
        Public Shared CheckM_Message As String = ""
        Public Shared CheckSH_Message As String = ""
        Public Shared Check_Aghsat_DaysAutoCount As Integer
        Public Shared Check_Aghsat_ShowForm As Boolean
    End Class

    ''' <summary>The monthly interest rate (percent) the ras form keeps.</summary>
    Public Class CLSBahre
        Public Shared Bahre As Double
    End Class

    ''' <summary>The host's calculator is CheckPrint's: Calc.show opens it.</summary>
    Public Class Calc
        Inherits CheckPrint.Calc
    End Class
End Namespace

Namespace Settings.Check
    Public Class FRMBedihiTalab
        ''' <summary>Print the deposit form after cheques are deposited.</summary>
        Public Shared PrintVagozari As Boolean
    End Class
End Namespace
