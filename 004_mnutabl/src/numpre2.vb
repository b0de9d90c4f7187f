''' <summary>
''' Progressivi: the next numbers that the other forms take, CODCLIENTI 'CLI' (NUMCLI, customers) and
''' CODAGENTI 'AGE' (NUMAGE, agents), shown and changed here.
''' </summary>
Public Class numpre2
    Public AZI_codice As String
    Public AZI_user As String

    Private Sub numpre2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        G_azi = AZI_codice
        assegnadir()
        ' Both connection strings read G_dir, so these lines must follow assegnadir and precede
        ' both Fill calls.
        Me.CODCLIENTITableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
        Me.CODAGENTITableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
        Me.CODCLIENTITableAdapter.Fill(Me.NumcliDS.CODCLIENTI)
        Me.CODAGENTITableAdapter.Fill(Me.CodAgeDS.CODAGENTI)
        ' The filters act only on the binding sources, so the datasets still hold every row
        ' whatever its KEY01.
        CODCLIENTIBindingSource.Filter = "(KEY01='CLI')"
        CodAgeBindingSource.Filter = "(KEY01='AGE')"
    End Sub

    Private Sub btn_salva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_salva.Click
        ' Commits any edit still open in a bound field, which Update would otherwise miss.
        CODCLIENTIBindingSource.EndEdit()
        CodAgeBindingSource.EndEdit()
        Me.CODCLIENTITableAdapter.Update(Me.NumcliDS)
        Me.CODAGENTITableAdapter.Update(Me.CodAgeDS)
        ' Marks the saved rows unchanged, so a second Salva sends nothing again.
        Me.NumcliDS.AcceptChanges()
        Me.CodAgeDS.AcceptChanges()
    End Sub
End Class
