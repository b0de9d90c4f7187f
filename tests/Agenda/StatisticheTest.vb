''' <summary>002 Acquisisci cliente (prospcli), Statistiche (st_elaborati), Statistiche acquisizioni (st_prospect).</summary>
Public Class StatisticheTest
    Inherits AgendaBase

    Private Sub Servizio()
        Exec(Crmdb, "INSERT INTO TB_FASCIA (TI_DESC) VALUES ('Fascia A')")
        Exec(Crmdb, "INSERT INTO TB_SERVIZI (TS_SERVIZIO, TS_DESCRI) VALUES ('SITO', 'Sito web')")
        Exec(Crmdb, "UPDATE CLIENTI SET FASCIA = 1")
    End Sub

    <Fact>
    Public Sub AcquisizioneDiUnServizioConIlPrezzo()
        Servizio()
        Dim f As mnu_agenda.prospcli = Apri(New mnu_agenda.prospcli)
        F3(f.editRAGCLI, Nothing)
        Assert.Equal("", f.editCODCLI.Text)
        F3(f.editRAGCLI, Riga("Rossi", True))
        f.dt1.Value = New Date(2024, 4, 10)
        Ui.Run(Sub() f.mnu_inspro.PerformClick(), onDialog:=Riga())
        f.grd_propos("ACQPREZZO", 0).Value = 150
        f.btn_salva.PerformClick()
        Assert.Equal(New Object() {5, 1, "Sito web", New Date(2024, 4, 10), 150.0}, Valori(Crmdb, "SELECT ACQ_CODCLI, ACQ_SERCOD, ACQ_SERDES, ACQ_DATA, ACQ_PREZZO FROM TABACQ"))
        Assert.Equal(New Object() {5, 1, "SITO", New Date(2024, 4, 10)}, Valori(Crmdb, "SELECT SPCLI, SPCOD, SPSER, DATACON FROM SERPRO"))
    End Sub

    <Fact>
    Public Sub StatisticheDiOgniTipo()
        Prenotazioni()
        Exec(Crmdb, "INSERT INTO INDAGINI (IN_DATA, IN_DESC, IN_COD) VALUES (?, 'Preventivo', 5)", New Date(2024, 2, 1))
        Exec(Crmdb, "INSERT INTO TB_PROMO (PROM_NOME, PROM_DESCRI, PROM_DATA) VALUES ('Primavera', 'Offerta di primavera', ?)", New Date(2024, 3, 15))
        Exec(Crmdb, "INSERT INTO PROMOINVIATE (id, PR_CLI, PR_NOME) VALUES (15, 5, 'Primavera')")
        Exec(Crmdb, "INSERT INTO CLIENTI (CODCLI, RAGCLI) VALUES (7, 'Verdi Snc')")
        Dim f As mnu_agenda.st_elaborati = Apri(New mnu_agenda.st_elaborati)
        f.Cod2.Text = "0"
        Assert.Equal({"Selezione nominativo errata"}, Ui.Run(Sub() f.btn_stampa.PerformClick()))
        f.Cod2.Text = "zzzzzz"
        f.editCO_RIC1.Value = New Date(2024, 2, 1)
        f.editCO_RIC2.Value = New Date(2024, 2, 28)
        Dim scritto As New List(Of Object)
        For Each t As RadioButton In {f.fl_stanagraf, f.fl_stapp, f.fl_stcont, f.fl_stpromo, f.fl_nocontact}
            t.Checked = True
            Stampa(Sub() f.btn_stampa.PerformClick())
            scritto.AddRange(Valori(Stampe, "SELECT ST_PROP, ST_NOTE, ST_DATAAPP FROM ST_CONTATTI ORDER BY id"))
            scritto.AddRange(Valori(Stampe, "SELECT ST_RAGCLI FROM ST_IMMOCLI ORDER BY ST_CODCLI"))
            Exec(Stampe, "DELETE FROM ST_IMMOCLI")
        Next
        Assert.Equal(New Object() {"Rossi Srl", "Bianchi Spa", "Verdi Snc",
                                   "Rossi Srl", "", New Date(2024, 2, 5), "Bianchi Spa", "", New Date(2024, 2, 5), "Bianchi Spa", "", New Date(2024, 2, 6),
                                   "", "Preventivo", New Date(2024, 2, 1),
                                   "Rossi Srl", "Primavera", New Date(2024, 3, 15),
                                   "Rossi Srl", "Primavera", New Date(2024, 3, 15), "Verdi Snc"}, scritto.ToArray())
        Assert.Equal({"st_ageana.rpt", "st_contagenzia.rpt", "st_contagenzia.rpt", "st_promoinviate2.rpt", "st_ageana.rpt"}, Report)
    End Sub

    <Fact>
    Public Sub StatisticheAcquisizioniPerFasciaEPerServizio()
        Servizio()
        Exec(Crmdb, "INSERT INTO SERVIZI (SER, SERDES, SERCOD, SERCLI) VALUES ('SITO', 'Sito in uso', 1, 5)")
        Exec(Crmdb, "INSERT INTO SERPRO (SPSER, SPDES, SPCOD, SPCLI) VALUES ('SITO', 'Sito proposto', 1, 6)")
        Exec(Crmdb, "INSERT INTO SERPRO (SPSER, SPDES, SPCOD, SPCLI, DATACON) VALUES ('SITO', 'Sito acquisito', 1, 5, ?)", New Date(2024, 4, 10))
        Dim f As mnu_agenda.st_prospect = Apri(New mnu_agenda.st_prospect)
        Assert.Equal({"Nessuna scelta effettuata"}, Stampa(Sub() f.btn_stampa.PerformClick()))
        For Each l As CheckedListBox In {f.list_fascia, f.list_serpro}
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
        Assert.Equal({"st_statage.rpt", "st_statage2.rpt", "st_statage.rpt", "st_statage2.rpt", "st_statage.rpt", "st_statage2.rpt"}, Report)
    End Sub
End Class
