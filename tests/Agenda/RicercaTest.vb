''' <summary>002 Ricerca Appuntamenti (ricapp), and Sel_stapp and viscont, which no menu opens.</summary>
Public Class RicercaTest
    Inherits AgendaBase

    ''' <summary>
    ''' Searches appointments by requester, date range and city, then prints the single match.
    ''' </summary>
    <Fact>
    Public Sub RicercaPerClienteDateECittaEStampa()
        Prenotazioni()
        Exec(Crmdb, "INSERT INTO GEO_COMUNI (COMUNE, CAP, SIGLA) VALUES ('MILANO', '20100', 'MI')")
        Dim f As mnu_agenda.ricapp = Apri(New mnu_agenda.ricapp)
        F3(f.editCO_RICHI, Riga("Bianchi", True))
        f.dt1.Text = "06/02/2024"
        f.dt2.Text = "29/02/2024"
        ' With no row chosen, the city stays empty.
        F3(f.editCITTA, Nothing)
        Assert.Equal("", f.editCITTA.Text)
        F3(f.editCITTA, Riga())
        f.btn_cerca.PerformClick()
        ' Only appointment 3 matches the requester, the 6 to 29 Feb range and the city.
        Assert.Equal({"3"}, f.grd_cont2.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells("id").Value)))
        Stampa(Sub() f.btn_stampa.PerformClick())
        ' The print table repeats appointment 3's type and date, with its hour as text.
        Assert.Equal(New Object() {"App. Vendita", New Date(2024, 2, 6), "11:00"}, Valori(Stampe, "SELECT ST_TIPOAPP, ST_DATAAPP, ST_ORE FROM ST_CONTATTI"))
        Assert.Equal({"st_contatti.rpt"}, Report)
    End Sub

    <Fact>
    Public Sub SelStappScriveLaRicercaDegliAppuntamenti()
        Prenotazioni()
        Dim f As New mnu_agenda.Sel_stapp With {.AZI_codice = "01", .AZI_User = "admin"}
        Dim msg As List(Of String) = Nothing
        Ui.Run(Sub() f.ShowDialog(), onDialog:=Sub(d)
                                                   f.fl_codice.Checked = True
                                                   f.Cod1.Text = "6"
                                                   f.Cod2.Text = "5"
                                                   ' The range 6 to 5 runs backwards and is refused.
                                                   msg = Ui.Run(Sub() f.btn_stampa.PerformClick())
                                                   f.Cod1.Text = "5"
                                                   f.editCO_RIC1.Value = New Date(2024, 2, 1)
                                                   f.editCO_RIC2.Value = New Date(2024, 2, 28)
                                                   f.btn_stampa.PerformClick()
                                               End Sub)
        Assert.Equal({"Selezione codice errata"}, msg)
        ' P_sql keeps the query built for the last print; run as a subquery, it yields customer
        ' 5's "Visita" in February.
        Assert.Equal(New Object() {5, "Visita"}, Valori(Crmdb, "SELECT CODCLI, CO_DESC FROM (" & f.P_sql & ")"))
    End Sub

    <Fact>
    Public Sub ViscontElencaGliAppuntamentiNonSvoltiDelGiorno()
        Prenotazioni()
        Exec(Crmdb, "UPDATE CONTATTI SET CO_SVOLTO = 1 WHERE id = 2")
        Dim f As mnu_agenda.viscont = Apri(New mnu_agenda.viscont)
        ' An impossible date is entered and followed by Leave; the search after it still lists
        ' three appointments.
        f.dt1.Text = "31/02/2024"
        Evento(f.dt1, "Leave", EventArgs.Empty)
        f.btn_cerca.PerformClick()
        Assert.Equal(3, f.grd_cont.RowCount)
        f.dt1.Text = "05/02/2024"
        f.btn_cerca.PerformClick()
        ' On 5 Feb only one appointment is still not done.
        Assert.Equal(1, f.grd_cont.RowCount)
        f.grd_cont.CurrentCell = f.grd_cont.Rows(0).Cells("CODESC")
        Dim scheda As String = Nothing
        ' The double-click opens the appointment, showing its description and the requester's
        ' company.
        Ui.Run(Sub() Evento(f.grd_cont, "DoubleClick", EventArgs.Empty), onDialog:=Sub(d) scheda = CType(d, mnu_agenda.appuntamenti).editCO_DESC.Text & "/" & CType(d, mnu_agenda.appuntamenti).desric.Text)
        Assert.Equal("Visita/Rossi Srl", scheda)
    End Sub
End Class
