' Holds and loads check records kept in SQL Server and reached only through stored procedures.
' STRPardakhtCheckSH carries one check's fields, and its methods fetch further values by the
' check's ID, each call opening its own connection. CLSCheckSH.GetInfo fills that structure from a
' single row, and the class's other two functions return one scalar each. Every query closes its
' connection in a Finally block, so a failing call does not leave it open.
Option Explicit On
Imports System.Data.SqlClient
Public Structure STRPardakhtCheckSH
    Public ID As Integer
    Public IDBank As Integer
    Public Price As Decimal
    Public DateSarresid As Date
    Public Number As String
    Public Status As Check.ENCheckSH
    Public IDSanad As Integer
    Public DatePardakht As Date
    Public Aval2re As Boolean
    Public STRA2re As STRCheckSHA2re
    ''' <summary>
    ''' Runs a scalar stored procedure keyed by Me.ID, so ID must be set before calling; the
    ''' returned Object is converted implicitly to Date.
    ''' </summary>
    Public Function PardakhtDate() As Date
        Dim Result As New Date
        Dim CN As New SqlConnection(Settings.APPSettings.DefaultCN)
        Dim CMD As New SqlCommand("sp_PardakhtCheckSH_GetPardakhtDate", CN)
        CMD.CommandType = CommandType.StoredProcedure
        CMD.Parameters.Add("@ID", SqlDbType.Int).Value = Me.ID
        CN.Open()
        Try
            Result = CMD.ExecuteScalar
        Finally
            CN.Close()
        End Try
        Return Result

    End Function
    ''' <summary>
    ''' Follows the same pattern as PardakhtDate, with the scalar converted implicitly to Integer.
    ''' </summary>
    Public Function GirandeID() As Integer
        Dim Result As New Integer
        Dim CN As New SqlConnection(Settings.APPSettings.DefaultCN)
        Dim CMD As New SqlCommand("sp_PardakhtCheckSH_GetGirandeHID", CN)
        CMD.CommandType = CommandType.StoredProcedure
        CMD.Parameters.Add("@ID", SqlDbType.Int).Value = Me.ID
        CN.Open()
        Try
            Result = CMD.ExecuteScalar
        Finally
            CN.Close()
        End Try
        Return Result
    End Function
    ''' <summary>
    ''' Works like GirandeID, but the scalar is narrowed to Short.
    ''' </summary>
    Public Function GirandeType() As Short
        Dim Result As New Short
        Dim CN As New SqlConnection(Settings.APPSettings.DefaultCN)
        Dim CMD As New SqlCommand("sp_PardakhtCheckSH_GetGirandeHType", CN)
        CMD.CommandType = CommandType.StoredProcedure
        CMD.Parameters.Add("@ID", SqlDbType.Int).Value = Me.ID
        CN.Open()
        Try
            Result = CMD.ExecuteScalar
        Finally
            CN.Close()
        End Try
        Return Result
    End Function
    ''' <summary>
    ''' Builds a label from the serial number and the bank's name, which is looked up by IDBank each
    ''' time the property is read.
    ''' </summary>
    Public ReadOnly Property FullDescription() As String
        Get
            Return "سریال " & Me.Number + "- بانک " & New Bank.CLSBank().GetInfo(Me.IDBank).Name
        End Get
    End Property
End Structure
Public Structure STRCheckSHA2re
    Public PardakhtDate As Date
    Public HID As Integer
    Public HType As Hesab.HesabType
    ''' <summary>
    ''' Only HID is passed to the Customer constructor; HType plays no part.
    ''' </summary>
    Public Function customer() As Customers.Customer
        Return New Customers.Customer(Me.HID)
    End Function
End Structure
Public Class CLSCheckSH
    ''' <summary>
    ''' Assigning to the function name instead of using Return lets the Finally block close the
    ''' connection before the value goes back to the caller.
    ''' </summary>
    Function TotalBedehi() As Decimal
        Dim CN As New SqlClient.SqlConnection(Settings.APPSettings.DefaultCN)
        Dim CMD As New SqlClient.SqlCommand("sp_PardakhtCheckSH_SelectSumBedehi", CN)
        CMD.CommandType = CommandType.StoredProcedure
        CN.Open()
        Try
            TotalBedehi = CMD.ExecuteScalar
        Finally
            CN.Close()
        End Try
    End Function

    ''' <summary>
    ''' Takes the ID as a parameter instead of reading it from a structure, so it can be called
    ''' before any check is loaded.
    ''' </summary>
    Function GetCheckST(ID As Integer) As Short
        Dim CN As New SqlConnection(Settings.APPSettings.DefaultCN)
        Dim CMD As New SqlCommand("sp_PardakhtCheckSH_GetST", CN)
        CMD.CommandType = CommandType.StoredProcedure
        CMD.Parameters.Add("@ID", SqlDbType.Int).Value = ID
        CN.Open()
        Try
            GetCheckST = CMD.ExecuteScalar
        Finally
            CN.Close()
        End Try
    End Function

    Public Function GetInfo(ByVal ID As Integer) As STRPardakhtCheckSH
        Dim CN As SqlConnection
        Dim DA As SqlDataAdapter
        Dim DS As New DSCheck2
        ' Result is a structure, so any field not assigned below keeps its default, such as 0 or
        ' an empty date.
        Dim Result As STRPardakhtCheckSH

        DA = New SqlDataAdapter
        CN = New SqlConnection(Settings.APPSettings.DefaultCN)

        DA.SelectCommand = New SqlCommand("sp_PardakhtCheckSH_SelectRow", CN)
        DA.SelectCommand.Parameters.Add("@ID", SqlDbType.Int).Value = ID
        DA.SelectCommand.CommandType = CommandType.StoredProcedure
        CN.Open()

        Try
            DA.Fill(DS.PardakhtCheckSH)
        Finally
            CN.Close()
        End Try

        ' Fields are copied only when exactly one row comes back; for an unknown ID the caller
        ' gets a structure whose ID is 0.
        If DS.PardakhtCheckSH.Count = 1 Then
            Result.DateSarresid = DS.PardakhtCheckSH(0).DateSarresid
            Result.ID = DS.PardakhtCheckSH(0).ID
            Result.IDBank = DS.PardakhtCheckSH(0).IDBank
            ' A null IDSanad is skipped, so a check with no linked record reads back as IDSanad 0.
            If Not DS.PardakhtCheckSH(0).IsIDSanadNull Then
                Result.IDSanad = DS.PardakhtCheckSH(0).IDSanad
            End If
            Result.Number = DS.PardakhtCheckSH(0).Number
            Result.Price = DS.PardakhtCheckSH(0).Price
            Result.Status = DS.PardakhtCheckSH(0).Statuse
            Result.Aval2re = DS.PardakhtCheckSH(0).Aval2re
        End If
        Return Result

    End Function
End Class
