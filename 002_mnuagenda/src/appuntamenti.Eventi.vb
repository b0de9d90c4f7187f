' Handles the events of the appointment form: saving, deleting and cancelling a
' contact/appointment, moving between fields, and the F3 lookups. Two shared flags set the mode.
' G_contnuo marks a new appointment and G_contvis one opened for viewing and editing; save and
' delete do nothing unless one of them is set. A save writes the contact row to CONTATTI and reads
' back its numeric ID. It then writes or refreshes the booking in PLAN, linked by PLID to that ID
' and by PLID2 to the CO_ID key, and adds a line to the LOG table through agg_log. F3 in the
' customer field fills the contact details, the grid of that customer's contacts and, through
' leggiage, the agent's name.
Imports System.Data.OleDb
Imports DAO
Partial Public Class appuntamenti
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Validates the input, then runs the insert block when G_contnuo is set and the update block
    ''' when G_contvis is set. Both paths turn the date and times into two key forms: yyyymmddHH:MM
    ''' (PLID1, PLBOOK1, PLBOOK2) and year plus three-digit day of year plus HH:MM (CO_ID, PLID2).
    ''' Example: 05/02/2024 at 09:30 gives 2024020509:30 and 202403609:30, since 5 February is day
    ''' 36, padded to 036.
    ''' </summary>
    Private Sub btn_salva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_salva.Click
        Dim co_pd As String
        Dim co_ric As String
        Dim wRic As Date
        Dim Avar As String
        Dim wggric As String
        Dim wpla As String
        Dim wid As String
        Dim wcoid As Integer

        ' With neither mode active no record is open, so there is nothing to save.
        If G_contnuo = False And G_contvis = False Then Exit Sub
        ' A missing description only warns; the save goes on.
        If Trim(editCO_DESC.Text) = "" Then
            MsgBox("Aggiungere una descrizione perchè l'appuntamento " & Chr(13) & "venga visualizzato in agenda", , "A T T E N Z I O N E.")
        End If
        If Trim(desric.Text) = "" Then
            MsgBox("Inserire Prospect/Cliente per registrare.")
            Exit Sub
        End If
        ' The end time is required in both modes, while the start time is only required when a
        ' date is given.
        If Trim(editCO_FIN2.Text) = "" Then
            MsgBox("Inserire ora termine per registrare.")
            Exit Sub
        End If
        If G_contnuo = True Then
            If IsDate(editCO_RIC.Text) Then
                If Trim(editCO_INI2.Text) = "" Then
                    MsgBox("Ora inizio non inserita")
                    Exit Sub
                End If
                wRic = editCO_RIC.Text
                ' Str puts a leading space that Trim drops. Prefixing 000 and keeping the last
                ' three characters pads the day of year: 36 becomes 00036 and then 036, and 200
                ' becomes 000200 and then 200.
                wggric = "000" & Trim(Str(wRic.Date.DayOfYear))
                wggric = Mid(wggric, Len(wggric) - 2, 3)
                ' Avar is the start and co_pd the end, both in yyyymmddHH:MM form, cut by position
                ' from dd/mm/yyyy and HH:MM text.
                Avar = Mid(editCO_RIC.Text, 7, 4) & Mid(editCO_RIC.Text, 4, 2) & Mid(editCO_RIC.Text, 1, 2) & Mid(editCO_INI2.Text, 1, 2) & ":" & Mid(editCO_INI2.Text, 4, 2)
                co_pd = Mid(editCO_RIC.Text, 7, 4) & Mid(editCO_RIC.Text, 4, 2) & Mid(editCO_RIC.Text, 1, 2) & Mid(editCO_FIN2.Text, 1, 2) & ":" & Mid(editCO_FIN2.Text, 4, 2)
                ' Both keys are turned into the day-of-year form by swapping characters 5 to 8
                ' (month and day) for wggric. PLAN is then loaded with the rows FillPLID2 returns
                ' for them, and the checks below count those rows.
                Me.PLANTableAdapter.FillPLID2(Me.PlanDS.PLAN, Mid(Avar, 1, 4) & wggric & Mid(Avar, 9), Mid(co_pd, 1, 4) & wggric & Mid(co_pd, 9))
                ' More than one row is a clash. Exactly one row is accepted only when it is this
                ' appointment's own booking, matched by its PLID2 against CO_ID.
                If Me.PLANBindingSource.Count > 1 Then
                    MsgBox("Verificare orario per sovrapposizione appuntamento")
                    Exit Sub
                ElseIf Me.PLANBindingSource.Count = 1 Then
                    If Trim(editPLID2.Text) <> Trim(editCO_ID.Text) Then
                        MsgBox("Esiste già un appuntamento questa data")
                        Exit Sub
                    End If
                End If
                ' CO_ID becomes the start key in day-of-year form, for example 202403609:30, and
                ' co_ric keeps it so the saved row can be found again.
                editCO_ID.Text = Mid(editCO_RIC.Text, 7, 4) & wggric & Mid(editCO_INI2.Text, 1, 2) & ":" & Mid(editCO_INI2.Text, 4, 2)
                co_ric = editCO_ID.Text
            Else
                ' With no valid date, "9999" is written as a marker. It is no date, so the new row
                ' keeps an empty date, and co_ric tells the code below that it has none.
                editCO_RIC.Text = "9999"
                co_ric = "9999"
            End If
            ' agg_log keeps only 50 characters, so the 9-character prefix, the 40-character name
            ' and the customer code may be cut.
            agg_log("Ins.Con.:" & Mid(desric.Text, 1, 40) & " " & editCO_RICHI.Text)
            scrivi_campi(Me.CONTATTIBindingSource)
            Me.CONTATTIBindingSource.EndEdit()
            Me.CONTATTITableAdapter.Update(Me.ContattiDS.CONTATTI)
            Me.ContattiDS.AcceptChanges()
            ' The dataset is emptied after the save so the row can be fetched back with the ID the
            ' database gave it.
            Me.ContattiDS.Clear()
            'recupero il CO_ID del record inserito dall' aggiornamento tabella
            If co_ric = "9999" Then
                ' Fetched by an empty date, no row comes back and the blanking below writes nothing.
                Me.CONTATTITableAdapter.FillRIC(Me.ContattiDS.CONTATTI, Nothing)
                wcoid = CInt(coid.Text)
                'ripristino sostituzione 9999 con ""
                editCO_RIC.Text = ""
                scrivi_campi(Me.CONTATTIBindingSource)
                Me.CONTATTIBindingSource.EndEdit()
                Me.CONTATTITableAdapter.Update(Me.ContattiDS.CONTATTI)
                Me.ContattiDS.AcceptChanges()
            Else
                ' FillCOID loads rows by the CO_ID key. MoveLast picks the last of them, and coid
                ' then shows the numeric ID that links the booking through PLID and P_COID.
                Me.CONTATTITableAdapter.FillCOID(Me.ContattiDS.CONTATTI, co_ric)
                Me.CONTATTIBindingSource.MoveLast()
                wcoid = CInt(coid.Text)
            End If
            ' Only a dated appointment gets a PLAN booking; an undated one is saved as a contact
            ' alone.
            If IsDate(editCO_RIC.Text) Then
                wRic = editCO_RIC.Text
                wggric = "000" & Trim(Str(wRic.Date.DayOfYear))
                wggric = Mid(wggric, Len(wggric) - 2, 3)
                co_ric = Mid(wRic, 7, 4) & wggric & Mid(editCO_INI2.Text, 1, 2) & ":" & Mid(editCO_INI2.Text, 4, 2)
                ' The new booking stores the contact ID in PLID, the yyyymmddHH:MM start in PLID1
                ' and PLBOOK1, the end in PLBOOK2, and the CO_ID key in PLID2, which the overlap
                ' check compares.
                Me.PLANBindingSource.AddNew()
                ' P_COID is the key the update and delete paths use to load this booking.
                P_COID = wcoid
                editPLID.Text = Trim(Str(wcoid))
                Avar = Mid(editCO_RIC.Text, 7, 4) & Mid(editCO_RIC.Text, 4, 2) & Mid(editCO_RIC.Text, 1, 2) & Mid(editCO_INI2.Text, 1, 2) & ":" & Mid(editCO_INI2.Text, 4, 2)
                editPLID1.Text = Avar
                editPLID2.Text = editCO_ID.Text
                editPLBOOK1.Text = Mid(editCO_RIC.Text, 7, 4) & Mid(editCO_RIC.Text, 4, 2) & Mid(editCO_RIC.Text, 1, 2) & Mid(editCO_INI2.Text, 1, 2) & ":" & Mid(editCO_INI2.Text, 4, 2)
                editPLBOOK2.Text = Mid(editCO_RIC.Text, 7, 4) & Mid(editCO_RIC.Text, 4, 2) & Mid(editCO_RIC.Text, 1, 2) & Mid(editCO_FIN2.Text, 1, 2) & ":" & Mid(editCO_FIN2.Text, 4, 2)
                scrivi_campi(Me.PLANBindingSource)
                Me.PLANBindingSource.EndEdit()
                Me.PLANTableAdapter.Update(Me.PlanDS.PLAN)
                Me.PlanDS.AcceptChanges()
            End If
            ' The fields are freed, emptied and locked again, and insert mode ends.
            libera_campi()
            azz_campi()
            G_contnuo = False
            MsgBox("Nuovo appuntamento inserito")
            disable_campi()
            ' With P_stato ANNULLA the state is reset to NUOVO and the form is hidden instead of
            ' staying open.
            If P_stato = "ANNULLA" Then
                P_stato = "NUOVO"
                Me.Hide()
                disable_campi()
                Exit Sub
            End If
        End If
        ' Because the insert block clears G_contnuo, this block runs after an insert only if
        ' G_contvis is set as well.
        If G_contvis = True Then
            If IsDate(editCO_RIC.Text) = True Then
                If Trim(editCO_INI2.Text) = "" Then
                    MsgBox("Ora inizio non inserita")
                    Exit Sub
                ElseIf Trim(editCO_FIN2.Text) = "" Then
                    MsgBox("Ora fine non inserita")
                    Exit Sub
                End If
            End If
            ' Without a date, wpla and wid stay empty. No booking is created then, and an existing
            ' booking gets an empty PLBOOK1 and PLBOOK2.
            wpla = ""
            wid = ""
            If IsDate(editCO_RIC.Text) Then
                wRic = editCO_RIC.Text
                wggric = "000" & Trim(Str(wRic.Date.DayOfYear))
                wggric = Mid(wggric, Len(wggric) - 2, 3)
                wpla = Mid(editCO_RIC.Text, 7, 4) & Mid(editCO_RIC.Text, 4, 2) & Mid(editCO_RIC.Text, 1, 2) & Mid(editCO_INI2.Text, 1, 2) & ":" & Mid(editCO_INI2.Text, 4, 2)
                wid = Mid(editCO_RIC.Text, 7, 4) & Mid(editCO_RIC.Text, 4, 2) & Mid(editCO_RIC.Text, 1, 2) & Mid(editCO_FIN2.Text, 1, 2) & ":" & Mid(editCO_FIN2.Text, 4, 2)
                ' The same overlap check as on insert: this appointment's own booking is let
                ' through by its CO_ID.
                Me.PLANTableAdapter.FillPLID2(Me.PlanDS.PLAN, Mid(wpla, 1, 4) & wggric & Mid(wpla, 9), Mid(wid, 1, 4) & wggric & Mid(wid, 9))
                If Me.PLANBindingSource.Count > 1 Then
                    MsgBox("Verificare orario per sovrapposizione appuntamento")
                    Exit Sub
                ElseIf Me.PLANBindingSource.Count = 1 Then
                    If Trim(editPLID2.Text) <> Trim(editCO_ID.Text) Then
                        MsgBox("Esiste già un appuntamento questa data")
                        Exit Sub
                    End If
                End If
                ' An appointment saved without a date has no CO_ID: it takes the key a new one gets,
                ' which its booking's PLID2 repeats below.
                If Trim(editCO_ID.Text) = "" Then editCO_ID.Text = Mid(wpla, 1, 4) & wggric & Mid(wpla, 9)
            End If
            ' A failed contact update is reported and ends the save, before the PLAN update and
            ' the log entry.
            Try
                scrivi_campi(Me.CONTATTIBindingSource)
                Me.CONTATTIBindingSource.EndEdit()
                Me.CONTATTITableAdapter.Update(Me.ContattiDS.CONTATTI)
                Me.ContattiDS.AcceptChanges()
            Catch ex As Exception
                MsgBox(Err.Description)
                Exit Sub
            End Try
            ' The booking is found by the contact ID in P_COID. When there is none and the
            ' appointment has a date, a new one is added with the keys the insert path uses.
            Me.PLANTableAdapter.FillPLID(Me.PlanDS.PLAN, P_COID)
            If Me.PLANBindingSource.Count = 0 And wpla <> "" Then
                Me.PLANBindingSource.AddNew()
                editPLID.Text = Trim(Str(P_COID))
                editPLID1.Text = wpla
                editPLID2.Text = editCO_ID.Text
            End If
            ' These lines run for a found booking and a new one alike, so a changed date or time
            ' shows up in PLBOOK1 and PLBOOK2.
            editPLBOOK1.Text = wpla
            editPLBOOK2.Text = wid
            scrivi_campi(Me.PLANBindingSource)
            Me.PLANBindingSource.EndEdit()
            Me.PLANTableAdapter.Update(Me.PlanDS.PLAN)
            Me.PlanDS.AcceptChanges()
            agg_log("Agg.Con.:" & Mid(desric.Text, 1, 40) & " " & editCO_RICHI.Text)
            MsgBox("Appuntamento aggiornato")
            ' Only a form in the VISUAL state ends view mode and hides; otherwise the record stays
            ' open for further edits.
            If P_stato = "VISUAL" Then
                G_contvis = False
                Me.Hide()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Enter moves the focus along the chain start hour, end hour, date.
    ''' </summary>
    Private Sub editCO_INI1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles editCO_INI1.KeyDown
        If e.KeyCode = Keys.Enter Then editCO_FIN1.Focus()
    End Sub

    ''' <summary>
    ''' Changing the start hour clears the confirmed and done marks, so they have to be set again
    ''' for the new time.
    ''' </summary>
    Private Sub editCO_INI1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editCO_INI1.SelectedIndexChanged
        editCO_CONFAPP.Checked = False
        editCO_SVOLTO.Checked = False
    End Sub

    ''' <summary>
    ''' A field turns yellow while it has the focus and goes back to Gainsboro when the focus
    ''' leaves; the other Enter/Leave pairs follow the same pattern.
    ''' </summary>
    Private Sub editCO_DESC_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editCO_DESC.Enter
        editCO_DESC.BackColor = Color.Yellow
    End Sub

    Private Sub editCO_DESC_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles editCO_DESC.KeyDown

    End Sub

    Private Sub editCO_DESC_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editCO_DESC.Leave
        editCO_DESC.BackColor = Color.Gainsboro
    End Sub

    Private Sub editCO_DESC_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editCO_DESC.TextChanged

    End Sub

    Private Sub editCO_PROFILO_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles editCO_PROFILO.KeyDown

    End Sub

    Private Sub editCO_PROFILO_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editCO_PROFILO.TextChanged

    End Sub

    ''' <summary>
    ''' The status bar shows the F3 hint while the focus is here and goes back to today's date when
    ''' the focus leaves.
    ''' </summary>
    Private Sub profilo_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles profilo.Enter
        profilo.BackColor = Color.Yellow
        stb00.Panels(1).Text = "F3 - Ricerca"
    End Sub

    ''' <summary>
    ''' F3 picks the profile from Dia_profilo: its name is shown and its ID goes into CO_PROFILO. A
    ''' cancelled pick leaves both as they are.
    ''' </summary>
    Private Sub profilo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles profilo.KeyDown
        If e.KeyCode = Keys.F3 Then
            Dim dia_prof As New Utility.Dia_profilo
            dia_prof.AZI_codice = AZI_codice
            dia_prof.AZI_user = Azi_user
            dia_prof.ShowDialog()
            If dia_prof.P_settore = "ANNULLA" Then Exit Sub
            profilo.Text = dia_prof.P_settore
            editCO_PROFILO.Text = dia_prof.P_codset
        End If
    End Sub

    Private Sub profilo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles profilo.Leave
        profilo.BackColor = Color.Gainsboro
        stb00.Panels(1).Text = Date.Now.Date
    End Sub

    Private Sub profilo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles profilo.TextChanged

    End Sub

    Private Sub editCO_TEL_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editCO_TEL.Enter
        editCO_TEL.BackColor = Color.Yellow

    End Sub

    Private Sub editCO_TEL_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles editCO_TEL.KeyDown
        If e.KeyCode = Keys.Enter Then editCO_INTERLC.Focus()
    End Sub

    Private Sub editCO_TEL_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editCO_TEL.Leave
        editCO_TEL.BackColor = Color.Gainsboro
    End Sub

    Private Sub editCO_FONTE_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editCO_FONTE.Enter
        editCO_FONTE.BackColor = Color.Yellow
    End Sub

    Private Sub editCO_FONTE_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles editCO_FONTE.KeyDown
        If e.KeyCode = Keys.Enter Then editCO_NOTE.Focus()
        ' F3 picks a source from Dia_fonte. Unlike the profile lookup, a cancelled pick clears the
        ' field.
        If e.KeyCode = Keys.F3 Then
            Dim dia_fonte As New Utility.Dia_fonte

            dia_fonte = New Utility.Dia_fonte
            dia_fonte.AZI_codice = AZI_codice
            dia_fonte.AZI_user = Azi_user
            dia_fonte.ShowDialog()
            If dia_fonte.P_fonte = "ANNULLA" Then
                editCO_FONTE.Text = ""
            Else
                editCO_FONTE.Text = dia_fonte.P_fonte
            End If

        End If
    End Sub

    Private Sub editCO_FONTE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editCO_FONTE.Leave
        editCO_FONTE.BackColor = Color.Gainsboro
    End Sub

    Private Sub editCO_FONTE_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editCO_FONTE.TextChanged

    End Sub

    Private Sub editCO_NOTE_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles editCO_NOTE.KeyDown
        If e.KeyCode = Keys.Enter Then editCO_RICHI.Focus()

    End Sub

    Private Sub editCO_NOTE_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editCO_NOTE.TextChanged

    End Sub

    Private Sub editCO_RICHI_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editCO_RICHI.Enter
        editCO_RICHI.BackColor = Color.Yellow
        stb00.Panels(1).Text = "F3 - Ricerca"
    End Sub

    Private Sub editCO_RICHI_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles editCO_RICHI.KeyDown
        If e.KeyCode = Keys.Enter Then
        End If
        ' F3 opens the customer search. P_codcli is set to 0 first, so a dialog closed without a
        ' pick reads as no customer and blanks the code.
        If e.KeyCode = Keys.F3 Then
            Dim dia_ric As New Utility.Dia_riccli

            dia_ric = New Utility.Dia_riccli
            dia_ric.P_codcli = 0
            dia_ric.AZI_codice = AZI_codice
            dia_ric.AZI_user = Azi_user
            dia_ric.ShowDialog()
            If dia_ric.P_codcli = 0 Then
                editCO_RICHI.Text = ""
            Else
                editCO_RICHI.Text = CInt(dia_ric.P_codcli)
            End If
            ' The name, phone, address and agent code are copied from the dialog whether or not a
            ' customer was picked.
            desric.Text = dia_ric.P_ragsoc
            telric.Text = dia_ric.P_tel
            editCO_INDIR.Text = dia_ric.P_indir
            editCO_TEL.Text = dia_ric.P_tel
            If Trim(dia_ric.P_codage) = "" Then
                editCOCODAGE.Text = ""
            Else
                editCOCODAGE.Text = Trim(dia_ric.P_codage)
            End If
            ' The grid is refilled with the picked customer's contacts, with constraints turned
            ' off before the fill.
            Me.ContDS.Clear()
            Me.ContDS.EnforceConstraints = False
            Me.CONTTableAdapter.FillRIC(Me.ContDS.CONTATTI, dia_ric.P_codcli)
            grd_imm.Refresh()
            ' leggiage reads the agent code just set and shows the agent's name.
            leggiage()

        End If
    End Sub
    ''' <summary>
    ''' Looks up the agent by editCOCODAGE in AGENTI and writes the surname and name into
    ''' editCOAGENTE. A code that CInt cannot convert, an empty one included, ends the method and
    ''' leaves editCOAGENTE as it was.
    ''' </summary>
    Private Sub leggiage()
        Dim cnMyCommand As OleDb.OleDbCommand
        Dim cn As New OleDb.OleDbConnection
        Dim arCols As ArrayList
        Dim arRis As ArrayList
        Dim dtrQuery As OleDbDataReader
        Dim wch As Integer
        Dim wchx As String
        Dim wchch As String

        Try
            wch = CInt(editCOCODAGE.Text)
        Catch ex As Exception
            Exit Sub
        End Try
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;" & "Data Source=" & G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=<db-password>"
        ' The code has been through CInt, so only a number goes into the SQL text.
        wchx = "select ALL * from AGENTI WHERE AG_CODICE=" & wch
        cn.Open()
        Try
            cn.InitializeLifetimeService()
        Catch ex As Exception
            MsgBox(">>> " & Err.Description)
        End Try

        cnMyCommand = New OleDb.OleDbCommand(wchx, cn)

        arCols = New ArrayList
        arRis = New ArrayList
        wchch = ""
        dtrQuery = cnMyCommand.ExecuteReader
        Try
            ' A row with a surname starts wchch over, so with several rows the last such row's
            ' name is kept. With no rows wchch stays empty and editCOAGENTE is cleared.
            While dtrQuery.Read()
                If IsDBNull(dtrQuery("AG_COGNOME")) = False Then wchch = dtrQuery("AG_COGNOME")
                If IsDBNull(dtrQuery("AG_NOME")) = False Then wchch = wchch & " " & dtrQuery("AG_NOME")
                ' Each row waits 100 ms and lets the form process its pending messages.
                System.Threading.Thread.Sleep(100)
                Application.DoEvents()
            End While

        Catch e As Exception
            MessageBox.Show("Errore: " & Err.Description)
        End Try

        ' The command, reader and connection are closed and disposed before the result is shown.
        cnMyCommand.Dispose()
        dtrQuery.Close()
        dtrQuery.Dispose()
        cn.Close()
        cn.Dispose()
        editCOAGENTE.Text = wchch

    End Sub

    Private Sub editCO_RICHI_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editCO_RICHI.Leave
        editCO_RICHI.BackColor = Color.Gainsboro
        stb00.Panels(1).Text = Date.Now.Date

    End Sub

    Private Sub editCO_RICHI_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editCO_RICHI.TextChanged

    End Sub

    Private Sub editCO_DESC2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Return Then
            editCO_CONFAPP.Focus()
        End If
    End Sub

    Private Sub editCO_DESC2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub editCO_CONFAPP_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editCO_CONFAPP.CheckedChanged

    End Sub

    Private Sub editCO_CONFAPP_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles editCO_CONFAPP.KeyDown
        If e.KeyCode = Keys.Return Then
            editCO_DC.Focus()
        End If
    End Sub

    Private Sub editCO_FIN1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles editCO_FIN1.KeyDown
        If e.KeyCode = Keys.Enter Then editCO_RIC.Focus()
    End Sub

    Private Sub editCO_FIN1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editCO_FIN1.SelectedIndexChanged

    End Sub

    Private Sub editCO_FIN2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles editCO_FIN2.KeyDown
        If e.KeyCode = Keys.Enter Then editCO_DESC.Focus()
    End Sub

    Private Sub editCO_FIN2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editCO_FIN2.SelectedIndexChanged

    End Sub

    Private Sub editCO_INI2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles editCO_INI2.KeyDown
        If e.KeyCode = Keys.Enter Then editCO_FIN2.Focus()
    End Sub

    Private Sub desric_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles desric.TextChanged

    End Sub

    ''' <summary>
    ''' Cancel discards the edits to the current contact and ends insert mode; G_contvis is left as
    ''' it is.
    ''' </summary>
    Private Sub btn_annulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_annulla.Click
        libera_campi()
        azz_campi()
        Me.CONTATTIBindingSource.CancelEdit()
        disable_campi()
        G_contnuo = False
    End Sub

    ''' <summary>
    ''' During an insert this does nothing. In view mode it works like cancel and also ends view
    ''' mode.
    ''' </summary>
    Private Sub btn_load_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_load.Click

        If G_contnuo = True Then
            Exit Sub
        End If
        If G_contvis = True Then
            libera_campi()
            azz_campi()
            Me.CONTATTIBindingSource.CancelEdit()
            disable_campi()
            G_contvis = False
        End If

    End Sub

    ''' <summary>
    ''' Delete works only on an opened appointment: it returns in insert mode or when no record is
    ''' open.
    ''' </summary>
    Private Sub btn_elimina_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_elimina.Click
        Dim co_RIC As String
        If G_contnuo = False And G_contvis = False Then Exit Sub
        If G_contnuo = True Then Exit Sub
        Dim ris As Integer
        ris = MsgBox("Confermi eliminazione appuntamento?", MsgBoxStyle.YesNo, "")
        Select Case ris
            ' MsgBox returns 6 for Yes and 7 for No, and Yes falls through to the delete.
            Case 6
            Case 7
                Exit Sub
        End Select
        ' This builds the start key, or takes the stored PLID1 when the booking is found, so the
        ' booking is removed before the contact.
        co_RIC = Mid(editCO_RIC.Text, 7, 4) & Mid(editCO_RIC.Text, 4, 2) & Mid(editCO_RIC.Text, 1, 2) & Mid(editCO_INI2.Text, 1, 2) & ":" & Mid(editCO_INI2.Text, 4, 2)
        Me.PLANTableAdapter.FillPLID(Me.PlanDS.PLAN, P_COID)
        If Me.PLANBindingSource.Count > 0 Then co_RIC = editPLID1.Text
        Me.PLANTableAdapter.DeletePLID1(co_RIC)
        ' The contact is picked by its numeric ID through a filter on the binding source, removed,
        ' and the deletion is saved to CONTATTI.
        Me.CONTATTIBindingSource.Filter = "(ID=" & coid.Text & ")"
        Me.CONTATTIBindingSource.RemoveCurrent()
        Me.CONTATTIBindingSource.EndEdit()
        Me.CONTATTITableAdapter.Update(Me.ContattiDS.CONTATTI)
        Me.ContattiDS.AcceptChanges()
        libera_campi()
        azz_campi()
        disable_campi()
        G_contvis = False
        ' The customer grid is emptied, then visdati is called.
        Me.ContDS.Clear()
        visdati()

    End Sub

    Private Sub editCO_INI2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editCO_INI2.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' The date pickers write short dates into the text boxes. The save reads editCO_RIC by
    ''' position (day 1-2, month 4-5, year 7-10), so the short date needs that layout.
    ''' </summary>
    Private Sub dt01_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dt01.ValueChanged
        editCO_DC.Text = FormatDateTime(dt01.Text, DateFormat.ShortDate)
    End Sub

    Private Sub dt02_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dt02.ValueChanged
        editCO_RIC.Text = FormatDateTime(dt02.Text, DateFormat.ShortDate)
    End Sub

    Private Sub grd_imm_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grd_imm.CellContentClick

    End Sub

    Private Sub editCO_AGENTE_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editCO_AGENTE.Enter
        editCO_AGENTE.BackColor = Color.Yellow
    End Sub

    Private Sub editCO_AGENTE_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles editCO_AGENTE.KeyDown
        ' F3 picks an agent from Dia_agenti; a cancelled pick keeps the current text.
        If e.KeyCode = Keys.F3 Then
            Dim dia_age As New Utility.Dia_agenti

            dia_age.AZI_codice = AZI_codice
            dia_age.AZI_user = Azi_user
            dia_age.ShowDialog()
            If dia_age.P_agente = "ANNULLA" Then
            Else
                editCO_AGENTE.Text = dia_age.P_agente
            End If

        End If

    End Sub

    Private Sub editCO_AGENTE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editCO_AGENTE.Leave
        editCO_AGENTE.BackColor = Color.Gainsboro
    End Sub

    Private Sub editCO_AGENTE_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editCO_AGENTE.TextChanged

    End Sub

    ''' <summary>
    ''' Appends one row to LOG with the user, today's short date, the short time and the first 50
    ''' characters of descri, opening and closing the database on each call.
    ''' </summary>
    Public Sub agg_log(ByVal descri As String)
        Dim db As DAO.Database
        Dim db1 As DAO.Recordset

        db = DAODBEngine_definst.OpenDatabase(G_dir & "\CRMDB.MDB", False, False, ";PWD=<db-password>")
        db1 = db.OpenRecordset("LOG")
        db1.AddNew()
        db1.Fields("LOG_UTENTE").Value = Azi_user
        db1.Fields("LOG_DATA").Value = FormatDateTime(Date.Today, DateFormat.ShortDate)
        db1.Fields("LOG_ORA").Value = FormatDateTime(TimeOfDay, DateFormat.ShortTime)
        db1.Fields("LOG_DES").Value = Mid(descri, 1, 50)
        db1.Update()
        db1.Close()
        db.Close()
    End Sub

    Private Sub btn_help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_help.Click
        Help.ShowHelp(Me.Parent, "c:\brinebex.net\Help\gs_crm.chm", "appuntamenti.html")
    End Sub

    ''' <summary>
    ''' Prints the customer's appointments listed in grd_imm as ricapp prints its list: ST_CONTATTI is
    ''' emptied and refilled from the grid, then the report reads it.
    ''' </summary>
    Private Sub btn_stampa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_stampa.Click
        Dim dbstf As DAO.Database
        Dim RS3 As DAO.Recordset
        Dim stamp As Utility.st_documento
        Dim riga As Integer
        ' An empty grid ends the method here, before ST_CONTATTI is touched.
        If grd_imm.RowCount <= 0 Then
            MsgBox("Nulla da stampare")
            Exit Sub
        End If
        dbstf = DAODBEngine_definst.OpenDatabase("C:\BRINEBEX.NET\ARC\STFATTURE.MDB")
        RS3 = dbstf.OpenRecordset("ST_CONTATTI")
        ' Every row already in ST_CONTATTI is deleted, so the report shows only this list.
        While Not (RS3.NoMatch Or RS3.EOF)
            RS3.Delete()
            RS3.MoveNext()
        End While
        ' Each row's ID is its grid row index, starting at 0.
        For riga = 0 To grd_imm.RowCount - 1
            RS3.AddNew()
            RS3.Fields("ID").Value = riga
            RS3.Fields("ST_DATCON").Value = grd_imm.Item("CODCDataGridViewTextBoxColumn", riga).Value
            RS3.Fields("ST_TIPOAPP").Value = grd_imm.Item("COTIPOAPP", riga).Value
            RS3.Fields("ST_DATAAPP").Value = grd_imm.Item("CORICDataGridViewTextBoxColumn", riga).Value
            RS3.Fields("ST_ORE").Value = grd_imm.Item("COINI2DataGridViewTextBoxColumn", riga).Value
            RS3.Fields("ST_NOTE").Value = grd_imm.Item("CONOTEDataGridViewTextBoxColumn", riga).Value
            RS3.Update()
        Next riga
        RS3.Close()
        dbstf.Close()
        stamp = New Utility.st_documento
        stamp.P_titrep = "Stampa ELENCO CONTATTI/APPUNTAMENTI"
        stamp.P_nomerep = "st_contatti.rpt"
        stamp.ShowDialog()
    End Sub
End Class
