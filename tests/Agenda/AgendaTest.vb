''' <summary>002 agenda: the day, week and month views, a new appointment and a note from the agenda, Dia_giorno, the prints.</summary>
Public Class AgendaTest
    Inherits AgendaBase

    Private Function Agenda() As mnu_agenda.agenda
        Dim f As mnu_agenda.agenda = Apri(New mnu_agenda.agenda)
        f.dt1.SetDate(New Date(2024, 2, 5))
        Return f
    End Function

    ''' <summary>A new appointment (appuntamenti) or note (nota) in the day view's row, saved as a user fills it.</summary>
    Private Function Nuovo(ByVal f As mnu_agenda.agenda, ByVal r As Integer, ByVal fine As String, ByVal desc As String, Optional ByVal cliente As String = Nothing) As List(Of String)
        f.grd_plan.CurrentCell = f.grd_plan(0, r)
        Dim voce As ToolStripMenuItem = If(cliente Is Nothing, f.mnu_nota, f.Mnu_nuovoapp)
        Return Ui.Run(Sub() voce.PerformClick(), onDialog:=Sub(d)
                                                              If cliente IsNot Nothing Then F3(CType(d, mnu_agenda.appuntamenti).editCO_RICHI, Riga(cliente, True))
                                                              CType(Componente(d, "editCO_FIN2"), ComboBox).Text = fine
                                                              CType(Componente(d, "editCO_DESC"), TextBox).Text = desc
                                                              Ui.Run(Sub() CType(Componente(d, "btn_salva"), ToolStripButton).PerformClick())
                                                          End Sub)
    End Function

    <Fact>
    Public Sub NuoviAppuntamentiENoteCompaionoNelGiornoSettimanaEMese()
        Dim f As mnu_agenda.agenda = Agenda()
        Assert.Equal({"Selezionare profilo"}, Nuovo(f, 6, "10:30", "Visita", "Rossi"))
        f.editPROFILO.Text = "Mario"
        Nuovo(f, 12, "11:15", "Telefonare")
        Nuovo(f, 6, "10:30", "Visita", "Rossi")
        Assert.Equal("Mario: Visita", f.grd_plan(0, 6).Value)
        Assert.Equal("Mario: Telefonare", f.grd_plan(0, 12).Value)
        Assert.True(f.Enabled)
        f.fl_settimana.Checked = True
        Assert.Equal("09:30 Visita" & vbCr & "11:00 Telefonare" & vbCr & vbCr, f.grd_plan(0, 1).Value)
        f.fl_mese.Checked = True
        Assert.Equal("09:30 Visita" & vbCr & "11:00 Telefonare" & vbCr & vbCr, f.grd_plan(4, 1).Value)
        Dim r As DataTable = Rows(Crmdb, "SELECT CO_ID, CO_RICHI, CO_PROFILO, CO_INI2, CO_FIN2, PL_ID1, PL_BOOK2 FROM CONTATTI INNER JOIN PLAN ON PLAN.PL_ID = CONTATTI.id ORDER BY CO_ID")
        Assert.Equal(New Object() {"202403609:30", 5, 1, "09:30", "10:30", "2024020509:30", "2024020510:30"}, r.Rows(0).ItemArray)
        Assert.Equal(New Object() {"202403611:00", 0, 1, "11:00", "11:15", "2024020511:00", "2024020511:15"}, r.Rows(1).ItemArray)
    End Sub

    <Fact>
    Public Sub ConfermaConDiaGiornoEStampeDelGiornoEDellaSettimana()
        Prenotazioni()
        Dim f As mnu_agenda.agenda = Agenda()
        f.editPROFILO.Text = "Mario"
        Assert.Equal("Mario: Visita" & vbCr & "Mario: Corso", f.grd_plan(0, 6).Value)
        f.grd_plan.CurrentCell = f.grd_plan(0, 6)
        Ui.Run(Sub() f.Mnu_Conf.PerformClick(), DialogResult.Yes, Riga("Corso"))
        Assert.Equal(New Object() {False, True, False}, Valori(Crmdb, "SELECT CO_CONFAPP FROM CONTATTI ORDER BY id"))
        Stampa(Sub() f.btn_stampa.PerformClick())
        Assert.Equal(New Object() {"09:30", "Visita", "Mario", "09:30", "Corso", "Mario"}, Valori(Stampe, "SELECT ST_ORE, ST_PROP, ST_USER FROM ST_CONTATTI ORDER BY id"))
        f.fl_settimana.Checked = True
        Assert.Equal({"Passare alla visualizzazione giornaliera"}, Ui.Run(Sub() f.Mnu_Conf.PerformClick()))
        Stampa(Sub() f.btn_stampa.PerformClick())
        Assert.Equal(New Object() {"Visita", "Corso", "Demo"}, Valori(Stampe, "SELECT ST_PROP FROM ST_CONTATTI ORDER BY id"))
        Assert.Equal({"st_appgio2.rpt", "st_appset2.rpt"}, Report)
    End Sub
End Class
