' Changes the state of selected personal checks (STRPardakhtCheckSH items) by running one stored
' procedure per eligible item inside a single SQL transaction. Every method follows the same
' order: ask the user to confirm, build one parameterized command, open the connection, begin the
' transaction, then loop over the list and act only on items in the status that method expects.
' Other items are skipped silently. Sanad numbers, CLSDasteCheckOne saves and the procedure calls
' all share the transaction, so either every eligible item changes or, on any exception, all are
' rolled back, an error box is shown and False is returned. A cancelled prompt also returns False,
' so callers cannot tell cancel from failure.
Imports Reception
Imports System.Data.SqlClient
Imports Settings.APPSettings
Imports Sanad.CLSSanad
Public Class CLSCheckChangeSHST

    ''' <summary>
    ''' Records a return for each Pardakhtani item, giving each its own sanad number and the date
    ''' the user picked in FRMDateTime.
    ''' </summary>
    Public Shared Function Bargasht(ByVal List As List(Of STRPardakhtCheckSH)) As Boolean
        Dim Cn As New SqlConnection(DefaultCN)
        Dim Cm As New SqlCommand("[sp_CheckSHBargasht_Insert]", Cn)


        ' The dialog runs before the connection is opened, so cancelling writes nothing and leaves
        ' no connection open.
        Dim Fm As New FRMDateTime("مايل به اعلام برگشت چك (یا چکهای) انتخاب شده شخصي هستيد ؟", "هشدار")

        If Not Fm.ShowDialog = Windows.Forms.DialogResult.OK Then
            Return False
        End If

        ' The parameters are added once and their values are overwritten for each item, so one
        ' command object serves every ExecuteNonQuery in the loop.
        Cm.Parameters.Add("@UserID", SqlDbType.SmallInt)
        Cm.Parameters.Add("@Date", SqlDbType.DateTime)
        Cm.Parameters.Add("@SanadNO", SqlDbType.Int)
        Cm.Parameters.Add("@SanadST", SqlDbType.SmallInt)
        Cm.Parameters.Add("@ID", SqlDbType.Int)
        Cm.CommandType = CommandType.StoredProcedure

        ' The connection must be open before BeginTransaction, and Cm.Transaction must be set.
        ' SqlClient refuses to execute a command on a connection with a pending local transaction
        ' unless the command is enlisted in it.
        Cn.Open()
        Dim tr As SqlTransaction = Cn.BeginTransaction
        Cm.Transaction = tr
        Try

            For Each item As STRPardakhtCheckSH In List
                ' Only Pardakhtani items are sent. A list with no such item commits an empty
                ' transaction and still returns True.
                If item.Status = ENCheckSH.Pardakhtani Then
                    Cm.Parameters("@UserID").Value = User.CLSUser.UserID
                    Cm.Parameters("@Date").Value = Fm.DateM
                    ' NextID is called once per eligible item and is passed tr, so its read runs
                    ' in the same transaction as the rows this loop has already inserted.
                    Cm.Parameters("@SanadNO").Value = Sanad.CLSSanad.NextID(tr)
                    Cm.Parameters("@SanadST").Value = Sanad.SanadST.BargashtCheckSH
                    Cm.Parameters("@ID").Value = item.ID
                    Cm.ExecuteNonQuery()
                End If
            Next
            ' Commit happens only after every item has succeeded, so a failure on the third of
            ' three items also undoes the first two.
            tr.Commit()
            Cn.Close()
            Return True

        Catch Ex As Exception
            ' Rollback discards every insert made in this call. The exception is shown to the user
            ' and not rethrown.
            tr.Rollback()
            Cn.Close()
            MessageBox.Show(Ex.Message, "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Same flow as Bargasht, using the Pardakht insert procedure and SanadST.PardakhtCheckSH as
    ''' the sanad type. It also acts only on Pardakhtani items.
    ''' </summary>
    Public Shared Function Pardakht(ByVal List As List(Of STRPardakhtCheckSH)) As Boolean
        Dim Cn As New SqlConnection(DefaultCN)
        Dim Cm As New SqlCommand("[sp_CheckSHPardakht_Insert]", Cn)


        Dim Fm As New FRMDateTime("مايل به اعلام پرداخت چك (یا چکهای) انتخاب شده شخصي هستيد ؟", "هشدار")

        If Not Fm.ShowDialog = Windows.Forms.DialogResult.OK Then
            Return False
        End If

        Cm.Parameters.Add("@UserID", SqlDbType.SmallInt)
        Cm.Parameters.Add("@Date", SqlDbType.DateTime)
        Cm.Parameters.Add("@SanadNO", SqlDbType.Int)
        Cm.Parameters.Add("@SanadST", SqlDbType.SmallInt)
        Cm.Parameters.Add("@ID", SqlDbType.Int)
        Cm.CommandType = CommandType.StoredProcedure

        Cn.Open()
        Dim tr As SqlTransaction = Cn.BeginTransaction
        Cm.Transaction = tr
        Try

            For Each item As STRPardakhtCheckSH In List
                If item.Status = ENCheckSH.Pardakhtani Then
                    Cm.Parameters("@UserID").Value = User.CLSUser.UserID
                    Cm.Parameters("@Date").Value = Fm.DateM
                    Cm.Parameters("@SanadNO").Value = Sanad.CLSSanad.NextID(tr)
                    Cm.Parameters("@SanadST").Value = Val(Sanad.SanadST.PardakhtCheckSH)
                    Cm.Parameters("@ID").Value = item.ID
                    Cm.ExecuteNonQuery()
                End If
            Next
            tr.Commit()
            Cn.Close()
            Return True

        Catch Ex As Exception
            tr.Rollback()
            Cn.Close()
            MessageBox.Show(Ex.Message, "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' For each Pardakhtani item, clears SaderShode on the matching CLSDasteCheckOne entry (found
    ''' by check number and bank) and inserts the Ebtal row. A Yes/No box replaces the date dialog.
    ''' </summary>
    Public Shared Function Ebtal(ByVal List As List(Of STRPardakhtCheckSH)) As Boolean
        Dim Cn As New SqlConnection(DefaultCN)
        Dim Cm As New SqlCommand("[sp_CheckSHEbtal_Insert]", Cn)

        If MessageBox.Show("مايل به ابطال چك (یا چکهای) انتخاب شده شخصي هستيد ؟", "هشدار", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign) = Windows.Forms.DialogResult.No Then
            Return False
        End If

        Cm.Parameters.Add("@UserID", SqlDbType.SmallInt)
        Cm.Parameters.Add("@Date", SqlDbType.DateTime)
        Cm.Parameters.Add("@ID", SqlDbType.Int)
        Cm.CommandType = CommandType.StoredProcedure

        Cn.Open()
        Dim tr As SqlTransaction = Cn.BeginTransaction
        Cm.Transaction = tr
        Try
            Dim CheckOne As CLSDasteCheckOne
            Dim CheckSh As STRPardakhtCheckSH
            For Each item As STRPardakhtCheckSH In List
                If item.Status = ENCheckSH.Pardakhtani Then
                    Cm.Parameters("@UserID").Value = User.CLSUser.UserID
                    ' No date is asked for here, so the current clock time is stored.
                    Cm.Parameters("@Date").Value = Now
                    Cm.Parameters("@ID").Value = item.ID
                    Dim Chk As New CLSCheckSH
                    CheckSh = Chk.GetInfo(item.ID)
                    ' CLng and CShort throw if Number or IDBank is not numeric or is out of range
                    ' (IDBank above 32767, for example). The exception lands in the Catch and
                    ' rolls back the whole batch.
                    CheckOne = New CLSDasteCheckOne(CLng(CheckSh.Number), CShort(CheckSh.IDBank))
                    CheckOne.SaderShode = False
                    ' Saving with tr ties the flag change to the same transaction, so a later
                    ' failure also restores SaderShode.
                    CheckOne.Save(tr)

                    Cm.ExecuteNonQuery()
                End If
            Next
            tr.Commit()
            Cn.Close()
            Return True

        Catch Ex As Exception
            tr.Rollback()
            Cn.Close()
            MessageBox.Show(Ex.Message, "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Undoes Ebtal for BatelShode items: sets SaderShode back to True on the CLSDasteCheckOne
    ''' entry and deletes the Ebtal row by ID.
    ''' </summary>
    Public Shared Function Ebtal2Pardakhtani(ByVal List As List(Of STRPardakhtCheckSH)) As Boolean
        Dim Cn As New SqlConnection(DefaultCN)
        Dim Cm As New SqlCommand("", Cn)

        If MessageBox.Show("مايل به تبديل چك (یا چکهای) انتخاب شده شخصي باطل شده به پرداختني هستيد ؟", "هشدار", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign) = Windows.Forms.DialogResult.No Then
            Return False
        End If
        ' Only the check ID is needed to delete the row, so no user, date or sanad parameters are
        ' added.
        Cm.CommandText = "sp_CheckSHEbtal_DeleteRow"
        Cm.Parameters.Add("@ID", SqlDbType.Int)
        Cm.CommandType = CommandType.StoredProcedure

        Cn.Open()
        Dim tr As SqlTransaction = Cn.BeginTransaction
        Cm.Transaction = tr
        Try
            Dim CheckOne As CLSDasteCheckOne
            Dim CheckSh As STRPardakhtCheckSH
            For Each item As STRPardakhtCheckSH In List
                If item.Status = ENCheckSH.BatelShode Then
                    Cm.Parameters("@ID").Value = item.ID
                    Dim Chk As New CLSCheckSH
                    CheckSh = Chk.GetInfo(item.ID)
                    CheckOne = New CLSDasteCheckOne(CLng(CheckSh.Number), CShort(CheckSh.IDBank))
                    CheckOne.SaderShode = True
                    CheckOne.Save(tr)

                    ' The CLSDasteCheckOne save happens before the delete, and both use tr, so a
                    ' failing delete also rolls back the flag.
                    Cm.ExecuteNonQuery()
                End If
            Next
            tr.Commit()
            Cn.Close()
            Return True

        Catch Ex As Exception
            tr.Rollback()
            Cn.Close()
            MessageBox.Show(Ex.Message, "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Deletes the Pardakht row for items whose Status is vosolShode. Unlike Ebtal2Pardakhtani, it
    ''' touches no CLSDasteCheckOne entry and takes no sanad number.
    ''' </summary>
    Public Shared Function PardakhtShode2Pardakhtani(ByVal List As List(Of STRPardakhtCheckSH)) As Boolean
        Dim Cn As New SqlConnection(DefaultCN)
        Dim Cm As New SqlCommand("[sp_CheckSHPardakht_DeleteRow]", Cn)

        If MessageBox.Show("مايل به تبديل چك (یا چکهای) انتخاب شده شخصي پرداخت شده به پرداختني هستيد ؟", "هشدار", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign) = Windows.Forms.DialogResult.No Then
            Return False
        End If

        Cm.Parameters.Add("@ID", SqlDbType.Int)
        Cm.CommandType = CommandType.StoredProcedure

        Cn.Open()
        Dim tr As SqlTransaction = Cn.BeginTransaction
        Cm.Transaction = tr
        Try
            For Each item As STRPardakhtCheckSH In List
                If item.Status = ENCheckSH.vosolShode Then
                    Cm.Parameters("@ID").Value = item.ID

                    Cm.ExecuteNonQuery()
                End If
            Next
            tr.Commit()
            Cn.Close()
            Return True

        Catch Ex As Exception
            tr.Rollback()
            Cn.Close()
            MessageBox.Show(Ex.Message, "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Deletes the Bargasht row for BargashtShode items, with the same confirm, transaction and
    ''' rollback pattern as the other reverse methods.
    ''' </summary>
    Public Shared Function Bargashty2Pardakhtani(ByVal List As List(Of STRPardakhtCheckSH)) As Boolean
        Dim Cn As New SqlConnection(DefaultCN)
        Dim Cm As New SqlCommand("[sp_CheckSHBargasht_DeleteRow]", Cn)

        If MessageBox.Show("مايل به تبديل چك (یا چکهای) انتخاب شده شخصي برگشتي شده به پرداختني هستيد ؟", "هشدار", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign) = Windows.Forms.DialogResult.No Then
            Return False
        End If

        Cm.Parameters.Add("@ID", SqlDbType.Int)
        Cm.CommandType = CommandType.StoredProcedure

        Cn.Open()
        Dim tr As SqlTransaction = Cn.BeginTransaction
        Cm.Transaction = tr
        Try


            For Each item As STRPardakhtCheckSH In List
                If item.Status = ENCheckSH.BargashtShode Then
                    Cm.Parameters("@ID").Value = item.ID
                    Cm.ExecuteNonQuery()
                End If
            Next
            tr.Commit()
            Cn.Close()
            Return True

        Catch Ex As Exception
            tr.Rollback()
            Cn.Close()
            MessageBox.Show(Ex.Message, "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign)
            Return False
        End Try
    End Function
End Class
