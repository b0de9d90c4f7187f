Imports System.Collections.ObjectModel
Imports System.Reflection
Imports Microsoft.VisualBasic.ApplicationServices

''' <summary>
''' The program (007): its start, the main window CRM with its sections and menu, the company registry,
''' Info and the closing dialog. CRM's Load ends in the licence check, which ends the process on this
''' machine (no activation): the start is tried in a process of its own, the menus behind that check.
''' </summary>
Public Class ProgrammaTest
    Inherits CrmTest

    Private Shared ReadOnly Programma As Assembly = GetType(GEstione_CRM.aziende2).Assembly
    Private Shared ReadOnly Registro As String = Path.Combine(Path.GetTempPath(), "crm-registro")

    Shared Sub New()
        ' The installer's products key that every Windows machine has, which the licence check reads (as start.sh).
        Directory.CreateDirectory(Path.Combine(Registro, "LocalMachine/software/microsoft/windows/currentversion/installer/userdata/s-1-5-18/products"))
        ' A child process (Figlio) keeps the registry that its parent hands it.
        If Environment.GetEnvironmentVariable("CRM_CHILD") Is Nothing Then Environment.SetEnvironmentVariable("MONO_REGISTRY_PATH", Registro)
    End Sub

    ''' <summary>Sets a global of the program's modules, as the start and CRM set them.</summary>
    Private Shared Sub Globale(ByVal nome As String, ByVal valore As Object)
        For Each m As String In {"GEstione_CRM.Module1", "GEstione_CRM.Module2"}
            Dim f As FieldInfo = Programma.GetType(m).GetField(nome, BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic)
            If f IsNot Nothing Then f.SetValue(Nothing, valore) : Return
        Next
        Throw New ArgumentException(nome)
    End Sub

    Private Shared Function Chiama(ByVal o As Object, ByVal metodo As String, ByVal ParamArray args() As Object) As Object
        Return o.GetType().GetMethod(metodo, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).Invoke(o, args)
    End Function

    ''' <summary>The globals that the start sets for company 01 and the user.</summary>
    Private Shared Sub Avviato(ByVal utente As String, ByVal admin As Boolean)
        Globale("G_azi", "01")
        Globale("AZI_User", utente)
        Globale("G_rag", "Azienda di prova")
        Globale("G_Admin", admin)
        Programma.GetType("GEstione_CRM.Module2").GetMethod("assegnadir").Invoke(Nothing, Nothing)
    End Sub

    ''' <summary>CRM as the start shows it, without its Load (title, lists, database and licence checks).</summary>
    Private Shared Function Crm() As Form
        Dim f As Form = CType(Activator.CreateInstance(Programma.GetType("GEstione_CRM.CRM"), True), Form)
        GetType(Form).GetEvent("Load").RemoveEventHandler(f, [Delegate].CreateDelegate(GetType(EventHandler), f, "GEAII_Load"))
        f.Show()
        Return f
    End Function

    ''' <summary>Runs this class's test `metodo` again in a process of its own, on this test's data (Mono's registry in
    ''' `registro` when given), and returns what it printed; the process must end by itself.</summary>
    Private Function Figlio(ByVal metodo As String, Optional ByVal registro As String = Nothing) As String
        Dim psi As New ProcessStartInfo("mono", """" & Environment.GetCommandLineArgs()(0) & """ """ & GetType(ProgrammaTest).Assembly.Location & """ -noshadow -method Tests.ProgrammaTest." & metodo)
        psi.UseShellExecute = False
        psi.RedirectStandardOutput = True
        psi.EnvironmentVariables("CRM_CHILD") = Root
        If registro IsNot Nothing Then psi.EnvironmentVariables("MONO_REGISTRY_PATH") = registro
        Dim p As Process = Process.Start(psi)
        Dim out As Task(Of String) = p.StandardOutput.ReadToEndAsync()
        Dim finito As Boolean = p.WaitForExit(120000)
        If Not finito Then p.Kill()
        Assert.True(finito, "still running: " & out.Result)
        Return out.Result
    End Function

    ''' <summary>True in the process that Figlio starts, which then works on the data of the test that started it.</summary>
    Private Shared Function Figlio() As Boolean
        Dim radice As String = Environment.GetEnvironmentVariable("CRM_CHILD")
        If radice Is Nothing Then Return False
        Environment.SetEnvironmentVariable("CRM_DRIVE_C", radice)
        Directory.SetCurrentDirectory(radice)
        Return True
    End Function

    ''' <summary>In the child: prints the main window, answers each message box, printing its text, and types a key into the activation dialog.</summary>
    Private Shared Sub Osserva()
        Dim visti As New HashSet(Of Form)
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               For Each f As Form In New List(Of Form)(Application.OpenForms.Cast(Of Form)())
                                   If f.GetType().Name = "CRM" AndAlso visti.Add(f) Then
                                       Console.WriteLine("TITOLO " & f.Text)
                                       Console.WriteLine("STATO " & CType(Ctl(f, "stb00"), StatusBar).Panels(1).Text)
                                   ElseIf f.GetType().Name = "MessageBoxForm" AndAlso f.Visible AndAlso visti.Add(f) Then
                                       Console.WriteLine("MESSAGGIO " & CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                                       f.DialogResult = DialogResult.OK
                                   ElseIf f.GetType().Name = "attivaprog" AndAlso f.Visible AndAlso visti.Add(f) Then
                                       Console.WriteLine("DIALOGO attivaprog")
                                       Ctl(f, "editCHIAVE").Text = "NON-VALIDA"
                                       CType(Ctl(f, "btn_ok"), Button).PerformClick()
                                   End If
                               Next
                           End Sub
        t.Start()
    End Sub

    <Fact>
    Public Sub StartOpensCrmUpgradesTheDatabasesThenTheLicenceCheckRefusesAndEnds()
        If Figlio() Then
            Osserva()
            Programma.GetType("GEstione_CRM.My.MyApplication").GetMethod("Main", BindingFlags.Static Or BindingFlags.NonPublic Or BindingFlags.Public).Invoke(Nothing, {New String() {"01", "admin", "admin"}})
            Console.WriteLine("FINE")
            Return
        End If
        Dim out As String = Figlio(NameOf(StartOpensCrmUpgradesTheDatabasesThenTheLicenceCheckRefusesAndEnds))
        Assert.Contains("TITOLO Ge.A.Net - Azienda: Azienda di prova", out)
        Assert.Contains("STATO Utente : admin", out)
        Assert.Contains("MESSAGGIO Copia non autorizzata o installazione errata", out)
        Assert.DoesNotContain("FINE", out)
        Assert.Equal(1, Rows(Crmdb, "SELECT * FROM TABCRM").Rows.Count)
        Assert.Equal(0, Rows(Crmdb, "SELECT * FROM QCOD").Rows.Count)

        ' Without the installer's products key the check fails reading the registry: the error ends the program.
        out = Figlio(NameOf(StartOpensCrmUpgradesTheDatabasesThenTheLicenceCheckRefusesAndEnds), Path.Combine(Root, "registro"))
        Assert.Contains("MESSAGGIO Object reference not set to an instance of an object", out)
        Assert.DoesNotContain("FINE", out)
        ' The install id alone: the key typed into the activation dialog is checked, and the check's error ends the program.
        File.WriteAllText(Path.Combine(Root, "gea.net", "arc", "progcrm.ini"), "[id]" & vbCrLf & "cid=1212AB" & vbCrLf)
        out = Figlio(NameOf(StartOpensCrmUpgradesTheDatabasesThenTheLicenceCheckRefusesAndEnds))
        Assert.True(out.Contains("MESSAGGIO Attivare programma" & vbLf & "DIALOGO attivaprog" & vbLf & "MESSAGGIO "), out)
        Assert.DoesNotContain("FINE", out)
    End Sub

    <Fact>
    Public Sub StartRefusesAnUnknownCompanyOrUserAndAWrongPassword()
        Dim app As Object = Programma.GetType("GEstione_CRM.My.MyProject").GetProperty("Application", BindingFlags.Static Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(Nothing)
        Dim avvio = Function(args As String()) As String
                        Dim e As New StartupEventArgs(New ReadOnlyCollection(Of String)(args))
                        Dim testi As List(Of String) = Ui.Run(Sub() Chiama(app, "MyApplication_Startup", app, e))
                        Return e.Cancel & " " & String.Join("|", testi)
                    End Function
        Assert.Equal("True Azienda 99 non presente", avvio({"99", "admin", "admin"}))
        Assert.Equal("True Utente o password errati", avvio({"01", "rossi", "admin"}))
        Assert.Equal("True Utente o password errati", avvio({"01", "admin", "sbagliata"}))
        Assert.Equal("False ", avvio({"01", "admin", "admin"}))
        Assert.Equal("Azienda di prova", Programma.GetType("GEstione_CRM.Module2").GetField("G_rag").GetValue(Nothing))
    End Sub

    <Fact>
    Public Sub SectionsFillTheListAndADoubleClickOpensTheFormOnceAsAChild()
        VerificaDb()
        Avviato("admin", True)
        Dim f As Form = Crm()
        Dim lista As ListView = Ctl(f, "ListView1")
        Dim sezione = Function(bottone As String) As String()
                          CType(Ctl(f, bottone), Button).PerformClick()
                          Return lista.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text).ToArray()
                      End Function
        Dim voci As New Dictionary(Of String, String()) From {
            {"btn8", {"Agenda", "Anagrafica Clienti", "Appuntamenti", "Promozioni", "Contatti"}},
            {"btn7", {"Account", "GS_Email"}},
            {"btn5", {"Fascia", "Settore", "Soddisfazione", "Servizi", "Profili Agenda", "Fonte", "Elenco promozioni", "Progressivi", "Anagrafica Agenti", "Configurazione dati", "Tipologia Clienti"}},
            {"btn3", {"Backup", "Amministratore", "File di log", "Password"}},
            {"btn2", {"Acquisisci cliente", "Statistiche", "Statistiche acquisizioni", "Ricerca Appuntamenti", "Contatti in scadenza", "Note in scadenza"}},
            {"btn1", {"Anagrafica Agenzia"}}}
        For Each kv In voci
            Assert.Equal(kv.Value, sezione(kv.Key))
            For i As Integer = 0 To lista.Items.Count - 1
                lista.SelectedItems.Clear()
                lista.Items(i).Selected = True
                Ui.Run(Sub() Chiama(f, "ListView1_DoubleClick", lista, EventArgs.Empty))
            Next
        Next
        Dim aperti As Integer = f.MdiChildren.Length
        Assert.Equal(voci.Values.Sum(Function(v) v.Length), aperti)
        Assert.All(f.MdiChildren, Sub(c) Assert.True(c.Visible))
        ' Each form whose caption is its entry's text is focused, not opened again.
        sezione("btn8")
        lista.Items(0).Selected = True
        Chiama(f, "ListView1_DoubleClick", lista, EventArgs.Empty)
        Assert.Equal(aperti, f.MdiChildren.Length)

        Globale("G_Admin", False)
        Assert.Equal({"Log User", "Password"}, sezione("btn3"))
        Assert.Empty(sezione("btn1"))
        For Each c As Form In f.MdiChildren
            c.Close()
        Next
        f.Hide()
    End Sub

    <Fact>
    Public Sub CompanyRegistryAddsEditsCreatesArchivesConfirmsAndDeletes()
        VerificaDb()
        Avviato("admin", True)
        Dim a As Form = Apri(Of GEstione_CRM.aziende2)()
        Dim testo = Sub(nome As String, valore As String) Ctl(a, nome).Text = valore
        Dim clic = Sub(nome As String)
                        If nome.StartsWith("btn_") Then Premi(a, nome) Else Ui.Run(Sub() CType(Ctl(a, nome), Button).PerformClick())
                    End Sub
        clic("btn_nuovo")
        testo("editAZCOD", "02")
        testo("editAZRAG", "Seconda Srl")
        testo("editAZCIT", "Roma")
        clic("btn_salva")
        Assert.Equal({"01", "02"}, Rows("c:\gea.net\arc\AZIENDE.MDB", "SELECT AZCOD FROM AZIENDE ORDER BY AZCOD").Rows.Cast(Of DataRow).Select(Function(r) r(0)))

        clic("btnLoad")
        clic("btnLast")
        Assert.Equal("2 di  2", Ctl(a, "lblNavLocation").Text)
        testo("editAZIND", "Via Po 1")
        clic("btn_salva")
        Assert.Equal("Via Po 1", Rows("c:\gea.net\arc\AZIENDE.MDB", "SELECT AZIND FROM AZIENDE WHERE AZCOD='02'").Rows(0)(0))
        ' Crea Archivi is hidden in the designer: its handler is run as its click would run it.
        Dim crea = Function() Ui.Run(Sub() Chiama(a, "crea_arc_Click", a, EventArgs.Empty))
        Assert.Equal({"Archivi creati in c:\gea.net\arc\02"}, crea())
        Assert.Equal(1, Rows("c:\gea.net\arc\02\CRMDB.MDB", "SELECT * FROM TABCRM").Rows.Count)
        Assert.Contains("esiste", crea()(0))

        clic("btnNavFirst")
        testo("editAZIND", "Via Roma 2")
        clic("btn_salva")
        clic("Button3")
        Dim p As DataRow = Rows("c:\gea.net\arc\PATH.MDB", "SELECT * FROM PATH").Rows(0)
        Assert.Equal({"01", "Azienda di prova", "Via Roma 2", ""}, {p("COD_AZI"), p("RAGSOC"), p("INDIR"), p("CODCF")})
        Assert.Equal("Ge.A.Net - Azienda: 01 - Azienda di prova", a.Text)

        clic("btnLast")
        clic("btnDelete")
        clic("btn_salva")
        Assert.Equal({"01"}, Rows("c:\gea.net\arc\AZIENDE.MDB", "SELECT AZCOD FROM AZIENDE").Rows.Cast(Of DataRow).Select(Function(r) r(0)))
    End Sub

    ''' <summary>Elimina before Visualizza or Nuovo deletes no agency, Nuovo works while viewing, Conferma refuses a code its folder lacks.</summary>
    <Fact>
    Public Sub CompanyRegistryDeletesNoUnshownAgencyAddsOneWhileViewingAndConfirmsNoUnknownOne()
        VerificaDb()
        Avviato("admin", True)
        Dim a As Form = Apri(Of GEstione_CRM.aziende2)()
        Dim clic = Function(nome As String) Ui.Run(Sub() CType(Ctl(a, nome), Button).PerformClick())
        Dim nuova = Sub(codice As String)
                        Premi(a, "btn_nuovo")
                        Ctl(a, "editAZCOD").Text = codice
                        Ctl(a, "editAZRAG").Text = "Agenzia " & codice
                        Premi(a, "btn_salva")
                    End Sub
        clic("btnDelete")
        nuova("02")
        clic("btnLoad")
        nuova("03")
        Assert.Equal({"01", "02", "03"}, Rows("c:\gea.net\arc\AZIENDE.MDB", "SELECT AZCOD FROM AZIENDE ORDER BY AZCOD").Rows.Cast(Of DataRow).Select(Function(r) r(0)))
        ' Its folder (DIRFILE) is left empty: the AZIENDE.MDB found there lacks it.
        clic("btnLoad")
        clic("btnLast")
        Assert.Equal({"Azienda non trovata"}, clic("Button3"))
    End Sub

    <Fact>
    Public Sub InfoShowsTheProgramAndItsInstalledVersion()
        Dim i As New GEstione_CRM.info
        i.Show()
        Assert.Equal({"Ge.A.Net - CRM", "Versione 00.00.00"}, {Ctl(i, "lbl_nome").Text, Ctl(i, "lbl_versione").Text})
        i.Close()
    End Sub

    <Fact>
    Public Sub ClosingOffersBackupWhichKeepsTheWindowAndTornaAWindowsWhichEnds()
        If Figlio() Then
            Avviato("admin", True)
            Dim d As New GEstione_CRM.Dia_chiusura
            d.Show()
            Console.WriteLine("APERTO")
            CType(Ctl(d, "btn_torna"), Button).PerformClick()
            Console.WriteLine("FINE")
            Return
        End If
        Avviato("admin", True)
        Dim f As Form = Crm()
        Dim e As New FormClosingEventArgs(CloseReason.UserClosing, False)
        Ui.Run(Sub() Chiama(f, "GEAII_FormClosing", f, e), , Sub(d) CType(Ctl(d, "btn_backup"), Button).PerformClick())
        Assert.True(e.Cancel)
        Assert.True(f.Enabled)
        f.Hide()

        Dim out As String = Figlio(NameOf(ClosingOffersBackupWhichKeepsTheWindowAndTornaAWindowsWhichEnds))
        Assert.Contains("APERTO", out)
        Assert.DoesNotContain("FINE", out)
    End Sub
End Class
