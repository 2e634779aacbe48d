' Reads and writes one row of the DasteCheck table, found by its check number, and looks up the
' lowest unissued number for a bank. The constructors fill the fields through LoadData. Save
' either runs inside a caller's transaction or opens its own connection and transaction around
' that same overload. Both Save and Delete report database errors in a message box and return
' False instead of throwing.
Imports System.Data.SqlClient
Imports Settings

Public Class CLSDasteCheckOne

    Private _Number As Long = 0
    Private _BankID As Int16 = 0
    Private _SaderShode As Boolean = False
    ''' <summary>
    ''' When False, Save refuses to insert a missing row and can only update an existing one.
    ''' </summary>
    Private _AutoAdd As Boolean = False

    Public Sub New()


    End Sub

    Public Sub New(ByVal __Number As Long)

        LoadData(__Number)

    End Sub

    ''' <summary>
    ''' The stored row is loaded first and then Number and BankID are overwritten, so the given bank
    ''' wins while SaderShode keeps its stored value, or False if no row matched.
    ''' </summary>
    Public Sub New(ByVal __Number As Long, ByVal __BankID As Int16)

        LoadData(__Number)

        _Number = __Number
        _BankID = __BankID

    End Sub

    Public Property AutoAdd() As Boolean
        Get
            Return _AutoAdd
        End Get
        Set(ByVal value As Boolean)
            _AutoAdd = value
        End Set
    End Property

    Public Property Number() As Long
        Get
            Return _Number
        End Get
        Set(ByVal value As Long)
            _Number = value
        End Set
    End Property

    Public Property BankID() As Int16
        Get
            Return _BankID
        End Get
        Set(ByVal value As Int16)
            _BankID = value
        End Set
    End Property

    Public Property SaderShode() As Boolean
        Get
            Return _SaderShode
        End Get
        Set(ByVal value As Boolean)
            _SaderShode = value
        End Set
    End Property

    ''' <summary>
    ''' Commits only when Save(tr) returns True, so a missing row with AutoAdd off, or a failed
    ''' procedure, leaves the database unchanged.
    ''' </summary>
    Public Function Save() As Boolean
        Dim cn As New SqlConnection(APPSettings.DefaultCN)
        Dim result As Boolean = False

        cn.Open()
        Dim tr As SqlTransaction
        Try
            tr = cn.BeginTransaction
            result = Save(tr)
            If result = True Then
                tr.Commit()
            Else
                tr.Rollback()
            End If
        Finally
            cn.Close()
        End Try
        Return result
    End Function

    ''' <summary>
    ''' The caller owns the transaction and decides on commit; the command runs on tr.Connection,
    ''' which must already be open.
    ''' </summary>
    Public Function Save(ByVal tr As SqlTransaction) As Boolean
        Dim cmd As New SqlCommand("[sp_DasteCheck_SelectRow]", tr.Connection, tr)
        Dim da As New SqlDataAdapter(cmd)
        Dim ds As New DSCheck2 'V2marja
        cmd.CommandType = CommandType.StoredProcedure

        cmd.Parameters.Add("@Number", SqlDbType.NVarChar).Value = Me.Number

        ' The select procedure receives only @Number, because BankID and SaderShode are added
        ' after the fill; the same command is then reused for the write with all three parameters.
        da.Fill(ds.DasteCheck)  'v2marja

        cmd.Parameters.Add("@BankID", SqlDbType.SmallInt).Value = Me.BankID
        cmd.Parameters.Add("@SaderShode", SqlDbType.Bit).Value = Me.SaderShode

        ' No matching row means an insert, which is allowed only when AutoAdd is set.
        If ds.DasteCheck.Count = 0 Then 'v2marja
            If Me.AutoAdd = False Then
                Return False
            End If
            cmd.CommandText = "[sp_DasteCheck_Insert]"
        Else
            cmd.CommandText = "[sp_DasteCheck_Update]"
        End If


        Try
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show("عملیات انجام نشد " & vbNewLine & ex.Message, "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign)
            Return False
        End Try


        Return True

    End Function

    Private Sub LoadData(ByVal CheckNumber As Long)
        Dim cn As New SqlConnection(APPSettings.DefaultCN)
        Dim cmd As New SqlCommand("[sp_DasteCheck_SelectRow]", cn)
        Dim da As New SqlDataAdapter(cmd)
        Dim ds As New DSCheck2 'v2marja
        cmd.CommandType = CommandType.StoredProcedure

        cmd.Parameters.Add("@Number", SqlDbType.NVarChar).Value = CheckNumber.ToString

        cn.Open()
        Try
            da.Fill(ds.DasteCheck) 'V2marja
        Finally
            cn.Close()
        End Try

        ' Fields are copied only on exactly one match; zero or several rows leave the defaults, so
        ' New(number) for an unknown number keeps Number at 0.
        If ds.DasteCheck.Count = 1 Then 'v2marja
            Me.Number = CheckNumber
            Me.BankID = ds.DasteCheck(0).BankID
            Me.SaderShode = ds.DasteCheck(0).SaderShode
        End If
    End Sub

    ''' <summary>
    ''' Returns True whenever the procedure runs without an exception, whether or not a row matched.
    ''' </summary>
    Public Function Delete() As Boolean
        Dim _CN As New SqlConnection(APPSettings.DefaultCN)
        Try

            Dim _CMD As New SqlCommand("[sp_DasteCheck_DeleteRow]", _CN)
            _CMD.CommandType = CommandType.StoredProcedure
            _CMD.Parameters.Add("@Number", SqlDbType.NVarChar).Value = Me.Number.ToString
            _CN.Open()
            _CMD.ExecuteNonQuery()
            _CN.Close()
        Catch ex As Exception
            _CN.Close()
            MessageBox.Show("چک با سریال " & Me.Number.ToString & " حذف نشد .", "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign)
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Returns the smallest unissued number for the bank, compared as integers through
    ''' dbo.String2Int; for example, unissued numbers "105" and "102" give 102, and no unissued rows
    ''' give 0.
    ''' </summary>
    Public Shared Function NextSerial(ByVal BankID As Int16) As Int64
        Dim cn As New SqlConnection(APPSettings.DefaultCN)
        Dim _SqlCommand As New SqlCommand("", cn)
        Dim result As Int64 = 0

        _SqlCommand.CommandType = CommandType.Text
        _SqlCommand.Parameters.Add("@BankID", SqlDbType.SmallInt).Value = BankID
        _SqlCommand.CommandText = "select isnull((select Min(dbo.String2Int(Number)) from dasteCheck where SaderShode='False' and BankID=@BankID),0)"

        cn.Open()
        Try
            result = _SqlCommand.ExecuteScalar
        Catch ex As Exception
            ' A query error also yields 0, the same value as having no free number.
            MessageBox.Show("خطا در محاسبه سریال بعدی چک ." & vbNewLine & ex.Message, "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign)
            result = 0
        End Try
        cn.Close()
        Return result
    End Function

End Class
