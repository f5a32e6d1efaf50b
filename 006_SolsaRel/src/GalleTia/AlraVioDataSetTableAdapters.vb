Namespace AlraVioDataSetTableAdapters
    Partial Friend Class tbl_ExorProgramsTableAdapter
        ''' <summary>
        ''' With True, each row Update inserts gets the AutoNumber Access gave it, read back on the same connection.
        ''' </summary>
        Friend Property RepairNewIDs As Boolean

        Private Sub _adapter_RowUpdated(sender As Object, e As OleDb.OleDbRowUpdatedEventArgs) Handles _adapter.RowUpdated
            If RepairNewIDs AndAlso e.Status = UpdateStatus.Continue AndAlso e.StatementType = StatementType.Insert Then
                Dim identitet As New OleDb.OleDbCommand("SELECT @@IDENTITY", Me.Connection)
                e.Row("ID") = identitet.ExecuteScalar()
            End If
        End Sub
    End Class
End Namespace
