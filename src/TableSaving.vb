''' <summary>
''' Saving a DataSet table through its TableAdapter.
''' </summary>
Module TableSaving

    ''' <summary>
    ''' Runs update, the TableAdapter's Update of table. If it throws, the changes it was sending are
    ''' taken back out of table, so a later save does not send them again, and the error is passed on.
    ''' </summary>
    Public Sub UpdateOrReject(table As DataTable, update As Action)
        Try
            update()
        Catch
            table.RejectChanges()
            Throw
        End Try
    End Sub
End Module
