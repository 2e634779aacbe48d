' STRCheck holds a received check's fields as set by its caller, and its lookup methods fetch
' further details from the database by Me.ID. ID must therefore be set before any lookup is used.
' Each lookup opens and closes its own connection, except PlaceTR, which runs on the caller's
' transaction. The database-backed properties (DateSarresidSH, Pardakht, reception,
' FullDescription) query every time they are read. The only exception is PardakhtID, which keeps a
' nonzero result in _PardakhtID.
Imports Reception
Imports Settings.APPSettings
Imports System.Data.SqlClient
Imports Pardakht
Public Structure STRCheck
    Public ID As Integer
    Public Aval2re As Boolean
    Public BankName As String
    Public Price As Decimal
    Public Status As ENUMCheck
    Public PoshtNomreh As String
    Public DateCheck As String
    Public DateToPalce As String
    Public Description As String
    Public Number As String
    Public IdSanad As Integer
    Public DataBargashtOrAnother As Date
    '___اگر چک پرداختی خرج شده یا نقد شده یا واگداری شده باشد 
    'شمافره تنخواه یا پرداخت یا حقوق و دستمزد
    '____اگر واگذار شده باشد وام
    Private _PardakhtID As Integer
    Public Hesab As String
    Public Personal As Boolean

    ''' <summary>
    ''' ISNULL around the subquery returns 0 when no BankCheck row exists for the check. More than
    ''' one matching row makes SQL Server raise an error, because the subquery must yield a single
    ''' value.
    ''' </summary>
    Public Function Bank_Vagozar_ID() As Integer
        Dim ID_ As Integer = 0
        Dim Cn As New SqlConnection(DefaultCN)
        Dim Cm As New SqlCommand("select isnull((SELECT [IDBank] FROM [BankCheck] where [IDCheck]=@ID),0)", Cn)
        Cm.CommandType = CommandType.Text
        Cm.Parameters.Add("@ID", SqlDbType.Int).Value() = Me.ID
        Cn.Open()
        Try
            ' The scalar is turned into a string and then implicitly converted to Integer.
            ID_ = Cm.ExecuteScalar().ToString
        Finally
            Cn.Close()
        End Try

        Return ID_
    End Function

    ''' <summary>
    ''' A DBNull result becomes an empty string through ToString.
    ''' </summary>
    Public Function CustomerName() As String
        Dim Nam As String = ""
        Dim cn As New SqlConnection(DefaultCN)
        Dim cm As New SqlCommand("sp_ReceptionCheck_SelectRow_CustomerFullName", cn)
        cm.CommandType = CommandType.StoredProcedure
        cm.Parameters.Add("@ID", SqlDbType.Int).Value = Me.ID
        cn.Open()
        Try
            Nam = cm.ExecuteScalar().ToString
        Finally
            cn.Close()
        End Try
        Return Nam
    End Function

    ''' <summary>
    ''' D starts as Nothing, which for Date is its minimum value. The scalar is converted implicitly
    ''' to Date.
    ''' </summary>
    Public Function ReceptionDate() As Date
        Dim D As Date = Nothing
        Dim cn As New SqlConnection(DefaultCN)
        Dim cm As New SqlCommand("sp_CheckM_GetReceptionDate", cn)
        cm.CommandType = CommandType.StoredProcedure
        cm.Parameters.Add("@ID", SqlDbType.Int).Value = Me.ID
        cn.Open()
        Try
            D = cm.ExecuteScalar
        Finally
            cn.Close()
        End Try
        Return D
    End Function

    ''' <summary>
    ''' Reads the maturity date straight from ReceptionCheck rather than from the DateCheck string
    ''' field.
    ''' </summary>
    Public Function DateSarresid() As Date
        Dim D As Date = Nothing
        Dim cn As New SqlConnection(DefaultCN)
        Dim cm As New SqlCommand("SELECT [Date] FROM [ReceptionCheck] where [ID]=@ID", cn)
        cm.CommandType = CommandType.Text
        cm.Parameters.Add("@ID", SqlDbType.Int).Value = Me.ID
        cn.Open()
        Try
            D = cm.ExecuteScalar
        Finally
            cn.Close()
        End Try
        Return D
    End Function
    ''' <summary>
    ''' Reads DateSarresid from the database on every access and converts it from Miladi to Shamsi
    ''' with CLSCalendar.
    ''' </summary>
    Public ReadOnly Property DateSarresidSH() As String
        Get
            Return Calendar.CLSCalendar.MiladiToShamsi(DateSarresid)
        End Get
    End Property

    ''' <summary>
    ''' Returns the stored Price from the database, which can differ from the Price field if the
    ''' caller changed it.
    ''' </summary>
    Public Function PriceFromDB() As Decimal
        Dim D As Decimal = Nothing
        Dim cn As New SqlConnection(DefaultCN)
        Dim cm As New SqlCommand("SELECT Price FROM [ReceptionCheck] where [ID]=@ID", cn)
        cm.CommandType = CommandType.Text
        cm.Parameters.Add("@ID", SqlDbType.Int).Value = Me.ID
        cn.Open()
        Try
            D = cm.ExecuteScalar
        Finally
            cn.Close()
        End Try
        Return D
    End Function

    Public Function PardazandeID() As Integer
        Dim I As Integer = Nothing
        Dim cn As New SqlConnection(DefaultCN)
        Dim cm As New SqlCommand("sp_CheckM_GetPardazandehHID", cn)
        cm.CommandType = CommandType.StoredProcedure
        cm.Parameters.Add("@ID", SqlDbType.Int).Value = Me.ID
        cn.Open()
        Try
            I = cm.ExecuteScalar
        Finally
            cn.Close()
        End Try
        Return I
    End Function
    Public Function PardazandeType() As Short
        Dim Sh As Short = Nothing
        Dim cn As New SqlConnection(DefaultCN)
        Dim cm As New SqlCommand("sp_CheckM_GetPardazandehHType", cn)
        cm.CommandType = CommandType.StoredProcedure
        cm.Parameters.Add("@ID", SqlDbType.Int).Value = Me.ID
        cn.Open()
        Try
            Sh = cm.ExecuteScalar
        Finally
            cn.Close()
        End Try
        Return Sh
    End Function
    ''' <summary>
    ''' Loads the reception row by IdSanad and returns its DateM, or an empty string when GetInfo
    ''' returns Nothing.
    ''' </summary>
    Public Function DateSanad() As String
        Dim Rec As New Reception.CLSReception
        Dim Infos As STRReception = Rec.GetInfo(Me.IdSanad)

        If IsNothing(Infos) Then
            Return ""
        End If

        Return Infos.DateM
    End Function
    ''' <summary>
    ''' Maps each ENUMCheck value to its display label. Any value not listed returns an empty
    ''' string.
    ''' </summary>
    Public ReadOnly Property StatusName() As String
        Get
            Select Case Status
                Case ENUMCheck.bargashti
                    Return "برگشتي"
                Case ENUMCheck.batelshode
                    Return "باطل شده"
                Case ENUMCheck.kharjshode
                    Return "خرج شده"
                Case ENUMCheck.Mojod
                    Return "موجود"
                Case ENUMCheck.naghdshode
                    Return "نقد شده"
                Case ENUMCheck.vagozarshode
                    Return "واگذار شده"
                Case ENUMCheck.vosolshode
                    Return "وصول شده"
                Case Else
                    Return ""
            End Select
        End Get
    End Property
    Public Function Place() As String
        Dim cn As New SqlConnection(DefaultCN)
        Dim cm As New SqlCommand("[sp_CheckM_GetPlaceName]", cn)
        cm.Parameters.Add("@ID", SqlDbType.Int).Value = Me.ID
        cm.CommandType = CommandType.StoredProcedure
        Dim P As String
        cn.Open()
        Try
            P = CStr(cm.ExecuteScalar)
        Finally
            cn.Close()
        End Try
        Return P
    End Function

    ''' <summary>
    ''' Runs the same procedure as Place, but on tr.Connection inside tr, so it sees the caller's
    ''' uncommitted changes. It neither opens nor closes the connection, because the caller owns it.
    ''' </summary>
    Public Function PlaceTR(ByVal tr As SqlTransaction) As String
        Dim cm As New SqlCommand("[sp_CheckM_GetPlaceName]", tr.Connection, tr)

        cm.Parameters.Add("@ID", SqlDbType.Int).Value = Me.ID
        cm.CommandType = CommandType.StoredProcedure

        Dim P As String = CStr(cm.ExecuteScalar)
        Return P
    End Function

    ''' <summary>
    ''' Zero means not loaded. A check whose procedure returns 0 is therefore queried again on every
    ''' read. STRCheck is a structure, so the cached value lives only in this copy, and earlier
    ''' copies keep 0.
    ''' </summary>
    Public ReadOnly Property PardakhtID() As Integer
        Get
            If _PardakhtID = 0 Then
                Dim cn As New SqlConnection(DefaultCN)
                Dim cm As New SqlCommand("[sp_PardakhtCheckM_SelectPardakhtID]", cn)
                cm.CommandType = CommandType.StoredProcedure
                cm.Parameters.Add("@IDCheck", SqlDbType.Int).Value = Me.ID
                cn.Open()
                Try
                    _PardakhtID = cm.ExecuteScalar
                Finally
                    cn.Close()
                End Try
                Return _PardakhtID
            Else
                Return _PardakhtID
            End If
        End Get
    End Property
    ''' <summary>
    ''' Builds the STRPardakht through CLSPardakht using PardakhtID, which may trigger that
    ''' property's query first.
    ''' </summary>
    Public ReadOnly Property Pardakht() As STRPardakht
        Get
            Dim P As New CLSPardakht
            Return P.GetInfo(Me.PardakhtID)
        End Get
    End Property

    ''' <summary>
    ''' Creates a new CLSReception and reloads the row by IdSanad on each read.
    ''' </summary>
    Public ReadOnly Property reception() As STRReception
        Get
            Dim Cls As New CLSReception
            Return Cls.GetInfo(Me.IdSanad)
        End Get
    End Property

    ''' <summary>
    ''' Concatenates Number, DateSarresidSH and BankName. For example, Number "125" and BankName "X"
    ''' give the label with 125, the Shamsi date and X in that order. Each read also queries the
    ''' maturity date.
    ''' </summary>
    Public ReadOnly Property FullDescription() As String
        Get
            Return "چک دریافتی شماره " & Number & "- مورخه " & DateSarresidSH & "- بانک " & BankName
        End Get
    End Property
End Structure
