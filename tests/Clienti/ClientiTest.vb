''' <summary>
''' 003 mnu_tabe: Anagrafica Clienti (clienti2), Configurazione dati (tabcrm), Tipologia Clienti
''' (tb_tipocli) and the customer card Dia_cli, opened as CRM (or 002's contatti) opens them.
''' </summary>
Public Class ClientiTest
    Inherits CrmTest

    ''' <summary>
    ''' Print database apart from the base class's Stfatture; the contacts and appointments prints
    ''' leave their rows in its ST_CONTATTI, which the tests read back after each print.
    ''' </summary>
    Private Const StBrinebex As String = "c:\brinebex.net\arc\STFATTURE.MDB"

    ''' <summary>Clicks a row (the first) of a lookup dialog's list, then its OK button.</summary>
    Private Shared Sub Pick(ByVal d As Form, ByVal ok As String, Optional ByVal row As Integer = 0)
        ' Grid returns Nothing when the dialog holds no grid, so Pick serves only list dialogs.
        Dim g As DataGridView = Grid(d)
        ' The first visible cell of the row is taken because a DataGridView refuses a hidden cell
        ' as its current cell; row is zero-based, so row 1 picks the second entry, as the Modifica
        ' steps do to get Web after Mail.
        g.CurrentCell = g.Rows(row).Cells.Cast(Of DataGridViewCell)().First(Function(c) c.Visible)
        ' Ctl searches nested controls by name; lookup dialogs name their OK button differently
        ' (btn_ok, OK_Button), hence the parameter.
        CType(Ctl(d, ok), Button).PerformClick()
    End Sub

    ''' <summary>
    ''' Depth-first search over the children in Controls order: a child grid is returned at once,
    ''' otherwise that child's own children are searched before the next sibling; the control passed
    ''' in is never itself returned.
    ''' </summary>
    Private Shared Function Grid(ByVal c As Control) As DataGridView
        For Each x As Control In c.Controls
            Dim g As DataGridView = If(TypeOf x Is DataGridView, CType(x, DataGridView), Grid(x))
            If g IsNot Nothing Then Return g
        Next
        Return Nothing
    End Function

    ''' <summary>F3 in a field opens its lookup; the first row is chosen.</summary>
    Private Shared Sub F3(ByVal c As Control, Optional ByVal ok As String = "btn_ok")
        ' Evento calls the field's protected OnKeyDown, so the form's KeyDown handlers run as for
        ' a real F3; the lookup that opens is handed to Pick, which takes its first row.
        Ui.Run(Sub() Evento(c, "KeyDown", New KeyEventArgs(Keys.F3)), onDialog:=Sub(d) Pick(d, ok))
    End Sub

    ''' <summary>Runs a print button; returns the report windows that opened (type and report name).</summary>
    Private Shared Function Print(ByVal action As Action) As List(Of String)
        Dim reports As New List(Of String)
        ' Each dialog opened while the action runs adds its type name and its P_nomerep, read
        ' late-bound by CallByName, e.g. "st_documento st_prosp.rpt"; when nothing opens the list
        ' stays empty, as the no-customer prospect test expects.
        Ui.Run(action, onDialog:=Sub(d) reports.Add(d.GetType().Name & " " & CStr(CallByName(d, "P_nomerep", CallType.Get))))
        Return reports
    End Function

    Private Function Column(ByVal db As String, ByVal sql As String) As List(Of String)
        ' Each row becomes its values joined by "|", DBNull as an empty field: CODCLI 1 and RAGCLI
        ' Rossi Srl give "1|Rossi Srl", and two null trailing columns give "12||". Dates go
        ' through CStr, so they read in the current culture's short date, e.g. 01/05/2026 for 1
        ' May 2026.
        Return Rows(db, sql).Rows.Cast(Of DataRow)().Select(Function(r) String.Join("|", r.ItemArray.Select(Function(v) CStr(If(IsDBNull(v), "", v))))).ToList()
    End Function

    Private Sub Customer(ByVal f As mnu_tabe.clienti2, ByVal name As String)
        ' Nuovo readies the form for a new customer; only RAGCLI is then filled.
        f.btn_nuovo.PerformClick()
        f.editRAGCLI.Text = name
        ' The assertion demands exactly one message box, so any warning besides "Cliente inserito"
        ' fails the calling test.
        Assert.Equal({"Cliente inserito"}, Ui.Run(Sub() f.btn_salva.PerformClick()))
    End Sub

    <Fact>
    Public Sub NewCustomerTakesTheNextNumberFromCodclientiAndIsLogged()
        ' Builds company 01's databases from the seed before any form opens; every test starts
        ' with it.
        VerificaDb()
        Dim f = Apri(Of mnu_tabe.clienti2)()
        Customer(f, "Rossi Srl")
        Customer(f, "Bianchi Spa")
        Assert.Equal({"1|Rossi Srl", "2|Bianchi Spa"}, Column(Crmdb, "SELECT CODCLI, RAGCLI FROM CLIENTI ORDER BY CODCLI"))
        ' Codes come from the counter row CLI in CODCLIENTI: after customers 1 and 2 it holds 3,
        ' the next number to hand out.
        Assert.Equal({"CLI|3"}, Column(Crmdb, "SELECT KEY01, NUMCLI FROM CODCLIENTI"))
        ' Each insert logs the user set by Apri (admin), then "Ins.Cli.:", the name and the code.
        Assert.Equal({"admin|Ins.Cli.:Rossi Srl 1", "admin|Ins.Cli.:Bianchi Spa 2"}, Column(Crmdb, "SELECT LOG_UTENTE, LOG_DES FROM LOG"))
    End Sub

    ''' <summary>
    ''' An empty counter table is seeded by the first save: the first two customers take 1 and 2. A customer deleted
    ''' by another user while shown is neither reported nor logged as updated.
    ''' </summary>
    <Fact>
    Public Sub EmptyCounterIsSeededAndAFailedUpdateIsNotReportedAsSaved()
        VerificaDb()
        ' With the counter table empty, the first save must create the row; codes and final
        ' counter then match the test above.
        Exec(Crmdb, "DELETE FROM CODCLIENTI")
        Dim f = Apri(Of mnu_tabe.clienti2)()
        Customer(f, "Rossi Srl")
        Customer(f, "Bianchi Spa")
        Assert.Equal({"1|Rossi Srl", "2|Bianchi Spa"}, Column(Crmdb, "SELECT CODCLI, RAGCLI FROM CLIENTI ORDER BY CODCLI"))
        Assert.Equal({"CLI|3"}, Column(Crmdb, "SELECT KEY01, NUMCLI FROM CODCLIENTI"))
        ' Visualizza shows the first customer, code 1, whose row is then deleted behind the form.
        f.btn_load.PerformClick()
        Exec(Crmdb, "DELETE FROM CLIENTI WHERE CODCLI = 1")
        f.editTELCASA.Text = "06 123456"
        ' Salva finds no row to update, so it warns instead of reporting "Cliente aggiornato".
        Assert.Equal({"Dati variati da altro utente. Chiudere e riaprire il Cliente"}, Ui.Run(Sub() f.btn_salva.PerformClick()))
        ' Only the two inserts are logged; the failed update adds no Agg.Cli. entry.
        Assert.Equal({"Ins.Cli.:Rossi Srl 1", "Ins.Cli.:Bianchi Spa 2"}, Column(Crmdb, "SELECT LOG_DES FROM LOG"))
    End Sub

    <Fact>
    Public Sub BrowseEditAndDelete()
        VerificaDb()
        Dim f = Apri(Of mnu_tabe.clienti2)()
        Customer(f, "Rossi Srl")
        Customer(f, "Bianchi Spa")
        f.btn_load.PerformClick()
        ' Position of the shown record and count of those loaded.
        Assert.Equal("1 di 2", f.lblNavLocation.Text)
        f.btnNavNext.PerformClick()
        Assert.Equal("Bianchi Spa", f.editRAGCLI.Text)
        f.editTELCASA.Text = "06 123456"
        Assert.Equal({"Cliente aggiornato"}, Ui.Run(Sub() f.btn_salva.PerformClick()))
        f.btnNavFirst.PerformClick()
        Assert.Equal("Rossi Srl", f.editRAGCLI.Text)
        ' DialogResult.Yes answers the delete confirmation.
        Ui.Run(Sub() f.btn_elimina.PerformClick(), DialogResult.Yes)
        Assert.Equal({"2|Bianchi Spa|06 123456"}, Column(Crmdb, "SELECT CODCLI, RAGCLI, TELCASA FROM CLIENTI"))
        ' Skip(2) passes over the two insert entries; the update is logged with code 2, the
        ' deletion with code 1.
        Assert.Equal({"Agg.Cli.:Bianchi Spa 2", "Canc.Cli.:Rossi Srl 1"}, Column(Crmdb, "SELECT LOG_DES FROM LOG").Skip(2))
    End Sub

    <Fact>
    Public Sub VatNumberAndTaxCodeChecks()
        VerificaDb()
        Dim f = Apri(Of mnu_tabe.clienti2)()
        ' The row goes straight into CLIENTI so the duplicate checks have a stored customer 1 to
        ' find.
        Exec(Crmdb, "INSERT INTO CLIENTI (CODCLI, RAGCLI, PIVA, CODFIS) VALUES (1, 'Rossi Srl', '12345678903', 'RSSMRA80A01H501U')")
        f.btn_nuovo.PerformClick()
        ' Same length as the accepted 12345678903, so this refusal comes from the digits, not the
        ' count.
        f.editPIVA.Text = "12345678901"
        Assert.Equal({"Partita iva errata"}, Ui.Run(Sub() Evento(f.editPIVA, "Leave", EventArgs.Empty)))
        ' Ten digits: the length message is shown.
        f.editPIVA.Text = "1234567890"
        Assert.Equal({"Caratteri insufficienti"}, Ui.Run(Sub() Evento(f.editPIVA, "Leave", EventArgs.Empty)))
        ' A valid number already held by customer 1; the message names that code.
        f.editPIVA.Text = "12345678903"
        Assert.Equal({"Partita IVA già inserita con codice cliente n.:1"}, Ui.Run(Sub() Evento(f.editPIVA, "Leave", EventArgs.Empty)))
        f.editCODFIS.Text = "RSSMRA80A01H501U"
        Assert.Equal({"Codice Fiscale IVA già inserito con codice cliente n.:1"}, Ui.Run(Sub() Evento(f.editCODFIS, "Leave", EventArgs.Empty)))
        ' The customer's own numbers are no duplicate.
        f.btnCancel.PerformClick()
        ' Annulla then Visualizza shows customer 1 itself, whose numbers match the stored ones;
        ' Leave must then raise no message.
        f.btn_load.PerformClick()
        Assert.Empty(Ui.Run(Sub() Evento(f.editPIVA, "Leave", EventArgs.Empty)))
        Assert.Empty(Ui.Run(Sub() Evento(f.editCODFIS, "Leave", EventArgs.Empty)))
    End Sub

    <Fact>
    Public Sub PickersFillTheirFields()
        VerificaDb()
        Dim f = Apri(Of mnu_tabe.clienti2)()
        ' One row in each lookup table makes it the first row that F3 and Pick take; the values
        ' return in the assertions below.
        Exec(Crmdb, "INSERT INTO GEO_COMUNI (COMUNE, CAP, SIGLA) VALUES ('ROMA', '00100', 'RM')")
        Exec(Crmdb, "INSERT INTO GEO_NAZIONI (NOME, CODICE, SIGLA) VALUES ('ITALIA', 'Z000', 'IT')")
        Exec(Crmdb, "INSERT INTO AGENTI (AG_CODICE, AG_COGNOME, AG_NOME) VALUES (7, 'Verdi', 'Luca')")
        Exec(Crmdb, "INSERT INTO TB_TIPOCLI (TC_DESC) VALUES ('Azienda')")
        Exec(Crmdb, "INSERT INTO TB_SETTORE (SI_DESC) VALUES ('Edilizia')")
        Exec(Crmdb, "INSERT INTO TB_SODDIS (SO_DESC) VALUES ('Alta')")
        Exec(Crmdb, "INSERT INTO TB_FASCIA (TI_DESC) VALUES ('Fascia A')")
        f.btn_nuovo.PerformClick()
        f.editRAGCLI.Text = "Rossi Srl"
        ' Entering the blank city field opens the city list by itself; the nation list likewise.
        Ui.Run(Sub() Evento(f.editCITCLI, "Enter", EventArgs.Empty), onDialog:=Sub(d) Pick(d, "btn_ok"))
        ' The nation dialog names its OK button OK_Button, unlike the others.
        Ui.Run(Sub() Evento(f.editNAZIONE, "Enter", EventArgs.Empty), onDialog:=Sub(d) Pick(d, "OK_Button"))
        F3(f.editTIPO)
        ' The agent, sector, satisfaction and band fields sit on the CRM tab; DoEvents lets the
        ' tab change be processed before their key events.
        f.TabControl1.SelectedTab = f.CRM
        Application.DoEvents()
        F3(f.editAGENTE)
        F3(f.editSETTORE)
        F3(f.editSODDISF)
        F3(f.editFASCIA)
        ' AG_nome shows surname then name; editCODFAS gets the band's id 1 beside its text.
        Assert.Equal({"ROMA", "00100", "RM", "ITALIA", "Azienda", "7", "Verdi Luca", "Edilizia", "Alta", "Fascia A", "1"},
                     {f.editCITCLI.Text, f.editCAP.Text, f.editPR.Text, f.editNAZIONE.Text, f.editTIPO.Text, f.editAGENTE.Text, f.AG_nome.Text, f.editSETTORE.Text, f.editSODDISF.Text, f.editFASCIA.Text, f.editCODFAS.Text})
        Ui.Run(Sub() f.btn_salva.PerformClick())
        ' TIPO keeps the type's text while FASCIA keeps the band's id 1.
        Assert.Equal({"ROMA|00100|RM|ITALIA|Azienda|7|Edilizia|Alta|1"}, Column(Crmdb, "SELECT CITCLI, CAP, PR, NAZIONE, TIPO, AGENTE, SETTORE, SODDISF, FASCIA FROM CLIENTI"))
        ' The city filter of the Stampe tab hands the pick back through D_citta (Dia_comuni).
        f.cit1.Text = "RO"
        F3(f.cit1)
        Assert.Equal("ROMA", f.cit1.Text)
    End Sub

    ''' <summary>
    ''' Services in use and proposed of a new customer: the empty last row of each grid clicked, Inserisci elemento
    ''' fills it from the service table; saved with the customer and shown again by Visualizza, where Modifica
    ''' elemento replaces each and Inserisci, with a saved row selected, adds one more.
    ''' </summary>
    <Fact>
    Public Sub ServicesInUseAndProposedAreSavedWithTheCustomer()
        VerificaDb()
        Dim f = Apri(Of mnu_tabe.clienti2)()
        ' Two services, so a Modifica that picks the dialog's row 1 swaps Mail for Web.
        Exec(Crmdb, "INSERT INTO TB_SERVIZI (TS_SERVIZIO, TS_DESCRI) VALUES ('Mail', 'Posta')")
        Exec(Crmdb, "INSERT INTO TB_SERVIZI (TS_SERVIZIO, TS_DESCRI) VALUES ('Web', 'Sito web')")
        f.btn_nuovo.PerformClick()
        f.editRAGCLI.Text = "Rossi Srl"
        ' Index 2 is the services tab; DoEvents lets its grids show before cells are set.
        f.TabControl1.SelectedIndex = 2
        Application.DoEvents()
        ' A new customer's grids hold only the empty new row, at index 0.
        f.grd_uso.CurrentCell = f.grd_uso(0, 0)
        ' Inserisci fills the current row from the first service, Mail.
        Ui.Run(Sub() f.mnu_insser.PerformClick(), onDialog:=Sub(d) Pick(d, "btn_ok"))
        f.grd_propos.CurrentCell = f.grd_propos(0, 0)
        Ui.Run(Sub() f.mnu_inspro.PerformClick(), onDialog:=Sub(d) Pick(d, "btn_ok"))
        Application.DoEvents()
        Assert.Equal({"Cliente inserito"}, Ui.Run(Sub() f.btn_salva.PerformClick()))
        ' SERCOD is the service's code (1 for Mail, 2 for Web), SERCLI the customer's code 1.
        Assert.Equal({"Mail|Posta|1|1"}, Column(Crmdb, "SELECT SER, SERDES, SERCOD, SERCLI FROM SERVIZI"))
        Assert.Equal({"Mail|Posta|1|1"}, Column(Crmdb, "SELECT SPSER, SPDES, SPCOD, SPCLI FROM SERPRO"))
        f.btn_load.PerformClick()
        ' Each grid shows its saved row plus the empty new row.
        Assert.Equal({2, 2}, {f.grd_uso.RowCount, f.grd_propos.RowCount})
        f.grd_uso.CurrentCell = f.grd_uso.Rows(0).Cells("SER")
        ' Row 1 of the dialog, Web, replaces the selected Mail row.
        Ui.Run(Sub() f.mnu_modser.PerformClick(), onDialog:=Sub(d) Pick(d, "btn_ok", 1))
        ' With a saved row current, Inserisci adds a further row, Mail again, instead of
        ' overwriting.
        Ui.Run(Sub() f.mnu_insser.PerformClick(), onDialog:=Sub(d) Pick(d, "btn_ok"))
        f.grd_propos.CurrentCell = f.grd_propos.Rows(0).Cells("SPSER")
        Ui.Run(Sub() f.mnu_modpro.PerformClick(), onDialog:=Sub(d) Pick(d, "btn_ok", 1))
        Application.DoEvents()
        Assert.Equal({"Cliente aggiornato"}, Ui.Run(Sub() f.btn_salva.PerformClick()))
        ' The replaced row now reads Web with code 2; the added Mail row follows.
        Assert.Equal({"Web|Sito web|2|1", "Mail|Posta|1|1"}, Column(Crmdb, "SELECT SER, SERDES, SERCOD, SERCLI FROM SERVIZI"))
        ' Only Modifica ran on the proposed grid, so it holds Web alone.
        Assert.Equal({"Web|Sito web|2|1"}, Column(Crmdb, "SELECT SPSER, SPDES, SPCOD, SPCLI FROM SERPRO"))
    End Sub

    Private Sub Contacts()
        ' Customer 1 gets the fields the prospect sheet prints (city, office phone, employees,
        ' band 1); customer 2 with its investigation and appointment gives searches and prints
        ' rows to leave out.
        Exec(Crmdb, "INSERT INTO CLIENTI (CODCLI, RAGCLI, CITCLI, TELUFF, NUMDIPE, FASCIA) VALUES (1, 'Rossi Srl', 'ROMA', '06 1', 12, 1)")
        Exec(Crmdb, "INSERT INTO CLIENTI (CODCLI, RAGCLI) VALUES (2, 'Bianchi Spa')")
        Exec(Crmdb, "INSERT INTO TB_FASCIA (TI_DESC) VALUES ('Fascia A')")
        ' The ? parameters bind in order: IN_DATA is 1 February 2026, IN_SCAD 1 May 2026.
        Exec(Crmdb, "INSERT INTO INDAGINI (IN_DATA, IN_DESC, IN_COD, IN_SCAD, IN_CLOSE) VALUES (?, 'Telefonata', 1, ?, True)", New Date(2026, 2, 1), New Date(2026, 5, 1))
        Exec(Crmdb, "INSERT INTO INDAGINI (IN_DATA, IN_DESC, IN_COD, IN_CLOSE) VALUES (?, 'Altro cliente', 2, False)", New Date(2026, 2, 2))
        ' CO_RICHI 1 ties the appointment to customer 1; CO_RIC is 2 April 2026.
        Exec(Crmdb, "INSERT INTO CONTATTI (CO_ID, CO_RIC, CO_INI2, CO_FIN2, CO_DESC, CO_NOTE, CO_PERSONA, CO_TIPOAPP, CO_RICHI, CO_CONFAPP, CO_SVOLTO) VALUES ('A1', ?, '09:00', '10:00', 'Visita', 'nota', 'Mario', 'Visita', 1, True, False)", New Date(2026, 4, 2))
        Exec(Crmdb, "INSERT INTO CONTATTI (CO_ID, CO_RIC, CO_DESC, CO_RICHI) VALUES ('B1', ?, 'Altro cliente', 2)", New Date(2026, 4, 3))
    End Sub

    <Fact>
    Public Sub ContactsAndAppointmentsAreListedAndPrinted()
        VerificaDb()
        Dim f = Apri(Of mnu_tabe.clienti2)()
        Contacts()
        f.btn_load.PerformClick()
        ' Index 3 is the contacts tab, index 4 the appointments tab.
        f.TabControl1.SelectedIndex = 3
        Application.DoEvents()
        f.btn_searchcont.PerformClick()
        Assert.Equal(2, f.grd_cont.RowCount)
        Assert.Equal({"st_documento st_indaginiage.rpt"}, Print(Sub() f.btn_stcont.PerformClick()))
        ' One row only: id 0, ST_CONF from IN_CLOSE, ST_NOTE the description, ST_TIPOAPP the due
        ' date as text.
        Assert.Equal({"0|True|Telefonata|01/05/2026"}, Column(StBrinebex, "SELECT id, ST_CONF, ST_NOTE, ST_TIPOAPP FROM ST_CONTATTI"))
        f.TabControl1.SelectedIndex = 4
        Application.DoEvents()
        f.btn_searchapp.PerformClick()
        Assert.Equal(2, f.grd_app.RowCount)
        Assert.Equal({"st_documento st_contagenzia.rpt"}, Print(Sub() f.btn_stapp.PerformClick()))
        ' ST_PROP carries the customer's name; customer 2's appointment is absent.
        Assert.Equal({"0|True|False|Mario|Visita|09:00|10:00|nota|Rossi Srl"}, Column(StBrinebex, "SELECT id, ST_CONF, ST_SVOLTO, ST_PERSONA, ST_TIPOAPP, ST_ORE, ST_OREFINE, ST_NOTE, ST_PROP FROM ST_CONTATTI"))
        ' The date is compared as a Date, not through Column's culture-dependent text.
        Assert.Equal(New Date(2026, 4, 2), Rows(StBrinebex, "SELECT ST_DATAAPP FROM ST_CONTATTI").Rows(0)(0))
    End Sub

    ''' <summary>The contact and appointment searches, and the card's, with no customer shown refuse the empty code.</summary>
    <Fact>
    Public Sub ContactSearchesWithoutACustomerShowAMessage()
        VerificaDb()
        Dim f = Apri(Of mnu_tabe.clienti2)()
        f.TabControl1.SelectedIndex = 3
        Application.DoEvents()
        ' No customer is shown, so the search has no code to look for.
        Assert.Equal({"Selezione codice errata"}, Ui.Run(Sub() f.btn_searchcont.PerformClick()))
        f.TabControl1.SelectedIndex = 4
        Application.DoEvents()
        Assert.Equal({"Selezione codice errata"}, Ui.Run(Sub() f.btn_searchapp.PerformClick()))
        ' Code 9 matches no customer; the card is opened modal, with its code and company set as
        ' properties first.
        Dim card As New mnu_tabe.Dia_cli With {.P_codcli = 9, .AZI_codice = "01", .AZI_user = "admin"}
        Dim shown As List(Of String) = Nothing
        ' onDialog runs while the modal card is up, so the search is clicked from there and its
        ' messages are caught by an inner Ui.Run.
        Ui.Run(Sub() card.ShowDialog(), onDialog:=Sub(d) shown = Ui.Run(Sub() card.btn_cercont.PerformClick()))
        Assert.Equal({"Selezione codice errata"}, shown)
    End Sub

    ''' <summary>
    ''' With no customer shown, and in Visualizza over an empty table (the code left blank), the prospect print
    ''' says there is nothing to print and opens no report.
    ''' </summary>
    <Fact>
    Public Sub ProspectPrintWithNoCustomerOpensNoReport()
        VerificaDb()
        Dim f = Apri(Of mnu_tabe.clienti2)()
        ' Before Visualizza, the print opens no report dialog at all.
        Assert.Empty(Print(Sub() f.btn_stampa.PerformClick()))
        f.btn_load.PerformClick()
        ' Visualizza over no customers leaves the position 0 di 0 and the code blank.
        Assert.Equal("0 di 0", f.lblNavLocation.Text)
        Assert.Equal({"Nulla da stampare"}, Ui.Run(Sub() f.btn_stampa.PerformClick()))
    End Sub

    <Fact>
    Public Sub ProspectSheetFillsStProspAndSttemp()
        VerificaDb()
        Dim f = Apri(Of mnu_tabe.clienti2)()
        Contacts()
        Exec(Crmdb, "INSERT INTO SERVIZI (SER, SERDES, SERCOD, SERCLI) VALUES ('Mail', 'Posta', 1, 1)")
        Exec(Crmdb, "INSERT INTO SERPRO (SPSER, SPDES, DATAPRO, SPCOD, SPCLI) VALUES ('Web', 'Sito', ?, 2, 1)", New Date(2026, 3, 4))
        ' A leftover row of type 9: it is absent from the result, so the print empties ST_PROSP
        ' first.
        Exec(Stfatture, "INSERT INTO ST_PROSP (ST_TIPO, ST_SERVIZIO) VALUES (9, 'vecchia')")
        f.btn_load.PerformClick()
        Assert.Equal({"st_documento st_prosp.rpt"}, Print(Sub() f.btn_stampa.PerformClick()))
        ' ST_TIPO numbers the rows 1 to 4: service in use, proposed service with its date, the
        ' investigation (date, description, due date, closed flag) and the appointment (person,
        ' date, confirmed and done flags); customer 2's rows are left out.
        Assert.Equal({"1|Mail|Posta||False|False", "2|Web|Sito|04/03/2026|False|False", "3|01/02/2026|Telefonata|01/05/2026|True|False", "4|Mario|Visita|02/04/2026|True|False"},
                     Column(Stfatture, "SELECT ST_TIPO, ST_SERVIZIO, ST_DESCRIZIONE, ST_NOTEDATA, ST_FLAG01, ST_FLAG02 FROM ST_PROSP ORDER BY ST_TIPO"))
        ' STTEMP's header: name, city, office phone, the band's description rather than its id,
        ' employees, two empty lines.
        Assert.Equal({"Rossi Srl|ROMA|06 1|Fascia A|12||"}, Column(Stfatture, "SELECT RIGA01, RIGA02, RIGA03, RIGA04, RIGA05, RIGA06, RIGA07 FROM STTEMP"))
    End Sub

    <Fact>
    Public Sub CrmCaptionsSavedInTabcrmShowOnTheCustomerCrmTab()
        VerificaDb()
        Dim t = Apri(Of mnu_tabe.tabcrm)()
        Dim edits = {t.editCRM01, t.editCRM02, t.editCRM03, t.editCRM04, t.editCRM05, t.editCRM06, t.editCRM07}
        ' tabcrm opens on the seeded captions, CRM01 being Settore.
        Assert.Equal("Settore", t.editCRM01.Text)
        For i As Integer = 0 To 6
            edits(i).Text = "Campo " & (i + 1)
        Next
        Assert.Equal({"Dati aggiornati"}, Ui.Run(Sub() t.btn_salva.PerformClick()))
        Assert.Equal({"Campo 1|Campo 2|Campo 3|Campo 4|Campo 5|Campo 6|Campo 7"}, Column(Crmdb, "SELECT CRM_01, CRM_02, CRM_03, CRM_04, CRM_05, CRM_06, CRM_07 FROM TABCRM"))
        ' A form opened after the save reads the captions into its seven CRM labels.
        Dim f = Apri(Of mnu_tabe.clienti2)()
        Assert.Equal({"Campo 1", "Campo 2", "Campo 3", "Campo 4", "Campo 5", "Campo 6", "Campo 7"},
                     {f.lbl_crm01.Text, f.lbl_crm02.Text, f.lbl_crm03.Text, f.lbl_crm04.Text, f.lbl_crm05.Text, f.lbl_crm06.Text, f.lbl_crm07.Text})
    End Sub

    <Fact>
    Public Sub CustomerTypesAreAddedChangedAndDeleted()
        VerificaDb()
        Exec(Crmdb, "INSERT INTO TB_TIPOCLI (TC_DESC) VALUES ('Azienda')")
        Exec(Crmdb, "INSERT INTO TB_TIPOCLI (TC_DESC) VALUES ('Privato')")
        Dim f = Apri(Of mnu_tabe.tb_tipocli)()
        Dim g = f.grd_tipo
        ' Two types plus the grid's empty new row.
        Assert.Equal(3, g.RowCount)
        Aggiungi(g, {"TC_DESC", "Ente"})
        Ui.Run(Sub() f.btn_salva.PerformClick())
        ' Aggiungi finds the cell by the bound field TC_DESC, while Cambia takes the column's
        ' Name, TCDESC.
        Cambia(g, 0, "TCDESC", "Società")
        Ui.Run(Sub() f.btn_salva.PerformClick())
        ' Ids follow insertion order; the change keeps id 1.
        Assert.Equal({"1|Società", "2|Privato", "3|Ente"}, Column(Crmdb, "SELECT TC_ID, TC_DESC FROM TB_TIPOCLI ORDER BY TC_ID"))
        ' Mono raises no UserDeletedRow for the Delete key, so Save writes the deletion.
        Elimina(g, 1)
        Ui.Run(Sub() f.btn_salva.PerformClick())
        ' Deleting id 2 leaves the other ids as they were.
        Assert.Equal({"1|Società", "3|Ente"}, Column(Crmdb, "SELECT TC_ID, TC_DESC FROM TB_TIPOCLI ORDER BY TC_ID"))
    End Sub

    <Fact>
    Public Sub CustomerCardAsContattiOpensIt()
        VerificaDb()
        Contacts()
        Dim card As New mnu_tabe.Dia_cli With {.P_codcli = 1, .AZI_codice = "01", .AZI_user = "admin"}
        Dim shown As New List(Of String)
        ' The fields are read in onDialog, while the modal card is up and loaded for customer 1.
        Ui.Run(Sub() card.ShowDialog(), onDialog:=Sub(d)
                                                      shown.Add(card.editRAGCLI.Text)
                                                      shown.Add(card.editCITCLI.Text)
                                                      card.btn_cercont.PerformClick()
                                                      shown.Add(CStr(card.grd_cont.RowCount))
                                                  End Sub)
        Assert.Equal({"Rossi Srl", "ROMA", "2"}, shown)
    End Sub
End Class
