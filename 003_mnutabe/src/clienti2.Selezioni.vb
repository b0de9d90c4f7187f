' Selects clients and their sent promotions from the CRM database using the filters on the
' clienti2 form, copies each match into the ST_CONTATTI table of a separate archive database, and
' then opens a report window. btn_promo_Click builds the WHERE clause one filter at a time, adding
' each positional ? parameter to a list in the same order as its placeholder. It picks the FROM
' clause according to which of the two service fields is filled. The other handlers keep those
' filter fields consistent: F3 opens lookup dialogs that fill a description and sometimes a
' companion code, focus changes toggle a yellow highlight, and clearing a description clears its
' code. A code typed into editCODFAS is looked up in TB_FASCIA to fill editFASCIA.
Imports Utility
Imports System.Data.OleDb
Partial Public Class clienti2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the selection in stages: it builds the filter text and parameter list, picks the join
    ''' from the service fields, empties ST_CONTATTI in the archive database, inserts one numbered
    ''' row per result, and finally shows the report dialog. The order of parameters in the list
    ''' must match the order of the ? placeholders in the SQL, because OleDb binds them by position.
    ''' </summary>
    Private Sub btn_promo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_promo.Click
        Dim conn As New OleDbConnection
        Dim conn_arc As New OleDbConnection
        Dim cmd_promo As OleDb.OleDbCommand
        Dim cmd_insert As OleDb.OleDbCommand
        Dim w_condizione As String = ""
        Dim parametri As New List(Of Object)
        Dim xcod_cli1 As Integer
        Dim xcod_cli2 As Integer
        Dim rs_promo As OleDb.OleDbDataReader
        Dim lista_destinazioni As ArrayList
        Dim lista_righe As ArrayList
        Dim rs_clifor As OleDb.OleDbDataReader
        Dim conta_rec As Integer
        Dim w_stringasql As String
        Dim ritorno As st_documento
        Dim w_nome As String
        Dim w_appo As String
        Dim xrighe As Integer
        Dim w_stringa As String
        If CodRag1.Checked = True Then
            Try
                ' The implicit conversion from text throws on empty or non-numeric input, so such
                ' a bound becomes 0.
                xcod_cli1 = Cod1.Text
            Catch ex As Exception
                xcod_cli1 = 0
            End Try
            Try
                xcod_cli2 = Cod2.Text
            Catch ex As Exception
                xcod_cli2 = 0
            End Try

            ' Both bounds empty selects every code from 1 to 99999. Only one empty does not: Cod1
            ' "10" with Cod2 "" gives 10 > 0, which is rejected below.
            If xcod_cli1 = 0 And xcod_cli2 = 0 Then
                xcod_cli1 = 1
                xcod_cli2 = 99999
            End If
            If xcod_cli1 > xcod_cli2 Then
                MsgBox("Selezione codice errata")
                Exit Sub
            End If

            ' Code bounds are already Integers, so they are written straight into the SQL text and
            ' add no parameter.
            w_condizione = "(CLIENTI.CODCLI >=" & xcod_cli1 & " AND CLIENTI.CODCLI <=" & xcod_cli2 & ")"
        End If
        If CodRag2.Checked = True Then
            ' Compares the names as strings, so "B" to "A" is rejected but "A" to "B" passes.
            ' Unlike the code branch, these bounds become two ? parameters.
            If Cod1.Text > Cod2.Text Then
                MsgBox("Selezione nominativo errata")
                Exit Sub
            End If
            w_condizione = "(CLIENTI.RAGCLI >=? AND CLIENTI.RAGCLI <=?)"
            parametri.Add(Cod1.Text)
            parametri.Add(Cod2.Text)
        End If
        ' Only one service filter may be used, because each one selects a different FROM clause
        ' below and adds a condition on its own table.
        If Trim(serinuso.Text) <> "" And Trim(serpro.Text) <> "" Then
            MsgBox("Inserire 'Servizi in uso' o 'Servizi richiesti'", MsgBoxStyle.Critical, "A T T E N Z I O N E")
            Exit Sub
        End If


        ' Each filter below follows the same pattern: it starts the condition or appends it with
        ' AND, then adds its value to parametri right away so the positions stay aligned.
        If Trim(cit1.Text) <> "" Then
            If Trim(w_condizione) = "" Then
                w_condizione = "(CLIENTI.CITCLI =?)"
            Else
                w_condizione = w_condizione & " AND (CLIENTI.CITCLI =?)"
            End If
            parametri.Add(cit1.Text)
        End If
        If Trim(pr.Text) <> "" Then
            If Trim(w_condizione) = "" Then
                w_condizione = "(CLIENTI.PR =?)"
            Else
                w_condizione = w_condizione & " AND (CLIENTI.PR =?)"
            End If
            parametri.Add(pr.Text)
        End If
        If Trim(Tcodage.Text) <> "" Then
            If Trim(w_condizione) = "" Then
                w_condizione = "(CLIENTI.AGENTE =?)"
            Else
                w_condizione = w_condizione & " AND (CLIENTI.AGENTE =?)"
            End If
            ' Val turns the agent text into a number, so "12abc" binds 12 and non-numeric text
            ' binds 0.
            parametri.Add(Val(Tcodage.Text))
        End If

        If Trim(destipo.Text) <> "" Then
            If Trim(w_condizione) = "" Then
                w_condizione = "(CLIENTI.TIPO =?)"
            Else
                w_condizione = w_condizione & " AND (CLIENTI.TIPO =?)"
            End If
            parametri.Add(destipo.Text)
        End If
        If Trim(settore.Text) <> "" Then
            If Trim(w_condizione) = "" Then
                w_condizione = "(CLIENTI.SETTORE =?)"
            Else
                w_condizione = w_condizione & " AND (CLIENTI.SETTORE =?)"
            End If
            parametri.Add(settore.Text)
        End If
        If Trim(soddisfazione.Text) <> "" Then
            If Trim(w_condizione) = "" Then
                w_condizione = "(CLIENTI.SODDISF =?)"
            Else
                w_condizione = w_condizione & " AND (CLIENTI.SODDISF =?)"
            End If
            parametri.Add(soddisfazione.Text)
        End If
        If Trim(serpro.Text) <> "" Then
            If Trim(w_condizione) = "" Then
                w_condizione = "(SERPRO.SPCOD =?)"
            Else
                w_condizione = w_condizione & " AND (SERPRO.SPCOD =?)"
            End If
            ' The condition is switched on by the description field, but the bound value is the
            ' code in codserpro. That code is filled by the F3 lookup, and Val gives 0 if it is
            ' empty.
            parametri.Add(Val(codserpro.Text))
        End If
        If Trim(serinuso.Text) <> "" Then
            If Trim(w_condizione) = "" Then
                w_condizione = "(SERVIZI.SERCOD =?)"
            Else
                w_condizione = w_condizione & " AND (SERVIZI.SERCOD =?)"
            End If
            parametri.Add(Val(codserinuso.Text))
        End If

        w_stringa = "SELECT CLIENTI.CODCLI, CLIENTI.RAGCLI, CLIENTI.CITCLI, CLIENTI.PR, CLIENTI.AGENTE, CLIENTI.TIPO, CLIENTI.SETTORE, CLIENTI.SODDISF, "
        w_stringa = w_stringa & "PROMOINVIATE.PR_CLI, PROMOINVIATE.PR_NOME, PROMOINVIATE.PR_NOTE, TB_PROMO.PROM_DATA "
        ' With a service in use, the clients join SERVIZI, and PROMOINVIATE is reached through the
        ' service's client.
        If Trim(serinuso.Text) <> "" Then
            w_stringa = w_stringa & ", SERVIZI.SERDES, SERVIZI.SERCOD "
            w_stringa = w_stringa & "FROM ((CLIENTI INNER JOIN SERVIZI ON CLIENTI.CODCLI = SERVIZI.SERCLI) INNER JOIN PROMOINVIATE ON SERVIZI.SERCLI = PROMOINVIATE.PR_CLI) INNER JOIN TB_PROMO ON PROMOINVIATE.PR_NOME = TB_PROMO.PROM_DESCRI "
        End If
        ' With a requested service, the clients join SERPRO before the promotions, and
        ' SERPRO.SPCOD becomes available for its filter.
        If Trim(serpro.Text) <> "" Then
            w_stringa = w_stringa & ", SERPRO.SPDES, SERPRO.SPCOD "
            w_stringa = w_stringa & "FROM (CLIENTI INNER JOIN SERPRO ON CLIENTI.CODCLI = SERPRO.SPCLI) INNER JOIN (PROMOINVIATE INNER JOIN TB_PROMO ON PROMOINVIATE.PR_NOME = TB_PROMO.PROM_DESCRI) ON SERPRO.SPCLI = PROMOINVIATE.PR_CLI "
        End If
        ' With neither service filter, the clients join their sent promotions and promotion dates
        ' directly.
        If Trim(serinuso.Text) = "" And Trim(serpro.Text) = "" Then
            w_stringa = w_stringa & "FROM CLIENTI INNER JOIN (PROMOINVIATE INNER JOIN TB_PROMO ON PROMOINVIATE.PR_NOME = TB_PROMO.PROM_DESCRI) ON CLIENTI.CODCLI = PROMOINVIATE.PR_CLI "
        End If

        ' The WHERE clause carries whatever conditions were collected above.
        w_stringa = w_stringa & " WHERE " & w_condizione

        ' Opens the CRM database that holds the clients, services and promotions being read.
        conn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
        conn.Open()

        ' The second connection points to the archive database at a fixed path, where ST_CONTATTI
        ' receives the results.
        conn_arc.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & "C:\BRINEBEX.NET\arc" & "\STFATTURE.mdb" & _
            ";Persist Security Info=True;"
        conn_arc.Open()

        Try
            ' If either call throws, both connections are closed before leaving, so nothing stays
            ' open.
            conn.InitializeLifetimeService()
        Catch ex As Exception
            MsgBox(">>> " & Err.Description)
            conn_arc.Close()
            conn.Close()
            Exit Sub
        End Try
        Try
            conn_arc.InitializeLifetimeService()
        Catch ex As Exception
            MsgBox(">>> " & Err.Description)
            conn_arc.Close()
            conn.Close()
            Exit Sub
        End Try

        cmd_promo = New OleDb.OleDbCommand(w_stringa, conn)
        For Each valore As Object In parametri
            cmd_promo.Parameters.AddWithValue("?", valore)
        Next
        cmd_insert = New OleDb.OleDbCommand
        cmd_insert.Connection = conn_arc
        lista_destinazioni = New ArrayList
        lista_righe = New ArrayList
        w_nome = ""
        conta_rec = 0
        ' Checks whether ST_CONTATTI already has rows before filling it.
        w_stringasql = "SELECT ALL * FROM ST_CONTATTI"
        cmd_insert.CommandText = w_stringasql
        cmd_insert.ExecuteNonQuery()
        rs_clifor = cmd_insert.ExecuteReader
        rs_clifor.Read()
        ' HasRows is a Boolean, and True converts to -1 in VB, so "xrighe < 0" means the table was
        ' not empty.
        xrighe = rs_clifor.HasRows
        If xrighe < 0 Then
            rs_clifor.Close()
            ' Deletes all earlier rows, so the table ends up holding only this run's results.
            w_stringasql = "DELETE FROM ST_CONTATTI"
            cmd_insert.CommandText = w_stringasql
            cmd_insert.ExecuteNonQuery()
            rs_clifor = cmd_insert.ExecuteReader
            rs_clifor.Close()
        Else
            rs_clifor.Close()
        End If

        rs_promo = cmd_promo.ExecuteReader
        ' The button stays disabled while rows are copied, because DoEvents in the loop would
        ' otherwise let a second click start a new run.
        btn_promo.Enabled = False
        Try

            While rs_promo.Read
                ' Each result row becomes one ST_CONTATTI row with id numbered from 0 upward,
                ' holding the promotion date, the promotion name and the client name.
                w_stringasql = "INSERT INTO ST_CONTATTI (id,ST_DATAAPP,ST_PROP,ST_NOTE) VALUES (?, ?, ?, ?)"
                cmd_insert.Parameters.Clear()
                cmd_insert.Parameters.AddWithValue("?", conta_rec)
                cmd_insert.Parameters.AddWithValue("?", rs_promo("PROM_DATA"))
                ' A null value is copied as an empty string, so the loop goes on to the next row.
                w_appo = rs_promo("PR_NOME").ToString()
                cmd_insert.Parameters.AddWithValue("?", w_appo)
                w_appo = rs_promo("RAGCLI").ToString()
                ' Mid keeps at most the first 60 characters, so a 75-character name is cut to 60
                ' and shorter names are unchanged.
                cmd_insert.Parameters.AddWithValue("?", Mid(w_appo, 1, 60))
                cmd_insert.CommandText = w_stringasql
                cmd_insert.ExecuteNonQuery()
                conta_rec = conta_rec + 1

                Application.DoEvents()
            End While
        Catch ex As Exception
            MessageBox.Show("Errore: " & Err.Description)
        End Try
        btn_promo.Enabled = True
        cmd_promo.Dispose()
        rs_promo.Close()
        rs_promo.Dispose()
        cmd_insert.Dispose()
        conn_arc.Close()
        conn.Close()
        ' The report dialog opens only after both connections are closed, with the title and
        ' report file set before ShowDialog.
        ritorno = New st_documento
        ritorno.P_titrep = "Elenco promozioni"
        ritorno.P_nomerep = "st_promoagenzia.rpt"
        ritorno.ShowDialog()
    End Sub

    ''' <summary>
    ''' Looks up the typed code in TB_FASCIA and writes its description into editFASCIA. It does
    ''' this on every change of the text, so each keystroke opens a new connection.
    ''' </summary>
    Private Sub editCODFAS_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editCODFAS.TextChanged
        If IsDBNull(editCODFAS.Text) = True Then Exit Sub
        If Trim(editCODFAS.Text) = "" Then Exit Sub
        Dim conn As New OleDbConnection

        conn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
        Dim sql As String = "select ALL * from TB_FASCIA WHERE ID =?"
        conn.Open()
        Dim lista_scadenze As New ArrayList
        Try
            conn.InitializeLifetimeService()
        Catch ex As Exception
            MsgBox(">>> " & Err.Description)
        End Try
        Dim sqlComm As New OleDbCommand(sql, conn)
        ' Val binds the leading numeric part of the text, so "7x" looks up ID 7 and non-numeric
        ' text looks up ID 0.
        sqlComm.Parameters.AddWithValue("?", Val(editCODFAS.Text))
        Dim promo_scad As OleDb.OleDbDataReader
        Dim rataIVA As New ArrayList

        promo_scad = sqlComm.ExecuteReader

        Try
            ' If several rows match, the last non-null TI_DESC is the one left in editFASCIA. If
            ' none match, editFASCIA keeps its previous text.
            While promo_scad.Read
                If IsDBNull(promo_scad("TI_DESC")) = False Then
                    editFASCIA.Text = promo_scad("TI_DESC")
                End If
                ' Pauses 100 ms per row read, and DoEvents keeps the form repainting during that
                ' time.
                Threading.Thread.Sleep(100)
                Application.DoEvents()
            End While

        Catch ex As Exception
            MessageBox.Show("Errore: " & Chr(13) & Err.Description)
        End Try


        sqlComm.Dispose()
        promo_scad.Close()
        promo_scad.Dispose()
        conn.Close()
    End Sub

    ''' <summary>
    ''' The filter fields use a yellow background while they have focus, and their Leave handlers
    ''' set it back to Gainsboro.
    ''' </summary>
    Private Sub fascia_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fascia.Enter
        fascia.BackColor = Color.Yellow
    End Sub

    Private Sub fascia_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles fascia.KeyDown
        ' F3 opens the band lookup dialog for the current AZI_codice and AZI_user. Its "ANNULLA"
        ' result clears both the description and editCODF, and any other result fills both.
        If e.KeyCode = Keys.F3 Then
            Dim ricerca = New Dia_fascia
            ricerca = New Dia_fascia
            ricerca.AZI_codice = AZI_codice
            ricerca.AZI_user = AZI_user
            ricerca.ShowDialog()

            If ricerca.P_fascia = "ANNULLA" Then
                fascia.Text = ""
                editCODF.Text = ""
            Else
                fascia.Text = ricerca.P_fascia
                editCODF.Text = ricerca.P_codfas
            End If
        End If
    End Sub

    Private Sub fascia_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fascia.Leave
        fascia.BackColor = Color.Gainsboro
    End Sub

    Private Sub fascia_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fascia.TextChanged
        ' Emptying the band description also empties its code, so no code remains without a
        ' description.
        If Trim(fascia.Text) = "" Then editCODF.Text = ""
    End Sub

    Private Sub settore_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles settore.Enter
        settore.BackColor = Color.Yellow
    End Sub

    Private Sub settore_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles settore.KeyDown
        ' F3 fills settore from the sector lookup, and "ANNULLA" clears it. btn_promo_Click
        ' filters CLIENTI.SETTORE on this text directly.
        If e.KeyCode = Keys.F3 Then
            Dim ricerca = New Dia_settore
            ricerca = New Dia_settore
            ricerca.AZI_codice = AZI_codice
            ricerca.AZI_user = AZI_user
            ricerca.ShowDialog()

            If ricerca.P_settore = "ANNULLA" Then
                settore.Text = ""
            Else
                settore.Text = ricerca.P_settore
            End If
        End If
    End Sub

    Private Sub settore_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles settore.Leave
        settore.BackColor = Color.Gainsboro
    End Sub

    Private Sub settore_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles settore.TextChanged

    End Sub

    Private Sub soddisfazione_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles soddisfazione.Enter
        soddisfazione.BackColor = Color.Yellow
    End Sub

    Private Sub soddisfazione_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles soddisfazione.KeyDown
        ' F3 fills soddisfazione from the satisfaction lookup, and "ANNULLA" clears it. The text
        ' is used as is in the SODDISF filter.
        If e.KeyCode = Keys.F3 Then
            Dim ricerca = New Dia_soddis
            ricerca = New Dia_soddis
            ricerca.AZI_codice = AZI_codice
            ricerca.AZI_user = AZI_user
            ricerca.ShowDialog()
            If ricerca.P_soddis = "ANNULLA" Then
                soddisfazione.Text = ""
            Else
                soddisfazione.Text = ricerca.P_soddis
            End If
        End If
    End Sub

    Private Sub soddisfazione_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles soddisfazione.Leave
        soddisfazione.BackColor = Color.Gainsboro
    End Sub

    Private Sub soddisfazione_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles soddisfazione.TextChanged

    End Sub

    Private Sub pr_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pr.Enter
        pr.BackColor = Color.Yellow
    End Sub

    Private Sub pr_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pr.Leave
        pr.BackColor = Color.Gainsboro
    End Sub

    Private Sub pr_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pr.TextChanged

    End Sub

    Private Sub destipo_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles destipo.Leave
        destipo.BackColor = Color.Gainsboro
    End Sub

    Private Sub destipo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles destipo.TextChanged
    End Sub

    Private Sub serinuso_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles serinuso.Enter
        serinuso.BackColor = Color.Yellow
    End Sub

    Private Sub serinuso_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles serinuso.KeyDown
        ' F3 fills the service description and its code in codserinuso, which btn_promo_Click
        ' binds to SERVIZI.SERCOD. "ANNULLA" clears both fields.
        If e.KeyCode = Keys.F3 Then
            Dim ricerca = New Dia_servizi
            ricerca = New Dia_servizi
            ricerca.AZI_codice = AZI_codice
            ricerca.AZI_user = AZI_user
            ricerca.ShowDialog()
            If ricerca.P_tsservizi = "ANNULLA" Then
                serinuso.Text = ""
                codserinuso.Text = ""
            Else
                serinuso.Text = ricerca.P_tsdescri
                codserinuso.Text = ricerca.P_codid
            End If
        End If
    End Sub

    Private Sub serinuso_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles serinuso.Leave
        serinuso.BackColor = Color.Gainsboro
    End Sub

    Private Sub serinuso_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles serinuso.TextChanged
        ' Clearing the description also clears codserinuso, so the two fields stay in step.
        If Trim(serinuso.Text) = "" Then codserinuso.Text = ""
    End Sub

    Private Sub serpro_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles serpro.Enter
        serpro.BackColor = Color.Yellow
    End Sub

    Private Sub serpro_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles serpro.KeyDown
        ' This uses the same service lookup as serinuso, but fills serpro and codserpro, which
        ' feed the SERPRO.SPCOD filter.
        If e.KeyCode = Keys.F3 Then
            Dim ricerca = New Dia_servizi
            ricerca = New Dia_servizi
            ricerca.AZI_codice = AZI_codice
            ricerca.AZI_user = AZI_user
            ricerca.ShowDialog()

            If ricerca.P_tsservizi = "ANNULLA" Then
                serpro.Text = ""
                codserpro.Text = ""
            Else
                serpro.Text = ricerca.P_tsdescri
                codserpro.Text = ricerca.P_codid
            End If
        End If
    End Sub

    Private Sub serpro_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles serpro.Leave
        serpro.BackColor = Color.Gainsboro
    End Sub

    Private Sub serpro_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles serpro.TextChanged
        ' Clearing serpro also clears codserpro, so no requested-service code remains without a
        ' description.
        If Trim(serpro.Text) = "" Then codserpro.Text = ""
    End Sub

End Class
