' A data-entry form that creates, edits and deletes one note row in the CONTATTI table and the
' agenda booking row in PLAN that belongs to it. Both tables live in CRMDB.MDB under G_dir. The
' caller fills the public P_ fields and then shows the form, and the Load handler opens it in new
' or view mode according to P_stato. Two flags record the active mode, and every button checks
' them before it acts. Field bindings are added when a mode starts and removed when it ends.
' Saving checks for clashing bookings by a key built from the year, the day of the year and the
' time, then writes the note and adds or rewrites its booking, and deleting removes both.
Imports System.Threading
Imports VB = Microsoft.VisualBasic
Imports System.Data.OleDb
Imports System
Imports System.Math
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.Security
Imports System.Windows.Forms
Imports System.Drawing.Printing
Imports System.Data.Odbc
Imports Microsoft.Win32
Imports System.Net.Mail
Imports Utility
Public Class nota
    ''' <summary>
    ''' G_contnuo is true while a new note is being entered and G_contvis is true while an existing
    ''' one is shown for editing. The code sets them so that at most one is true at a time, and both
    ''' false means no bound record is active.
    ''' </summary>
    Dim G_contnuo, G_contvis As Boolean
    Dim G_coric As String
    'parametri per ricezione da chiamante
    Public P_stato As String
    ''' <summary>
    ''' Values the caller sets before showing the form. P_stato selects the mode ("NUOVO", "VISUAL"
    ''' or "VISUALPLAN"). P_giorno and P_ora preset the recall date and start time of a new note.
    ''' P_COID is the note ID to load, and a new insert overwrites it with the new note's ID.
    ''' </summary>
    Public P_giorno As String
    Public P_ora As String
    Public P_COID As String
    Public P_richi As Integer
    Public P_tel As String
    Public Azi_user As String
    Public AZI_codice As String
    Public P_codprofilo As Integer
    Public P_desprofilo As String
    ''' <summary>
    ''' Only these six editors are toggled, so the ID, RICHI and profile boxes keep whatever state
    ''' the designer gave them.
    ''' </summary>
    Private Sub enable_campi()
        editCO_DC.Enabled = True
        editCO_DESC.Enabled = True
        editCO_FIN2.Enabled = True
        editCO_INI2.Enabled = True
        editCO_NOTE.Enabled = True
        editCO_RIC.Enabled = True

    End Sub
    Private Sub disable_campi()
        editCO_DC.Enabled = False
        editCO_DESC.Enabled = False
        editCO_FIN2.Enabled = False
        editCO_INI2.Enabled = False
        editCO_NOTE.Enabled = False
        editCO_RIC.Enabled = False
    End Sub

    ''' <summary>
    ''' Binds the editors to the current CONTATTI row. WinForms throws if the same property is bound
    ''' twice, so every path that calls this first checks that no mode is active or has just removed
    ''' the bindings through libera_campi.
    ''' </summary>
    Private Sub binda_campi()
        editCO_DC.DataBindings.Add("Text", CONTATTIBindingSource, "CO_DC")
        editCO_DESC.DataBindings.Add("Text", CONTATTIBindingSource, "CO_DESC")
        editCO_FIN2.DataBindings.Add("Text", CONTATTIBindingSource, "CO_FIN2")
        editCO_INI2.DataBindings.Add("Text", CONTATTIBindingSource, "CO_INI2")
        editCO_NOTE.DataBindings.Add("Text", CONTATTIBindingSource, "CO_NOTE")
        editCO_RIC.DataBindings.Add("Text", CONTATTIBindingSource, "CO_RIC")
        editCO_RICHI.DataBindings.Add("Text", CONTATTIBindingSource, "CO_RICHI")
        editCO_PROFILO.DataBindings.Add("Text", CONTATTIBindingSource, "CO_PROFILO")
    End Sub
    ''' <summary>
    ''' Removes every binding that binda_campi adds, so later text changes no longer reach any row.
    ''' </summary>
    Private Sub libera_campi()
        editCO_DC.DataBindings.Clear()
        editCO_DESC.DataBindings.Clear()
        editCO_FIN2.DataBindings.Clear()
        editCO_INI2.DataBindings.Clear()
        editCO_NOTE.DataBindings.Clear()
        editCO_RIC.DataBindings.Clear()
        editCO_RICHI.DataBindings.Clear()
        editCO_PROFILO.DataBindings.Clear()
    End Sub
    ''' <summary>
    ''' When the editors are bound, this clears the current row's values as well as the screen.
    ''' RICHI is set to 0, not blank.
    ''' </summary>
    Private Sub azz_campi()
        editCO_RICHI.Text = 0
        editCO_DC.Text = ""
        editCO_DESC.Text = ""
        editCO_FIN2.Text = ""
        editCO_INI2.Text = ""
        editCO_NOTE.Text = ""
        editCO_RIC.Text = ""
        editCO_PROFILO.Text = ""
        profilo.Text = ""
    End Sub
    ''' <summary>
    ''' Fills the start-time list with quarter-hour slots from 08.00 to 20.30, 51 entries. Each
    ''' entry has the form HH.MM, and the save code reads characters 1-2 and 4-5 of it, so any typed
    ''' time needs the same layout.
    ''' </summary>
    Private Sub caricaora()
        editCO_INI2.Items.Clear()
        editCO_INI2.Items.Add("08.00")
        editCO_INI2.Items.Add("08.15")
        editCO_INI2.Items.Add("08.30")
        editCO_INI2.Items.Add("08.45")

        editCO_INI2.Items.Add("09.00")
        editCO_INI2.Items.Add("09.15")
        editCO_INI2.Items.Add("09.30")
        editCO_INI2.Items.Add("09.45")

        editCO_INI2.Items.Add("10.00")
        editCO_INI2.Items.Add("10.15")
        editCO_INI2.Items.Add("10.30")
        editCO_INI2.Items.Add("10.45")

        editCO_INI2.Items.Add("11.00")
        editCO_INI2.Items.Add("11.15")
        editCO_INI2.Items.Add("11.30")
        editCO_INI2.Items.Add("11.45")

        editCO_INI2.Items.Add("12.00")
        editCO_INI2.Items.Add("12.15")
        editCO_INI2.Items.Add("12.30")
        editCO_INI2.Items.Add("12.45")

        editCO_INI2.Items.Add("13.00")
        editCO_INI2.Items.Add("13.15")
        editCO_INI2.Items.Add("13.30")
        editCO_INI2.Items.Add("13.45")

        editCO_INI2.Items.Add("14.00")
        editCO_INI2.Items.Add("14.15")
        editCO_INI2.Items.Add("14.30")
        editCO_INI2.Items.Add("14.45")

        editCO_INI2.Items.Add("15.00")
        editCO_INI2.Items.Add("15.15")
        editCO_INI2.Items.Add("15.30")
        editCO_INI2.Items.Add("15.45")

        editCO_INI2.Items.Add("16.00")
        editCO_INI2.Items.Add("16.15")
        editCO_INI2.Items.Add("16.30")
        editCO_INI2.Items.Add("16.45")

        editCO_INI2.Items.Add("17.00")
        editCO_INI2.Items.Add("17.15")
        editCO_INI2.Items.Add("17.30")
        editCO_INI2.Items.Add("17.45")

        editCO_INI2.Items.Add("18.00")
        editCO_INI2.Items.Add("18.15")
        editCO_INI2.Items.Add("18.30")
        editCO_INI2.Items.Add("18.45")

        editCO_INI2.Items.Add("19.00")
        editCO_INI2.Items.Add("19.15")
        editCO_INI2.Items.Add("19.30")
        editCO_INI2.Items.Add("19.45")

        editCO_INI2.Items.Add("20.00")
        editCO_INI2.Items.Add("20.15")
        editCO_INI2.Items.Add("20.30")

        ' The end-time list gets exactly the same 51 slots as the start-time list.
        editCO_FIN2.Items.Clear()
        editCO_FIN2.Items.Add("08.00")
        editCO_FIN2.Items.Add("08.15")
        editCO_FIN2.Items.Add("08.30")
        editCO_FIN2.Items.Add("08.45")

        editCO_FIN2.Items.Add("09.00")
        editCO_FIN2.Items.Add("09.15")
        editCO_FIN2.Items.Add("09.30")
        editCO_FIN2.Items.Add("09.45")

        editCO_FIN2.Items.Add("10.00")
        editCO_FIN2.Items.Add("10.15")
        editCO_FIN2.Items.Add("10.30")
        editCO_FIN2.Items.Add("10.45")

        editCO_FIN2.Items.Add("11.00")
        editCO_FIN2.Items.Add("11.15")
        editCO_FIN2.Items.Add("11.30")
        editCO_FIN2.Items.Add("11.45")

        editCO_FIN2.Items.Add("12.00")
        editCO_FIN2.Items.Add("12.15")
        editCO_FIN2.Items.Add("12.30")
        editCO_FIN2.Items.Add("12.45")

        editCO_FIN2.Items.Add("13.00")
        editCO_FIN2.Items.Add("13.15")
        editCO_FIN2.Items.Add("13.30")
        editCO_FIN2.Items.Add("13.45")

        editCO_FIN2.Items.Add("14.00")
        editCO_FIN2.Items.Add("14.15")
        editCO_FIN2.Items.Add("14.30")
        editCO_FIN2.Items.Add("14.45")

        editCO_FIN2.Items.Add("15.00")
        editCO_FIN2.Items.Add("15.15")
        editCO_FIN2.Items.Add("15.30")
        editCO_FIN2.Items.Add("15.45")

        editCO_FIN2.Items.Add("16.00")
        editCO_FIN2.Items.Add("16.15")
        editCO_FIN2.Items.Add("16.30")
        editCO_FIN2.Items.Add("16.45")

        editCO_FIN2.Items.Add("17.00")
        editCO_FIN2.Items.Add("17.15")
        editCO_FIN2.Items.Add("17.30")
        editCO_FIN2.Items.Add("17.45")

        editCO_FIN2.Items.Add("18.00")
        editCO_FIN2.Items.Add("18.15")
        editCO_FIN2.Items.Add("18.30")
        editCO_FIN2.Items.Add("18.45")

        editCO_FIN2.Items.Add("19.00")
        editCO_FIN2.Items.Add("19.15")
        editCO_FIN2.Items.Add("19.30")
        editCO_FIN2.Items.Add("19.45")

        editCO_FIN2.Items.Add("20.00")
        editCO_FIN2.Items.Add("20.15")
        editCO_FIN2.Items.Add("20.30")

    End Sub

    ''' <summary>
    ''' Asks for confirmation only while an unsaved new note is pending. Otherwise it closes both
    ''' adapter connections and drops the bindings.
    ''' </summary>
    Private Sub contatti_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Dim scelta As Integer
        e.Cancel = False ' on Mono a field that fails validation (an empty Data Scadenza) cancels the close
        If G_contnuo = True Then
            scelta = MsgBox("ATTENZIONE! Nota non salvata. Uscire?", MsgBoxStyle.YesNo, "")
            ' 6 is the MsgBox value for Yes. Any other answer keeps the form open with its pending
            ' row untouched.
            If scelta <> 6 Then
                e.Cancel = True
                Exit Sub
            End If

        End If
        CONTATTITableAdapter.Connection.Close()
        PLANTableAdapter.Connection.Close()
        libera_campi()
    End Sub
    ''' <summary>
    ''' Runs once when the form loads. It copies the company code into G_azi, fills the time lists,
    ''' locks the editors, points both adapters at the database under G_dir and loads all notes. It
    ''' then enters new or view mode according to P_stato.
    ''' </summary>
    Private Sub contatti_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Azienda server G_azi
        G_azi = AZI_codice

        assegnadir()
        caricaora()
        disable_campi()
        ' Both adapters use the same database file, so the booking and the note are read and
        ' written in the same place.
        CONTATTITableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + G_dir + "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
        PLANTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + G_dir + "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"

        ' The table is filled before any mode starts, so CONTATTIBindingSource has rows to
        ' position on. View mode refills it with the single requested note.
        Me.CONTATTITableAdapter.Fill(Me.ContattiDS.CONTATTI)
        G_contnuo = False
        G_contvis = False
        azz_campi()
        ' New mode binds the editors to a freshly added row, then clears it and presets the recall
        ' date, the start time and the profile passed in by the caller.
        If P_stato = "NUOVO" Then
            enable_campi()
            binda_campi()
            Me.CONTATTIBindingSource.AddNew()
            Me.CONTATTIBindingSource.MoveLast() ' on Mono AddNew leaves the old row current
            G_contnuo = True
            G_contvis = False
            ' This clear runs after binding, so the blank values go into the new row rather than
            ' only onto the screen. The caller's presets follow it so that they are not wiped.
            azz_campi()
            editCO_RIC.Text = P_giorno
            editCO_INI2.Text = P_ora
            fl_svolto.Checked = False
            profilo.Text = P_desprofilo
            editCO_PROFILO.Text = P_codprofilo
        End If
        ' Both view states behave the same here. They differ only after a save, where "VISUAL"
        ' hides the form and "VISUALPLAN" stays in view mode.
        If P_stato = "VISUAL" Or P_stato = "VISUALPLAN" Then
            enable_campi()
            binda_campi()
            G_contnuo = False
            G_contvis = True
            If P_stato = "VISUAL" Or P_stato = "VISUALPLAN" Then
                Try
                    ' Reloads CONTATTI with the row for P_COID. A failure is shown as a message
                    ' and the form stays open with whatever the table holds.
                    Me.CONTATTITableAdapter.FillID(Me.ContattiDS.CONTATTI, P_COID)
                Catch ex As Exception
                    MsgBox(">>> " & Err.Description)
                End Try
            Else
                Try
                    Me.CONTATTITableAdapter.FillCOID(Me.ContattiDS.CONTATTI, P_COID)
                Catch ex As Exception
                    MsgBox(">>> " & Err.Description)
                End Try

            End If
            ' The profile label is not bound, so its description is looked up from the stored
            ' profile code. A blank or non-numeric code leaves it empty.
            If IsNumeric(editCO_PROFILO.Text) Then
                profilo.Text = leggiprof(CInt(editCO_PROFILO.Text))
            End If
        End If
        stb00.Panels("stb01").Text = "Utente : " & Azi_user
        stb00.Panels("stb02").Text = Date.Now().Date
    End Sub
    ''' <summary>
    ''' Returns the PROFILO text of the PROFILOAG row whose ID equals cod. If no row matches, or a
    ''' read fails, it returns "" or the last value read, because the loop keeps only the last row
    ''' and read errors are caught silently.
    ''' </summary>
    Private Function leggiprof(ByVal cod As Integer)
        Dim descr As String = ""
        Dim dbconne As OleDbConnection
        dbconne = New OleDbConnection

        dbconne.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
        ' cod is an Integer, so the concatenated SQL holds only digits after ID=.
        Dim interrogazione As String = "select ALL * from PROFILOAG WHERE ID=" & CStr(cod)
        dbconne.Open()
        Try
            dbconne.InitializeLifetimeService()
        Catch ex As Exception
            MsgBox(">>> " & Err.Description)
        End Try
        Dim dbcoms As New OleDbCommand(interrogazione, dbconne)
        Dim dbread As OleDbDataReader
        dbread = dbcoms.ExecuteReader
        Try
            ' If several rows share the ID, the last one read wins.
            Do While dbread.Read()
                descr = dbread.Item("PROFILO")
                Thread.Sleep(100)
                Application.DoEvents()
            Loop
        Catch ex As Exception

        End Try
        dbcoms.Dispose()
        dbread.Close()
        dbread.Dispose()
        dbconne.Close()
        Return descr
    End Function
    ''' <summary>
    ''' A new note can start only when neither mode is active. This check also keeps binda_campi
    ''' from binding the editors a second time.
    ''' </summary>
    Private Sub btn_nuovo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_nuovo.Click

        If G_contnuo = True Then
            MsgBox("Fase nuovo inserimento iniziata")
            Exit Sub
        End If
        If G_contvis = True Then
            MsgBox("Vase di ricerca iniziata")
            Exit Sub
        End If
        enable_campi()
        binda_campi()
        Me.CONTATTIBindingSource.AddNew()
        Me.CONTATTIBindingSource.MoveLast() ' on Mono AddNew leaves the old row current
        G_contnuo = True
        G_contvis = False
        editCO_RIC.Text = ""
        azz_campi()
    End Sub

    ''' <summary>
    ''' Saves in whichever mode is active and does nothing when neither is. A new note with a valid
    ''' recall date gets CO_ID = year + three-digit day of year + HH:MM and a matching PLAN booking.
    ''' A new note without a date is written with no booking. An edited note is rewritten, and its
    ''' booking times are refreshed.
    ''' </summary>
    Private Sub btn_salva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_salva.Click
        Dim id_contatto As Integer

        If G_contnuo = False And G_contvis = False Then
            Exit Sub

        End If

        If G_contnuo = True Then
            Dim codapp As String
            ' The date text is taken as dd/mm/yyyy, because year, month and day are cut from
            ' characters 7-10, 4-5 and 1-2.
            If IsDate(editCO_RIC.Text) Then
                If Trim(editCO_INI2.Text) = "" Then
                    MsgBox("Ora inizio non inserita")
                    Exit Sub
                End If
                Dim dataric As Date = editCO_RIC.Text
                ' Str puts a leading space before a positive number, so Trim removes it before the
                ' zeros are added.
                Dim JD As String = "000" & Trim(Str(dataric.DayOfYear))
                Dim D1 As String
                Dim D2 As String
                ' Keeps the last three characters, so the day of the year is always three digits.
                ' Day 64 gives "00064", which becomes "064", and day 365 gives "000365", which
                ' becomes "365".
                JD = Mid(JD, Len(JD) - 2, 3)
                ' D1 and D2 have the layout yyyymmddHH:MM, built from the recall date with the
                ' start time and the end time. A start of "09.15" becomes "09:15" at characters
                ' 9-13.
                D1 = Mid(editCO_RIC.Text, 7, 4) & Mid(editCO_RIC.Text, 4, 2) & Mid(editCO_RIC.Text, 1, 2) & Mid(editCO_INI2.Text, 1, 2) & ":" & Mid(editCO_INI2.Text, 4, 2)
                D2 = Mid(editCO_RIC.Text, 7, 4) & Mid(editCO_RIC.Text, 4, 2) & Mid(editCO_RIC.Text, 1, 2) & Mid(editCO_FIN2.Text, 1, 2) & ":" & Mid(editCO_FIN2.Text, 4, 2)

                ' The lookup keys swap the month and day in D1/D2 for the day of the year. yyyy +
                ' "064" + "09:15" has the same layout as CO_ID.
                PLANTableAdapter.FillPLID2(Me.PlanDS.PLAN, Mid(D1, 1, 4) & JD & Mid(D1, 9), Mid(D2, 1, 4) & JD & Mid(D2, 9))
                ' More than one booking returned is treated as an overlap, and nothing is saved.
                If Me.PLANBindingSource.Count > 1 Then
                    MsgBox("Verificare orario per sovrapposizione appuntamento")
                    Exit Sub
                End If
                'cerca se ce gia in agenda appuntamento stessi dati
                If Me.PLANBindingSource.Count = 1 Then
                    ' One booking is accepted only when its PL_ID2 equals this note's CO_ID,
                    ' meaning it is the note's own booking. Any other booking blocks the save.
                    If Trim(editPLID2.Text) <> Trim(editCO_ID.Text) Then
                        MsgBox("Esiste già un appuntamento questa data")
                        Exit Sub
                    End If
                End If

                ' CO_ID encodes the recall date and start time. The insert is fetched back by this
                ' value further down to learn the new row's ID.
                editCO_ID.Text = Mid(editCO_RIC.Text, 7, 4) & JD & Mid(editCO_INI2.Text, 1, 2) & ":" & Mid(editCO_INI2.Text, 4, 2)
                codapp = editCO_ID.Text




            Else
                ' "9999" marks a note with no valid recall date. The same value in codapp selects
                ' the branch below that does not look up by CO_ID and makes no booking.
                editCO_RIC.Text = "9999"
                codapp = "9999"

            End If
            ' In insert mode the log entry is written before the note itself.
            agg_log("Ins.Con.:")
            ' The pending row is completed and sent to the database, then the dataset is accepted
            ' and cleared. The row must therefore be fetched again to read its generated ID.
            scrivi_campi(Me.CONTATTIBindingSource)
            Me.CONTATTIBindingSource.EndEdit()
            CONTATTITableAdapter.Update(Me.ContattiDS.CONTATTI)
            Me.ContattiDS.AcceptChanges()
            Me.ContattiDS.Clear()
            If codapp = "9999" Then ' non ha in effetti data ricontatto
                ' The marker is no date, so the saved row kept an empty recall date: fetched by an
                ' empty date, no row comes back and the blanking below writes nothing.
                Me.CONTATTITableAdapter.FillRIC(Me.ContattiDS.CONTATTI, Nothing)
                ' coid is read after the refill, so it shows the current row of the refilled
                ' table.
                id_contatto = coid.Text
                editCO_RIC.Text = ""
                scrivi_campi(Me.CONTATTIBindingSource)
                Me.CONTATTIBindingSource.EndEdit()
                CONTATTITableAdapter.Update(Me.ContattiDS.CONTATTI)
                Me.ContattiDS.AcceptChanges()
            Else
                ' Fetches the just-saved note by its CO_ID. MoveLast selects the last match, which
                ' gives the new note's ID in coid.
                Me.CONTATTITableAdapter.FillCOID(Me.ContattiDS.CONTATTI, codapp)
                CONTATTIBindingSource.MoveLast()

                id_contatto = coid.Text
            End If

            ' A booking is added only for a dated note. After the "9999" branch the date box is
            ' blank, so undated notes never reach the PLAN insert.
            If Trim(editCO_RIC.Text) <> "" Then
                If codapp <> "9999" Then


                    Dim data As Date = editCO_RIC.Text

                    Dim JD As String = "000" & Trim(Str(data.DayOfYear))
                    Dim app2 As String
                    JD = Mid(JD, Len(JD) - 2, 3)


                    codapp = Mid(data, 7, 4) & JD & Mid(editCO_INI2.Text, 1, 2) & ":" & Mid(editCO_INI2.Text, 4, 2)


                    ' The booking fields are filled on the new PLAN row. PL_ID links it to the
                    ' note, PL_ID1 and PL_BOOK1 hold yyyymmddHH:MM for the start, PL_BOOK2 holds
                    ' the end, and PL_ID2 holds the note's CO_ID.
                    PLANBindingSource.AddNew()

                    P_COID = id_contatto
                    ' P_COID now refers to the new note, so later saves and deletes on this form
                    ' use that note's ID.
                    editPLID.Text = Trim(Str(id_contatto))
                    app2 = Mid(editCO_RIC.Text, 7, 4) & Mid(editCO_RIC.Text, 4, 2) & Mid(editCO_RIC.Text, 1, 2) & Mid(editCO_INI2.Text, 1, 2) & ":" & Mid(editCO_INI2.Text, 4, 2)
                    editPLID1.Text = app2
                    ' PL_ID2 copies CO_ID. The overlap check compares these two values to
                    ' recognise a note's own booking.
                    editPLID2.Text = editCO_ID.Text
                    editPLBOOK1.Text = Mid(editCO_RIC.Text, 7, 4) & Mid(editCO_RIC.Text, 4, 2) & Mid(editCO_RIC.Text, 1, 2) & Mid(editCO_INI2.Text, 1, 2) & ":" & Mid(editCO_INI2.Text, 4, 2)
                    editPLBOOK2.Text = Mid(editCO_RIC.Text, 7, 4) & Mid(editCO_RIC.Text, 4, 2) & Mid(editCO_RIC.Text, 1, 2) & Mid(editCO_FIN2.Text, 1, 2) & ":" & Mid(editCO_FIN2.Text, 4, 2)

                    scrivi_campi(PLANBindingSource)
                    PLANBindingSource.EndEdit()
                    PLANTableAdapter.Update(Me.PlanDS.PLAN)
                    Me.PlanDS.AcceptChanges()
                End If
            End If
            ' After an insert the form leaves new mode and unbinds. A form opened as "NUOVO" also
            ' hides, which returns control to the caller.
            libera_campi()
            azz_campi()
            G_contnuo = False
            MsgBox("Nuovo nota inserita")
            disable_campi()
            If P_stato = "NUOVO" Then
                Me.Hide()
                disable_campi()
            End If
            Exit Sub

        End If
        ' Edit mode requires both times only when the recall date is valid. An undated note is
        ' saved with empty booking times.
        If G_contvis = True Then
            If IsDate(editCO_RIC.Text) Then
                'fa le verifiche
                If Trim(editCO_INI2.Text) = "" Then
                    MsgBox("Ora inizio non inserita")
                    Exit Sub
                End If
                If Trim(editCO_FIN2.Text) = "" Then
                    MsgBox("Ora fine non inserita")
                    Exit Sub
                End If
            End If
            'riscrive appuntamento in plan

            Dim Dx1 As String = ""
            Dim Dx2 As String = ""

            ' Dx1 and Dx2 keep the yyyymmddHH:MM start and end. They stay empty when there is no
            ' valid date, and then the booking's PL_BOOK fields are blanked.
            If IsDate(editCO_RIC.Text) Then

                Dim dataric As Date = editCO_RIC.Text
                Dim JD As String = "000" & Trim(Str(dataric.DayOfYear))
                Dim D1 As String
                Dim D2 As String
                JD = Mid(JD, Len(JD) - 2, 3)


                'controlla se appuntamento
                D1 = Mid(editCO_RIC.Text, 7, 4) & Mid(editCO_RIC.Text, 4, 2) & Mid(editCO_RIC.Text, 1, 2) & Mid(editCO_INI2.Text, 1, 2) & ":" & Mid(editCO_INI2.Text, 4, 2)
                Dx1 = D1
                D2 = Mid(editCO_RIC.Text, 7, 4) & Mid(editCO_RIC.Text, 4, 2) & Mid(editCO_RIC.Text, 1, 2) & Mid(editCO_FIN2.Text, 1, 2) & ":" & Mid(editCO_FIN2.Text, 4, 2)
                Dx2 = D2


                'verifica se vi e gia appuntamento nella data scelta
                PLANTableAdapter.FillPLID2(Me.PlanDS.PLAN, Mid(D1, 1, 4) & JD & Mid(D1, 9), Mid(D2, 1, 4) & JD & Mid(D2, 9))
                ' The same overlap rules as for a new note. The note's own booking, recognised by
                ' PL_ID2 = CO_ID, does not count as a clash.
                If Me.PLANBindingSource.Count > 1 Then
                    MsgBox("Verificare orario per sovrapposizione appuntamento")

                    Exit Sub
                End If
                'cerca se ce gia in agenda appuntamento stessi dati
                If Me.PLANBindingSource.Count = 1 Then
                    If Trim(editPLID2.Text) <> Trim(editCO_ID.Text) Then
                        MsgBox("Esiste già un appuntamento questa data")
                        Exit Sub

                    End If
                End If
            End If
            ' A failed note update stops the save before the booking is touched, so the booking
            ' keeps its old times.
            Try
                scrivi_campi(Me.CONTATTIBindingSource)
                Me.CONTATTIBindingSource.EndEdit()
                CONTATTITableAdapter.Update(Me.ContattiDS.CONTATTI)
                Me.ContattiDS.AcceptChanges()
            Catch ex As Exception
                MsgBox(Err.Description)
                Exit Sub
            End Try
            ' t1 mirrors the deadline field. When it does not hold a date, the stored CO_DC is
            ' cleared to Null by a direct UPDATE after the row write.
            If Not IsDate(t1.Text) Then
                cancella(P_COID)

            End If
            ' The booking is fetched by the note ID and its start and end are overwritten. PL_ID1
            ' and PL_ID2 keep their stored values even if the date or start time changed.
            PLANTableAdapter.FillPLID(Me.PlanDS.PLAN, P_COID)
            editPLBOOK1.Text = Dx1
            editPLBOOK2.Text = Dx2
            scrivi_campi(PLANBindingSource)
            PLANBindingSource.EndEdit()
            PLANTableAdapter.Update(Me.PlanDS.PLAN)
            Me.PlanDS.AcceptChanges()
            agg_log("Agg.Con.:")
            MsgBox("Nota aggiornata")
            ' Only "VISUAL" ends view mode and hides. "VISUALPLAN" stays open and bound, so
            ' further saves keep updating the same note.
            If P_stato = "VISUAL" Then
                G_contvis = False
                Me.Hide()

            End If

        End If
    End Sub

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

    Private Sub editCO_NOTE_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles editCO_NOTE.KeyDown
        If e.KeyCode = Keys.Return Then
        End If
    End Sub

    Private Sub editCO_NOTE_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles editCO_NOTE.TextChanged

    End Sub


    ''' <summary>
    ''' Enter moves focus on from the end time to the description, continuing the chain that starts
    ''' at the start time.
    ''' </summary>
    Private Sub editCO_FIN2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles editCO_FIN2.KeyDown
        If e.KeyCode = Keys.Return Then
            editCO_DESC.Focus()
        End If
    End Sub

    Private Sub editCO_FIN2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editCO_FIN2.SelectedIndexChanged

    End Sub


    ''' <summary>
    ''' Enter in the start-time box moves to the end time.
    ''' </summary>
    Private Sub editCO_INI2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles editCO_INI2.KeyDown
        If e.KeyCode = Keys.Return Then
            editCO_FIN2.Focus()
        End If
    End Sub

    Private Sub btn_annulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_annulla.Click
        ' Bindings are removed before the fields are cleared, so the cleared text does not reach
        ' the row that CancelEdit discards. View mode ends as well.
        libera_campi()
        azz_campi()
        CONTATTIBindingSource.CancelEdit()
        disable_campi()
        G_contnuo = False
        G_contvis = False
    End Sub

    ''' <summary>
    ''' Leaves view mode the same way Cancel does. It does nothing during a new insert, so an
    ''' unsaved note cannot be dropped this way.
    ''' </summary>
    Private Sub btn_load_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_load.Click
        If G_contnuo = True Then
            Exit Sub
        End If
        If G_contvis = True Then
            libera_campi()
            azz_campi()
            CONTATTIBindingSource.CancelEdit()
            disable_campi()
            G_contvis = False
        End If
    End Sub

    ''' <summary>
    ''' Deletion works only in view mode, on the note that is loaded. It removes the booking by its
    ''' start key, then the note row by its ID, and ends view mode.
    ''' </summary>
    Private Sub btn_elimina_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_elimina.Click
        If G_contnuo = False And G_contvis = False Then
            Exit Sub

        End If


        If G_contnuo = True Then
            Exit Sub
        End If
        Dim tempo As String
        Dim scelta As Integer = MsgBox("Confermi eliminazione nota?", MsgBoxStyle.YesNo, "")
        If scelta <> 6 Then
            Exit Sub
        End If
        ' The delete key has the same layout as PL_ID1. It is taken from the displayed date and
        ' start time, or from the stored PL_ID1 when the booking is found, as a save keeps it.
        tempo = Mid(editCO_RIC.Text, 7, 4) & Mid(editCO_RIC.Text, 4, 2) & Mid(editCO_RIC.Text, 1, 2) & Mid(editCO_INI2.Text, 1, 2) & ":" & Mid(editCO_INI2.Text, 4, 2)
        ' Looks for the note's booking. If one is found, its stored PL_ID1 replaces the key
        ' computed from the screen.
        PLANTableAdapter.FillPLID(Me.PlanDS.PLAN, P_COID)
        If Me.PLANBindingSource.Count > 0 Then tempo = editPLID1.Text
        PLANTableAdapter.DeletePLID1(tempo)
        ' The filter narrows the binding source to this note's ID so that RemoveCurrent removes
        ' that row. The Update that follows deletes it from the database.
        CONTATTIBindingSource.Filter = "(ID=" & coid.Text & ")"
        CONTATTIBindingSource.RemoveCurrent()
        CONTATTIBindingSource.EndEdit()
        CONTATTITableAdapter.Update(Me.ContattiDS.CONTATTI)
        Me.ContattiDS.AcceptChanges()
        libera_campi()
        azz_campi()
        disable_campi()
        G_contvis = False
    End Sub

    Private Sub dt01_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dt01.ValueChanged
        ' The date picker's value is copied only while the picker has focus, so changes it
        ' receives without user input do not overwrite the deadline.
        If dt01.Focused Then
            editCO_DC.Text = FormatDateTime(CDate(dt01.Text), DateFormat.ShortDate)
        End If
    End Sub

    Private Sub dt02_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dt02.ValueChanged
        ' Any change of the recall picker, from the user or from code, overwrites the recall date
        ' with its short-date text.
        editCO_RIC.Text = FormatDateTime(CDate(dt02.Text), DateFormat.ShortDate)
    End Sub


    ''' <summary>
    ''' Appends one LOG row through DAO with the user, today's short date, the current short time
    ''' and the first 50 characters of descri. It opens and closes its own database handle on each
    ''' call.
    ''' </summary>
    Public Sub agg_log(ByVal descri As String)
        Dim db As DAO.Database, log1 As DAO.Recordset

        db = DAODBEngine_definst.OpenDatabase(G_dir + "\CRMDB.MDB", False, False, ";PWD=YOUR_DB_PASSWORD")
        log1 = db.OpenRecordset("LOG")
        log1.AddNew()
        log1.Fields("LOG_UTENTE").Value = Azi_user
        log1.Fields("LOG_DATA").Value = FormatDateTime(Date.Today, DateFormat.ShortDate)
        log1.Fields("LOG_ORA").Value = FormatDateTime(TimeOfDay, DateFormat.ShortTime)
        log1.Fields("LOG_DES").Value = VB.Mid(descri, 1, 50)
        log1.Update(1, False)
        log1.Close()
        db.Close()
    End Sub

    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.Click

    End Sub
    ''' <summary>
    ''' Sets CO_DC to Null for the note whose ID is id. This runs in its own connection, outside the
    ''' dataset, so the bound table is not updated by it.
    ''' </summary>
    Private Sub cancella(ByVal id As String)


        Dim dbconne2 As OleDbConnection
        dbconne2 = New OleDbConnection

        dbconne2.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"

        ' OleDb matches ? placeholders by position, so the single parameter added below fills it
        ' whatever its name.
        Dim interrogazione3 As String = "UPDATE CONTATTI SET CO_DC=Null WHERE ID= ?"

        dbconne2.Open()
        Try
            dbconne2.InitializeLifetimeService()
        Catch ex As Exception
            MsgBox(">>> " & Err.Description)
        End Try
        Dim dbcoms3 As New OleDbCommand(interrogazione3, dbconne2)
        Try
            ' A non-numeric id makes CInt throw. The error is caught and shown, and no update
            ' runs.
            dbcoms3.Parameters.AddWithValue("@ID", CInt(id))
            dbcoms3.ExecuteNonQuery()

            Thread.Sleep(100)
            Application.DoEvents()

        Catch ex As Exception
            MessageBox.Show("Errore: " & vbCr & Err.Description)
        End Try
        dbcoms3.Dispose()
        dbconne2.Close()
    End Sub

    Private Sub editCO_DC_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles editCO_DC.MaskInputRejected

    End Sub

    ''' <summary>
    ''' Keeps t1 equal to the deadline text. The edit save reads t1 to decide whether CO_DC is
    ''' cleared.
    ''' </summary>
    Private Sub editCO_DC_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editCO_DC.TextChanged
        t1.Text = editCO_DC.Text
    End Sub

    ''' <summary>
    ''' The dialog hands its result back with Hide. Windows then ends ShowDialog with Cancel and enables
    ''' the caller's windows again; Mono does the latter only for a dialog closed with a DialogResult.
    ''' </summary>
    Private Sub nota_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Me.Visible AndAlso Me.Modal AndAlso Me.DialogResult = DialogResult.None Then Me.DialogResult = DialogResult.Cancel
    End Sub
End Class
