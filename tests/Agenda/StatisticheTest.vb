''' <summary>002 Acquisisci cliente (prospcli), Statistiche (st_elaborati), Statistiche acquisizioni (st_prospect).</summary>
Public Class StatisticheTest
    Inherits AgendaBase

    ''' <summary>
    ''' Shared setup: one band, the SITO service, and every customer put in band 1.
    ''' </summary>
    Private Sub Servizio()
        Exec(Crmdb, "INSERT INTO TB_FASCIA (TI_DESC) VALUES ('Fascia A')")
        Exec(Crmdb, "INSERT INTO TB_SERVIZI (TS_SERVIZIO, TS_DESCRI) VALUES ('SITO', 'Sito web')")
        Exec(Crmdb, "UPDATE CLIENTI SET FASCIA = 1")
    End Sub

    <Fact>
    Public Sub AcquisizioneDiDueServiziConIlPrezzo_UnoModificatoDopoIlSalvataggio()
        Servizio()
        Exec(Crmdb, "INSERT INTO TB_SERVIZI (TS_SERVIZIO, TS_DESCRI) VALUES ('MAIL', 'Posta elettronica')")
        ' MAIL is the second service, so its code is 2; customer 5 already holds it at 80.
        Exec(Crmdb, "INSERT INTO TABACQ (ACQ_CODCLI, ACQ_SERCOD, ACQ_SERDES, ACQ_DATA, ACQ_PREZZO) VALUES (5, 2, 'Posta elettronica', ?, 80)", New Date(2024, 1, 5))
        Exec(Crmdb, "INSERT INTO TABACQ (ACQ_CODCLI, ACQ_SERCOD, ACQ_SERDES, ACQ_DATA, ACQ_PREZZO) VALUES (6, 1, 'Sito web', ?, 200)", New Date(2024, 1, 8))
        Dim f As mnu_agenda.prospcli = Apri(New mnu_agenda.prospcli)
        ' With no row chosen, the customer code stays empty.
        F3(f.editRAGCLI, Nothing)
        Assert.Equal("", f.editCODCLI.Text)
        F3(f.editRAGCLI, Riga("Rossi", True))
        ' Only customer 5's earlier acquisition is listed, not customer 6's SITO.
        Assert.Equal({"Posta elettronica"}, Elenco(f, "ACQ_SERDES"))
        f.dt1.Value = New Date(2024, 4, 10)
        Ui.Run(Sub() f.mnu_inspro.PerformClick(), onDialog:=Riga("Sito"))
        ' Row 0 is the existing acquisition, so the new rows are 1 and 2.
        f.grd_propos("ACQPREZZO", 1).Value = 150
        Ui.Run(Sub() f.mnu_inspro.PerformClick(), onDialog:=Riga("Posta"))
        f.grd_propos("ACQPREZZO", 2).Value = 90
        f.btn_salva.PerformClick()
        f.grd_propos.CurrentCell = f.grd_propos("ACQSERDES", 2)
        ' Row 2 is switched from Posta to Sito, while its price of 90 and its date stay.
        Ui.Run(Sub() f.mnu_modpro.PerformClick(), onDialog:=Riga("Sito"))
        f.btn_salva.PerformClick()
        ' The old row keeps its January date and 80. Both new rows take 10 Apr from dt1 and end up
        ' as Sito web, at 150 and 90.
        Assert.Equal(New Object() {2, "Posta elettronica", New Date(2024, 1, 5), 80.0, 1, "Sito web", New Date(2024, 4, 10), 150.0, 1, "Sito web", New Date(2024, 4, 10), 90.0},
                     Valori(Crmdb, "SELECT ACQ_SERCOD, ACQ_SERDES, ACQ_DATA, ACQ_PREZZO FROM TABACQ WHERE ACQ_CODCLI = 5 ORDER BY ID"))
        ' SERPRO keeps one row per service: MAIL from the first save remains after the change, and
        ' the two Sito acquisitions give a single SITO row.
        Assert.Equal(New Object() {2, "MAIL", New Date(2024, 4, 10), 1, "SITO", New Date(2024, 4, 10)}, Valori(Crmdb, "SELECT SPCOD, SPSER, DATACON FROM SERPRO WHERE SPCLI = 5 ORDER BY SPCOD DESC"))
    End Sub

    <Fact>
    Public Sub StatisticheDiOgniTipo_PromozioniEContattiPerServizio()
        Prenotazioni()
        Servizio()
        Exec(Crmdb, "INSERT INTO SERVIZI (SER, SERDES, SERCOD, SERCLI) VALUES ('SITO', 'Sito in uso', 1, 5)")
        Exec(Crmdb, "INSERT INTO SERPRO (SPSER, SPDES, SPCOD, SPCLI) VALUES ('SITO', 'Sito proposto', 1, 5)")
        Exec(Crmdb, "INSERT INTO INDAGINI (IN_DATA, IN_DESC, IN_COD) VALUES (?, 'Preventivo', 5)", New Date(2024, 2, 1))
        Exec(Crmdb, "INSERT INTO TB_PROMO (PROM_NOME, PROM_DESCRI, PROM_DATA) VALUES ('Primavera', 'Offerta di primavera', ?)", New Date(2024, 3, 7))
        Exec(Crmdb, "INSERT INTO PROMOINVIATE (id, PR_CLI, PR_NOME) VALUES (15, 5, 'Primavera')")
        Exec(Crmdb, "INSERT INTO CLIENTI (CODCLI, RAGCLI) VALUES (7, 'Verdi Snc')")
        Dim f As mnu_agenda.st_elaborati = Apri(New mnu_agenda.st_elaborati)
        ' An end value of "0" is refused.
        f.Cod2.Text = "0"
        Assert.Equal({"Selezione nominativo errata"}, Ui.Run(Sub() f.btn_stampa.PerformClick()))
        ' "zzzzzz" as the end value admits every customer in the range.
        f.Cod2.Text = "zzzzzz"
        f.editCO_RIC1.Value = New Date(2024, 2, 1)
        f.editCO_RIC2.Value = New Date(2024, 2, 28)
        Dim scritto As New List(Of Object)
        ' Each type prints once, and ST_IMMOCLI is emptied after each read so that each block
        ' holds only the customers of that print.
        For Each t As RadioButton In {f.fl_stanagraf, f.fl_stapp, f.fl_stcont, f.fl_stpromo, f.fl_nocontact}
            t.Checked = True
            Stampa(Sub() f.btn_stampa.PerformClick())
            scritto.AddRange(Valori(Stampe, "SELECT ST_PROP, ST_NOTE, ST_DATAAPP FROM ST_CONTATTI ORDER BY id"))
            scritto.AddRange(Valori(Stampe, "SELECT ST_RAGCLI FROM ST_IMMOCLI ORDER BY ST_CODCLI"))
            Exec(Stampe, "DELETE FROM ST_IMMOCLI")
        Next
        ' The expected blocks, in order: the customer list, three appointments and the Preventivo
        ' contact. Then comes the Primavera promotion, dated March although the range is February.
        ' Last, the same promotion row appears with Verdi Snc, the customer inserted with no
        ' appointments, contacts or promotions.
        Assert.Equal(New Object() {"Rossi Srl", "Bianchi Spa", "Verdi Snc",
                                   "Rossi Srl", "", New Date(2024, 2, 5), "Bianchi Spa", "", New Date(2024, 2, 5), "Bianchi Spa", "", New Date(2024, 2, 6),
                                   "", "Preventivo", New Date(2024, 2, 1),
                                   "Rossi Srl", "Primavera", New Date(2024, 3, 7),
                                   "Rossi Srl", "Primavera", New Date(2024, 3, 7), "Verdi Snc"}, scritto.ToArray())

        ' Customer 6 gets a contact and a promotion but holds no service, and the service prints
        ' below leave both out.
        Exec(Crmdb, "INSERT INTO INDAGINI (IN_DATA, IN_DESC, IN_COD) VALUES (?, 'Rinnovo', 6)", New Date(2024, 2, 10))
        Exec(Crmdb, "INSERT INTO PROMOINVIATE (id, PR_CLI, PR_NOME) VALUES (16, 6, 'Primavera')")
        F3(f.serinuso, Riga())
        F3(f.serpro, Riga())
        ' Setting both service fields at once is refused.
        Assert.Equal({"Inserire 'Servizi in uso' o 'Servizi richiesti'"}, Ui.Run(Sub() f.btn_stampa.PerformClick()))
        scritto.Clear()
        Dim perServizio As Action = Sub()
                                        For Each t As RadioButton In {f.fl_stpromo, f.fl_stcont}
                                            t.Checked = True
                                            Stampa(Sub() f.btn_stampa.PerformClick())
                                            scritto.AddRange(Valori(Stampe, "SELECT ST_PROP, ST_NOTE, ST_SERVIZIO, ST_DATAAPP FROM ST_CONTATTI ORDER BY id"))
                                        Next
                                    End Sub
        f.serpro.Text = ""
        ' With only the service in use set, the contact row carries "Sito in uso" and the
        ' promotion row has no service.
        perServizio()
        f.serinuso.Text = ""
        F3(f.serpro, Riga())
        ' With only the requested service set, the contact row carries "Sito proposto".
        perServizio()
        Assert.Equal(New Object() {"Rossi Srl", "Primavera", DBNull.Value, New Date(2024, 3, 7), "", "Preventivo", "Sito in uso", New Date(2024, 2, 1),
                                   "Rossi Srl", "Primavera", DBNull.Value, New Date(2024, 3, 7), "", "Preventivo", "Sito proposto", New Date(2024, 2, 1)}, scritto.ToArray())
        ' Nine reports are expected. The customer list and no-contact prints use st_ageana,
        ' appointments and contacts use st_contagenzia, and promotions use st_promoinviate2.
        Assert.Equal({"st_ageana.rpt", "st_contagenzia.rpt", "st_contagenzia.rpt", "st_promoinviate2.rpt", "st_ageana.rpt",
                      "st_promoinviate2.rpt", "st_contagenzia.rpt", "st_promoinviate2.rpt", "st_contagenzia.rpt"}, Report)
        f.serpro.Text = ""
        f.serpro.Text = "Sito web"
        ' A service typed in rather than picked with F3 is refused.
        Assert.Equal({"Selezionare 'Servizi richiesti' con F3"}, Ui.Run(Sub() f.btn_stampa.PerformClick()))
    End Sub

    <Fact>
    Public Sub StatisticheAcquisizioniPerFasciaEPerServizio()
        Servizio()
        Exec(Crmdb, "INSERT INTO SERVIZI (SER, SERDES, SERCOD, SERCLI) VALUES ('SITO', 'Sito in uso', 1, 5)")
        Exec(Crmdb, "INSERT INTO SERPRO (SPSER, SPDES, SPCOD, SPCLI) VALUES ('SITO', 'Sito proposto', 1, 6)")
        Exec(Crmdb, "INSERT INTO SERPRO (SPSER, SPDES, SPCOD, SPCLI, DATACON) VALUES ('SITO', 'Sito acquisito', 1, 5, ?)", New Date(2024, 4, 10))
        Exec(Crmdb, "INSERT INTO TB_SERVIZI (TS_SERVIZIO, TS_DESCRI) VALUES ('TEL', 'Telefonia')")
        Dim f As mnu_agenda.st_prospect = Apri(New mnu_agenda.st_prospect)
        ' With no band or service checked, the print is refused with this message.
        Assert.Equal({"Nessuna scelta effettuata"}, Stampa(Sub() f.btn_stampa.PerformClick()))
        For Each l As CheckedListBox In {f.list_fascia, f.list_serpro}
            ' Band 1 and the first service, SITO, are both selected and checked.
            l.SelectedIndex = 0
            l.SetItemChecked(0, True)
        Next
        f.dt1.Value = New Date(2024, 4, 1)
        f.dt2.Value = New Date(2024, 4, 30)
        Dim scritto As New List(Of Object)
        For Each t As RadioButton In {f.fl_uso, f.fl_prop, f.fl_acq}
            t.Checked = True
            Stampa(Sub() f.btn_stampa.PerformClick())
            scritto.AddRange(Valori(Stampe, "SELECT ST_DES, ST_DESFASCIA FROM ST_STATAGE"))
        Next
        Assert.Equal(New Object() {"Sito in uso", "Fascia A", "Sito proposto", "Fascia A", "Sito acquisito", "Fascia A"}, scritto.ToArray())
        ' Every print yields two reports, st_statage and then st_statage2.
        Assert.Equal({"st_statage.rpt", "st_statage2.rpt", "st_statage.rpt", "st_statage2.rpt", "st_statage.rpt", "st_statage2.rpt"}, Report)
        ' The checked service counts, not another one clicked after it.
        f.list_serpro.SelectedIndex = 1
        Stampa(Sub() f.btn_stampa.PerformClick())
        ' fl_acq is still the chosen type, so only the acquired SITO row is printed.
        Assert.Equal(New Object() {"Sito acquisito", "Fascia A"}, Valori(Stampe, "SELECT ST_DES, ST_DESFASCIA FROM ST_STATAGE"))
    End Sub
End Class
