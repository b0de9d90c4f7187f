''' <summary>
''' Acts as the main MDI window of the CRM. On load it fills the status bar, sizes the two
''' splitters, looks up the company name and the current user's admin flag, runs a database check
''' and a chain of licence checks that can end the process, and opens the contact and note deadline
''' windows as child forms. The section buttons and toolbar items refill ListView1 with entry texts,
''' and a double-click on an entry compares that text with fixed strings to open the matching child
''' form after a key check. G_Admin is shared state set during Load and read by the utility and
''' company lists. Closing goes through the Dia_chiusura dialog, which either ends the process or
''' keeps the window open.
''' </summary>
Friend Class CRM
    ''' <summary>
    ''' Backing field for DefInstance; it holds the single CRM window handed out through the shared
    ''' property.
    ''' </summary>
    Private Shared m_vb6FormDefInstance As CRM
    ''' <summary>
    ''' True only while DefInstance is constructing a new CRM, and reset to False straight after the
    ''' constructor returns.
    ''' </summary>
    Private Shared m_InitializingDefInstance As Boolean
    ''' <summary>
    ''' Receives the version string from ver.leggiver at the start of controllacopia.
    ''' </summary>
    Dim P_productID As String

    ''' <summary>
    ''' Returns a CRM instance created on first use, or recreated once the previous one is disposed,
    ''' so callers never get a disposed form; the setter replaces the stored instance directly.
    ''' </summary>
    Public Shared Property DefInstance() As CRM
        Get
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New CRM()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal value As CRM)
            m_vb6FormDefInstance = value
        End Set
    End Property

    ''' <summary>
    ''' Every close request shows Dia_chiusura modally first; only the result "END" terminates the
    ''' process, and any other result, including "BACKUP" or an empty string, cancels the close so
    ''' the window stays open.
    ''' </summary>
    Private Sub GEAII_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        Dim pp As New Dia_chiusura
        pp.P_chiusura = ""
        pp.ShowDialog()
        If pp.P_chiusura = "BACKUP" Then

        End If
        If pp.P_chiusura = "END" Then
            End
        Else
            e.Cancel = True
        End If
    End Sub

    Private Sub GEAII_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        ' Panel 1 shows the logged-in user and panel 2 today's date, which is converted to text in
        ' the current culture's format.
        stb00.Panels(1).Text = "Utente : " & AZI_User
        stb00.Panels(2).Text = DateTime.Now.Date
        barramenu.SplitterDistance = 120
        ' Sets the lower splitter to half the form height first, then moves it to 244 pixels above
        ' the bottom; for a barramenu2 height of 700 the final distance is 456.
        barramenu2.SplitterDistance = CInt(Me.Height / 2)
        Dim altezza As Integer = barramenu2.Height
        barramenu2.SplitterDistance = altezza - 244

        init_gea.Visible = False
        Dim datainiziale, data_prec As Date
        data_prec = #11/11/2011#

        ' If reading today's date fails, the user is asked to set the system date format to
        ' dd/mm/yyyy and the process ends.
        Try
            datainiziale = Date.Today

        Catch ex As Exception

            MsgBox("Impostare la data nel pannello di controllo nel formato dd/mm/yyyy")
            End
        End Try


        assegnadir()

        Dim dbs As DAO.Database
        Dim TB As DAO.Recordset
        ' Scans AZIENDE row by row and uses the first row whose AZCOD equals G_azi to set the
        ' title; with no match the title stays unchanged.
        dbs = DAODBEngine_definst.OpenDatabase(Percorso & "\AZIENDE.MDB")
        TB = dbs.OpenRecordset("AZIENDE")
        TB.MoveFirst()
        Do While TB.NoMatch = False And TB.EOF = False
            If TB.Fields("AZCOD").Value = G_azi Then
                Me.Text = "Ge.A.Net - Azienda: " & TB.Fields("AZRAG").Value
                Exit Do
            End If

            TB.MoveNext()

        Loop


        TB.Close()
        dbs.Close()
        ' qui per utente amministratore

        dbs = DAODBEngine_definst.OpenDatabase(Percorso & "\" & G_azi & "\CRMDB.MDB", False, False, ";PWD=<db-password>")
        ' Single quotes in the user name are doubled so a name such as O'Neil stays inside the SQL
        ' string literal; both sides are trimmed before comparison.
        TB = dbs.OpenRecordset("SELECT ALL * FROM UTENTI WHERE TRIM(UT_NOME)='" & Replace(Trim(AZI_User), "'", "''") & "'")
        ' When no UTENTI row matches the user, Load returns here, so the menu fill, database
        ' check, licence checks and the two deadline windows are all skipped.
        If TB.NoMatch = True Or TB.EOF = True Then
            TB.Close()
            dbs.Close()
            Exit Sub
        End If
        Try
            ' Any failure reading the flag, such as a Null field that cannot convert to Boolean,
            ' leaves the user as a non-admin.
            G_Admin = TB.Fields("UT_AMMINISTRATORE").Value
        Catch ex As Exception
            G_Admin = False
        End Try


        TB.Close()
        dbs.Close()
        ' alb_utility needs G_Admin, so it must follow the read above; alb_agenda then clears the
        ' list again, so the agenda entries are what the user sees first.
        alb_utility()

        alb_agenda()


        Dim dbmod As New Utility.mod_db
        dbmod = New Utility.mod_db
        ' mod_db receives the company code, company folder and base path before verifica_db runs
        ' against them.
        dbmod.Azi_cod = G_azi
        dbmod.Azi_dir = G_dir
        dbmod.Azi_percorso = Percorso
        dbmod.verifica_db()
        ' Marks btn8 as the active section so the button colours match the agenda list shown by
        ' alb_agenda.
        btn8.ForeColor = Color.DarkRed
        ' The licence checks run after the database check and before any deadline window opens;
        ' each failing check ends the process.
        controllacopia()


        ' The contact deadline window opens as an MDI child with the company code and user,
        ' without the key check used by the list entries.
        Dim fscadenze As New Utility.Dia_scadcont

        fscadenze.AZI_user = AZI_User
        fscadenze.MdiParent = Me


        fscadenze.AZI_codice = G_azi

        fscadenze.AZI_user = AZI_User
        fscadenze.Show()


        'fine contatti scadenze_______________



        Dim forms As New Utility.Dia_scadnote

        ' The note deadline window opens the same way, right after the contact deadline window.
        forms.AZI_user = AZI_User

        forms.AZI_codice = G_azi


        forms.MdiParent = Me


        forms.Show()

    End Sub

    ''' <summary>
    ''' Enforces the demo period. Its start date is kept in the QCOD row with ID=10 as three
    ''' characters, each holding day, month and year minus 2000 offset by 65, and it is compared
    ''' with a one-month window that starts at the date from ver.leggi_activd.
    ''' </summary>
    Private Sub controllad()
        Dim dbs As DAO.Database
        Dim tb As DAO.Recordset
        Dim act, QCOD2, DataI, dascad As String
        Dim data, c1, c2, c3 As String
        Dim datac, dataint, datafine As Date
        Dim ver As New Utility.versione

        Dim giorno As String


        ' Unlike Load, this opens CRMDB.MDB from G_dir rather than from Percorso plus the company
        ' code.
        dbs = DAODBEngine_definst.OpenDatabase(G_dir & "\CRMDB.MDB", False, False, ";PWD=<db-password>")
        tb = dbs.OpenRecordset("SELECT ALL * FROM QCOD WHERE ID=10")
        ' On first run there is no ID=10 row, so today's date is stored and the check passes. For
        ' 5 March 2024: 5+65 gives "F", 3+65 gives "D" and 24+65 gives "Y", so "FDY" is saved.
        If tb.NoMatch = True Or tb.EOF = True Then

            c1 = Date.Today.Day
            c2 = Date.Today.Month
            c3 = Date.Today.Year - 2000
            QCOD2 = Chr(c1 + 65) + Chr(c2 + 65) + Chr(c3 + 65)

            'qui inserisco activ
            tb.AddNew()
            tb.Fields("ID").Value = 10

            tb.Fields("QDES").Value = QCOD2
            tb.Update(1, False)
            tb.Close()
            dbs.Close()
            Exit Sub

        End If

        ' Edit is called before reading so the later Update can rewrite QDES on the same row.
        tb.Edit()
        QCOD2 = tb.Fields("QDES").Value

        ' Decodes the three characters back into a "d/m/yy" string, so "FDY" becomes "5/3/24";
        ' assigning it to a Date parses it with the current culture.
        c1 = Asc(Mid(QCOD2, 1, 1)) - 65
        c2 = Asc(Mid(QCOD2, 2, 1)) - 65
        c3 = Asc(Mid(QCOD2, 3, 1)) - 65
        act = c1.ToString + "/" + c2.ToString + "/" + c3.ToString
        datac = act
        dataint = ver.leggi_activd
        datafine = dataint.AddMonths(1)
        ' Builds yyyymmdd strings by taking characters 7-10, 4-5 and 1-2 of the date text, which
        ' assumes a dd/MM/yyyy display. "05/03/2024 00:00:00" yields "20240305", and such strings
        ' sort in date order, so plain string comparison works below.
        data = Mid(dataint.ToString, 7, 4) + Mid(dataint.ToString, 4, 2) + Mid(dataint.ToString, 1, 2)
        dascad = Mid(datafine.ToString, 7, 4) + Mid(datafine.ToString, 4, 2) + Mid(datafine.ToString, 1, 2)
        DataI = Mid(datac.ToString, 7, 4) + Mid(datac.ToString, 4, 2) + Mid(datac.ToString, 1, 2)
        ' When the stored date yields a non-blank string, it replaces the activation date as the
        ' start of the allowed window.
        If Trim(DataI) <> "" Then
            data = DataI
        End If

        giorno = Date.Today.ToString
        giorno = Mid(giorno, 7, 4) + Mid(giorno, 4, 2) + Mid(giorno, 1, 2)

        ' Today must fall between the window start and the activation date plus one month, both
        ' inclusive. Strictly inside the window, the stored date moves forward to today; outside
        ' it, the demo ends with a message and a renewal dialog, then the process terminates.
        If giorno >= data And giorno <= dascad Then
            If giorno > DataI And giorno < dascad Then
                c1 = Date.Today.Day
                c2 = Date.Today.Month
                c3 = Date.Today.Year - 2000
                QCOD2 = Chr(c1 + 65) + Chr(c2 + 65) + Chr(c3 + 65)


                tb.Fields("QDES").Value = QCOD2
                tb.Update(1, False)
                tb.Close()
                dbs.Close()

            End If

        Else
            MsgBox("Periodo di dimostrazione terminato.", MsgBoxStyle.Critical, "A T T E N Z I O N E! ")
            Dim rinnovo As New Utility.rinnovo
            rinnovo.ShowDialog()

            tb.Close()
            dbs.Close()
            End

        End If
    End Sub

    ''' <summary>
    ''' Runs the licence checks in a fixed order: program id, activation, version folder, key type,
    ''' machine code and update level. Most failures show a message and end the process, and the
    ''' missing-activation case ends it only if the activation dialog does not report success.
    ''' </summary>
    Private Sub controllacopia()
        Dim act, QCOD2 As String
        Dim tot1, tot2 As Integer
        Dim c3 As String
        Dim ver As New Utility.versione
        Dim pro_ver As String
        Dim idprog, attivo, versiondir, QCOD, demo As String


        pro_ver = ver.leggiver
        P_productID = pro_ver
        idprog = ver.leggi_id

        ' An empty program id ends the process before any other check.
        If idprog = "" Then
            MsgBox("Copia non autorizzata o installazione errata")
            End
        End If
        ' The id must equal this exact literal; any other value ends the process.
        If idprog <> "1212AB" Then

            MsgBox("Utilizzo non consentito. Reinstallare setup iniziale")
            End

        End If

        ' A blank activation value opens attivaprog; the program continues only if that dialog
        ' sets P_attiva to True.
        attivo = ver.leggi_activ
        If Trim(attivo) = "" Then
            MsgBox("Attivare programma")
            Dim rinnovo As New Utility.attivaprog
            rinnovo = New Utility.attivaprog
            rinnovo.ShowDialog()

            If rinnovo.P_attiva = False Then
                End
                Exit Sub
            End If
        End If

        versiondir = ver.leggi_curver
        If versiondir = "" Then
            MsgBox("Versione non identificabile o errata. Reinstallare setup iniziale")
            End

        End If

        pro_ver = ver.leggiver
        QCOD2 = ver.QCOD2
        QCOD = ver.QCOD



        demo = ver.demo
        ' The key type must be "D" or "A"; with any other value the activation dialog is shown and
        ' the process ends whatever the dialog returns.
        If demo <> "D" And demo <> "A" Then
            MsgBox("Codice chiave errato. Richeidere nuovo codice attivazione", MsgBoxStyle.Critical, "A T T E N Z I O N E!")
            Dim rinnovo As New Utility.attivaprog
            rinnovo = New Utility.attivaprog
            rinnovo.ShowDialog()
            End
        End If
        ' Only "D" keys go through the demo window in controllad, which can itself end the
        ' process.
        If demo = "D" Then
            controllad()
        End If


        ' The two machine codes from Utility.versione must match exactly, otherwise the copy is
        ' refused and the process ends.
        If QCOD <> QCOD2 Then
            MsgBox("Programma non attivato per questo computer. Copia non autorizzata", MsgBoxStyle.Exclamation, "A T T E N Z I O N E")
            End

        End If

        act = ver.leggi_activd
        c3 = ver.leggi_cod3
        ' Val turns the stored code into a number and yields 0 for non-numeric text.
        tot1 = Val(c3)

        ' Compares the first two characters of the version string with that number; version "03.1"
        ' gives 3 and a stored code "02" gives 2, so 3 > 2 shows the update message and the
        ' renewal dialog, then ends the process.
        tot2 = Val(Mid(pro_ver, 1, 2))
        If tot2 > tot1 Then
            MsgBox("È stata installato un aggiornamento non dovuto. Reinstallare versione precedente alla versione:" + pro_ver + Chr(13) + "Attivare programma")
            Dim rinnovo As New Utility.rinnovo

            rinnovo.ShowDialog()
            End


        End If
    End Sub
    ''' <summary>
    ''' Has no Handles clause, so it runs only when called directly; calling it ends the process at
    ''' once.
    ''' </summary>
    Private Sub MDIForm_Terminate_Renamed()
        End ' termine programma
    End Sub

    Private Sub TreeView2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub


    ''' <summary>
    ''' Repeats the company-name lookup from Load: the first AZIENDE row whose AZCOD equals G_azi
    ''' sets the window title.
    ''' </summary>
    Private Sub titolo()
        Dim dbs As DAO.Database
        Dim TB As DAO.Recordset

        dbs = DAODBEngine_definst.OpenDatabase(Percorso & "\AZIENDE.MDB")
        TB = dbs.OpenRecordset("AZIENDE")
        TB.MoveFirst()
        Do While TB.NoMatch = False And TB.EOF = False
            If TB.Fields("AZCOD").Value = G_azi Then
                Me.Text = "Ge.A.Net - Azienda: " & TB.Fields("AZRAG").Value
                Exit Do
            End If
            TB.MoveNext()
        Loop
        TB.Close()
        dbs.Close()
    End Sub


    ''' <summary>
    ''' Each alb_ method clears ListView1 and adds its section's entries; all items share the key
    ''' "1", so ListView1_DoubleClick tells them apart by text alone, and any text added here must
    ''' match a VOCE string there.
    ''' </summary>
    Private Sub alb_contabilita()
        ListView1.Clear()
        ListView1.Items.Add("1", "Gestione Prima nota", "pn.gif")
    End Sub

    ''' <summary>
    ''' Default section, shown at load and by btn8 or the mag toolbar item; integer arguments are
    ''' image indexes, while string arguments are image keys.
    ''' </summary>
    Private Sub alb_agenda()
        ListView1.Clear()
        ListView1.Items.Add("1", "Agenda", "Calendario.png")
        ListView1.Items.Add("1", "Anagrafica Clienti", "rubrica.png")
        ListView1.Items.Add("1", "Appuntamenti", 1)
        ListView1.Items.Add("1", "Promozioni", 1)

        ListView1.Items.Add("1", "Contatti", "indagini.png")
    End Sub
    Private Sub alb_GSmail()
        ListView1.Clear()
        ListView1.Items.Add("1", "Account", "tipocli.png")
        ListView1.Items.Add("1", "GS_Email", "email.png")
    End Sub
    ''' <summary>
    ''' Lists the lookup tables; the entries with image index 0 open the same way as the others,
    ''' only their icon differs.
    ''' </summary>
    Private Sub alb_tabelle()
        ListView1.Clear()

        ListView1.Items.Add("1", "Fascia", 0)
        ListView1.Items.Add("1", "Settore", 0)
        ListView1.Items.Add("1", "Soddisfazione", 0)

        ListView1.Items.Add("1", "Servizi", "servizi.png")
        ListView1.Items.Add("1", "Profili Agenda", 0)
        ListView1.Items.Add("1", "Fonte", "info.png")
        ListView1.Items.Add("1", "Elenco promozioni", 0)
        ListView1.Items.Add("1", "Progressivi", "gruppi.png")

        ListView1.Items.Add("1", "Anagrafica Agenti", "rubrica.png")
        ListView1.Items.Add("1", "Configurazione dati", 0)
        ListView1.Items.Add("1", "Tipologia Clienti", 0)

    End Sub

    ''' <summary>
    ''' Reads G_Admin, so it shows the right entries only after Load has set the flag. Admins get
    ''' Backup, Amministratore and File di log, other users get Log User, and both get Password.
    ''' </summary>
    Private Sub alb_utility()
        ListView1.Clear()
        If G_Admin = True Then
            ListView1.Items.Add("1", "Backup", "backup.png")
            ListView1.Items.Add("1", "Amministratore", "utenti.png")
            ListView1.Items.Add("1", "File di log", "filedilog.png")
        Else
            ListView1.Items.Add("1", "Log User", "filedilog.png")
        End If
        ListView1.Items.Add("1", "Password", "password.png")

    End Sub

    ''' <summary>
    ''' Lists the search and statistics entries, including the two deadline windows that Load also
    ''' opens automatically.
    ''' </summary>
    Private Sub alb_ricerca()
        ListView1.Clear()

        ListView1.Items.Add("1", "Acquisisci cliente", 0)
        ListView1.Items.Add("1", "Statistiche", "Stats.png")
        ListView1.Items.Add("1", "Statistiche acquisizioni", "Stats.png")

        ListView1.Items.Add("1", "Ricerca Appuntamenti", "contatti.png")

        ListView1.Items.Add("1", "Contatti in scadenza", "Richieste.png")
        ListView1.Items.Add("1", "Note in scadenza", "Richieste.png")
    End Sub
    ''' <summary>
    ''' Non-admin users get an empty list here, because the only entry is added for admins.
    ''' </summary>
    Private Sub alb_azienda()
        ListView1.Clear()

        If G_Admin = True Then
            ListView1.Items.Add("1", "Anagrafica Agenzia", "azienda.png")
        End If
    End Sub
    ''' <summary>
    ''' Opens the child form matching the double-clicked entry. Each branch runs the same key check,
    ''' passes the company code and user, makes the form an MDI child and shows it without blocking.
    ''' The If blocks are separate, but the texts are distinct, so at most one branch matches.
    ''' </summary>
    Private Sub ListView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.DoubleClick

        ' Resets the title to G_rag, replacing any title set from AZIENDE during Load.
        Me.Text = "Ge.A.Net - Azienda: " & G_rag

        Dim VOCE As String, objFrm As Form

        ' Takes the first selected item, so an item must be selected when the double-click fires.
        VOCE = ListView1.SelectedItems(0).Text


        ' If an open child window's title equals the entry text, that window is focused instead of
        ' opening another one; this works only when the child form's Text matches the entry text
        ' exactly.
        For Each objFrm In Me.MdiChildren
            If VOCE = objFrm.Text Then
                objFrm.Focus()
                Exit Sub
            End If
        Next

        ' The key check comes before the form is created: if verifica_chiave leaves Protezione
        ' False, the user sees a message and nothing opens.
        If VOCE = "Note in scadenza" Then
            Dim bas1 As New Utility.ver_key

            bas1 = New Utility.ver_key
            bas1.verifica_chiave()
            If bas1.Protezione = False Then
                MsgBox("Chiave non presente")
                Exit Sub
            End If
            Dim forms As New Utility.Dia_scadnote

            forms.AZI_user = AZI_User

            forms.AZI_codice = G_azi


            forms.MdiParent = Me


            forms.Show()

        End If
        ' Entry from alb_ricerca; opens the acquisition statistics form under the same key check.
        If VOCE = "Statistiche acquisizioni" Then


            Dim bas1 As New Utility.ver_key

            bas1 = New Utility.ver_key
            bas1.verifica_chiave()
            If bas1.Protezione = False Then
                MsgBox("Chiave non presente")
                Exit Sub
            End If
            Dim frmfacciata As New mnu_agenda.st_prospect

            frmfacciata.AZI_codice = G_azi

            frmfacciata.AZI_user = AZI_User
            frmfacciata.MdiParent = Me
            frmfacciata.Show()
        End If

        'statistiche
        If VOCE = "Statistiche" Then


            Dim bas1 As New Utility.ver_key

            bas1 = New Utility.ver_key
            bas1.verifica_chiave()
            If bas1.Protezione = False Then
                MsgBox("Chiave non presente")
                Exit Sub
            End If
            Dim frmfacciata As New mnu_agenda.st_elaborati

            frmfacciata.AZI_codice = G_azi

            frmfacciata.AZI_User = AZI_User
            frmfacciata.MdiParent = Me
            frmfacciata.Show()
        End If
        ' prospcli
        If VOCE = "Acquisisci cliente" Then

            Dim bas1 As New Utility.ver_key

            bas1 = New Utility.ver_key
            bas1.verifica_chiave()
            If bas1.Protezione = False Then
                MsgBox("Chiave non presente")
                Exit Sub
            End If
            Dim frmfacciata As New mnu_agenda.prospcli

            frmfacciata.AZI_codice = G_azi

            frmfacciata.AZI_user = AZI_User
            frmfacciata.MdiParent = Me
            frmfacciata.Show()
        End If
        ' Opens the same contact deadline window that Load opens; a second copy is avoided only if
        ' its title matches "Contatti in scadenza".
        If VOCE = "Contatti in scadenza" Then
            Dim bas1 As New Utility.ver_key

            bas1 = New Utility.ver_key
            bas1.verifica_chiave()
            If bas1.Protezione = False Then
                MsgBox("Chiave non presente")
                Exit Sub
            End If
            Dim forms As New Utility.Dia_scadcont

            forms.AZI_codice = G_azi

            forms.AZI_user = AZI_User

            forms.MdiParent = Me


            forms.Show()

        End If

        ' Entry from alb_agenda; opens the contacts form, whose AZI_User property is set here.
        If VOCE = "Contatti" Then
            Dim bas1 As New Utility.ver_key

            bas1 = New Utility.ver_key
            bas1.verifica_chiave()
            If bas1.Protezione = False Then
                MsgBox("Chiave non presente")
                Exit Sub
            End If
            Dim forms As New mnu_agenda.contatti

            forms.AZI_codice = G_azi
            forms.AZI_User = AZI_User
            forms.MdiParent = Me
            forms.Show()
        End If
        'GS-mail
        If VOCE = "GS_Email" Then
            Dim bas1 As New Utility.ver_key

            bas1 = New Utility.ver_key
            bas1.verifica_chiave()
            If bas1.Protezione = False Then
                MsgBox("Chiave non presente")
                Exit Sub
            End If
            Dim forms As New mnu_email.gs_mail_file
            forms.AZI_Codice = G_azi

            forms.AZI_User = AZI_User

            forms.MdiParent = Me
            forms.Show()

        End If
        'tabelle
        If VOCE = "Configurazione dati" Then
            Dim bas1 As New Utility.ver_key

            bas1 = New Utility.ver_key
            bas1.verifica_chiave()
            If bas1.Protezione = False Then
                MsgBox("Chiave non presente")
                Exit Sub
            End If

            Dim forms As New mnu_tabe.tabcrm
            forms.AZI_codice = G_azi
            forms.AZI_user = AZI_User

            forms.MdiParent = Me


            forms.Show()


        End If
        ' Entry from alb_GSmail; opens the mail account form.
        If VOCE = "Account" Then
            Dim bas1 As New Utility.ver_key

            bas1 = New Utility.ver_key
            bas1.verifica_chiave()
            If bas1.Protezione = False Then
                MsgBox("Chiave non presente")
                Exit Sub
            End If

            Dim forms As New mnu_email.frmAccount

            forms.AZI_codice = G_azi
            forms.AZI_user = AZI_User

            forms.MdiParent = Me


            forms.Show()

        End If

        If VOCE = "Dia_riccli" Then
            Dim bas1 As New Utility.ver_key

            bas1 = New Utility.ver_key
            bas1.verifica_chiave()
            If bas1.Protezione = False Then
                MsgBox("Chiave non presente")
                Exit Sub
            End If

            Dim frmfacciata As New Utility.Dia_riccli

            frmfacciata.AZI_codice = G_azi
            frmfacciata.AZI_user = AZI_User
            frmfacciata.MdiParent = Me
            frmfacciata.Show()
        End If
        ' The table entries from alb_tabelle follow from here, each opening its own table form
        ' with the company code and user.
        If VOCE = "Tipologia Clienti" Then
            Dim bas1 As New Utility.ver_key

            bas1 = New Utility.ver_key
            bas1.verifica_chiave()
            If bas1.Protezione = False Then
                MsgBox("Chiave non presente")
                Exit Sub
            End If
            Dim frmfacciata As New mnu_tabe.tb_tipocli

            frmfacciata.AZI_codice = G_azi
            frmfacciata.AZI_user = AZI_User
            frmfacciata.MdiParent = Me

            frmfacciata.Show()
        End If

        If VOCE = "Fascia" Then
            Dim bas1 As New Utility.ver_key

            bas1 = New Utility.ver_key
            bas1.verifica_chiave()
            If bas1.Protezione = False Then
                MsgBox("Chiave non presente")
                Exit Sub
            End If

            Dim frmfacciata As New tab_immo.tb_fascia

            frmfacciata.AZI_codice = G_azi
            frmfacciata.AZI_user = AZI_User
            frmfacciata.MdiParent = Me
            frmfacciata.Show()
        End If
        If VOCE = "Settore" Then
            Dim bas1 As New Utility.ver_key

            bas1 = New Utility.ver_key
            bas1.verifica_chiave()
            If bas1.Protezione = False Then
                MsgBox("Chiave non presente")
                Exit Sub
            End If
            Dim frmfacciata As New tab_immo.tb_settore

            frmfacciata.AZI_codice = G_azi
            frmfacciata.AZI_user = AZI_User
            frmfacciata.MdiParent = Me

            frmfacciata.Show()
        End If

        If VOCE = "Soddisfazione" Then
            Dim bas1 As New Utility.ver_key

            bas1 = New Utility.ver_key
            bas1.verifica_chiave()
            If bas1.Protezione = False Then
                MsgBox("Chiave non presente")
                Exit Sub
            End If

            Dim frmfacciata As New tab_immo.tb_soddis

            frmfacciata.AZI_codice = G_azi
            frmfacciata.AZI_user = AZI_User
            frmfacciata.MdiParent = Me

            frmfacciata.Show()
        End If
        If VOCE = "Fonte" Then
            Dim bas1 As New Utility.ver_key

            bas1 = New Utility.ver_key
            bas1.verifica_chiave()
            If bas1.Protezione = False Then
                MsgBox("Chiave non presente")
                Exit Sub
            End If

            Dim frmfacciata As New tab_immo.tb_fonte

            frmfacciata.AZI_codice = G_azi
            frmfacciata.AZI_user = AZI_User
            frmfacciata.MdiParent = Me
            frmfacciata.Show()
        End If

        If VOCE = "Servizi" Then
            Dim bas1 As New Utility.ver_key

            bas1 = New Utility.ver_key
            bas1.verifica_chiave()
            If bas1.Protezione = False Then
                MsgBox("Chiave non presente")
                Exit Sub
            End If
            Dim frmfacciata As New tab_immo.tb_servizi

            frmfacciata.AZI_codice = G_azi
            frmfacciata.AZI_user = AZI_User
            frmfacciata.MdiParent = Me

            frmfacciata.Show()
        End If

        If VOCE = "Elenco promozioni" Then
            Dim bas1 As New Utility.ver_key

            bas1 = New Utility.ver_key
            bas1.verifica_chiave()
            If bas1.Protezione = False Then
                MsgBox("Chiave non presente")
                Exit Sub
            End If

            Dim frmfacciata As New tab_immo.tb_promozioni

            frmfacciata.AZI_codice = G_azi
            frmfacciata.AZI_user = AZI_User
            frmfacciata.MdiParent = Me

            frmfacciata.Show()
        End If
        ' Entry from alb_agenda; opens the promotions form, while "Elenco promozioni" above opens
        ' the promotions table.
        If VOCE = "Promozioni" Then
            Dim bas1 As New Utility.ver_key

            bas1 = New Utility.ver_key
            bas1.verifica_chiave()
            If bas1.Protezione = False Then
                MsgBox("Chiave non presente")
                Exit Sub
            End If
            Dim frmfacciata As New mnu_agenda.promozioni

            frmfacciata.MdiParent = Me
            frmfacciata.AZI_User = AZI_User
            frmfacciata.AZI_codice = G_azi
            frmfacciata.Show()
        End If

        If VOCE = "Profili Agenda" Then
            Dim bas1 As New Utility.ver_key

            bas1 = New Utility.ver_key
            bas1.verifica_chiave()
            If bas1.Protezione = False Then
                MsgBox("Chiave non presente")
                Exit Sub
            End If

            Dim frmfacciata As New tab_immo.tb_profiloage

            frmfacciata.AZI_codice = G_azi
            frmfacciata.AZI_user = AZI_User
            frmfacciata.MdiParent = Me

            frmfacciata.Show()
        End If

        If VOCE = "Anagrafica Clienti" Then
            Dim bas1 As New Utility.ver_key

            bas1 = New Utility.ver_key
            bas1.verifica_chiave()
            If bas1.Protezione = False Then
                MsgBox("Chiave non presente")
                Exit Sub
            End If

            Dim frmfacciata As New mnu_tabe.clienti2

            frmfacciata.AZI_user = AZI_User
            frmfacciata.AZI_codice = G_azi
            frmfacciata.MdiParent = Me

            frmfacciata.Show()

        End If

        ' Entry from alb_tabelle; opens the progressive numbers form.
        If VOCE = "Progressivi" Then

            Dim bas1 As New Utility.ver_key

            bas1 = New Utility.ver_key
            bas1.verifica_chiave()
            If bas1.Protezione = False Then
                MsgBox("Chiave non presente")
                Exit Sub
            End If
            Dim frmfacciata As New mnu_tabl.numpre2
            frmfacciata.AZI_codice = G_azi
            frmfacciata.AZI_user = AZI_User
            frmfacciata.MdiParent = Me
            frmfacciata.Show()
        End If

        If VOCE = "Anagrafica Agenti" Then

            Dim bas1 As New Utility.ver_key

            bas1 = New Utility.ver_key
            bas1.verifica_chiave()
            If bas1.Protezione = False Then
                MsgBox("Chiave non presente")
                Exit Sub
            End If

            Dim frmfacciata As New mnu_tabl.agenti

            frmfacciata.AZI_codice = G_azi
            frmfacciata.AZI_user = AZI_User
            frmfacciata.MdiParent = Me

            frmfacciata.Show()
        End If

        ' Reached only by admins, since alb_azienda adds this entry only when G_Admin is True.
        If VOCE = "Anagrafica Agenzia" Then

            Dim bas1 As New Utility.ver_key

            bas1 = New Utility.ver_key
            bas1.verifica_chiave()
            If bas1.Protezione = False Then
                MsgBox("Chiave non presente")
                Exit Sub
            End If
            Dim frmfacciata As New aziende2
            frmfacciata.AZI_codice = G_azi
            frmfacciata.AZI_user = AZI_User
            frmfacciata.MdiParent = Me
            frmfacciata.Show()
        End If


        ' Backup, Amministratore and File di log appear only in the admin list from alb_utility.
        If VOCE = "Backup" Then
            Dim bas1 As New Utility.ver_key

            bas1 = New Utility.ver_key
            bas1.verifica_chiave()
            If bas1.Protezione = False Then
                MsgBox("Chiave non presente")
                Exit Sub
            End If

            Dim frmfacciata As New Utility.backup
            frmfacciata.AZI_User = AZI_User
            frmfacciata.AZI_Codice = G_azi
            frmfacciata.MdiParent = Me


            frmfacciata.Show()

        End If
        ' Password is added for every user by alb_utility.
        If VOCE = "Password" Then
            Dim bas1 As New Utility.ver_key

            bas1 = New Utility.ver_key
            bas1.verifica_chiave()
            If bas1.Protezione = False Then
                MsgBox("Chiave non presente")
                Exit Sub
            End If

            Dim frmfacciata As New mnu_utenti.password
            frmfacciata.AZI_User = AZI_User
            frmfacciata.AZI_Codice = G_azi
            frmfacciata.MdiParent = Me
            frmfacciata.Show()
        End If
        If VOCE = "Amministratore" Then
            Dim bas1 As New Utility.ver_key

            bas1 = New Utility.ver_key
            bas1.verifica_chiave()
            If bas1.Protezione = False Then
                MsgBox("Chiave non presente")
                Exit Sub
            End If

            Dim frmfacciata As New mnu_utenti.amministratore
            frmfacciata.AZI_User = AZI_User
            frmfacciata.AZI_Codice = G_azi
            frmfacciata.MdiParent = Me
            frmfacciata.Show()
        End If

        If VOCE = "Agenda" Then
            Dim bas1 As New Utility.ver_key

            bas1 = New Utility.ver_key
            bas1.verifica_chiave()
            If bas1.Protezione = False Then
                MsgBox("Chiave non presente")
                Exit Sub
            End If

            Dim frmfacciata As New mnu_agenda.agenda

            frmfacciata.AZI_codice = G_azi
            frmfacciata.AZI_user = AZI_User
            frmfacciata.MdiParent = Me
            frmfacciata.Show()
        End If
        If VOCE = "Appuntamenti" Then
            Dim bas1 As New Utility.ver_key

            bas1 = New Utility.ver_key
            bas1.verifica_chiave()
            If bas1.Protezione = False Then
                MsgBox("Chiave non presente")
                Exit Sub
            End If
            Dim frmfacciata As New mnu_agenda.appuntamenti
            frmfacciata.Azi_user = AZI_User

            frmfacciata.AZI_codice = G_azi

            frmfacciata.MdiParent = Me


            frmfacciata.Show()
        End If
        If VOCE = "Ricerca Appuntamenti" Then
            Dim bas1 As New Utility.ver_key

            bas1 = New Utility.ver_key
            bas1.verifica_chiave()
            If bas1.Protezione = False Then
                MsgBox("Chiave non presente")
                Exit Sub
            End If
            Dim frmfacciata As New mnu_agenda.ricapp
            frmfacciata.AZI_user = AZI_User

            frmfacciata.AZI_codice = G_azi

            frmfacciata.MdiParent = Me


            frmfacciata.Show()
        End If
        ''''''''''''''''''''''''''''''''''''''''''''''''
        '   log visual
        ''''''''''''''''''''''''''''''''''''''''''''''''
        If VOCE = "File di log" Then
            Dim bas1 As New Utility.ver_key

            bas1 = New Utility.ver_key
            bas1.verifica_chiave()
            If bas1.Protezione = False Then
                MsgBox("Chiave non presente")
                Exit Sub
            End If
            Dim frmfacciata As New mnu_utenti.log_file
            frmfacciata.AZI_User = AZI_User
            frmfacciata.AZI_Codice = G_azi

            frmfacciata.MdiParent = Me

            frmfacciata.Show()


        End If

        ' Log User is the non-admin counterpart of File di log in alb_utility.
        If VOCE = "Log User" Then
            Dim bas1 As New Utility.ver_key

            bas1 = New Utility.ver_key
            bas1.verifica_chiave()
            If bas1.Protezione = False Then
                MsgBox("Chiave non presente")
                Exit Sub
            End If
            Dim frmfacciata As New mnu_utenti.log_user
            frmfacciata.AZI_User = AZI_User
            frmfacciata.AZI_Codice = G_azi
            frmfacciata.MdiParent = Me

            frmfacciata.Show()


        End If


    End Sub

    ''' <summary>
    ''' Keeps the status bar and splitters in proportion after each resize of the form.
    ''' </summary>
    Private Sub GEAII_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        'status bar
        Dim dif As Integer
        dif = stb00.Width - 200
        ' Panel 2 is resized only when the bar is wider than 401 pixels; at width 800 the panel
        ' gets 600.
        If dif > 201 Then
            stb00.Panels(2).Width = stb00.Width - 200
        End If
        ' Resets the left splitter to 120 pixels on every resize, undoing any drag by the user.
        barramenu.SplitterDistance = 120
        ' split verticale voci mappa e albero file

        dif = CInt(barramenu2.Height)
        ' Tall panels keep 244 pixels below the splitter, so a height of 500 gives 256; at 300 or
        ' less the splitter falls back to half the form height.
        If dif > 300 Then
            barramenu2.SplitterDistance = CInt(barramenu2.Height - 244)
        Else
            barramenu2.SplitterDistance = CInt(Me.Height / 2)
        End If

    End Sub

    ''' <summary>
    ''' Toolbar items refill the list like the btn buttons but leave the button colours unchanged.
    ''' </summary>
    Private Sub tsb2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stat.Click
        alb_ricerca()
    End Sub

    Private Sub tsb3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles marmo.Click
        alb_utility()
    End Sub

    Private Sub tsb5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabe.Click
        alb_tabelle()
    End Sub

    Private Sub tsb7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vend.Click
        alb_GSmail()
    End Sub

    Private Sub tsb8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mag.Click
        alb_agenda()
    End Sub

    Private Sub tsb9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles conta.Click
        alb_contabilita()
    End Sub

    Private Sub azi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles azi.Click
        alb_azienda()
    End Sub

    ''' <summary>
    ''' Uses the same closing dialog as FormClosing; any result other than "END" just returns and
    ''' the window stays open.
    ''' </summary>
    Private Sub EsciToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EsciToolStripMenuItem.Click
        Dim pp As New Dia_chiusura
        pp.P_chiusura = ""
        pp.ShowDialog()
        If pp.P_chiusura = "END" Then

            End
        End If
    End Sub



    ''' <summary>
    ''' Opens the info window as an MDI child without a key check.
    ''' </summary>
    Private Sub InfoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InfoToolStripMenuItem.Click
        Dim frmfacciata As New info
        frmfacciata.MdiParent = Me

        frmfacciata.Show()
    End Sub

    ''' <summary>
    ''' Each btn handler loads its section and colours its own button DarkRed and the other six
    ''' DarkGreen, so a new section button has to be added to all seven handlers.
    ''' </summary>
    Private Sub btn9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn9.Click
        alb_contabilita()
        btn9.ForeColor = Color.DarkRed
        btn8.ForeColor = Color.DarkGreen
        btn7.ForeColor = Color.DarkGreen
        btn5.ForeColor = Color.DarkGreen
        btn3.ForeColor = Color.DarkGreen
        btn2.ForeColor = Color.DarkGreen
        btn1.ForeColor = Color.DarkGreen
    End Sub

    Private Sub btn8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn8.Click
        alb_agenda()
        btn9.ForeColor = Color.DarkGreen
        btn8.ForeColor = Color.DarkRed
        btn7.ForeColor = Color.DarkGreen
        btn5.ForeColor = Color.DarkGreen
        btn3.ForeColor = Color.DarkGreen
        btn2.ForeColor = Color.DarkGreen
        btn1.ForeColor = Color.DarkGreen
    End Sub

    Private Sub btn7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn7.Click
        alb_GSmail()
        btn9.ForeColor = Color.DarkGreen
        btn8.ForeColor = Color.DarkGreen
        btn7.ForeColor = Color.DarkRed
        btn5.ForeColor = Color.DarkGreen
        btn3.ForeColor = Color.DarkGreen
        btn2.ForeColor = Color.DarkGreen
        btn1.ForeColor = Color.DarkGreen
    End Sub

    Private Sub btn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn5.Click
        alb_tabelle()
        btn9.ForeColor = Color.DarkGreen
        btn8.ForeColor = Color.DarkGreen
        btn7.ForeColor = Color.DarkGreen
        btn5.ForeColor = Color.DarkRed
        btn3.ForeColor = Color.DarkGreen
        btn2.ForeColor = Color.DarkGreen
        btn1.ForeColor = Color.DarkGreen
    End Sub

    Private Sub btn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn3.Click
        alb_utility()
        btn9.ForeColor = Color.DarkGreen
        btn8.ForeColor = Color.DarkGreen
        btn7.ForeColor = Color.DarkGreen
        btn5.ForeColor = Color.DarkGreen
        btn3.ForeColor = Color.DarkRed
        btn2.ForeColor = Color.DarkGreen
        btn1.ForeColor = Color.DarkGreen
    End Sub

    Private Sub btn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn2.Click
        alb_ricerca()
        btn9.ForeColor = Color.DarkGreen
        btn8.ForeColor = Color.DarkGreen
        btn7.ForeColor = Color.DarkGreen
        btn5.ForeColor = Color.DarkGreen
        btn3.ForeColor = Color.DarkGreen
        btn2.ForeColor = Color.DarkRed
        btn1.ForeColor = Color.DarkGreen
    End Sub

    Private Sub btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn1.Click
        alb_azienda()
        btn9.ForeColor = Color.DarkGreen
        btn8.ForeColor = Color.DarkGreen
        btn7.ForeColor = Color.DarkGreen
        btn5.ForeColor = Color.DarkGreen
        btn3.ForeColor = Color.DarkGreen
        btn2.ForeColor = Color.DarkGreen
        btn1.ForeColor = Color.DarkRed
    End Sub
    'pulsante di test provvisorio

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Has no Handles clause and works on a fixed database path. It normalises phone numbers in
        ' three tables: Foglio1 and Foglio111 keep only the digits of tel and add a leading "0"
        ' when missing, while CLIENTI keeps only the digits of TELUFF.
        Dim dbs As DAO.Database
        Dim stringa As String
        dbs = DAODBEngine_definst.OpenDatabase("c:\gea.net\arc\0032\CRMDB.MDB", False, False, ";PWD=<db-password>")
        Dim rs As DAO.Recordset
        Dim prog, max, rec, lungh As Integer
        Dim cade As String
        rs = dbs.OpenRecordset("Foglio1")
        ' DAO's RecordCount counts only the records reached so far, so MoveLast runs first to get
        ' the full count before returning to the first row.
        rs.MoveLast(0)
        max = rs.RecordCount
        rs.MoveFirst()
        For prog = 1 To max
            If IsDBNull(rs.Fields("tel").Value) = False Then
                stringa = rs.Fields("tel").Value
                lungh = Len(stringa)
                cade = ""
                For rec = 1 To Len(stringa)
                    ' Keeps only the digit characters: "347/123" becomes "347123", and the step
                    ' below makes it "0347123".
                    If IsNumeric(Mid(stringa, rec, 1)) = True Then
                        cade = cade + Mid(stringa, rec, 1)
                    End If
                Next
                ' A value with no digits at all gives an empty string, whose first character is
                ' not "0", so it is stored as "0".
                If Mid(cade, 1, 1) <> "0" Then
                    cade = "0" & cade
                End If
                rs.Edit()
                rs.Fields("tel").Value = cade
                rs.Update(1, False)
            End If
            ' A failing MoveNext stops the loop early instead of raising the error.
            Try
                rs.MoveNext()
            Catch ex As Exception

                Exit For
            End Try

        Next prog

        rs.Close()

        rs = dbs.OpenRecordset("Foglio111")
        rs.MoveLast(0)
        max = rs.RecordCount
        rs.MoveFirst()
        For prog = 1 To max
            If IsDBNull(rs.Fields("tel").Value) = False Then
                stringa = rs.Fields("tel").Value
                lungh = Len(stringa)
                cade = ""
                For rec = 1 To Len(stringa)
                    If IsNumeric(Mid(stringa, rec, 1)) = True Then
                        cade = cade + Mid(stringa, rec, 1)
                    End If
                Next
                If Mid(cade, 1, 1) <> "0" Then
                    cade = "0" & cade
                End If
                rs.Edit()
                rs.Fields("tel").Value = cade
                rs.Update(1, False)
            End If
            Try
                rs.MoveNext()
            Catch ex As Exception

                Exit For
            End Try

        Next prog

        rs.Close()


        ' For CLIENTI the digits are written back without the leading "0" step used for the two
        ' sheets above.
        rs = dbs.OpenRecordset("CLIENTI")
        rs.MoveLast(0)
        max = rs.RecordCount
        rs.MoveFirst()
        For prog = 1 To max
            If IsDBNull(rs.Fields("TELUFF").Value) = False Then
                stringa = rs.Fields("TELUFF").Value
                lungh = Len(stringa)
                cade = ""
                For rec = 1 To Len(stringa)
                    If IsNumeric(Mid(stringa, rec, 1)) = True Then
                        cade = cade + Mid(stringa, rec, 1)
                    End If
                Next
                rs.Edit()
                rs.Fields("TELUFF").Value = cade
                rs.Update(1, False)
            End If
            Try
                rs.MoveNext()
            Catch ex As Exception

                Exit For
            End Try

        Next prog

        rs.Close()
        dbs.Close()
        MsgBox("Terminato")

    End Sub
End Class
