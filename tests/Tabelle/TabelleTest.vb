Imports tab_immo

''' <summary>005_tabimmo: the table editors of the CRM menu "Tabelle", and Utility's lookup dialogs over the same tables.</summary>
Public Class TabelleTest
    Inherits CrmTest

    ''' <summary>
    ''' The job of a table editor over one description column (campo, grid column colonna): saving the empty grid
    ''' does nothing; three rows typed into the grid's empty row and the cursor left in the next empty row are saved
    ''' without a blank one; after reopening one row is changed and one deleted (Delete key); reopened, the editor, the
    ''' table and the lookup dialog of Utility (opened as its callers open it) list what was saved.
    ''' </summary>
    Private Sub Giro(Of T As {Form, New})(ByVal tabella As String, ByVal campo As String, ByVal colonna As String, ByVal dialogo As Form, Optional ByVal altri() As Object = Nothing)
        VerificaDb()
        Dim f As Form = Apri(Of T)()
        Premi(f, "btn_salva")
        Assert.Equal(0, Rows(Crmdb, "SELECT * FROM " & tabella).Rows.Count)
        Dim uno As New List(Of Object)({campo, "Uno"})
        If altri IsNot Nothing Then uno.AddRange(altri)
        Aggiungi(Ctl(f, "grd"), uno.ToArray(), {campo, "Due"}, {campo, "Tre"}, {})
        Premi(f, "btn_salva")
        f.Close()
        Assert.Equal({"Uno", "Due", "Tre"}, Elenco(Apri(Of T)(), campo))

        f = Apri(Of T)()
        Cambia(Ctl(f, "grd"), 0, colonna, "Primo")
        Elimina(Ctl(f, "grd"), 1)
        Premi(f, "btn_salva")
        f.Close()
        Assert.Equal({"Primo", "Tre"}, Elenco(Apri(Of T)(), campo))
        Dim salvati As New List(Of Object)
        For Each r As DataRow In Rows(Crmdb, "SELECT " & campo & " FROM " & tabella).Rows
            salvati.Add(r(0))
        Next
        Assert.Equal({"Primo", "Tre"}, salvati)

        CObj(dialogo).AZI_codice = "01"
        CObj(dialogo).AZI_user = "admin"
        Dim lista As List(Of String) = Nothing
        Ui.Run(Sub() dialogo.ShowDialog(), onDialog:=Sub(d) lista = Elenco(d, campo))
        Assert.Equal({"Primo", "Tre"}, lista)

        ' A row typed, then a click on another row, then Salva: the typed row is saved and no other row is deleted.
        f = Apri(Of T)()
        Aggiungi(Ctl(f, "grd"), {campo, "Quattro"}, {})
        Clic(Ctl(f, "grd"), 0, colonna)
        Premi(f, "btn_salva")
        f.Close()
        Assert.Equal({"Primo", "Tre", "Quattro"}, Elenco(Apri(Of T)(), campo))
    End Sub

    <Fact>
    Public Sub Fascia()
        Giro(Of tb_fascia)("TB_FASCIA", "TI_DESC", "TI_DESC", New Utility.Dia_fascia)
    End Sub

    <Fact>
    Public Sub Settore()
        Giro(Of tb_settore)("TB_SETTORE", "SI_DESC", "SI_DESC", New Utility.Dia_settore)
    End Sub

    <Fact>
    Public Sub Soddisfazione()
        Giro(Of tb_soddis)("TB_SODDIS", "SO_DESC", "SO_DESC", New Utility.dia_soddis)
        ' Every row deleted (Delete key), then Salva: the table is left empty.
        Dim f As Form = Apri(Of tb_soddis)()
        For i As Integer = 1 To 3
            Elimina(Ctl(f, "grd"), 0)
        Next
        Premi(f, "btn_salva")
        Assert.Equal(0, Rows(Crmdb, "SELECT * FROM TB_SODDIS").Rows.Count)
    End Sub

    <Fact>
    Public Sub Servizi()
        Giro(Of tb_servizi)("TB_SERVIZI", "TS_SERVIZIO", "TSSERVIZIO", New Utility.Dia_servizi, {"TS_DESCRI", "Assistenza"})
        Assert.Equal("Assistenza", Rows(Crmdb, "SELECT TS_DESCRI FROM TB_SERVIZI WHERE TS_SERVIZIO='Primo'").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub ProfiliAgenda()
        Giro(Of tb_profiloage)("PROFILOAG", "PROFILO", "PROFILO", New Utility.Dia_profilo)
    End Sub

    <Fact>
    Public Sub Fonte()
        Giro(Of tb_fonte)("TB_FONTE", "FONTEDES", "FONTEDES", New Utility.Dia_fonte)
    End Sub

    ''' <summary>
    ''' Elenco promozioni: the rows as above, then the flags of the first row: one click on Telefono flips it once, and
    ''' two on Mailing leave it as it was (Facebook is set with the row).
    ''' </summary>
    <Fact>
    Public Sub ElencoPromozioni()
        Giro(Of tb_promozioni)("TB_PROMO", "PROM_NOME", "PROMNOME", New Utility.Dia_promozioni, {"PROM_DATA", #12/15/2026#, "PROM_FB", True})
        Dim f = Apri(Of tb_promozioni)()
        Dim grd As DataGridView = Ctl(f, "grd")
        For Each c In {"PROMTEL", "PROMMAIL", "PROMMAIL"}
            Clic(grd, 0, c)
        Next
        Premi(f, "btn_salva")
        Dim r As DataRow = Rows(Crmdb, "SELECT PROM_TEL, PROM_MAIL, PROM_POSTA, PROM_FB, PROM_DATA FROM TB_PROMO WHERE PROM_NOME='Primo'").Rows(0)
        Assert.Equal({True, False, False, True, #12/15/2026#}, r.ItemArray)
    End Sub
End Class
