Imports mnu_tabl

''' <summary>004_mnutabl: Anagrafica Agenti and Progressivi (the next numbers that agents and customers take).</summary>
Public Class AgentiTest
    Inherits CrmTest

    Private Shared Sub Scrivi(ByVal f As Form, ByVal ParamArray campi() As String)
        For i As Integer = 0 To campi.Length - 1 Step 2
            Ctl(f, campi(i)).Text = campi(i + 1)
        Next
    End Sub

    ''' <summary>
    ''' Two agents take the codes 1 and 2 from the counter AGE, a new agent cancelled between them takes none; while
    ''' browsing (Visualizza) the second is deleted and the first changed; reopened, the form and Dia_agenti show it.
    ''' </summary>
    <Fact>
    Public Sub AnagraficaAgenti()
        VerificaDb()
        Dim f = Apri(Of agenti)()
        Premi(f, "nuovo")
        Assert.Equal("1", Ctl(f, "editAGCODICE").Text)
        Scrivi(f, "editAGCOGNOME", "Rossi", "editAGNOME", "Mario", "editAGCITTA", "Roma", "editAGPIVA", "01234567890")
        Premi(f, "salva")
        Premi(f, "nuovo")
        Scrivi(f, "editAGCOGNOME", "Verdi")
        CType(Ctl(f, "btnCancel"), Button).PerformClick()
        Premi(f, "nuovo")
        Assert.Equal("2", Ctl(f, "editAGCODICE").Text)
        Scrivi(f, "editAGCOGNOME", "Bianchi", "editAGNOME", "Anna")
        Premi(f, "salva")
        Assert.Equal(3, Rows(Crmdb, "SELECT NUMAGE FROM CODAGENTI WHERE KEY01='AGE'").Rows(0)(0))

        CType(Ctl(f, "btn_load"), Button).PerformClick()
        Assert.Equal("1 di 2", Ctl(f, "lblNavLocation").Text)
        CType(Ctl(f, "btnNavNext"), Button).PerformClick()
        Assert.Equal("Bianchi", Ctl(f, "editAGCOGNOME").Text)
        Premi(f, "elimina")
        Scrivi(f, "editAGCITTA", "Milano")
        Premi(f, "salva")
        f.Close()

        f = Apri(Of agenti)()
        CType(Ctl(f, "btn_load"), Button).PerformClick()
        Assert.Equal({"1 di 1", "1", "Rossi", "Milano", "01234567890"}, {Ctl(f, "lblNavLocation").Text, Ctl(f, "editAGCODICE").Text, Ctl(f, "editAGCOGNOME").Text, Ctl(f, "editAGCITTA").Text, Ctl(f, "editAGPIVA").Text})
        Assert.Equal(1, Rows(Crmdb, "SELECT * FROM AGENTI").Rows.Count)
        Dim lista As List(Of String) = Nothing
        Dim d As New Utility.Dia_agenti With {.AZI_codice = "01", .AZI_user = "admin"}
        Ui.Run(Sub() d.ShowDialog(), onDialog:=Sub(w) lista = Elenco(w, "AG_COGNOME"))
        Assert.Equal({"Rossi"}, lista)
    End Sub

    ''' <summary>Progressivi shows the counters of the seed, saves a change, and the next agent takes the new number.</summary>
    <Fact>
    Public Sub Progressivi()
        VerificaDb()
        Dim f = Apri(Of numpre2)()
        Assert.Equal({"1", "1"}, {Ctl(f, "editNUMCLI").Text, Ctl(f, "editNUMAGE").Text})
        Ctl(f, "editNUMCLI").Text = "7"
        Ctl(f, "editNUMAGE").Text = "50"
        Premi(f, "btn_salva")
        f.Close()
        Assert.Equal({"7", "50"}, {Ctl(Apri(Of numpre2)(), "editNUMCLI").Text, Ctl(Apri(Of numpre2)(), "editNUMAGE").Text})
        Assert.Equal(7, Rows(Crmdb, "SELECT NUMCLI FROM CODCLIENTI WHERE KEY01='CLI'").Rows(0)(0))

        Dim a = Apri(Of agenti)()
        Premi(a, "nuovo")
        Scrivi(a, "editAGCOGNOME", "Neri")
        Premi(a, "salva")
        Assert.Equal(50, Rows(Crmdb, "SELECT AG_CODICE FROM AGENTI WHERE AG_COGNOME='Neri'").Rows(0)(0))
        Assert.Equal(51, Rows(Crmdb, "SELECT NUMAGE FROM CODAGENTI WHERE KEY01='AGE'").Rows(0)(0))
    End Sub
End Class
