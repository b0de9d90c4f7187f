''' <summary>
''' Edits the TB_SERVIZI table of CRMDB.MDB through a typed dataset, a binding source and the grd
''' grid. On load, G_azi is set from AZI_codice, the adapter is pointed at the database under G_dir
''' and the grid is filled. Saving commits the pending edit, drops a current last row whose ID is
''' negative, writes changes back and reloads the grid unbound.
''' </summary>
Public Class tb_servizi
    Public AZI_codice As String
    Public AZI_user As String

    Private Sub tb_servizi_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        G_azi = AZI_codice
        assegnadir()
        ' G_dir is read only after assegnadir() has run.
        Me.TB_SERVIZITableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER"
        ' Mono's grid loses its rows when its list is refilled while bound: it is unbound meanwhile.
        grd.DataSource = Nothing
        Me.TB_SERVIZITableAdapter.Fill(Me.TBservizi_DS.TB_SERVIZI)
        grd.DataSource = TBSERVIZIBindingSource
        Utility.riga_nuova.aggancia(grd)
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_salva.Click
        Me.TBSERVIZIBindingSource.EndEdit()
        Dim k As Integer
        Try
            k = Me.TBSERVIZIBindingSource.Count
        Catch ex As Exception
            k = -1
            Exit Try
        End Try
        If k < 0 Then
            Exit Sub
        Else
            ' k becomes the last row index: a Count of 5 gives 4, while a Count of 0 gives -1,
            ' which skips the removal but still runs Update.
            k = k - 1
        End If
        ' The grid row index is taken to match the binding source order.
        If k >= 0 AndAlso Me.TBSERVIZIBindingSource.Position = k AndAlso grd.Item("ID", k).Value < 0 Then
            Me.TBSERVIZIBindingSource.RemoveCurrent()
            Me.TBSERVIZIBindingSource.EndEdit()
        End If
        Me.TB_SERVIZITableAdapter.Update(Me.TBservizi_DS)
        Me.TBservizi_DS.AcceptChanges()
        ' The reload follows the same unbind, fill and rebind order as on load.
        grd.DataSource = Nothing
        Me.TBservizi_DS.Clear()
        Me.TB_SERVIZITableAdapter.Fill(Me.TBservizi_DS.TB_SERVIZI)
        grd.DataSource = TBSERVIZIBindingSource
    End Sub

    Private Sub btn_help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_help.Click
        Help.ShowHelp(Parent, "c:\brinebex.net\Help\gs_crm.chm", "servizi.html")
    End Sub
End Class
