''' <summary>002 appuntamenti: a new appointment (CRM's Appuntamenti), the overlap check, change, cancel, delete, print.</summary>
Public Class AppuntamentiTest
    Inherits AgendaBase

    ''' <summary>Nuovo in CRM's Appuntamenti window, the fields filled as a user does (F3 lookups), Salva.</summary>
    Private Function Nuovo(ByVal f As mnu_agenda.appuntamenti, ByVal ora As String, ByVal fine As String, Optional ByVal cliente As String = "Rossi", Optional ByVal data As String = "05/02/2024") As List(Of String)
        f.btn_nuovo.PerformClick()
        ' Nothing skips the customer, which the save then refuses.
        If cliente IsNot Nothing Then F3(f.editCO_RICHI, Riga(cliente, True))
        ' Each lookup takes its first row: Verdi Luca is the only agent, Fiera the only source,
        ' Mario the only profile.
        F3(f.editCO_AGENTE, Riga())
        F3(f.editCO_FONTE, Riga())
        F3(f.profilo, Riga())
        f.editCO_RIC.Text = data
        f.editCO_INI2.Text = ora
        f.editCO_FIN2.Text = fine
        f.editCO_TIPOAPP.Text = "Dimostrazione"
        f.editCO_DESC.Text = "Demo " & ora
        Return Ui.Run(Sub() f.btn_salva.PerformClick())
    End Function

    <Fact>
    Public Sub NuovoConLeRicercheF3ELaVerificaDelleSovrapposizioni()
        Exec(Crmdb, "INSERT INTO TB_FONTE (FONTEDES) VALUES ('Fiera')")
        Dim f As mnu_agenda.appuntamenti = Apri(New mnu_agenda.appuntamenti)
        ' The refused new appointment is left with Annulla before the next try.
        Assert.Equal({"Inserire Prospect/Cliente per registrare."}, Nuovo(f, "09:00", "10:00", Nothing))
        f.btn_annulla.PerformClick()
        ' A start is required when a date is given.
        Assert.Equal({"Ora inizio non inserita"}, Nuovo(f, "", "10:00"))
        f.btn_annulla.PerformClick()
        Assert.Equal({"Nuovo appuntamento inserito"}, Nuovo(f, "09:00", "10:00"))
        ' 08:30–09:30 overlaps the 09:00–10:00 just saved.
        Assert.Equal({"Esiste già un appuntamento questa data"}, Nuovo(f, "08:30", "09:30"))
        ' The form keeps the refused entry, so only the times and description change; 10:15 starts
        ' after 10:00 and is accepted.
        f.editCO_INI2.Text = "10:15"
        f.editCO_FIN2.Text = "11:00"
        f.editCO_DESC.Text = "Demo 10:15"
        Assert.Equal({"Nuovo appuntamento inserito"}, Ui.Run(Sub() f.btn_salva.PerformClick()))
        ' CO_TEL is copied from the customer's TELCASA, 06123.
        Assert.Equal(New Object() {"202403609:00", 5, "Verdi Luca", "Fiera", 1, "Dimostrazione", "Demo 09:00", "06123",
                                   "202403610:15", 5, "Verdi Luca", "Fiera", 1, "Dimostrazione", "Demo 10:15", "06123"},
                     Valori(Crmdb, "SELECT CO_ID, CO_RICHI, CO_AGENTE, CO_FONTE, CO_PROFILO, CO_TIPOAPP, CO_DESC, CO_TEL FROM CONTATTI ORDER BY id"))
        Assert.Equal(New Object() {"1", "2024020509:00", "202403609:00", "2024020510:00", "2", "2024020510:15", "202403610:15", "2024020511:00"},
                     Valori(Crmdb, "SELECT PL_ID, PL_ID1, PL_ID2, PL_BOOK2 FROM PLAN ORDER BY PL_ID"))
        ' With no date the empty start is accepted, CO_DESC gets "Demo " and no PLAN row is made,
        ' so PLAN still has 2 rows.
        Assert.Equal({"Nuovo appuntamento inserito"}, Nuovo(f, "", "12:00", "Bianchi", ""))
        Assert.Equal(New Object() {DBNull.Value, 6, "Demo "}, Valori(Crmdb, "SELECT CO_RIC, CO_RICHI, CO_DESC FROM CONTATTI WHERE id = 3"))
        Assert.Equal(2, Valori(Crmdb, "SELECT PL_ID FROM PLAN").Length)
    End Sub

    ''' <summary>Appointment id opened as ricapp and viscont open it (VISUAL), azione done in it.</summary>
    Private Sub Visuale(ByVal id As Integer, ByVal richi As Integer, ByVal azione As Action(Of mnu_agenda.appuntamenti))
        Dim a As New mnu_agenda.appuntamenti With {.P_stato = "VISUAL", .P_COID = CStr(id), .P_richi = richi, .AZI_codice = "01", .Azi_user = "admin"}
        Ui.Run(Sub() a.ShowDialog(), onDialog:=Sub(d) azione(a))
    End Sub

    <Fact>
    Public Sub ModificaAnnullaStampaEdElimina()
        Prenotazioni()
        Dim msg As New List(Of String)
        Visuale(3, 6, Sub(a)
                          ' The print runs before the edit.
                          msg.AddRange(Stampa(Sub() a.btn_stampa.PerformClick()))
                          a.editCO_DESC.Text = "Demo rinviata"
                          a.editCO_FIN2.Text = "12:30"
                          a.editCO_ANNULATO.Checked = True
                          msg.AddRange(Ui.Run(Sub() a.btn_salva.PerformClick()))
                      End Sub)
        ' PL_BOOK2 follows the new end, 12:30 of the 6th.
        Assert.Equal(New Object() {"Demo rinviata", "12:30", True, "2024020612:30"}, Valori(Crmdb, "SELECT CO_DESC, CO_FIN2, CO_ANNULLATO, PL_BOOK2 FROM CONTATTI INNER JOIN PLAN ON PLAN.PL_ID = CONTATTI.id WHERE id = 3"))
        ' The print listed customer 6's appointments: id 2 at 09:30 of the 5th and id 3 at 11:00
        ' of the 6th.
        Assert.Equal(New Object() {"09:30", New Date(2024, 2, 5), "11:00", New Date(2024, 2, 6)}, Valori(Stampe, "SELECT ST_ORE, ST_DATAAPP FROM ST_CONTATTI ORDER BY id"))
        Visuale(3, 6, Sub(a) msg.AddRange(Ui.Run(Sub() a.btn_elimina.PerformClick(), DialogResult.Yes)))
        Assert.Equal(New Object() {1, 2}, Valori(Crmdb, "SELECT id FROM CONTATTI ORDER BY id"))
        Assert.Equal(New Object() {"1", "2"}, Valori(Crmdb, "SELECT PL_ID FROM PLAN ORDER BY PL_ID"))
        ' The print adds no message, so only the save and the delete confirmation appear.
        Assert.Equal({"Appuntamento aggiornato", "Confermi eliminazione appuntamento?"}, msg)
        Assert.Equal({"st_contatti.rpt"}, Report)
    End Sub

    <Fact>
    Public Sub UnAppuntamentoSenzaDataDatatoEPoiSpostatoSiElimina()
        ' The appointment starts with no date, no CO_ID and no PLAN row.
        Exec(Crmdb, "INSERT INTO CONTATTI (id, CO_RICHI, CO_FIN2, CO_DESC, CO_PROFILO, CO_TIPOAPP) VALUES (1, 5, '10:00', 'Da fissare', 1, 'App. Vendita')")
        For Each ora As String In {"09:00", "09:30"}
            Visuale(1, 5, Sub(a)
                              a.editCO_RIC.Text = "07/02/2024"
                              a.editCO_INI2.Text = ora
                              Ui.Run(Sub() a.btn_salva.PerformClick())
                          End Sub)
            ' Dating it at 09:00 of 07/02/2024 (day 038) makes CO_ID and the PLAN row; moving it
            ' to 09:30 changes only PL_BOOK1, and the keys keep 09:00.
            Assert.Equal(New Object() {"202403809:00", "2024020709:00", "202403809:00", "20240207" & ora}, Valori(Crmdb, "SELECT CO_ID, PL_ID1, PL_ID2, PL_BOOK1 FROM CONTATTI INNER JOIN PLAN ON PLAN.PL_ID = CONTATTI.id"))
        Next
        Visuale(1, 5, Sub(a) Ui.Run(Sub() a.btn_elimina.PerformClick(), DialogResult.Yes))
        ' Deleting still removes the PLAN row, though its keys no longer match the start.
        Assert.Empty(Valori(Crmdb, "SELECT PL_ID FROM PLAN"))
    End Sub
End Class
