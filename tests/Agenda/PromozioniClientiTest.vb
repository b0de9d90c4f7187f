Imports System.Reflection

''' <summary>002 promozioni (CRM's Promozioni): new promotions, their customers selected and saved, found again by name and by F3, e-mailed, exported, printed.</summary>
Public Class PromozioniClientiTest
    Inherits AgendaBase

    ''' <summary>
    ''' Two promotions are created and sent to filtered customers, then found again by name and by
    ''' F3. They are e-mailed once sent and once unsent, opened by double-click, exported to XML and
    ''' printed. The list searched with no promotion on screen is checked last.
    ''' </summary>
    <Fact>
    Public Sub NuovePromozioniAiClientiScelti_CercateERiprese_InviataPerEmail_Esportata_Stampata()
        Exec(Crmdb, "INSERT INTO TB_FASCIA (TI_DESC) VALUES ('Fascia A')")
        Exec(Crmdb, "INSERT INTO TB_SETTORE (SI_DESC) VALUES ('Edilizia')")
        Exec(Crmdb, "INSERT INTO TB_SODDIS (SO_DESC) VALUES ('Alta')")
        Exec(Crmdb, "INSERT INTO TB_TIPOCLI (TC_DESC) VALUES ('Azienda')")
        Exec(Crmdb, "INSERT INTO TB_SERVIZI (TS_SERVIZIO, TS_DESCRI) VALUES ('SITO', 'Sito web')")
        Exec(Crmdb, "INSERT INTO GEO_COMUNI (COMUNE, CAP, SIGLA) VALUES ('ROMA', '00100', 'RM')")
        Exec(Crmdb, "INSERT INTO SERVIZI (SER, SERDES, SERCOD, SERCLI) SELECT 'SITO', 'Sito web', 1, CODCLI FROM CLIENTI")
        ' Every customer matches each filter value set here; satisfaction is 'Bassa' for all so
        ' that only customer 5, set to 'Alta' next, can pass a satisfaction filter.
        Exec(Crmdb, "UPDATE CLIENTI SET CITCLI = 'ROMA', TIPO = 'Azienda', SETTORE = 'Edilizia', FASCIA = 1, PR = 'RM', SODDISF = 'Bassa'")
        ' The address holds &, < and > so that the export must keep them intact.
        Exec(Crmdb, "UPDATE CLIENTI SET SODDISF = 'Alta', INDCLI = 'Via Rossi & C. <2>' WHERE CODCLI = 5")
        Dim f As mnu_agenda.promozioni = Apri(New mnu_agenda.promozioni)
        ' Searching before any promotion is on screen is refused.
        Assert.Equal({"Selezionare una promozione"}, Ui.Run(Sub() f.btn_ricerca.PerformClick()))
        Dim aperta As Boolean
        ' Creates a promotion named nome dated data, applies each control in filtri through F3,
        ' then searches and saves the customers found as the promotion's recipients.
        Dim nuova As Action(Of String, Date, Control()) = Sub(nome, data, filtri)
                                                              Ui.Run(Sub() f.btn_nuovo.PerformClick(), onDialog:=Sub(d)
                                                                                                                     Dim p As mnu_agenda.instbpromo = d
                                                                                                                     p.editPROM_NOME.Text = nome
                                                                                                                     Ui.Run(Sub() p.btn_salva.PerformClick()) ' no date picked: the insert fails
                                                                                                                     ' The failed first save must leave the dialog
                                                                                                                     ' visible; aperta is asserted once the dialog has
                                                                                                                     ' closed.
                                                                                                                     aperta = p.Visible
                                                                                                                     p.dt1.Value = data
                                                                                                                     p.editPROM_MAIL.Checked = True
                                                                                                                     p.btn_salva.PerformClick()
                                                                                                                 End Sub)
                                                              Assert.True(aperta)
                                                              ' After saving, the main form shows the new
                                                              ' promotion's name.
                                                              Assert.Equal(nome, f.editPROMO.Text)
                                                              For Each c As Control In filtri
                                                                  F3(c, Riga())
                                                              Next
                                                              f.btn_search.PerformClick()
                                                              f.btn_salva.PerformClick()
                                                          End Sub
        ' With all six filters applied, Primavera reaches customer 5 alone, as the recipient rows
        ' below show.
        nuova("Primavera", New Date(2024, 3, 7), {f.editCITCLI, f.editTIPO, f.editSETTORE, f.editFASCIA, f.editSODDISF, f.editSERINUSO})
        ' Clearing satisfaction while the other filter texts stay lets Autunno reach customers 5
        ' and 6.
        f.editSODDISF.Text = ""
        nuova("Autunno", New Date(2025, 10, 7), {})
        Assert.Equal(New Object() {1, "Primavera", New Date(2024, 3, 7), 2, "Autunno", New Date(2025, 10, 7)}, Valori(Crmdb, "SELECT ID, PROM_NOME, PROM_DATA FROM TB_PROMO ORDER BY ID"))
        ' Each recipient id combines both keys: promotion 1 with customer 5 gives 1000005, and
        ' promotion 2 with customer 6 gives 2000006.
        Assert.Equal(New Object() {1000005, 5, "Primavera", 2000005, 5, "Autunno", 2000006, 6, "Autunno"}, Valori(Crmdb, "SELECT id, PR_CLI, PR_NOME FROM PROMOINVIATE ORDER BY id"))
        f.editPROMO.Text = "Autunno"
        f.btn_ricerca.PerformClick()
        ' Customer 6 is Bianchi Spa, and editNUMCLI counts the recipients found.
        Assert.Equal({"Rossi Srl", "Bianchi Spa", "2"}, {f.grd_clienti("RAGCLI", 0).Value, f.grd_clienti("RAGCLI", 1).Value, f.editNUMCLI.Text})
        F3(f.editPROMO, Riga("Autunno"))
        ' Choosing another promotion with F3 reloads the list, and Primavera has one recipient.
        F3(f.editPROMO, Riga("Primavera"))
        Assert.Equal({"rossi@example.org", "1"}, {f.grd_clienti("EMAIL", 0).Value, f.editNUMCLI.Text})

        StartServer()
        Account(Indirizzo, "Io")
        ' The sender picked, the new message sent (invia) or closed unsent.
        Dim email As Action(Of Boolean) = Sub(invia) Ui.Run(Sub() f.btn_email.PerformClick(), onDialog:=Sub(d)
                                                                                                    If TypeOf d Is mnu_email.sel_mail Then
                                                                                                        Ctl(d, "emaillist").Focus()
                                                                                                        CType(Ctl(d, "emaillist"), ComboBox).SelectedIndex = 0
                                                                                                        CType(Ctl(d, "btnsalva2"), Button).PerformClick()
                                                                                                    ElseIf invia Then
                                                                                                        Ui.Run(Sub() Premi(d, "btn_Invia"))
                                                                                                    End If
                                                                                                End Sub)
        email(True)
        ' The sent message is held for the recipient's address and carries the promotion name in
        ' its subject.
        Assert.Contains("Subject: Promozione: Primavera", File.ReadAllText(Held("rossi@example.org").Single()))
        email(False)
        ' Only promotion 1 records a message id, 1, from the sent mail; the unsent run stores
        ' nothing, and Autunno is never mailed.
        Assert.Equal(New Object() {1, DBNull.Value}, Valori(Crmdb, "SELECT PROM_IDMAIL FROM TB_PROMO ORDER BY ID"))
        ' A double-click on the first client: the subject of the promotion's message, or the message box saying there is none.
        Dim doppio As Func(Of String) = Function()
                                            Dim oggetto As String = ""
                                            Clic(f.grd_clienti, 0, "RAGCLI")
                                            ' Messages shown during the double-click come first in
                                            ' the result, followed by the subject read from the
                                            ' message dialog; one of the two is expected to be
                                            ' empty.
                                            Return String.Join("", Ui.Run(Sub() Evento(f.grd_clienti, "CellDoubleClick", New DataGridViewCellEventArgs(f.grd_clienti.CurrentCell.ColumnIndex, 0)),
                                                                          onDialog:=Sub(d) oggetto = Ctl(d, "edit_Oggetto").Text)) & oggetto
                                        End Function
        Assert.Equal("Promozione: Primavera", doppio())

        ' The form's own SaveFileDialog is fetched so that the dialog handler can set its file
        ' name.
        Dim salva As SaveFileDialog = Componente(f, "salva")
        Ui.Run(Sub() f.btn_Excel.PerformClick(), onDialog:=Sub(d)
                                                               salva.FileName = Path.Combine(Root, "lista")
                                                               ' The save dialog is closed with OK by setting
                                                               ' DialogResult on the form held in FileDialog's
                                                               ' non-public field "form".
                                                               CType(GetType(FileDialog).GetField("form", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(salva), Form).DialogResult = DialogResult.OK
                                                           End Sub)
        Dim lista As New Xml.XmlDocument
        ' The file is read as lista.xml, although only "lista" was given.
        lista.Load(Path.Combine(Root, "lista.xml"))
        ' InnerText joins customer 5's company, address and city, so the &, < and > in the address
        ' must come back unchanged.
        Assert.Contains("Rossi SrlVia Rossi & C. <2>ROMA", lista.DocumentElement.InnerText)
        Stampa(Sub() f.btn_stampa.PerformClick())
        ' The print table holds the single Primavera recipient.
        Assert.Equal(New Object() {5, "Rossi Srl", "ROMA", "rossi@example.org"}, Valori(Stampe, "SELECT ST_CODCLI, ST_RAGCLI, ST_CITCLI, ST_EMAIL FROM ST_PROMO"))
        Assert.Equal({"st_promoinviate.rpt"}, Report)

        ' Clients searched with no promotion on screen are e-mailed.
        f.btn_ann.PerformClick()
        ' No promotion is on screen, but the filters still set find the same two customers as
        ' Autunno, and the double-click finds no mail for them.
        f.btn_search.PerformClick()
        Assert.Equal({"2", "Nessuna mail inviata"}, {f.editNUMCLI.Text, doppio()})
        ' The sender is chosen, but the message closes unsent.
        email(False)
        f.editPROMO.Text = "Primavera"
        f.btn_ricerca.PerformClick()
        ' Reloading Primavera by name still finds promotion 1 and its message.
        Assert.Equal({"1", "Promozione: Primavera"}, {f.editCODPRO.Text, doppio()})
        F3(f.editPROMO, Riga("Primavera"))
        ' Choosing the promotion with F3 gives the same result.
        Assert.Equal("Promozione: Primavera", doppio())
    End Sub

    ''' <summary>
    ''' Recipient rows of different promotions and customers must never share a key.
    ''' </summary>
    <Fact>
    Public Sub PromozioniEClientiDiversiHannoRigheDiverse()
        ' Customer 25 with promotion 1 and customer 5 with promotion 12 are the pair checked.
        ' Under the id pattern seen in the other test they give 1000025 and 12000005, where
        ' joining the digits would give 125 for both.
        Exec(Crmdb, "INSERT INTO CLIENTI (CODCLI, RAGCLI) VALUES (25, 'Verdi Snc')")
        Exec(Crmdb, "UPDATE CLIENTI SET PR = 'RM'")
        Dim f As mnu_agenda.promozioni = Apri(New mnu_agenda.promozioni)
        ' Promotions 1 and 12, each to every client: 1 with client 25 and 12 with client 5 are two rows.
        For Each nome As String In {"Primavera", "Natale"}
            Ui.Run(Sub() f.btn_nuovo.PerformClick(), onDialog:=Sub(d)
                                                                   Dim p As mnu_agenda.instbpromo = d
                                                                   p.editPROM_NOME.Text = nome
                                                                   p.dt1.Value = New Date(2024, 12, 1)
                                                                   p.btn_salva.PerformClick()
                                                               End Sub)
            f.editPR.Text = "RM"
            f.btn_search.PerformClick()
            f.btn_salva.PerformClick()
            ' An explicit ID 11 makes the next promotion, Natale, take 12.
            If nome = "Primavera" Then Exec(Crmdb, "INSERT INTO TB_PROMO (ID, PROM_NOME) VALUES (11, 'Vecchia')")
        Next
        ' Ordering by name descending puts Primavera's rows before Natale's; each promotion
        ' reaches customers 5, 6 and 25, six rows in all.
        Assert.Equal(New Object() {5, 6, 25, 5, 6, 25}, Valori(Crmdb, "SELECT PR_CLI FROM PROMOINVIATE ORDER BY PR_NOME DESC, PR_CLI"))
    End Sub
End Class
