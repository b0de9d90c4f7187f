Imports mnu_utenti

''' <summary>006_mnuutenti: Password, Amministratore, File di log and Log User of the CRM menu "Utility".</summary>
Public Class UtentiTest
    Inherits CrmTest

    ''' <summary>Types in a box and leaves it with the tab key, as a user does (the box's binding writes on leaving).</summary>
    Private Shared Sub Digita(ByVal f As Form, ByVal nome As String, ByVal testo As String)
        Dim c As Control = Ctl(f, nome)
        c.Focus()
        c.Text = testo
        f.SelectNextControl(c, True, True, True, True)
    End Sub

    <Fact>
    Public Sub Password()
        VerificaDb()
        Dim f = Apri(Of password)()
        f.Activate()
        Assert.Equal("admin", Ctl(f, "editUTNOME").Text)
        Digita(f, "editUTPASSWORD", "nuova1")
        Digita(f, "confpass", "nuova1")
        Assert.Equal("Ok", Ctl(f, "lbl_image").Text)
        Premi(f, "btn_SALVA")
        f.Close()
        Assert.Equal("nuova1", Rows(Crmdb, "SELECT UT_PASSWORD FROM UTENTI WHERE UT_NOME='admin'").Rows(0)(0))
        f = Apri(Of password)()
        Assert.Equal("nuova1", Ctl(f, "editUTPASSWORD").Text)
        Digita(f, "confpass", "altra")
        Assert.Equal("Errore", Ctl(f, "lbl_image").Text)
    End Sub

    <Fact>
    Public Sub PasswordIsSavedOnlyWhenTheConfirmationMatches()
        VerificaDb()
        Dim f = Apri(Of password)()
        f.Activate()
        Dim salvata = Function() Rows(Crmdb, "SELECT UT_PASSWORD FROM UTENTI WHERE UT_NOME='admin'").Rows(0)(0)
        Digita(f, "editUTPASSWORD", "nuova1")
        Digita(f, "confpass", "nuova2")
        Premi(f, "btn_SALVA")
        Assert.Equal({"nuova1", "nuova2", "Errore"}, {Ctl(f, "editUTPASSWORD").Text, Ctl(f, "confpass").Text, Ctl(f, "lbl_image").Text})
        Assert.Equal("admin", salvata())
        ' The password corrected, the cursor left in its box, Salva clicked on the tool bar.
        Ctl(f, "editUTPASSWORD").Focus()
        Ctl(f, "editUTPASSWORD").Text = "nuova2"
        Premi(f, "btn_SALVA")
        Assert.Equal("nuova2", salvata())
        f.Close()
    End Sub

    ''' <summary>
    ''' Two users typed into the grid (one an administrator); reopened, the empty row entered and left untouched adds
    ''' nothing, one user is changed and the last deleted; the list after reopening shows it.
    ''' </summary>
    <Fact>
    Public Sub Amministratore()
        VerificaDb()
        Dim f = Apri(Of amministratore)()
        Aggiungi(Ctl(f, "grd"), {"UT_NOME", "mario", "UT_PASSWORD", "m1", "UT_ATTIVO", True, "UT_AMMINISTRATORE", False},
                                {"UT_NOME", "anna", "UT_PASSWORD", "a1", "UT_ATTIVO", True, "UT_AMMINISTRATORE", True})
        Premi(f, "btn_SALVA")
        f.Close()
        Assert.Equal(True, Rows(Crmdb, "SELECT UT_AMMINISTRATORE FROM UTENTI WHERE UT_NOME='anna'").Rows(0)(0))
        f = Apri(Of amministratore)()
        Dim grd As DataGridView = Ctl(f, "grd")
        Assert.Equal({"admin", "mario", "anna"}, Elenco(f, "UT_NOME"))
        Aggiungi(grd, New Object() {})
        Tasto(grd, Keys.Up)
        Cambia(grd, 1, "UTPASSWORD", "m2")
        Elimina(grd, 2)
        Premi(f, "btn_SALVA")
        f.Close()
        f = Apri(Of amministratore)()
        Assert.Equal({"admin", "mario"}, Elenco(f, "UT_NOME"))
        Assert.Equal({"admin", "m2"}, Elenco(f, "UT_PASSWORD"))
        Dim r As DataRow = Rows(Crmdb, "SELECT UT_PASSWORD, UT_ATTIVO, UT_AMMINISTRATORE FROM UTENTI WHERE UT_NOME='mario'").Rows(0)
        Assert.Equal({"m2", True, False}, r.ItemArray)
    End Sub

    ''' <summary>A LOG row as the parts' agg_log write it (DAO, date and time as short text).</summary>
    Private Shared Sub AggLog(ByVal utente As String, ByVal descri As String)
        Dim dbs1 As DAO.Database = New DAO.DBEngine().OpenDatabase(Crmdb, False, False, ";PWD=x")
        Dim log100 As DAO.Recordset = dbs1.OpenRecordset("LOG")
        log100.AddNew()
        log100.Fields("LOG_UTENTE").Value = utente
        log100.Fields("LOG_DATA").Value = FormatDateTime(Date.Today, vbShortDate)
        log100.Fields("LOG_ORA").Value = FormatDateTime(TimeOfDay, vbShortTime)
        log100.Fields("LOG_DES").Value = Mid(descri, 1, 50)
        log100.Update()
        log100.Close()
        dbs1.Close()
    End Sub

    ''' <summary>File di log shows every user's LOG rows, Log User only those of the user who opens it.</summary>
    <Fact>
    Public Sub FileDiLogELogUser()
        VerificaDb()
        AggLog("admin", "Ins.Cli.:Rossi 1")
        AggLog("mario", "Agg.Cli.:Bianchi 2")
        AggLog("admin", "Canc.Cli.:Rossi 1")
        Dim f = Apri(Of log_file)()
        Assert.Equal({"admin", "mario", "admin"}, Elenco(f, "LOG_UTENTE"))
        Assert.Equal({"Ins.Cli.:Rossi 1", "Agg.Cli.:Bianchi 2", "Canc.Cli.:Rossi 1"}, Elenco(f, "LOG_DES"))
        Assert.Equal(Date.Today.ToString("dd/MM/yyyy"), Elenco(f, "LOG_DATA")(0))
        Dim u = Apri(Of log_user)("mario")
        Assert.Equal({"Log User", "File di log"}, {u.Text, f.Text})
        Assert.Equal({"Agg.Cli.:Bianchi 2"}, Elenco(u, "LOG_DES"))
    End Sub
End Class
