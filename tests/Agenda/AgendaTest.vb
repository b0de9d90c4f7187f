''' <summary>002 agenda: the day, week and month views, a new appointment and a note from the agenda, Dia_giorno, the prints.</summary>
Public Class AgendaTest
    Inherits AgendaBase

    ''' <summary>
    ''' Every test here starts on 05/02/2024, the Monday that the bookings of Prenotazioni fall on.
    ''' </summary>
    Private Function Agenda() As mnu_agenda.agenda
        Dim f As mnu_agenda.agenda = Apri(New mnu_agenda.agenda)
        f.dt1.SetDate(New Date(2024, 2, 5))
        Return f
    End Function

    ''' <summary>A new appointment (appuntamenti) or note (nota) in the day view's row, saved as a user fills it.</summary>
    Private Function Nuovo(ByVal f As mnu_agenda.agenda, ByVal r As Integer, ByVal fine As String, ByVal desc As String, Optional ByVal cliente As String = Nothing) As List(Of String)
        ' Rows of the day view are quarter hours from 08:00, so row 6 is 09:30 and row 12 is
        ' 11:00; Giorno puts its 08:00 note on row 0 and its 10:00 appointment on row 8.
        f.grd_plan.CurrentCell = f.grd_plan(0, r)
        ' With no client a note is made, since only an appointment asks for a customer through F3.
        Dim voce As ToolStripMenuItem = If(cliente Is Nothing, f.mnu_nota, f.Mnu_nuovoapp)
        Dim salva As New List(Of String)
        ' The messages of the menu click come first and those of the save follow, because Concat
        ' reads salva only after Ui.Run returns, when the dialog handler has already replaced it.
        Return Ui.Run(Sub() voce.PerformClick(), onDialog:=Sub(d)
                                                              ' Riga with cerca types the name into editRAGCLI and
                                                              ' searches before picking, so "Rossi" becomes
                                                              ' CO_RICHI 5.
                                                              If cliente IsNot Nothing Then F3(CType(d, mnu_agenda.appuntamenti).editCO_RICHI, Riga(cliente, True))
                                                              CType(Componente(d, "editCO_FIN2"), ComboBox).Text = fine
                                                              CType(Componente(d, "editCO_DESC"), TextBox).Text = desc
                                                              ' The save runs in a nested Ui.Run because its
                                                              ' messages appear while the dialog is still open.
                                                              salva = Ui.Run(Sub() CType(Componente(d, "btn_salva"), ToolStripButton).PerformClick())
                                                              ' A refused save is given up with Annulla.
                                                              If d.Visible Then CType(Componente(d, "btn_annulla"), Button).PerformClick()
                                                          End Sub).Concat(salva).ToList()
    End Function

    <Fact>
    Public Sub NuoviAppuntamentiENoteCompaionoNelGiornoSettimanaEMese()
        Dim f As mnu_agenda.agenda = Agenda()
        ' Without a profile the agenda refuses with this message, and the call saves nothing.
        Assert.Equal({"Selezionare profilo"}, Nuovo(f, 6, "10:30", "Visita", "Rossi"))
        f.editPROFILO.Text = "Mario"
        ' With profile Mario (id 1, the only PROFILOAG row) this saves Rossi's appointment from
        ' 09:30 to 10:30.
        Nuovo(f, 6, "10:30", "Visita", "Rossi")
        ' A note on row 6 ending at 10:00 falls inside 09:30–10:30 and is refused, then dropped
        ' with Annulla.
        Assert.Equal({"Esiste già un appuntamento questa data"}, Nuovo(f, 6, "10:00", "Sopra"))
        Assert.Equal({"Nuovo nota inserita"}, Nuovo(f, 12, "11:15", "Telefonare"))
        ' A day-view cell shows the profile, a colon, then the description.
        Assert.Equal("Mario: Visita", f.grd_plan(0, 6).Value)
        Assert.Equal("Mario: Telefonare", f.grd_plan(0, 12).Value)
        Assert.True(f.Enabled)
        f.fl_settimana.Checked = True
        ' In the week view, column 0 is the 5th, and each booking in the cell is its start and
        ' description ended by vbCr, with one more vbCr at the end.
        Assert.Equal("09:30 Visita" & vbCr & "11:00 Telefonare" & vbCr & vbCr, f.grd_plan(0, 1).Value)
        f.fl_mese.Checked = True
        ' In the month view the 5th is the cell at column 4, row 1.
        Assert.Equal("09:30 Visita" & vbCr & "11:00 Telefonare" & vbCr & vbCr, f.grd_plan(4, 1).Value)
        Dim r As DataTable = Rows(Crmdb, "SELECT CO_ID, CO_RICHI, CO_PROFILO, CO_INI2, CO_FIN2, PL_ID1, PL_BOOK2 FROM CONTATTI INNER JOIN PLAN ON PLAN.PL_ID = CONTATTI.id ORDER BY CO_ID")
        ' CO_ID is year, three-digit day of the year and start: 2024, 036 (31 days of January plus
        ' 5), 09:30; PL_ID1 and PL_BOOK2 are yyyyMMdd with the start or the end.
        Assert.Equal(New Object() {"202403609:30", 5, 1, "09:30", "10:30", "2024020509:30", "2024020510:30"}, r.Rows(0).ItemArray)
        ' The note has no customer, so CO_RICHI is 0.
        Assert.Equal(New Object() {"202403611:00", 0, 1, "11:00", "11:15", "2024020511:00", "2024020511:15"}, r.Rows(1).ItemArray)
    End Sub

    <Fact>
    Public Sub ConfermaConDiaGiornoEStampeDelGiornoEDellaSettimana()
        Prenotazioni()
        Dim f As mnu_agenda.agenda = Agenda()
        f.editPROFILO.Text = "Mario"
        Assert.Equal("Mario: Visita" & vbCr & "Mario: Corso", f.grd_plan(0, 6).Value)
        f.grd_plan.CurrentCell = f.grd_plan(0, 6)
        ' Row 6 holds bookings 1 and 2, so the list of the row's bookings is answered by picking
        ' Corso, and Yes confirms; only id 2 becomes confirmed.
        Ui.Run(Sub() f.Mnu_Conf.PerformClick(), DialogResult.Yes, Riga("Corso"))
        Assert.Equal(New Object() {False, True, False}, Valori(Crmdb, "SELECT CO_CONFAPP FROM CONTATTI ORDER BY id"))
        Stampa(Sub() f.btn_stampa.PerformClick())
        ' The day print writes only the 5th's two bookings into ST_CONTATTI of the print database.
        Assert.Equal(New Object() {"09:30", "Visita", "Mario", "09:30", "Corso", "Mario"}, Valori(Stampe, "SELECT ST_ORE, ST_PROP, ST_USER FROM ST_CONTATTI ORDER BY id"))
        f.fl_settimana.Checked = True
        ' Confirming is refused outside the day view.
        Assert.Equal({"Passare alla visualizzazione giornaliera"}, Ui.Run(Sub() f.Mnu_Conf.PerformClick()))
        Stampa(Sub() f.btn_stampa.PerformClick())
        ' The week print also takes Demo, the booking of the 6th.
        Assert.Equal(New Object() {"Visita", "Corso", "Demo"}, Valori(Stampe, "SELECT ST_PROP FROM ST_CONTATTI ORDER BY id"))
        Assert.Equal({"st_appgio2.rpt", "st_appset2.rpt"}, Report)
    End Sub

    <Fact>
    Public Sub LaSettimanaMostraIlGiornoDopoUnaPrenotazioneSpostata()
        ' The appointment of 05/02/2024 at 16:00, moved to 11:00 of the next day: its booking keeps the key of the 5th.
        Prenotazioni({4, "202403616:00", 5, "2024020611:00", "2024020612:00", "Spostato"})
        Dim f As mnu_agenda.agenda = Agenda()
        f.fl_settimana.Checked = True
        ' Column 1, the 6th, still lists only Demo; the moved booking, whose CO_ID names the 5th,
        ' is not listed there.
        Assert.Equal("11:00 Demo" & vbCr & vbCr, f.grd_plan(1, 1).Value)
    End Sub

    ''' <summary>Prenotazioni, and on 05/02/2024 a note at 08:00 and appointments at 10:00 and 12:00: the day view, profile Mario.</summary>
    Private Function Giorno() As mnu_agenda.agenda
        ' Rows 0, 8 and 16 of the day view hold ids 4, 5 and 6; row 6 keeps bookings 1 and 2.
        Prenotazioni({4, "202403608:00", 0, "2024020508:00", "2024020508:15", "Richiamare"},
                     {5, "202403610:00", 5, "2024020510:00", "2024020510:30", "Firma"},
                     {6, "202403612:00", 6, "2024020512:00", "2024020512:30", "Consegna"})
        Dim f As mnu_agenda.agenda = Agenda()
        f.editPROFILO.Text = "Mario"
        Return f
    End Function

    <Fact>
    Public Sub DoppioClicApreLaPrenotazioneDellaRiga()
        Dim f As mnu_agenda.agenda = Giorno()
        Dim aperti As New List(Of String)
        ' Three double-clicks give four dialogs: row 6 has two bookings, so Dia_giorno opens with
        ' 2 rows, and picking Corso in it opens that appointment.
        For Each r As Integer In {0, 8, 6}
            f.grd_plan.CurrentCell = f.grd_plan(0, r)
            Ui.Run(Sub() Evento(f.grd_plan, "DoubleClick", EventArgs.Empty), onDialog:=Sub(d)
                                                                                          aperti.Add(d.GetType().Name & " " & If(TypeOf d Is mnu_agenda.Dia_giorno, Griglia(d).RowCount, CType(Componente(d, "editCO_DESC"), TextBox).Text))
                                                                                          If TypeOf d Is mnu_agenda.Dia_giorno Then Riga("Corso")(d)
                                                                                      End Sub)
        Next
        Assert.Equal({"nota Richiamare", "appuntamenti Firma", "Dia_giorno 2", "appuntamenti Corso"}, aperti)
    End Sub

    <Fact>
    Public Sub ConfermaSvoltoEAnnullaCambianoLaSolaPrenotazioneDellaRiga()
        Dim f As mnu_agenda.agenda = Giorno()
        For Each a As Object() In {New Object() {8, f.Mnu_Conf}, New Object() {0, f.Mnu_Svolto}, New Object() {8, f.mnu_annulla}}
            f.btn_agg.PerformClick()
            f.grd_plan.CurrentCell = f.grd_plan(0, CInt(a(0)))
            ' DialogResult.Yes answers every confirmation that the menu item asks.
            Ui.Run(Sub() CType(a(1), ToolStripMenuItem).PerformClick(), DialogResult.Yes)
        Next
        ' CO_CONFAPP, CO_SVOLTO, CO_ANNULLATO of ids 1 to 6: the note (4) done, the 10:00 appointment (5) confirmed and cancelled.
        Assert.Equal(New Object() {False, False, False, False, False, False, False, False, False, False, True, False, True, False, True, False, False, False},
                     Valori(Crmdb, "SELECT CO_CONFAPP, CO_SVOLTO, CO_ANNULLATO FROM CONTATTI ORDER BY id"))
    End Sub

    ''' <summary>The note of 08:00 opened from the agenda (VISUALPLAN), azione done in it.</summary>
    Private Function Nota(ByVal azione As Action(Of mnu_agenda.nota)) As List(Of String)
        Dim n As New mnu_agenda.nota With {.P_stato = "VISUALPLAN", .P_COID = "4", .AZI_codice = "01", .Azi_user = "admin"}
        Dim msg As New List(Of String)
        ' ShowDialog blocks, so azione runs from the dialog handler once the note is shown, and
        ' its own messages are collected in a nested Ui.Run.
        Ui.Run(Sub() n.ShowDialog(), onDialog:=Sub(d) msg.AddRange(Ui.Run(Sub() azione(n), DialogResult.Yes)))
        Return msg
    End Function

    <Fact>
    Public Sub NotaAnnullataNonSalvaESpostataSiElimina()
        Prenotazioni({4, "202403608:00", 0, "2024020508:00", "2024020508:15", "Richiamare"})
        Assert.Equal({"Ora inizio non inserita", "Nuovo nota inserita"}, Nota(Sub(n)
                                                          n.btn_annulla.PerformClick()
                                                          n.btn_salva.PerformClick()
                                                          n.btn_nuovo.PerformClick()
                                                          n.editCO_RIC.Text = "06/02/2024"
                                                          n.editCO_FIN2.Text = "09:00"
                                                          n.btn_salva.PerformClick()
                                                          n.editCO_RIC.Text = ""
                                                          n.editCO_DESC.Text = "Senza data"
                                                          n.btn_salva.PerformClick()
                                                          n.btn_annulla.PerformClick()
                                                      End Sub))
        ' The note saved after its date was emptied becomes a new id, 5, with CO_RIC null.
        Assert.Equal(New Object() {DBNull.Value, "Senza data"}, Valori(Crmdb, "SELECT CO_RIC, CO_DESC FROM CONTATTI WHERE id = 5"))
        ' Booking 4 keeps its times: nothing done in this dialog changed it.
        Assert.Equal(New Object() {"2024020508:00", "2024020508:15"}, Valori(Crmdb, "SELECT PL_BOOK1, PL_BOOK2 FROM PLAN WHERE PL_ID = '4'"))
        Nota(Sub(n)
                 n.editCO_INI2.Text = "08:30"
                 n.editCO_FIN2.Text = "08:45"
                 n.btn_salva.PerformClick()
                 n.btn_elimina.PerformClick()
             End Sub)
        ' PL_ID is text, so the ids come back as strings; note 5, saved without a date, never got
        ' a PLAN row, and note 4's row goes when the note is deleted, although it was moved first.
        Assert.Equal(New Object() {"1", "2", "3"}, Valori(Crmdb, "SELECT PL_ID FROM PLAN ORDER BY PL_ID"))
    End Sub
End Class
