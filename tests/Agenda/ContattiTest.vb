''' <summary>002 contatti (CRM's Contatti): INDAGINI rows for a customer, due date, closing, print, the customer's card.</summary>
Public Class ContattiTest
    Inherits AgendaBase

    <Fact>
    Public Sub NuovoContattoConScadenzaChiusoStampatoESchedaCliente()
        Exec(Crmdb, "UPDATE CLIENTI SET COGNOME = 'Rossi', NOME = 'Paolo' WHERE CODCLI = 5")
        Dim f As mnu_agenda.contatti = Apri(New mnu_agenda.contatti)
        Dim g As DataGridView = f.grd_cont2
        Aggiungi(g, {"IN_DATA", New Date(2024, 2, 5), "IN_DESC", "Richiesta preventivo", "IN_SCAD", New Date(2024, 2, 20)})
        Assert.Equal({"Inserire prospect prima di fissare appuntamento"}, Ui.Run(Sub() f.mnu_app.PerformClick()))
        Ui.Run(Sub() f.mnu_ricpro.PerformClick(), onDialog:=Riga("Rossi", True))
        f.btn_salva.PerformClick()
        Assert.Equal(New Object() {New Date(2024, 2, 5), "Richiesta preventivo", 5, New Date(2024, 2, 20), False}, Valori(Crmdb, "SELECT IN_DATA, IN_DESC, IN_COD, IN_SCAD, IN_CLOSE FROM INDAGINI"))
        Assert.Equal("Rossi Srl", g("RAGCLI", 0).Value)
        Clic(g, 0, "INCLOSE")
        f.btn_salva.PerformClick()
        Assert.Equal(New Object() {True}, Valori(Crmdb, "SELECT IN_CLOSE FROM INDAGINI"))
        Aggiungi(g, {"IN_DATA", New Date(2024, 2, 6), "IN_DESC", "Fiera"})
        Ui.Run(Sub() f.mnu_prospect.PerformClick(), onDialog:=Sub(d)
                                                                   CType(d, mnu_agenda.Ins_cli).editRAGCLI.Text = "Verdi Snc"
                                                                   CType(d, mnu_agenda.Ins_cli).btn_salva.PerformClick()
                                                               End Sub)
        f.btn_salva.PerformClick()
        Assert.Equal(New Object() {"Fiera", 1, "Verdi Snc", 2}, Valori(Crmdb, "SELECT IN_DESC, IN_COD, RAGCLI, NUMCLI FROM (INDAGINI INNER JOIN CLIENTI ON IN_COD = CODCLI) INNER JOIN CODCLIENTI ON KEY01 = 'CLI' WHERE IN_DESC = 'Fiera'"))
        Stampa(Sub() f.btn_stampa.PerformClick())
        Assert.Equal(New Object() {New Date(2024, 2, 5), "Richiesta preventivo", "Rossi Paolo"}, Valori(Stampe, "SELECT ST_DATCON, ST_DESC, ST_NOME FROM ST_INDAGINI WHERE ID = 0"))
        Dim scheda As String = Nothing
        g.CurrentCell = g.Rows(0).Cells("INDESC")
        Ui.Run(Sub() f.mnu_VISPRO.PerformClick(), onDialog:=Sub(d) scheda = CType(d, mnu_tabe.Dia_cli).editRAGCLI.Text)
        Assert.Equal("Rossi Srl", scheda)
        Assert.Equal({"st_indagini.rpt"}, Report)
    End Sub
End Class
