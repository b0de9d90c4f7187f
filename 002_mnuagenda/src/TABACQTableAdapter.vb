Namespace TabacqDSTableAdapters
    Partial Class TABACQTableAdapter
        ''' <summary>
        ''' A row that Update inserts takes the ID that Jet gave it, so that Modifica and Salva in the same
        ''' window update the row just saved (prospcli).
        ''' </summary>
        Private Sub _adapter_RowUpdated(ByVal sender As Object, ByVal e As Global.System.Data.Common.RowUpdatedEventArgs) Handles _adapter.RowUpdated
            If e.StatementType = StatementType.Insert AndAlso e.Status = UpdateStatus.Continue Then
                Dim cmd As Global.System.Data.Common.DbCommand = e.Command.Connection.CreateCommand()
                cmd.CommandText = "SELECT @@IDENTITY"
                e.Row("ID") = cmd.ExecuteScalar()
            End If
        End Sub
    End Class
End Namespace
