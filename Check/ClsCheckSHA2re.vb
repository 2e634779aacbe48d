''' <summary>
''' Saves a paid cheque and a linked record inside one SQL Server transaction, with a bank ID, due
''' date and payment date. Insert goes ahead only when HID is nonzero and Aval2re is True. It then
''' passes the ID returned by the first procedure into the second one. Update rewrites both rows
''' keyed by the existing ID. Each method opens and closes its own connection and commits only once
''' both procedures have run.
''' </summary>
Public Class CLSCheckSHA2re
    Public Function Insert(ByVal str As STRPardakhtCheckSH) As Boolean
        Dim myTransaction As SqlClient.SqlTransaction
        Dim Cn As New SqlClient.SqlConnection(Settings.APPSettings.DefaultCN)
        Dim Cmd As New SqlClient.SqlCommand("", Cn)
        ' Returns False without opening a connection when HID is zero or Aval2re is False; past
        ' this check the result is True or an exception.
        If str.STRA2re.HID = 0 Or str.Aval2re = False Then INsert = False : Exit Function
        Cmd.CommandType = CommandType.StoredProcedure
        Cn.Open()
        Try
            ' If either procedure throws, Commit is never reached, and closing the connection in
            ' Finally discards the uncommitted work.
            myTransaction = Cn.BeginTransaction

            Cmd.Transaction = myTransaction
            Cmd.CommandText = "[sp_PardakhtCheckSH_Insert]"

            Cmd.Parameters.Add("@IDSanad", SqlDbType.Int).Value = DBNull.Value
            Cmd.Parameters.Add("@Number", SqlDbType.NVarChar).Value = str.Number
            Cmd.Parameters.Add("@IDBank", SqlDbType.Int).Value = str.IDBank
            Cmd.Parameters.Add("@Price", SqlDbType.Decimal).Value = str.Price
            Cmd.Parameters.Add("@Datesarresid", SqlDbType.SmallDateTime).Value = str.DateSarresid
            Cmd.Parameters.Add("@statuse", SqlDbType.SmallInt).Value = str.Status
            Cmd.Parameters.Add("@Aval2re", SqlDbType.Bit).Value = str.Aval2re

            ' The scalar result becomes the cheque ID, so a returned 12 is sent to the linked
            ' procedure as @IDCheck 12.
            str.ID = CInt(Cmd.ExecuteScalar())
            ' The parameters are cleared so the second procedure receives only its own four
            ' parameters on the reused command.
            Cmd.Parameters.Clear()
            Cmd.CommandText = "[sp_PardakhtCheckSHA2re_Insert]"

            Cmd.Parameters.Add("@IDCheck", SqlDbType.Int).Value = str.ID
            Cmd.Parameters.Add("@PardakhtDate", SqlDbType.DateTime).Value = str.STRA2re.PardakhtDate
            Cmd.Parameters.Add("@HesabID", SqlDbType.Int).Value = str.STRA2re.HID
            Cmd.Parameters.Add("@HesabType", SqlDbType.SmallInt).Value = str.STRA2re.HType

            Cmd.ExecuteNonQuery()

            myTransaction.Commit()
        Finally
            Cn.Close()
        End Try
        ' Reached only after a successful Commit.
        Return True
    End Function
    Public Function Update(ByVal str As STRPardakhtCheckSH) As Boolean
        Dim myTransaction As SqlClient.SqlTransaction
        Dim Cn As New SqlClient.SqlConnection(Settings.APPSettings.DefaultCN)
        Dim Cmd As New SqlClient.SqlCommand("", Cn)
        Cmd.CommandType = CommandType.StoredProcedure
        Cn.Open()
        Try
            myTransaction = Cn.BeginTransaction

            Cmd.Transaction = myTransaction
            Cmd.CommandText = "[sp_PardakhtCheckSH_Update]"

            ' The cheque is matched by its existing ID, and Status and Aval2re are not sent on
            ' update.
            Cmd.Parameters.Add("@ID", SqlDbType.Int).Value = str.ID
            Cmd.Parameters.Add("@IDSanad", SqlDbType.Int).Value = DBNull.Value
            Cmd.Parameters.Add("@Number", SqlDbType.NVarChar).Value = str.Number
            Cmd.Parameters.Add("@IDBank", SqlDbType.NVarChar).Value = str.IDBank
            Cmd.Parameters.Add("@Price", SqlDbType.Decimal).Value = str.Price
            Cmd.Parameters.Add("@DateSarresid", SqlDbType.SmallDateTime).Value = str.DateSarresid

            Cmd.ExecuteNonQuery()

            Cmd.Parameters.Clear()
            Cmd.CommandText = "[sp_PardakhtCheckSHA2re_Update]"

            Cmd.Parameters.Add("@IDCheck", SqlDbType.Int).Value = str.ID
            Cmd.Parameters.Add("@PardakhtDate", SqlDbType.DateTime).Value = str.STRA2re.PardakhtDate
            Cmd.Parameters.Add("@HesabID", SqlDbType.Int).Value = str.STRA2re.HID
            Cmd.Parameters.Add("@HesabType", SqlDbType.SmallInt).Value = str.STRA2re.HType


            Cmd.ExecuteNonQuery()

            myTransaction.Commit()
        Finally
            Cn.Close()
        End Try
        ' Like Insert, this returns True only after Commit; failures propagate as exceptions.
        Return True
    End Function
End Class
