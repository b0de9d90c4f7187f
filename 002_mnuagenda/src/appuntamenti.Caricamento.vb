' Loads and runs the appointment form. On Load it points each table adapter at CRMDB.MDB under
' G_dir and fills the time lists. It then either opens a new contact row (P_stato "NUOVO") or
' fills the record chosen by P_COID for viewing. Load, the New button and FormClosing share two
' flags: G_contnuo (a new row is being entered) and G_contvis (an existing row is shown), and the
' shown paths never set both. visdati briefly rebinds three controls to the client list to copy
' the requester's name and phones. leggiprof reads a profile description over its own short-lived
' connection.
Option Strict On
Option Explicit On

Imports System.Data.OleDb
Imports Utility
Partial Public Class appuntamenti
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the start and end lists of both periods with the same 51 strings: 08.00 to 20.30 in
    ''' 15-minute steps, since (20.5 − 8) × 4 + 1 = 51. Each list is cleared first, so a second call
    ''' does not double the entries. Times use a dot rather than a colon, so any code that parses
    ''' the selected text must expect that form.
    ''' </summary>
    Private Sub caricaora()
        Me.editCO_INI1.Items.Clear()
        Me.editCO_INI1.Items.Add("08.00")
        Me.editCO_INI1.Items.Add("08.15")
        Me.editCO_INI1.Items.Add("08.30")
        Me.editCO_INI1.Items.Add("08.45")
        Me.editCO_INI1.Items.Add("09.00")
        Me.editCO_INI1.Items.Add("09.15")
        Me.editCO_INI1.Items.Add("09.30")
        Me.editCO_INI1.Items.Add("09.45")
        Me.editCO_INI1.Items.Add("10.00")
        Me.editCO_INI1.Items.Add("10.15")
        Me.editCO_INI1.Items.Add("10.30")
        Me.editCO_INI1.Items.Add("10.45")
        Me.editCO_INI1.Items.Add("11.00")
        Me.editCO_INI1.Items.Add("11.15")
        Me.editCO_INI1.Items.Add("11.30")
        Me.editCO_INI1.Items.Add("11.45")
        Me.editCO_INI1.Items.Add("12.00")
        Me.editCO_INI1.Items.Add("12.15")
        Me.editCO_INI1.Items.Add("12.30")
        Me.editCO_INI1.Items.Add("12.45")
        Me.editCO_INI1.Items.Add("13.00")
        Me.editCO_INI1.Items.Add("13.15")
        Me.editCO_INI1.Items.Add("13.30")
        Me.editCO_INI1.Items.Add("13.45")
        Me.editCO_INI1.Items.Add("14.00")
        Me.editCO_INI1.Items.Add("14.15")
        Me.editCO_INI1.Items.Add("14.30")
        Me.editCO_INI1.Items.Add("14.45")
        Me.editCO_INI1.Items.Add("15.00")
        Me.editCO_INI1.Items.Add("15.15")
        Me.editCO_INI1.Items.Add("15.30")
        Me.editCO_INI1.Items.Add("15.45")
        Me.editCO_INI1.Items.Add("16.00")
        Me.editCO_INI1.Items.Add("16.15")
        Me.editCO_INI1.Items.Add("16.30")
        Me.editCO_INI1.Items.Add("16.45")
        Me.editCO_INI1.Items.Add("17.00")
        Me.editCO_INI1.Items.Add("17.15")
        Me.editCO_INI1.Items.Add("17.30")
        Me.editCO_INI1.Items.Add("17.45")
        Me.editCO_INI1.Items.Add("18.00")
        Me.editCO_INI1.Items.Add("18.15")
        Me.editCO_INI1.Items.Add("18.30")
        Me.editCO_INI1.Items.Add("18.45")
        Me.editCO_INI1.Items.Add("19.00")
        Me.editCO_INI1.Items.Add("19.15")
        Me.editCO_INI1.Items.Add("19.30")
        Me.editCO_INI1.Items.Add("19.45")
        Me.editCO_INI1.Items.Add("20.00")
        Me.editCO_INI1.Items.Add("20.15")
        Me.editCO_INI1.Items.Add("20.30")
        'fine
        Me.editCO_FIN1.Items.Clear()
        Me.editCO_FIN1.Items.Add("08.00")
        Me.editCO_FIN1.Items.Add("08.15")
        Me.editCO_FIN1.Items.Add("08.30")
        Me.editCO_FIN1.Items.Add("08.45")
        Me.editCO_FIN1.Items.Add("09.00")
        Me.editCO_FIN1.Items.Add("09.15")
        Me.editCO_FIN1.Items.Add("09.30")
        Me.editCO_FIN1.Items.Add("09.45")
        Me.editCO_FIN1.Items.Add("10.00")
        Me.editCO_FIN1.Items.Add("10.15")
        Me.editCO_FIN1.Items.Add("10.30")
        Me.editCO_FIN1.Items.Add("10.45")
        Me.editCO_FIN1.Items.Add("11.00")
        Me.editCO_FIN1.Items.Add("11.15")
        Me.editCO_FIN1.Items.Add("11.30")
        Me.editCO_FIN1.Items.Add("11.45")
        Me.editCO_FIN1.Items.Add("12.00")
        Me.editCO_FIN1.Items.Add("12.15")
        Me.editCO_FIN1.Items.Add("12.30")
        Me.editCO_FIN1.Items.Add("12.45")
        Me.editCO_FIN1.Items.Add("13.00")
        Me.editCO_FIN1.Items.Add("13.15")
        Me.editCO_FIN1.Items.Add("13.30")
        Me.editCO_FIN1.Items.Add("13.45")
        Me.editCO_FIN1.Items.Add("14.00")
        Me.editCO_FIN1.Items.Add("14.15")
        Me.editCO_FIN1.Items.Add("14.30")
        Me.editCO_FIN1.Items.Add("14.45")
        Me.editCO_FIN1.Items.Add("15.00")
        Me.editCO_FIN1.Items.Add("15.15")
        Me.editCO_FIN1.Items.Add("15.30")
        Me.editCO_FIN1.Items.Add("15.45")
        Me.editCO_FIN1.Items.Add("16.00")
        Me.editCO_FIN1.Items.Add("16.15")
        Me.editCO_FIN1.Items.Add("16.30")
        Me.editCO_FIN1.Items.Add("16.45")
        Me.editCO_FIN1.Items.Add("17.00")
        Me.editCO_FIN1.Items.Add("17.15")
        Me.editCO_FIN1.Items.Add("17.30")
        Me.editCO_FIN1.Items.Add("17.45")
        Me.editCO_FIN1.Items.Add("18.00")
        Me.editCO_FIN1.Items.Add("18.15")
        Me.editCO_FIN1.Items.Add("18.30")
        Me.editCO_FIN1.Items.Add("18.45")
        Me.editCO_FIN1.Items.Add("19.00")
        Me.editCO_FIN1.Items.Add("19.15")
        Me.editCO_FIN1.Items.Add("19.30")
        Me.editCO_FIN1.Items.Add("19.45")
        Me.editCO_FIN1.Items.Add("20.00")
        Me.editCO_FIN1.Items.Add("20.15")
        Me.editCO_FIN1.Items.Add("20.30")
        'EIMPOSTA SECONDA
        Me.editCO_INI2.Items.Clear()
        Me.editCO_INI2.Items.Add("08.00")
        Me.editCO_INI2.Items.Add("08.15")
        Me.editCO_INI2.Items.Add("08.30")
        Me.editCO_INI2.Items.Add("08.45")
        Me.editCO_INI2.Items.Add("09.00")
        Me.editCO_INI2.Items.Add("09.15")
        Me.editCO_INI2.Items.Add("09.30")
        Me.editCO_INI2.Items.Add("09.45")
        Me.editCO_INI2.Items.Add("10.00")
        Me.editCO_INI2.Items.Add("10.15")
        Me.editCO_INI2.Items.Add("10.30")
        Me.editCO_INI2.Items.Add("10.45")
        Me.editCO_INI2.Items.Add("11.00")
        Me.editCO_INI2.Items.Add("11.15")
        Me.editCO_INI2.Items.Add("11.30")
        Me.editCO_INI2.Items.Add("11.45")
        Me.editCO_INI2.Items.Add("12.00")
        Me.editCO_INI2.Items.Add("12.15")
        Me.editCO_INI2.Items.Add("12.30")
        Me.editCO_INI2.Items.Add("12.45")
        Me.editCO_INI2.Items.Add("13.00")
        Me.editCO_INI2.Items.Add("13.15")
        Me.editCO_INI2.Items.Add("13.30")
        Me.editCO_INI2.Items.Add("13.45")
        Me.editCO_INI2.Items.Add("14.00")
        Me.editCO_INI2.Items.Add("14.15")
        Me.editCO_INI2.Items.Add("14.30")
        Me.editCO_INI2.Items.Add("14.45")
        Me.editCO_INI2.Items.Add("15.00")
        Me.editCO_INI2.Items.Add("15.15")
        Me.editCO_INI2.Items.Add("15.30")
        Me.editCO_INI2.Items.Add("15.45")
        Me.editCO_INI2.Items.Add("16.00")
        Me.editCO_INI2.Items.Add("16.15")
        Me.editCO_INI2.Items.Add("16.30")
        Me.editCO_INI2.Items.Add("16.45")
        Me.editCO_INI2.Items.Add("17.00")
        Me.editCO_INI2.Items.Add("17.15")
        Me.editCO_INI2.Items.Add("17.30")
        Me.editCO_INI2.Items.Add("17.45")
        Me.editCO_INI2.Items.Add("18.00")
        Me.editCO_INI2.Items.Add("18.15")
        Me.editCO_INI2.Items.Add("18.30")
        Me.editCO_INI2.Items.Add("18.45")
        Me.editCO_INI2.Items.Add("19.00")
        Me.editCO_INI2.Items.Add("19.15")
        Me.editCO_INI2.Items.Add("19.30")
        Me.editCO_INI2.Items.Add("19.45")
        Me.editCO_INI2.Items.Add("20.00")
        Me.editCO_INI2.Items.Add("20.15")
        Me.editCO_INI2.Items.Add("20.30")
        'fine
        Me.editCO_FIN2.Items.Clear()
        Me.editCO_FIN2.Items.Add("08.00")
        Me.editCO_FIN2.Items.Add("08.15")
        Me.editCO_FIN2.Items.Add("08.30")
        Me.editCO_FIN2.Items.Add("08.45")
        Me.editCO_FIN2.Items.Add("09.00")
        Me.editCO_FIN2.Items.Add("09.15")
        Me.editCO_FIN2.Items.Add("09.30")
        Me.editCO_FIN2.Items.Add("09.45")
        Me.editCO_FIN2.Items.Add("10.00")
        Me.editCO_FIN2.Items.Add("10.15")
        Me.editCO_FIN2.Items.Add("10.30")
        Me.editCO_FIN2.Items.Add("10.45")
        Me.editCO_FIN2.Items.Add("11.00")
        Me.editCO_FIN2.Items.Add("11.15")
        Me.editCO_FIN2.Items.Add("11.30")
        Me.editCO_FIN2.Items.Add("11.45")
        Me.editCO_FIN2.Items.Add("12.00")
        Me.editCO_FIN2.Items.Add("12.15")
        Me.editCO_FIN2.Items.Add("12.30")
        Me.editCO_FIN2.Items.Add("12.45")
        Me.editCO_FIN2.Items.Add("13.00")
        Me.editCO_FIN2.Items.Add("13.15")
        Me.editCO_FIN2.Items.Add("13.30")
        Me.editCO_FIN2.Items.Add("13.45")
        Me.editCO_FIN2.Items.Add("14.00")
        Me.editCO_FIN2.Items.Add("14.15")
        Me.editCO_FIN2.Items.Add("14.30")
        Me.editCO_FIN2.Items.Add("14.45")
        Me.editCO_FIN2.Items.Add("15.00")
        Me.editCO_FIN2.Items.Add("15.15")
        Me.editCO_FIN2.Items.Add("15.30")
        Me.editCO_FIN2.Items.Add("15.45")
        Me.editCO_FIN2.Items.Add("16.00")
        Me.editCO_FIN2.Items.Add("16.15")
        Me.editCO_FIN2.Items.Add("16.30")
        Me.editCO_FIN2.Items.Add("16.45")
        Me.editCO_FIN2.Items.Add("17.00")
        Me.editCO_FIN2.Items.Add("17.15")
        Me.editCO_FIN2.Items.Add("17.30")
        Me.editCO_FIN2.Items.Add("17.45")
        Me.editCO_FIN2.Items.Add("18.00")
        Me.editCO_FIN2.Items.Add("18.15")
        Me.editCO_FIN2.Items.Add("18.30")
        Me.editCO_FIN2.Items.Add("18.45")
        Me.editCO_FIN2.Items.Add("19.00")
        Me.editCO_FIN2.Items.Add("19.15")
        Me.editCO_FIN2.Items.Add("19.30")
        Me.editCO_FIN2.Items.Add("19.45")
        Me.editCO_FIN2.Items.Add("20.00")
        Me.editCO_FIN2.Items.Add("20.15")
        Me.editCO_FIN2.Items.Add("20.30")
    End Sub
    ''' <summary>
    ''' While a new row is being entered, the close goes ahead only if the user answers Yes (MsgBox
    ''' returns 6). Any other answer cancels it and leaves everything open. Otherwise the four
    ''' adapter connections are closed and libera_campi runs.
    ''' </summary>
    Private Sub contatti_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If G_contnuo = True Then
            Dim scelta As Integer
            scelta = MsgBox("ATTENZIONE! Appuntamento non salvato. Uscire?", vbYesNo, "")
            If scelta <> 6 Then
                e.Cancel = True
                Exit Sub
            End If
        End If
        ' These lines are reached only after the confirmation, so a cancelled close leaves the
        ' connections usable.
        Me.CONTATTITableAdapter.Connection.Close()
        Me.CONTTableAdapter.Connection.Close()
        Me.PLANTableAdapter.Connection.Close()
        Me.CLIENTITableAdapter.Connection.Close()
        Call libera_campi()
    End Sub

    ''' <summary>
    ''' Sets up the form from shared values filled by the caller: P_stato picks the mode, P_richi
    ''' the requester code, P_giorno and P_ora the proposed day and time, P_COID the record to show,
    ''' and P_codprofilo with P_desprofilo the profile.
    ''' </summary>
    Private Sub contatti_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        G_azi = AZI_codice
        ' Called before the connection strings below are built, because they embed G_dir.
        Call assegnadir()
        Call caricaora()
        Call disable_campi()
        ' viene aperto il database
        Me.CONTATTITableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" _
       & G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER"
        Me.PLANTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" _
       & G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER"
        Me.CLIENTITableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" _
       & G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER"
        ' CONTATTI is filled as soon as its connection string is set. CONTTableAdapter gets its
        ' string right after, which is still before its first FillRIC.
        Me.CONTATTITableAdapter.Fill(Me.ContattiDS.CONTATTI)
        Me.CONTTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" _
       & G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER"
        ' Both flags are cleared, so a P_stato matching neither mode below leaves the form in
        ' neither insert nor view state.
        G_contnuo = False
        G_contvis = False
        Call azz_campi()
        If P_stato = "NUOVO" Then
            Call enable_campi()
            Call binda_campi()
            CONTATTIBindingSource.AddNew()
            CONTATTIBindingSource.MoveLast() ' on Mono AddNew leaves the old row current
            G_contnuo = True
            G_contvis = False
            Call azz_campi()
            ' CStr of a Date gives the short date in the current culture's format.
            editCO_DC.Text = CStr(Date.Today)
            editCO_INI1.Text = ""
            Call visdati()
            ' A requester code of 0 means none was passed, so the box is left empty rather than
            ' showing 0.
            If P_richi = 0 Then
                editCO_RICHI.Text = ""
            Else
                editCO_RICHI.Text = CStr(P_richi)
            End If
            editCO_RIC.Text = P_giorno
            editCO_INI2.Text = P_ora
            Me.ContDS.Clear()
            ' Constraints are switched off before FillRIC, so rows that break the typed table's
            ' keys or non-null rules do not raise an exception during the fill.
            Me.ContDS.EnforceConstraints = False
            ' Only a positive code loads the requester's earlier contacts into the grid.
            If P_richi >= 1 Then
                Me.CONTTableAdapter.FillRIC(Me.ContDS.CONTATTI, P_richi)
                grd_imm.Refresh()
            End If
            'gestione profilo
            profilo.Text = P_desprofilo
            editCO_PROFILO.Text = CStr(P_codprofilo)
            ' P_stato is switched to ANNULLA once the new row is prepared, so the shared value no
            ' longer reads NUOVO after Load.
            P_stato = "ANNULLA"
        End If
        If P_stato = "VISUAL" Or P_stato = "VISUALPLAN" Then
            Call enable_campi()
            Call binda_campi()
            G_contnuo = False
            G_contvis = True

            If P_stato = "VISUAL" Or P_stato = "VISUALPLAN" Then
                Try
                    ' If P_COID is not numeric, CInt throws before FillID runs. The Catch then
                    ' shows the message and leaves CONTATTI as the first Fill left it.
                    Me.CONTATTITableAdapter.FillID(Me.ContattiDS.CONTATTI, CInt(P_COID))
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
            Try
                Me.ContDS.EnforceConstraints = False
                ' Unlike the new-row path, this FillRIC runs even when P_richi is 0.
                Me.CONTTableAdapter.FillRIC(Me.ContDS.CONTATTI, P_richi)
                grd_imm.Refresh()
            Catch ex As Exception
                MsgBox(">>> " & Err.Description)
            End Try
            ' visdati reads editCO_RICHI, so it runs after the record has been filled.
            Call visdati()
            'gestione profilo
            If IsNumeric(editCO_PROFILO.Text) = True Then profilo.Text = CStr(leggiprof(CInt(editCO_PROFILO.Text)))
        End If

        'si scrive sulla status bar
        stb00.Panels("stb01").Text = "Utente : " & Azi_user
        ' The user and date are written once at load time and not refreshed by this code.
        stb00.Panels("stb02").Text = CStr(Date.Now.Date)

    End Sub
    ''' <summary>
    ''' Returns the PROFILO text of the PROFILOAG row whose ID equals cod, or an empty string when
    ''' no row matches. It opens and disposes its own connection instead of using an adapter's. If
    ''' several rows match, each overwrites prod, so the last one read wins. An error while reading
    ''' is swallowed, and whatever was read so far is returned. The return type is Object, so
    ''' callers apply CStr.
    ''' </summary>
    Private Function leggiprof(ByVal cod As Integer) As Object
        Dim prod As String = ""
        Dim OleDbConn2 As New System.Data.OleDb.OleDbConnection()
        OleDbConn2.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" _
     & G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER"
        ' cod is an Integer, so the appended text holds only digits and an optional minus sign,
        ' for example ID=12.
        Dim sqst As String = "select ALL * from PROFILOAG WHERE ID=" & cod

        OleDbConn2.Open()
        Try
            OleDbConn2.InitializeLifetimeService()
        Catch ex As Exception
            MsgBox(">>> " & Err.Description)
        End Try

        Dim OleDbCmd2 As New System.Data.OleDb.OleDbCommand(sqst, OleDbConn2)
        Dim drd As OleDbDataReader
        drd = OleDbCmd2.ExecuteReader
        Try
            While drd.Read
                prod = CStr(drd("PROFILO"))
                ' Each row read pauses 100 ms and pumps the message loop. The form can therefore
                ' handle other events, clicks included, while the lookup runs.
                System.Threading.Thread.Sleep(100)
                Application.DoEvents()
            End While
        Catch ex As Exception

        End Try
        OleDbCmd2.Dispose()
        drd.Close()
        drd.Dispose()
        OleDbConn2.Close()
        OleDbConn2.Dispose()
        Return prod
    End Function
    ''' <summary>
    ''' Fills the requester's name (desric) and phones (telric) from the client whose code is in
    ''' editCO_RICHI. The three controls are bound to CLIENTIBindingSource only for the lookup, and
    ''' the client is filled by code. editCO_RICHI is then bound back to CO_RICHI of the contact,
    ''' and the values are written back as plain text. Nothing happens when the box is not numeric,
    ''' for example when it is empty for a new row without a requester.
    ''' </summary>
    Private Sub visdati()
        'routine che popola il centro ceelare
        If IsNumeric(editCO_RICHI.Text) Then
            Dim CO As Integer
            Dim RAZ As String
            Dim TEL As String
            CO = CInt(editCO_RICHI.Text)
            editCO_RICHI.DataBindings.Clear()
            editCO_RICHI.DataBindings.Add("Text", CLIENTIBindingSource, "CODCLI")
            desric.DataBindings.Add("Text", CLIENTIBindingSource, "RAGCLI")
            telric.DataBindings.Add("Text", CLIENTIBindingSource, "TELCASA")
            Me.ViscliDS.Clear()
            Me.CLIENTITableAdapter.FillRIC(Me.ViscliDS.CLIENTI, CO)
            ' Exactly one match is required; both zero matches and several take the Else branch.
            If CLIENTIBindingSource.Count = 1 Then

                ' The values are read into locals before the bindings are cleared, so they can be
                ' written back once the controls stop following the client list.
                RAZ = desric.Text
                TEL = ""
                Try
                    TEL = telric.Text
                Catch ex As Exception
                    TEL = ""
                End Try

                Try
                    ' The cell, office and office-cell numbers are each appended after one space,
                    ' even when empty. A home number 0123 with three empty boxes therefore gives
                    ' 0123 followed by three spaces.
                    TEL = TEL & " " & Tcell.Text
                Catch ex As Exception
                    TEL = TEL
                End Try

                Try
                    TEL = TEL & " " & Tuff.Text
                Catch ex As Exception
                    TEL = TEL
                End Try

                Try
                    TEL = TEL & " " & Celluff.Text
                Catch ex As Exception
                    TEL = TEL
                End Try

                'rimetto nella posizione originaria
                editCO_RICHI.DataBindings.Clear()
                desric.DataBindings.Clear()
                telric.DataBindings.Clear()
                ' Only editCO_RICHI goes back to the contact row. desric and telric stay unbound
                ' and keep the copied text, so binding does not write them into the contact.
                editCO_RICHI.DataBindings.Add("Text", CONTATTIBindingSource, "CO_RICHI")
                desric.Text = RAZ
                telric.Text = TEL
            Else
                editCO_RICHI.DataBindings.Clear()
                desric.DataBindings.Clear()
                telric.DataBindings.Clear()
                editCO_RICHI.DataBindings.Add("Text", CONTATTIBindingSource, "CO_RICHI")
                ' The message appears only in view mode; while a new entry is made, a missing
                ' client passes without a message.
                If G_contvis = True Then MsgBox("Prospect/Cliente cancellato")
            End If
        End If


    End Sub
    ''' <summary>
    ''' Starts a new contact row unless one is already being entered or an existing one is shown;
    ''' each guard warns and leaves the form unchanged. It follows the new-row steps of Load, but
    ''' does not take the requester, day, time or profile from the shared values.
    ''' </summary>
    Private Sub btn_nuovo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_nuovo.Click
        If G_contnuo = True Then
            MsgBox("Fase nuovo inserimento iniziata")
            Exit Sub
        ElseIf G_contvis = True Then
            MsgBox("Vase di ricerca iniziata")
            Exit Sub
        End If
        Call enable_campi()
        Call binda_campi()
        CONTATTIBindingSource.AddNew()
        CONTATTIBindingSource.MoveLast() ' on Mono AddNew leaves the old row current
        G_contnuo = True
        G_contvis = False
        editCO_DC.Text = CStr(Date.Today)
        editCO_RIC.Text = ""
        Call azz_campi()
    End Sub

    ''' <summary>
    ''' The dialog hands its result back with Hide. Windows then ends ShowDialog with Cancel and enables
    ''' the caller's windows again; Mono does the latter only for a dialog closed with a DialogResult.
    ''' </summary>
    Private Sub appuntamenti_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' Only a missing result is replaced; a DialogResult set before hiding is kept.
        If Not Me.Visible AndAlso Me.Modal AndAlso Me.DialogResult = DialogResult.None Then Me.DialogResult = DialogResult.Cancel
    End Sub
End Class
