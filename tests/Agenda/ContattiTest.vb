''' <summary>002 contatti (CRM's Contatti): INDAGINI rows for a customer, due date, closing, filter, print, the customer's card.</summary>
Public Class ContattiTest
    Inherits AgendaBase

    ''' <summary>
    ''' Takes one contact row from entry to print. The new row needs a customer before an
    ''' appointment can be set, takes customer 5 from the search, and is saved and closed. It is
    ''' then filtered out and back, printed, and used to open its customer's card.
    ''' </summary>
    <Fact>
    Public Sub NuovoContattoConScadenzaChiusoFiltratoStampatoESchedaCliente()
        ' Customer 5 gets a surname and a name so that its printed rows carry "Rossi Paolo" in
        ' ST_NOME.
        Exec(Crmdb, "UPDATE CLIENTI SET COGNOME = 'Rossi', NOME = 'Paolo' WHERE CODCLI = 5")
        ' Telefonata belongs to customer 6 and Sopralluogo to customer 5, so the later filter on
        ' "Rossi" keeps only Sopralluogo.
        Exec(Crmdb, "INSERT INTO INDAGINI (IN_DATA, IN_DESC, IN_COD, IN_CLOSE) VALUES (?, 'Telefonata', 6, False)", New Date(2024, 1, 10))
        Exec(Crmdb, "INSERT INTO INDAGINI (IN_DATA, IN_DESC, IN_COD, IN_CLOSE) VALUES (?, 'Sopralluogo', 5, False)", New Date(2024, 1, 20))
        Dim f As mnu_agenda.contatti = Apri(New mnu_agenda.contatti)
        Dim g As DataGridView = f.grd_cont2
        Assert.Equal({"Telefonata", "Sopralluogo"}, Elenco(f, "IN_DESC"))
        Aggiungi(g, {"IN_DATA", New Date(2024, 2, 5), "IN_DESC", "Richiesta preventivo", "IN_SCAD", New Date(2024, 2, 20)})
        ' The added row has no customer yet, so the appointment menu is refused with this message.
        Assert.Equal({"Inserire prospect prima di fissare appuntamento"}, Ui.Run(Sub() f.mnu_app.PerformClick()))
        Ui.Run(Sub() f.mnu_ricpro.PerformClick(), onDialog:=Riga("Rossi", True))
        ' Row 2 is the added row, and it now shows customer 5's company name.
        Assert.Equal("Rossi Srl", g("RAGCLI", 2).Value)
        f.btn_salva.PerformClick()
        Assert.Equal(New Object() {New Date(2024, 2, 5), 5, New Date(2024, 2, 20), False}, Valori(Crmdb, "SELECT IN_DATA, IN_COD, IN_SCAD, IN_CLOSE FROM INDAGINI WHERE IN_DESC = 'Richiesta preventivo'"))
        Clic(g, 2, "INCLOSE")
        f.btn_salva.PerformClick()
        ' Only the third row, the one clicked in INCLOSE, is stored as closed; ordering by ID
        ' keeps the two seeded rows first.
        Assert.Equal(New Object() {False, False, True}, Valori(Crmdb, "SELECT IN_CLOSE FROM INDAGINI ORDER BY ID"))
        Aggiungi(g, {"IN_DATA", New Date(2024, 2, 6), "IN_DESC", "Fiera"})
        ' The prospect menu creates a new customer through Ins_cli and links it to the current
        ' row.
        Ui.Run(Sub() f.mnu_prospect.PerformClick(), onDialog:=Sub(d)
                                                                   CType(d, mnu_agenda.Ins_cli).editRAGCLI.Text = "Verdi Snc"
                                                                   CType(d, mnu_agenda.Ins_cli).btn_salva.PerformClick()
                                                               End Sub)
        f.btn_salva.PerformClick()
        ' Joining CODCLIENTI on KEY01 'CLI' reads the customer counter: the new customer is
        ' expected as code 1, with the counter at 2 after it.
        Assert.Equal(New Object() {"Fiera", 1, "Verdi Snc", 2}, Valori(Crmdb, "SELECT IN_DESC, IN_COD, RAGCLI, NUMCLI FROM (INDAGINI INNER JOIN CLIENTI ON IN_COD = CODCLI) INNER JOIN CODCLIENTI ON KEY01 = 'CLI' WHERE IN_DESC = 'Fiera'"))
        f.editRS.Text = "Rossi"
        ' The filter applies as soon as editRS changes, with no button pressed.
        Assert.Equal({"Sopralluogo", "Richiesta preventivo"}, Elenco(f, "IN_DESC"))
        f.btn_azz.PerformClick()
        Assert.Equal({"Telefonata", "Sopralluogo", "Richiesta preventivo", "Fiera"}, Elenco(f, "IN_DESC"))
        Stampa(Sub() f.btn_stampa.PerformClick())
        ' Rows of customer 5 print as surname and name joined by a space; the other customers have
        ' none set here, and their rows expect a lone space.
        Assert.Equal(New Object() {"Telefonata", " ", "Sopralluogo", "Rossi Paolo", "Richiesta preventivo", "Rossi Paolo", "Fiera", " "}, Valori(Stampe, "SELECT ST_DESC, ST_NOME FROM ST_INDAGINI ORDER BY ID"))
        ' ID 2 carries 5 Feb, the contact date of "Richiesta preventivo".
        Assert.Equal(New Object() {New Date(2024, 2, 5)}, Valori(Stampe, "SELECT ST_DATCON FROM ST_INDAGINI WHERE ID = 2"))
        Dim scheda As String = Nothing
        g.CurrentCell = g.Rows(2).Cells("INDESC")
        Ui.Run(Sub() f.mnu_VISPRO.PerformClick(), onDialog:=Sub(d) scheda = CType(d, mnu_tabe.Dia_cli).editRAGCLI.Text)
        Assert.Equal("Rossi Srl", scheda)
        ' The whole test expects a single report.
        Assert.Equal({"st_indagini.rpt"}, Report)
    End Sub

    ''' <summary>
    ''' The test searches for a description that contains an asterisk, then opens the customer
    ''' search and the prospect dialog without choosing anything. The stored customers must stay as
    ''' they were.
    ''' </summary>
    <Fact>
    Public Sub CercaConUnAsteriscoEDialoghiAnnullati_SalvaNonPerdeNulla()
        Exec(Crmdb, "INSERT INTO INDAGINI (IN_DATA, IN_DESC, IN_COD, IN_CLOSE) VALUES (?, 'Promo 3*2', 5, False)", New Date(2024, 1, 10))
        ' This row has no description, so the filter on "3*2" must not keep it.
        Exec(Crmdb, "INSERT INTO INDAGINI (IN_DATA, IN_COD, IN_CLOSE) VALUES (?, 6, False)", New Date(2024, 1, 20))
        Dim f As mnu_agenda.contatti = Apri(New mnu_agenda.contatti)
        f.editDESCRI.Text = "3*2"
        Assert.Equal({"Promo 3*2"}, Elenco(f, "IN_DESC"))
        f.btn_azz.PerformClick()
        f.grd_cont2.CurrentCell = f.grd_cont2.Rows(0).Cells("INDESC")
        ' No dialog handler is given, so both dialogs close without a choice.
        Ui.Run(Sub() f.mnu_ricpro.PerformClick())
        Ui.Run(Sub() f.mnu_prospect.PerformClick())
        f.btn_salva.PerformClick()
        ' Both rows keep customers 5 and 6 after the save.
        Assert.Equal(New Object() {5, 6}, Valori(Crmdb, "SELECT IN_COD FROM INDAGINI ORDER BY ID"))
    End Sub
End Class
