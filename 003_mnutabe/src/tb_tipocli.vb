Public Class tb_tipocli
    Public AZI_codice As String
    Public AZI_user As String  ''USER DI WINDOWS
   
    Private Sub tb_tipocli_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        TB_TIPOCLITableAdapter.Connection.Close()
    End Sub

    Private Sub tb_tipocli_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        G_azi = AZI_codice
        assegnadir()
        Me.TB_TIPOCLITableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _
         G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"

        ' The connection string must be set before this first Fill.
        ' Mono's grid loses its rows when its list is refilled while bound: it is unbound meanwhile.
        grd_tipo.DataSource = Nothing
        Me.TB_TIPOCLITableAdapter.Fill(Me.TIPOCLIDataSet1.TB_TIPOCLI)
        grd_tipo.DataSource = TBTIPOCLIBindingSource
        Utility.riga_nuova.aggancia(grd_tipo)
    End Sub
    Private Sub ToolStripButton2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_salva.Click
        Me.TBTIPOCLIBindingSource.EndEdit()
        ' Makes the last item current, so RemoveCurrent drops that row.
        Me.TBTIPOCLIBindingSource.MoveLast()
        ' Only the last row is checked, so a blank description elsewhere is saved as is. When the
        ' last row is a new blank row, it is removed, and the save and reload below run before leaving;
        ' an existing record left blank is saved as is.
        If TBTIPOCLIBindingSource.Count > 0 AndAlso IsDBNull(Me.grd_tipo.Item("TCDESC", TBTIPOCLIBindingSource.Count - 1).Value) _
            AndAlso CType(Me.TBTIPOCLIBindingSource.Current, System.Data.DataRowView).Row.RowState = System.Data.DataRowState.Added Then
            Me.TBTIPOCLIBindingSource.RemoveCurrent()
            Me.TBTIPOCLIBindingSource.EndEdit()
            Me.TB_TIPOCLITableAdapter.Update(Me.TIPOCLIDataSet1)  '' DICHIAR IL DB GRAF ALTER TABLE
            Me.TIPOCLIDataSet1.AcceptChanges()
            grd_tipo.DataSource = Nothing
            Me.TIPOCLIDataSet1.Clear()
            Me.TB_TIPOCLITableAdapter.Fill(Me.TIPOCLIDataSet1.TB_TIPOCLI)
            grd_tipo.DataSource = TBTIPOCLIBindingSource
            Exit Sub
        End If
        Me.TB_TIPOCLITableAdapter.Update(Me.TIPOCLIDataSet1)  '' DICHIAR IL DB GRAF ALTER TABLE
        Me.TIPOCLIDataSet1.AcceptChanges()
        ' Reload so the grid shows exactly what the database now holds.
        grd_tipo.DataSource = Nothing
        Me.TIPOCLIDataSet1.Clear()
        Me.TB_TIPOCLITableAdapter.Fill(Me.TIPOCLIDataSet1.TB_TIPOCLI)
        grd_tipo.DataSource = TBTIPOCLIBindingSource
    End Sub

    Private Sub grd_tipo_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grd_tipo.CellContentClick

    End Sub

    ''' <summary>
    ''' A row deleted in the grid is written to the database at once, without waiting for Save.
    ''' </summary>
    Private Sub grd_tipo_UserDeletedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles grd_tipo.UserDeletedRow
        Me.TBTIPOCLIBindingSource.EndEdit()
        Me.TB_TIPOCLITableAdapter.Update(Me.TIPOCLIDataSet1)  '' DICHIAR IL DB GRAF ALTER TABLE
        Me.TIPOCLIDataSet1.AcceptChanges()
        grd_tipo.DataSource = Nothing
        Me.TIPOCLIDataSet1.Clear()
        Me.TB_TIPOCLITableAdapter.Fill(Me.TIPOCLIDataSet1.TB_TIPOCLI)
        grd_tipo.DataSource = TBTIPOCLIBindingSource
    End Sub

  
End Class
