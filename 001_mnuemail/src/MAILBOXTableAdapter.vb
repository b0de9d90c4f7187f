Namespace MailboxDSTableAdapters
    Partial Class MAILBOXTableAdapter
        ''' <summary>
        ''' A row that Update inserts takes the MB_ID that Jet gave it, so that gs_mail_file can read
        ''' and delete a message it has just received (btn_ricevi) by its id.
        ''' </summary>
        Private Sub _adapter_RowUpdated(ByVal sender As Object, ByVal e As Global.System.Data.Common.RowUpdatedEventArgs) Handles _adapter.RowUpdated
            If e.StatementType = StatementType.Insert AndAlso e.Status = UpdateStatus.Continue Then
                Dim cmd As Global.System.Data.Common.DbCommand = e.Command.Connection.CreateCommand()
                cmd.CommandText = "SELECT @@IDENTITY"
                e.Row("MB_ID") = cmd.ExecuteScalar()
            End If
        End Sub
    End Class
End Namespace
