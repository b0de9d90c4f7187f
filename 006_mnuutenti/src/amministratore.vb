''' <summary>
''' Amministratore: the users of the company (UTENTI), with their password and whether they are active
''' and administrators; rows are added, changed and deleted in the grid and written by Salva.
''' </summary>
Public Class amministratore

    Public AZI_User, AZI_Codice As String

    Private Sub amministratore_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        G_azi = AZI_Codice
        assegnadir()
        UTENTITableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=<DB_PASSWORD>"
        ' Mono's grid loses its rows when its list is refilled while bound: it is unbound meanwhile.
        grd.DataSource = Nothing
        UTENTITableAdapter.Fill(Me.UtentiDS.UTENTI)
        grd.DataSource = UTENTIBindingSource
        Utility.riga_nuova.aggancia(grd)
    End Sub

    Private Sub btn_SALVA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_SALVA.Click
        UTENTIBindingSource.EndEdit()
        UTENTITableAdapter.Update(Me.UtentiDS.UTENTI)
        UtentiDS.AcceptChanges()
    End Sub

End Class
