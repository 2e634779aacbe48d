''' <summary>
''' Saves a received cheque and a second linked record inside one SQL Server transaction. Insert and
''' Update each open their own connection and call a cheque stored procedure, then a linked
''' procedure, on the same command object. They commit only after both calls succeed. Insert links
''' the second row through the ID that the first procedure returns, while Update reuses the ID
''' already held in the cheque object.
''' </summary>
Public Class CLSCheckA2re
    Public Function Insert(ByVal str As Reception.ReceptionCheck) As Boolean
        Dim myTransaction As SqlClient.SqlTransaction
        Dim Cn As New SqlClient.SqlConnection(Settings.APPSettings.DefaultCN)
        Dim Cmd As New SqlClient.SqlCommand("", Cn)
        ' When HID is zero or Aval2re is False, the method returns False without touching the
        ' database; past this check it can only return True or throw.
        If str.STRA2re.HID = 0 Or str.Aval2re = False Then INsert = False : Exit Function
        Cmd.CommandType = CommandType.StoredProcedure
        ' The connection is opened before Try, so if opening fails the exception escapes without
        ' reaching the Close in Finally.
        Cn.Open()
        Try
            ' Both procedure calls share this transaction. If either throws, Commit is skipped and
            ' closing the connection in Finally rolls back the pending work, so no cheque row is
            ' left without its linked row.
            myTransaction = Cn.BeginTransaction

            Cmd.Transaction = myTransaction
            Cmd.CommandText = "[sp_ReceptionCheck_Insert]"

            ' IDSanad is always sent as a database null from here.
            Cmd.Parameters.Add("@IDSanad", SqlDbType.Int).Value = DBNull.Value
            Cmd.Parameters.Add("@Number", SqlDbType.NVarChar).Value = str.Number
            Cmd.Parameters.Add("@BankName", SqlDbType.NVarChar).Value = str.Bank
            Cmd.Parameters.Add("@Price", SqlDbType.Decimal).Value = str.Price
            Cmd.Parameters.Add("@Personal", SqlDbType.Bit).Value = str.Personal
            Cmd.Parameters.Add("@Date", SqlDbType.SmallDateTime).Value = str.DateM
            Cmd.Parameters.Add("@HesabNum", SqlDbType.NVarChar).Value = str.Hesab
            Cmd.Parameters.Add("@status", SqlDbType.SmallInt).Value = str.Status
            Cmd.Parameters.Add("@Aval2re", SqlDbType.Bit).Value = str.Aval2re
            Cmd.Parameters.Add("@PoshtNomreh", SqlDbType.NVarChar).Value = str.PoshtNomre

            ' ExecuteScalar takes the first column of the first returned row as the new cheque ID;
            ' for example, a returned 57 sets str.ID to 57, which is then sent as @IDCheck below.
            str.ID = CInt(Cmd.ExecuteScalar())
            ' The same command is reused, so the first procedure's parameters must be removed, or
            ' they would also be sent to the second procedure.
            Cmd.Parameters.Clear()
            Cmd.CommandText = "[sp_ReceptionCheckMA2re_Insert]"

            Cmd.Parameters.Add("@IDCheck", SqlDbType.Int).Value = str.ID
            Cmd.Parameters.Add("@ReceptionDate", SqlDbType.DateTime).Value = str.STRA2re.ReceptionDate
            Cmd.Parameters.Add("@HesabID", SqlDbType.Int).Value = str.STRA2re.HID
            Cmd.Parameters.Add("@HesabType", SqlDbType.SmallInt).Value = str.STRA2re.HType

            Cmd.ExecuteNonQuery()

            myTransaction.Commit()
        Finally
            Cn.Close()
        End Try
        ' This is reached only after Commit, because database errors surface as exceptions rather
        ' than as a False result.
        Return True
    End Function
    ''' <summary>
    ''' Unlike Insert, nothing is checked before connecting, and both rows are located by the
    ''' existing str.ID rather than by a newly returned one.
    ''' </summary>
    Public Function Update(ByVal str As Reception.ReceptionCheck) As Boolean
        Dim myTransaction As SqlClient.SqlTransaction
        Dim Cn As New SqlClient.SqlConnection(Settings.APPSettings.DefaultCN)
        Dim Cmd As New SqlClient.SqlCommand("", Cn)
        Cmd.CommandType = CommandType.StoredProcedure
        Cn.Open()
        Try
            myTransaction = Cn.BeginTransaction

            Cmd.Transaction = myTransaction
            Cmd.CommandText = "[sp_ReceptionCheck_Update]"

            Cmd.Parameters.Add("@ID", SqlDbType.Int).Value = str.ID
            Cmd.Parameters.Add("@IDSanad", SqlDbType.Int).Value = DBNull.Value
            Cmd.Parameters.Add("@Number", SqlDbType.NVarChar).Value = str.Number
            Cmd.Parameters.Add("@BankName", SqlDbType.NVarChar).Value = str.Bank
            Cmd.Parameters.Add("@Price", SqlDbType.Decimal).Value = str.Price
            Cmd.Parameters.Add("@Personal", SqlDbType.Bit).Value = str.Personal
            Cmd.Parameters.Add("@Date", SqlDbType.SmallDateTime).Value = str.DateM
            Cmd.Parameters.Add("@HesabNum", SqlDbType.NVarChar).Value = str.Hesab
            ' Status and Aval2re are not passed here, so an update leaves them to whatever the
            ' procedure does with the listed fields only.
            Cmd.Parameters.Add("@PoshtNomreh", SqlDbType.NVarChar).Value = str.PoshtNomre

            Cmd.ExecuteNonQuery()

            ' The parameters are cleared for the same reason as in Insert: the command carries
            ' over to the linked procedure.
            Cmd.Parameters.Clear()
            Cmd.CommandText = "[sp_ReceptionCheckMA2re_Update]"

            Cmd.Parameters.Add("@IDCheck", SqlDbType.Int).Value = str.ID
            Cmd.Parameters.Add("@ReceptionDate", SqlDbType.DateTime).Value = str.STRA2re.ReceptionDate
            Cmd.Parameters.Add("@HesabID", SqlDbType.Int).Value = str.STRA2re.HID
            Cmd.Parameters.Add("@HesabType", SqlDbType.SmallInt).Value = str.STRA2re.HType


            Cmd.ExecuteNonQuery()

            myTransaction.Commit()
        Finally
            Cn.Close()
        End Try
        Return True
    End Function
End Class
