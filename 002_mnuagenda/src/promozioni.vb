' Manages marketing promotions and the clients they target in one Windows form, reading and
' writing an Access CRM database through OLE DB. Clients are chosen with filter boxes and shown in
' grd_clienti through PROMOINVIATEBindingSource, and PROMOINVIATETableAdapter saves them. Two
' flags drive the flow: G_promnew marks a new promotion being filled in, and G_promvis marks a
' saved promotion loaded with F3. A search rebuilds the grid from CLIENTI in leggicli. Loading a
' saved promotion fills PROMOINVIATE by name, then completes each row from CLIENTI through
' caricacli. The grid can be e-mailed as blind copies, printed through a report table or exported
' as an XML spreadsheet, and G_idmail and TB_PROMO link the sent message to the promotion.
Imports System.Data.OleDb

Public Class promozioni
    ''' <summary>
    ''' Set while a new promotion is being filled in after Nuovo. It blocks Ricerca, and F3 on the
    ''' promotion box then only refills the header boxes. Salva and Annulla clear it.
    ''' </summary>
    Dim G_promnew As Boolean
    ''' <summary>
    ''' Set once a saved promotion has been loaded through F3, so that a later F3 or Nuovo first
    ''' clears the grid through azzera. Only btn_nuovo sets it back to False.
    ''' </summary>
    Dim G_promvis As Boolean
    ''' <summary>
    ''' Service codes picked through F3 in the proposed and in-use service boxes. The search filters
    ''' on these codes, not on the box text, and a cancelled pick sets them to 0.
    ''' </summary>
    Dim G_codserpro As Integer
    Dim G_codserinuso As Integer
    ''' <summary>
    ''' Band code from the F3 picker, used by the search in place of the band text.
    ''' </summary>
    Dim G_codfascia As Integer
    ''' <summary>
    ''' Message id linked to the shown promotion, 0 when none. The double-click viewer reads it.
    ''' </summary>
    Dim G_idmail As Integer
    ''' <summary>
    ''' Set by the caller before the form is shown. Both values are passed on to every picker and
    ''' mail dialog this form opens.
    ''' </summary>
    Public AZI_User As String
    Public AZI_codice As String

    Private Sub promozioni_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Only the adapter's own connection is closed here, because every other query in the form
        ' opens and closes its own connection.
        PROMOINVIATETableAdapter.Connection.Close()
    End Sub

    Private Sub promozioni_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' G_azi is set before assegnadir is called. Every connection string in this form except
        ' the print one takes its folder from G_dir.
        G_azi = AZI_codice
        assegnadir()
        PROMOINVIATETableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + G_dir + "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=<db-password>"
        ' The form starts idle, neither inserting nor showing a promotion.
        G_promnew = False
        G_promvis = False
        ' Top-left alignment with wrapping lets long names and addresses span several lines in a
        ' cell.
        grd_clienti.DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopLeft
        grd_clienti.DefaultCellStyle.WrapMode = DataGridViewTriState.True
        ' The status bar shows the user and today's date.
        stb00.Panels("stb01").Text = "Utente : " + AZI_User
        stb00.Panels("stb02").Text = Date.Now.Date


    End Sub

    Private Sub editPROMO_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editPROMO.Enter
        editPROMO.BackColor = Color.Yellow
    End Sub

    Private Sub editPROMO_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles editPROMO.KeyDown
        ' F3 opens the promotion picker, whose fields fill the header boxes and channel buttons.
        ' The Twitter and Facebook buttons are only switched on here, never off.
        If e.KeyCode = Keys.F3 Then
            Dim dia_PROMO As New Utility.Dia_promozioni
            dia_PROMO = New Utility.Dia_promozioni
            dia_PROMO.AZI_codice = AZI_codice
            dia_PROMO.AZI_user = AZI_User
            dia_PROMO.ShowDialog()
            editPROMO.Text = dia_PROMO.P_nome
            editCODPRO.Text = dia_PROMO.P_codid
            If dia_PROMO.P_tel Then
                fl_protel.Checked = True
            Else
                fl_protel.Checked = False
            End If
            If dia_PROMO.P_mail Then
                fl_promail.Checked = True
            Else
                fl_promail.Checked = False
            End If
            If dia_PROMO.P_posta Then
                fl_proposta.Checked = True
            Else
                fl_proposta.Checked = False
            End If
            If dia_PROMO.P_twitter Then
                fl_twitter.Checked = True
            End If
            If dia_PROMO.P_facebook Then
                fl_facebook.Checked = True
            End If
            ' While a new promotion is being inserted, a pick only changes the header, and the
            ' grid keeps the rows being entered.
            If G_promnew Then
            Else
                ' With no name there is nothing to load.
                If Trim(editPROMO.Text) = "" Then
                    MsgBox("Selezionare una promozione")
                    Return
                End If
                ' The message id comes from the picker here, while Ricerca reads it from TB_PROMO
                ' instead.
                G_idmail = dia_PROMO.P_promidmail
                ' Mono's grid loses its rows when its list is refilled while bound: it is unbound meanwhile.
                grd_clienti.DataSource = Nothing
                ' PROMOINVIATE rows are loaded by promotion name. Each row holds the client code
                ' in PR_CLI, which the detail loop below uses.
                PROMOINVIATETableAdapter.FillPROMO(PROMOINVIATE_DS.PROMOINVIATE, editPROMO.Text)
                grd_clienti.DataSource = PROMOINVIATEBindingSource
                If PROMOINVIATEBindingSource.Count <= 0 Then
                    MsgBox("Nessuna promomozione creata con questo nome")
                    Return
                End If
                ' When a promotion was already shown, azzera empties the table just filled and the
                ' header boxes. The same pick is then applied and loaded again.
                If G_promvis Then
                    azzera()
                    editPROMO.Text = dia_PROMO.P_nome
                    editCODPRO.Text = dia_PROMO.P_codid
                    G_idmail = dia_PROMO.P_promidmail

                    If dia_PROMO.P_tel Then
                        fl_protel.Checked = True
                    Else
                        fl_protel.Checked = False
                    End If
                    If dia_PROMO.P_mail Then
                        fl_promail.Checked = True
                    Else
                        fl_promail.Checked = False
                    End If
                    If dia_PROMO.P_posta Then
                        fl_proposta.Checked = True
                    Else
                        fl_proposta.Checked = False
                    End If
                    grd_clienti.DataSource = Nothing ' as above
                    PROMOINVIATETableAdapter.FillPROMO(PROMOINVIATE_DS.PROMOINVIATE, editPROMO.Text)
                    grd_clienti.DataSource = PROMOINVIATEBindingSource
                    If PROMOINVIATEBindingSource.Count <= 0 Then
                        MsgBox("Nessuna promomozione creata con questo nome")
                        Return
                    End If
                End If
                Dim j As Integer
                Dim xsel As String
                grd_clienti.Refresh()
                ' RowCount includes the grid's new-record row, so one is taken off. With 3 clients
                ' RowCount is 4, and rows 0 to 2 are completed.
                Dim count As Integer = grd_clienti.RowCount - 1
                For j = 0 To count - 1
                    ' Str puts a leading space before a positive number, and Trim drops it, so
                    ' client 345 gives "CODCLI=345".
                    xsel = "CODCLI=" + Trim(Str(grd_clienti("PR_CLI", j).Value))
                    ' caricacli writes the client's name, city, phones, address, province, e-mail
                    ' and type into row j.
                    caricacli(xsel, j)
                Next
                editNUMCLI.Text = count
                ' From now on, a new F3 pick or Nuovo clears this promotion first.
                G_promvis = True
            End If
        End If
    End Sub

    Private Sub editPROMO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editPROMO.Leave
        editPROMO.BackColor = Color.Gainsboro
    End Sub

    Private Sub editPROMO_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles editPROMO.TextChanged

    End Sub

    Private Sub btn_search_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_search.Click
        ' Only one service filter can be used, because each one chooses a different join below.
        If Trim(editSERINUSO.Text) <> "" And Trim(editSERPRO.Text) <> "" Then
            MsgBox("Selezionare 'Servizi in uso' o 'Servizio proposti'", 0, "")
            Return
        End If
        Dim xsel, strsql As String

        ' The prompt appears only when the list holds two or more rows. A single row is dropped by
        ' leggicli without asking.
        If PROMOINVIATEBindingSource.Count > 1 Then
            Dim ritorno As Microsoft.VisualBasic.MsgBoxResult = MsgBox("Dati già presenti in griglia. Azzerare?", MsgBoxStyle.YesNo, "A T T E N Z I O N E")
            If ritorno = MsgBoxResult.Yes Then
                Dim conta As Integer = PROMOINVIATEBindingSource.Count
                Dim p As Integer
                PROMOINVIATEBindingSource.MoveFirst()
                ' Each RemoveCurrent drops the current item and the next one becomes current, so
                ' conta removals empty the list.
                For p = 1 To conta Step 1
                    PROMOINVIATEBindingSource.RemoveCurrent()
                Next
                grd_clienti.Refresh()
            Else
                Return
            End If
        End If

        ' Each non-empty box adds one condition joined with AND, and doubling quotes keeps a value
        ' such as L'Aquila one SQL string. For example, type A and city Roma give CLIENTI.TIPO='A'
        ' AND CLIENTI.CITCLI='Roma'.
        xsel = ""
        ' soltanto il tipo
        If Trim(editTIPO.Text) <> "" Then
            xsel = "CLIENTI.TIPO='" + Replace(editTIPO.Text, "'", "''") + "' "
        End If
        'soltanto la città
        If Trim(editCITCLI.Text) <> "" Then
            If Trim(xsel) = "" Then
                xsel = "CLIENTI.CITCLI='" & Replace(Trim(editCITCLI.Text), "'", "''") + "'"
            Else
                xsel = xsel & " AND CLIENTI.CITCLI='" & Replace(Trim(editCITCLI.Text), "'", "''") + "'"
            End If
        End If
        'soltanto la sigla della provincia
        If Trim(editPR.Text) <> "" Then
            If Trim(xsel) = "" Then
                xsel = "CLIENTI.PR='" & Replace(Trim(editPR.Text), "'", "''") + "'"
            Else
                xsel = xsel & " AND CLIENTI.PR='" & Replace(Trim(editPR.Text), "'", "''") + "'"
            End If
        End If
        'soltanto il settore
        If Trim(editSETTORE.Text) <> "" Then
            If Trim(xsel) = "" Then
                xsel = "CLIENTI.SETTORE='" & Replace(Trim(editSETTORE.Text), "'", "''") + "'"
            Else
                xsel = xsel & " AND CLIENTI.SETTORE='" & Replace(Trim(editSETTORE.Text), "'", "''") + "'"
            End If
        End If
        'soltanto la soddisfazione
        If Trim(editSODDISF.Text) <> "" Then
            If Trim(xsel) = "" Then
                ' Satisfaction is the only filter passed as a parameter. leggicli binds the
                ' trimmed box text to this placeholder only when the box is not empty, which is
                ' exactly when the ? is added.
                xsel = "CLIENTI.SODDISF=?"
            Else
                xsel = xsel & " AND CLIENTI.SODDISF=?"
            End If
        End If
        'soltanto la fascia
        If Trim(editFASCIA.Text) <> "" Then
            If Trim(xsel) = "" Then
                ' Band and both services compare numeric codes picked through F3. Text typed
                ' without F3 leaves the code at its last value or 0.
                xsel = "CLIENTI.FASCIA=" & G_codfascia & " "
            Else
                xsel = xsel & " AND CLIENTI.FASCIA=" & G_codfascia & " "
            End If
        End If
        'soltanto servizi in uso
        If Trim(editSERINUSO.Text) <> "" Then
            If Trim(xsel) = "" Then
                xsel = "SERVIZI.SERCOD=" & G_codserinuso & " "
            Else
                xsel = xsel & " AND SERVIZI.SERCOD=" & G_codserinuso & " "
            End If
        End If
        'soltanto servizi in PROPOSTO
        If Trim(editSERPRO.Text) <> "" Then
            If Trim(xsel) = "" Then
                xsel = "SERPRO.SPCOD=" & G_codserpro & " "
            Else
                xsel = xsel & " AND SERPRO.SPCOD=" & G_codserpro & " "
            End If
        End If

        ' With no filter at all, no query runs and the grid is not reloaded.
        If Trim(xsel) <> "" Then
            ' The select list depends on the service filter: proposed services join SERPRO,
            ' services in use join SERVIZI, and otherwise only CLIENTI is read. The conditions are
            ' wrapped in one WHERE clause.
            If Trim(editSERPRO.Text) <> "" Then
                strsql = "SELECT CLIENTI.CODCLI, CLIENTI.RAGCLI, CLIENTI.CITCLI, CLIENTI.PR, CLIENTI.FASCIA, CLIENTI.TIPO, CLIENTI.SETTORE, CLIENTI.SODDISF, CLIENTI.TELUFF, CLIENTI.CELLUFF, CLIENTI.INDCLI, CLIENTI.EMAIL, SERPRO.SPCOD, SERPRO.SPDES "
                strsql = strsql & "FROM CLIENTI INNER JOIN SERPRO ON CLIENTI.CODCLI = SERPRO.SPCLI "
                xsel = strsql & " WHERE (" + xsel + ")"
            End If
            If Trim(editSERINUSO.Text) <> "" Then
                strsql = "SELECT CLIENTI.CODCLI, CLIENTI.RAGCLI, CLIENTI.CITCLI, CLIENTI.PR, CLIENTI.FASCIA, CLIENTI.TIPO, CLIENTI.SETTORE, CLIENTI.SODDISF, CLIENTI.TELUFF, CLIENTI.CELLUFF, CLIENTI.INDCLI, CLIENTI.EMAIL, SERVIZI.SERDES, SERVIZI.SERCOD "
                strsql = strsql & "FROM CLIENTI INNER JOIN SERVIZI ON CLIENTI.CODCLI = SERVIZI.SERCLI "
                xsel = strsql & " WHERE (" + xsel + ")"
            End If
            If Trim(editSERPRO.Text) = "" And Trim(editSERINUSO.Text) = "" Then
                strsql = "SELECT CLIENTI.CODCLI, CLIENTI.RAGCLI, CLIENTI.CITCLI, CLIENTI.PR, CLIENTI.FASCIA, CLIENTI.TIPO, CLIENTI.SETTORE, CLIENTI.SODDISF, CLIENTI.TELUFF, CLIENTI.CELLUFF, CLIENTI.INDCLI, CLIENTI.EMAIL "
                strsql = strsql & "FROM CLIENTI "
                xsel = strsql & " WHERE (" + xsel + ")"
            End If
            leggicli(xsel)
        End If
    End Sub

    ''' <summary>
    ''' Runs the full query in criterio, empties the binding list, then adds one PROMOINVIATE row
    ''' per client with a non-null name and copies the client's details into the matching grid row.
    ''' </summary>
    Private Sub leggicli(ByVal criterio As String)
        ' Starts at 0 and counts the rows added. Because the list is emptied before the read and
        ' each row is appended at the end, grid row xRow is the table row just added.
        Dim xRow As Integer
        Dim cmd As System.Data.OleDb.OleDbCommand
        Dim strSQL As String = criterio
        Dim dataCN As New System.Data.OleDb.OleDbConnection()
        dataCN.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + G_dir + "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=<db-password>"
        dataCN.Open()
        Try
            dataCN.InitializeLifetimeService()
        Catch excp As Exception
            MsgBox(">>> " & Err.Description)
        End Try

        cmd = New System.Data.OleDb.OleDbCommand(strSQL, dataCN)
        ' The parameter is added only when the satisfaction box holds text, to match the single ?
        ' that btn_search puts in the query in that case.
        If Trim(editSODDISF.Text) <> "" Then cmd.Parameters.AddWithValue("SODDISF", Trim(editSODDISF.Text))
        Dim results As New ArrayList
        Dim data As New ArrayList()

        Me.Cursor = Cursors.WaitCursor
        ' Removing from the last item backwards empties the list, and the loop ends when Count
        ' reaches 0.
        PROMOINVIATEBindingSource.MoveLast()
        Do While PROMOINVIATEBindingSource.Count <> 0
            PROMOINVIATEBindingSource.RemoveCurrent()
            PROMOINVIATEBindingSource.MovePrevious()
        Loop
        PROMOINVIATEBindingSource.EndEdit()
        grd_clienti.Refresh()
        ' Mono's grid fails when its list grows under its new-record row: that row is off meanwhile.
        grd_clienti.AllowUserToAddRows = False
        Dim sqlReader As System.Data.OleDb.OleDbDataReader = cmd.ExecuteReader()
        Try
            While (sqlReader.Read())
                'se la ragione sociale è valida lo aggiungo come nuovo cliente
                If IsDBNull(sqlReader("RAGCLI")) = False Then
                    PROMOINVIATE_DS.PROMOINVIATE.Rows.Add(Trim(editCODPRO.Text) & Format(sqlReader("CODCLI"), "000000")) ' as AddNew, which Mono's grid can't follow
                    ' The row key is the promotion code followed by the client code in six digits.
                    ' For example, code "12" and client 345 give "12000345", and code "1" with
                    ' client 2345 can't give the same key.
                    grd_clienti("ID", xRow).Value = Trim(editCODPRO.Text) & Format(sqlReader("CODCLI"), "000000")
                    grd_clienti("RAGCLI", xRow).Value = sqlReader("RAGCLI")
                    grd_clienti("PR_NOME", xRow).Value = editPROMO.Text
                    ' Each optional column is copied only when it is not null, so a missing value
                    ' leaves the cell empty.
                    If IsDBNull(sqlReader("CODCLI")) = False Then
                        grd_clienti("PR_CLI", xRow).Value = sqlReader("CODCLI")
                    End If
                    If IsDBNull(sqlReader("CITCLI")) = False Then
                        grd_clienti("CITCLI", xRow).Value = sqlReader("CITCLI")
                    End If
                    If IsDBNull(sqlReader("TELUFF")) = False Then
                        grd_clienti("TELUFF", xRow).Value = sqlReader("TELUFF")
                    End If
                    If IsDBNull(sqlReader("CELLUFF")) = False Then
                        grd_clienti("CELLUFF", xRow).Value = sqlReader("CELLUFF")
                    End If
                    If IsDBNull(sqlReader("INDCLI")) = False Then
                        grd_clienti("INDCLI", xRow).Value = sqlReader("INDCLI")
                    End If
                    If IsDBNull(sqlReader("PR")) = False Then
                        grd_clienti("PR", xRow).Value = sqlReader("PR")
                    End If
                    If IsDBNull(sqlReader("EMAIL")) = False Then
                        grd_clienti("EMAIL", xRow).Value = sqlReader("EMAIL")
                    End If
                    If IsDBNull(sqlReader("TIPO")) = False Then
                        grd_clienti("TIPO", xRow).Value = sqlReader("TIPO")
                    End If
                    xRow = xRow + 1
                End If
                ' DoEvents keeps the form repainting during a long read.
                Application.DoEvents()
            End While
        Catch excp As Exception
            MessageBox.Show("Errore: " & Err.Description)
        End Try

        grd_clienti.AllowUserToAddRows = True
        cmd.Dispose()
        sqlReader.Close()
        sqlReader.Dispose()
        dataCN.Close()
        ' editNUMCLI shows the clients added, not the rows the query returned, because rows with a
        ' null name are skipped.
        editNUMCLI.Text = xRow
        Me.Cursor = Cursors.Default
    End Sub


    ''' <summary>
    ''' Nuovo works on G_promnew and G_promvis. From idle it opens the new-promotion dialog, while
    ''' inserting it ignores the click, and from a shown promotion it clears the form before adding
    ''' a blank row.
    ''' </summary>
    Private Sub btn_nuovo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_nuovo.Click

        If G_promnew = False And G_promvis = False Then
            Dim dia_promonew As New instbpromo
            dia_promonew = New instbpromo
            dia_promonew.AZI_codice = AZI_codice
            dia_promonew.AZI_user = AZI_User
            dia_promonew.ShowDialog()
            ' The dialog gives "ANNULLA" as its name when cancelled. The form then goes back to
            ' idle with an empty table.
            If dia_promonew.P_nome = "ANNULLA" Then
                G_promnew = False
                G_promvis = False
                PROMOINVIATEBindingSource.CancelEdit()
                grd_clienti.Refresh()
                PROMOINVIATE_DS.Clear()

                Return
            End If
            editPROMO.Text = dia_promonew.P_nome
            editCODPRO.Text = dia_promonew.P_codid
            If dia_promonew.P_tel Then
                fl_protel.Checked = True
            Else
                fl_protel.Checked = False
            End If
            If dia_promonew.P_mail Then
                fl_promail.Checked = True
            Else
                fl_promail.Checked = False
            End If
            If dia_promonew.P_posta Then
                fl_proposta.Checked = True
            Else
                fl_proposta.Checked = False
            End If
            If dia_promonew.P_twitter Then
                fl_twitter.Checked = True
            End If
            If dia_promonew.P_facebook Then
                fl_facebook.Checked = True
            End If
            ' The grid's pending edit is committed before the new row is added to the list.
            grd_clienti.EndEdit()
            grd_clienti.AllowUserToAddRows = False
            ' AddNew adds one empty PROMOINVIATE row for the user to fill, and only Salva writes
            ' it.
            PROMOINVIATEBindingSource.AddNew()
            PROMOINVIATEBindingSource.MoveLast() ' on Mono AddNew leaves the old row current
            grd_clienti.AllowUserToAddRows = True
            G_promnew = True
            G_promvis = False
            Return

        End If
        If G_promnew Then
            Return
        End If
        If G_promvis Then
            ' Coming from a shown promotion, azzera clears the grid and the header boxes, so the
            ' new row starts without a promotion name or code.
            azzera()
            grd_clienti.AllowUserToAddRows = False
            PROMOINVIATEBindingSource.AddNew()
            PROMOINVIATEBindingSource.MoveLast() ' on Mono AddNew leaves the old row current
            grd_clienti.AllowUserToAddRows = True
            G_promnew = True
            G_promvis = False
            Return
        End If
    End Sub

    Private Sub btn_salva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_salva.Click
        ' EndEdit commits the row being edited, and Update writes the table's inserted, changed
        ' and deleted rows. AcceptChanges then marks every row unchanged before azzera clears the
        ' form.
        PROMOINVIATEBindingSource.EndEdit()
        PROMOINVIATETableAdapter.Update(PROMOINVIATE_DS.PROMOINVIATE)
        PROMOINVIATE_DS.AcceptChanges()
        azzera()
        ' A saved new promotion ends its insertion, as btn_ann does.
        G_promnew = False
    End Sub

    Private Sub btn_ricerca_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ricerca.Click
        ' Ricerca loads the promotion named in editPROMO without the picker. It is refused while a
        ' new promotion is being inserted.
        If G_promnew Then
            MsgBox("Fase di inbserimento attiva." & vbCr & "Salvare o chiudere la promozione visualizzata")
            Return
        End If
        If Trim(editPROMO.Text) = "" Then
            MsgBox("Selezionare una promozione")
            Return
        End If
        ' The adapter is filled by the promotion name, not by the code in editCODPRO. The designer
        ' sets ClearBeforeFill, so earlier grid rows are replaced.
        ' Mono's grid loses its rows when its list is refilled while bound: it is unbound meanwhile.
        grd_clienti.DataSource = Nothing
        PROMOINVIATETableAdapter.FillPROMO(PROMOINVIATE_DS.PROMOINVIATE, editPROMO.Text)
        grd_clienti.DataSource = PROMOINVIATEBindingSource
        If PROMOINVIATEBindingSource.Count <= 0 Then
            MsgBox("Nessuna promomozione creata con questo nome")
            Return
        End If

        ' The code and the linked message are those of the promotion of that name, as F3 gives
        ' them; with duplicate names the newest row wins, as in instbpromo.
        editCODPRO.Text = ""
        G_idmail = 0
        Dim cn As New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + G_dir + "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=<db-password>")
        Dim cm As New System.Data.OleDb.OleDbCommand("SELECT ID, PROM_IDMAIL FROM TB_PROMO WHERE PROM_NOME=? ORDER BY ID", cn)
        cm.Parameters.AddWithValue("?", editPROMO.Text)
        cn.Open()
        Dim rd As System.Data.OleDb.OleDbDataReader = cm.ExecuteReader()
        While rd.Read()
            editCODPRO.Text = rd("ID")
            ' A null link is read as 0, which the double-click viewer takes as no message.
            If IsDBNull(rd("PROM_IDMAIL")) = False Then G_idmail = rd("PROM_IDMAIL") Else G_idmail = 0
        End While
        rd.Close()
        cm.Dispose()
        cn.Close()

        Dim j As Integer
        Dim xsel As String
        grd_clienti.Refresh()
        ' This is the same completion as after F3: the count leaves out the new-record row, and
        ' each PROMOINVIATE row gets its client details from CLIENTI.
        Dim count As Integer = grd_clienti.RowCount - 1
        For j = 0 To count - 1
            xsel = "CODCLI=" + Trim(Str(grd_clienti("PR_CLI", j).Value))
            caricacli(xsel, j)
        Next
        ' editNUMCLI shows the number of promotion rows loaded.
        editNUMCLI.Text = count

    End Sub

    ''' <summary>
    ''' Writes the clients matching criterio into grid rows from rig onwards, one row per client
    ''' with a name. rig is passed by value, so the caller's index does not move. Callers pass one
    ''' client code, so one row is filled.
    ''' </summary>
    Private Sub caricacli(ByVal criterio As String, ByVal rig As Integer)
        Dim cmd As System.Data.OleDb.OleDbCommand
        ' criterio is inserted as it is, so callers must give a whole condition such as
        ' CODCLI=345.
        Dim strSQL As String = "select ALL * from CLIENTI WHERE " & criterio & " ORDER BY RAGCLI"
        Dim dataCN As New System.Data.OleDb.OleDbConnection()
        dataCN.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + G_dir + "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=<db-password>"
        dataCN.Open()
        Try
            dataCN.InitializeLifetimeService()
        Catch excp As Exception
            MsgBox(">>> " & Err.Description)
        End Try

        cmd = New System.Data.OleDb.OleDbCommand(strSQL, dataCN)
        Dim results As New ArrayList
        Dim data As New ArrayList()

        ' The wait cursor is set and reset on every call, once per grid row being completed.
        Me.Cursor = Cursors.WaitCursor

        Dim sqlReader As System.Data.OleDb.OleDbDataReader = cmd.ExecuteReader()
        Try
            While (sqlReader.Read())
                'se la ragione sociale è valida lo aggiungo come nuovo cliente
                If IsDBNull(sqlReader("RAGCLI")) = False Then
                    grd_clienti("RAGCLI", rig).Value = sqlReader("RAGCLI")
                    If IsDBNull(sqlReader("CODCLI")) = False Then
                        grd_clienti("PR_CLI", rig).Value = sqlReader("CODCLI")
                    End If
                    If IsDBNull(sqlReader("CITCLI")) = False Then
                        grd_clienti("CITCLI", rig).Value = sqlReader("CITCLI")
                    End If
                    If IsDBNull(sqlReader("TELUFF")) = False Then
                        grd_clienti("TELUFF", rig).Value = sqlReader("TELUFF")
                    End If
                    If IsDBNull(sqlReader("CELLUFF")) = False Then
                        grd_clienti("CELLUFF", rig).Value = sqlReader("CELLUFF")
                    End If
                    If IsDBNull(sqlReader("INDCLI")) = False Then
                        grd_clienti("INDCLI", rig).Value = sqlReader("INDCLI")
                    End If
                    If IsDBNull(sqlReader("PR")) = False Then
                        grd_clienti("PR", rig).Value = sqlReader("PR")
                    End If
                    If IsDBNull(sqlReader("EMAIL")) = False Then
                        grd_clienti("EMAIL", rig).Value = sqlReader("EMAIL")
                    End If
                    If IsDBNull(sqlReader("TIPO")) = False Then
                        grd_clienti("TIPO", rig).Value = sqlReader("TIPO")
                    End If
                    rig = rig + 1
                End If
                Application.DoEvents()
            End While
        Catch excp As Exception
            MessageBox.Show("Errore: " & Err.Description)
        End Try
        cmd.Dispose()
        sqlReader.Close()
        sqlReader.Dispose()
        dataCN.Close()
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub btn_elimina_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_elimina.Click
        If G_promvis = False Then Return
    End Sub

    ''' <summary>
    ''' Empties the binding list from its last item, then clears the dataset and most filter boxes
    ''' for a new search or promotion. It leaves G_promnew and G_promvis as they are, so callers set
    ''' those flags.
    ''' </summary>
    Private Sub azzera()
        grd_clienti.AllowUserToAddRows = False ' Mono's grid fills its new-record row when the list shrinks under it
        PROMOINVIATEBindingSource.MoveLast()
        Do While PROMOINVIATEBindingSource.Count <> 0
            PROMOINVIATEBindingSource.RemoveCurrent()
            PROMOINVIATEBindingSource.MovePrevious()
        Loop
        PROMOINVIATEBindingSource.EndEdit()
        grd_clienti.AllowUserToAddRows = True
        grd_clienti.Refresh()
        ' Only the header, city, province, sector and band boxes, the channel buttons and the
        ' linked message are cleared. The type, services and satisfaction boxes, their codes and
        ' the Facebook and Twitter buttons keep their values.
        PROMOINVIATE_DS.Clear()
        G_idmail = 0
        editPROMO.Text = ""
        editCITCLI.Text = ""
        editCODPRO.Text = ""
        editFASCIA.Text = ""
        editNUMCLI.Text = ""
        editPR.Text = ""
        editSETTORE.Text = ""
        fl_promail.Checked = False
        fl_proposta.Checked = False
        fl_protel.Checked = False
    End Sub

    Private Sub editCITCLI_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editCITCLI.Enter
        editCITCLI.BackColor = Color.Yellow
    End Sub

    Private Sub editCITCLI_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles editCITCLI.KeyDown
        ' F3 opens the city picker. A pick fills both city and province, and "ANNULLA" leaves both
        ' boxes unchanged.
        If e.KeyCode = Keys.F3 Then
            Dim dia_citta As New Utility.Dia_citta
            dia_citta = New Utility.Dia_citta
            dia_citta.AZI_Codice = AZI_codice
            dia_citta.AZI_User = AZI_User
            dia_citta.ShowDialog()
            If dia_citta.P_incomune <> "ANNULLA" Then
                editCITCLI.Text = dia_citta.P_incomune
                editPR.Text = dia_citta.P_inprov
            End If

        End If
    End Sub

    Private Sub editCITCLI_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editCITCLI.Leave
        editCITCLI.BackColor = Color.Gainsboro
    End Sub

    Private Sub editCITCLI_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles editCITCLI.TextChanged

    End Sub

    Private Sub editPR_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editPR.Enter
        editPR.BackColor = Color.Yellow
    End Sub

    Private Sub editPR_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editPR.Leave
        editPR.BackColor = Color.Gainsboro
    End Sub

    Private Sub editPR_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles editPR.TextChanged

    End Sub

    Private Sub editSETTORE_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editSETTORE.Enter
        editSETTORE.BackColor = Color.Yellow
    End Sub

    Private Sub editSETTORE_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles editSETTORE.KeyDown
        If e.KeyCode = Keys.F3 Then
            Dim dia_setcli As New Utility.Dia_settore
            dia_setcli = New Utility.Dia_settore
            dia_setcli.AZI_codice = AZI_codice
            dia_setcli.AZI_user = AZI_User
            dia_setcli.ShowDialog()
            ' The sector picker gives "ANNULLA" when cancelled, which empties the box.
            If dia_setcli.P_settore = "ANNULLA" Then
                editSETTORE.Text = ""
            Else
                editSETTORE.Text = dia_setcli.P_settore
            End If
        End If
    End Sub

    Private Sub editSETTORE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editSETTORE.Leave
        editSETTORE.BackColor = Color.Gainsboro
    End Sub

    Private Sub editSETTORE_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles editSETTORE.TextChanged

    End Sub

    Private Sub editFASCIA_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editFASCIA.Enter
        editFASCIA.BackColor = Color.Yellow
    End Sub

    Private Sub editFASCIA_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles editFASCIA.KeyDown
        If e.KeyCode = Keys.F3 Then
            Dim dia_fascia As New Utility.Dia_fascia
            dia_fascia = New Utility.Dia_fascia
            dia_fascia.AZI_codice = AZI_codice
            dia_fascia.AZI_user = AZI_User
            dia_fascia.ShowDialog()
            ' A cancelled pick clears both the band text and its code, and a real pick stores the
            ' code the search uses.
            If dia_fascia.P_fascia = "ANNULLA" Then
                editFASCIA.Text = ""
                G_codfascia = 0
            Else
                editFASCIA.Text = dia_fascia.P_fascia
                G_codfascia = dia_fascia.P_codfas
            End If
        End If
    End Sub

    Private Sub editFASCIA_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editFASCIA.Leave
        editFASCIA.BackColor = Color.Gainsboro
    End Sub

    Private Sub editFASCIA_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles editFASCIA.TextChanged

    End Sub

    ''' <summary>
    ''' Sends one message to every client in the grid that has an e-mail, as blind copies, then
    ''' links the message to the promotion.
    ''' </summary>
    Private Sub btn_email_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_email.Click
        Dim s As Integer
        Dim xCCn As String
        Dim numriga As Integer
        Try
            ' RowCount counts the new-record row, so numriga is the number of clients, and 0 means
            ' an empty grid.
            numriga = grd_clienti.RowCount - 1
        Catch ex As Exception
            MsgBox("Nulla da inviare")
            Return
        End Try
        If numriga <= 0 Then
            MsgBox("Nulla da inviare")
            Return
        End If

        'selezione del mittente
        Dim dia_senderMail As New mnu_email.sel_mail
        dia_senderMail.AZI_Codice = AZI_codice
        dia_senderMail.AZI_User = AZI_User
        dia_senderMail.ShowDialog()

        Dim nuovomessaggio As New mnu_email.frmNMess
        nuovomessaggio.P_annulla = False
        nuovomessaggio.P_oggetto = "Comunicazione: " & G_rag
        nuovomessaggio.AZI_User = AZI_User
        nuovomessaggio.P_account = dia_senderMail.P_account
        nuovomessaggio.P_password = dia_senderMail.P_password
        nuovomessaggio.P_Smtp = dia_senderMail.P_Smtp
        nuovomessaggio.P_PSmtp = dia_senderMail.P_PSmtp
        nuovomessaggio.P_nomevis = dia_senderMail.P_nomevis
        nuovomessaggio.P_pwdserver = False
        ' This subject replaces the one set above, so the message carries the promotion name.
        nuovomessaggio.P_oggetto = "Promozione: " + editPROMO.Text

        xCCn = ""
        ' Each non-empty address is followed by a semicolon, so two clients with e-mail give a
        ' list of two addresses ending in a semicolon. Rows whose e-mail is null or blank are left
        ' out.
        For s = 0 To numriga - 1
            If IsDBNull(grd_clienti("EMAIL", s).Value) = False Then
                If Trim(grd_clienti("EMAIL", s).Value) <> "" Then
                    xCCn = xCCn & grd_clienti("EMAIL", s).Value & ";"
                End If
            End If
        Next s
        nuovomessaggio.P_CCN = xCCn
        nuovomessaggio.AZI_codice = AZI_codice
        nuovomessaggio.AZI_User = AZI_User
        nuovomessaggio.ShowDialog()
        ' CInt needs editCODPRO to hold an integer. After azzera the box is empty: the clients were
        ' searched for no promotion, and no promotion takes the message. A message closed unsent or
        ' not sent has id 0, and the promotion keeps the id of the one it had.
        If Trim(editCODPRO.Text) <> "" And nuovomessaggio.P_idmail > 0 Then
            updateidmail(CInt(editCODPRO.Text), nuovomessaggio.P_idmail)
            G_idmail = nuovomessaggio.P_idmail
        End If

    End Sub
    ''' <summary>
    ''' Links message idmail to promotion id in TB_PROMO. Both are integers, so they are written
    ''' straight into the statement.
    ''' </summary>
    Private Sub updateidmail(ByVal id As Integer, ByVal idmail As Integer)
        Dim cmd As System.Data.OleDb.OleDbCommand
        Dim dataCN As New System.Data.OleDb.OleDbConnection()
        dataCN.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + G_dir + "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=<db-password>"
        Dim upd As String = "UPDATE TB_PROMO SET PROM_IDMAIL =" & idmail & " WHERE ID= " & id
        dataCN.Open()
        Try
            dataCN.InitializeLifetimeService()
        Catch excp As Exception
            MsgBox(">>> " & Err.Description)
        End Try
        cmd = New System.Data.OleDb.OleDbCommand(upd, dataCN)
        Try
            ' A failed update only shows the error, and the caller still stores the new id in
            ' G_idmail.
            cmd.ExecuteNonQuery()
            System.Threading.Thread.Sleep(100)
            Application.DoEvents()
        Catch excp As System.Exception
            MessageBox.Show("Errore: " & Chr(13) & Err.Description)
        End Try

        cmd.Dispose()
        dataCN.Close()
    End Sub


    Private Sub btn_ann_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ann.Click
        ' CancelEdit drops the edit in progress before azzera empties the list. G_promvis keeps
        ' its value.
        PROMOINVIATEBindingSource.CancelEdit()
        azzera()
        G_promnew = False
    End Sub

    Private Sub editSODDISF_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editSODDISF.Enter
        editSODDISF.BackColor = Color.Yellow
    End Sub

    Private Sub editSODDISF_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles editSODDISF.KeyDown
        If e.KeyCode = Keys.F3 Then
            Dim dia_soddis As New Utility.Dia_soddis
            dia_soddis = New Utility.Dia_soddis
            dia_soddis.AZI_codice = AZI_codice
            dia_soddis.AZI_user = AZI_User
            dia_soddis.ShowDialog()
            ' The satisfaction picker gives "ANNULLA" when cancelled, which empties the box and so
            ' drops the parameter from the next search.
            If dia_soddis.P_soddis = "ANNULLA" Then
                editSODDISF.Text = ""
            Else
                editSODDISF.Text = dia_soddis.P_soddis
            End If
        End If
    End Sub

    Private Sub editSODDISF_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editSODDISF.Leave
        editSODDISF.BackColor = Color.Gainsboro
    End Sub

    Private Sub editSODDISF_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles editSODDISF.TextChanged

    End Sub

    Private Sub editSERPRO_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editSERPRO.Enter
        editSERPRO.BackColor = Color.Yellow
    End Sub

    Private Sub editSERPRO_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles editSERPRO.KeyDown
        ' Proposed services and services in use share the same picker. The description goes to the
        ' box and the code to the filter variable.
        If e.KeyCode = Keys.F3 Then
            Dim dia_servizi As New Utility.Dia_servizi
            dia_servizi = New Utility.Dia_servizi
            dia_servizi.AZI_codice = AZI_codice
            dia_servizi.AZI_user = AZI_User
            dia_servizi.ShowDialog()
            If dia_servizi.P_tsservizi = "ANNULLA" Then
                editSERPRO.Text = ""
                G_codserpro = 0
            Else
                editSERPRO.Text = dia_servizi.P_tsdescri
                G_codserpro = dia_servizi.P_codid
            End If
        End If
    End Sub

    Private Sub editSERPRO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editSERPRO.Leave
        editSERPRO.BackColor = Color.Gainsboro
    End Sub

    Private Sub editSERPRO_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles editSERPRO.TextChanged

    End Sub

    Private Sub editSERINUSO_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editSERINUSO.Enter
        editSERINUSO.BackColor = Color.Yellow
    End Sub

    Private Sub editSERINUSO_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles editSERINUSO.KeyDown
        If e.KeyCode = Keys.F3 Then
            Dim dia_servizi As New Utility.Dia_servizi
            dia_servizi = New Utility.Dia_servizi
            dia_servizi.AZI_codice = AZI_codice
            dia_servizi.AZI_user = AZI_User
            dia_servizi.ShowDialog()
            If dia_servizi.P_tsservizi = "ANNULLA" Then
                editSERINUSO.Text = ""
                G_codserinuso = 0
            Else
                editSERINUSO.Text = dia_servizi.P_tsdescri
                G_codserinuso = dia_servizi.P_codid
            End If
        End If
    End Sub

    Private Sub editSERINUSO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editSERINUSO.Leave
        editSERINUSO.BackColor = Color.Gainsboro
    End Sub

    Private Sub editSERINUSO_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles editSERINUSO.TextChanged

    End Sub

    Private Sub editTIPO_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editTIPO.Enter
        editTIPO.BackColor = Color.Yellow
    End Sub

    Private Sub editTIPO_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles editTIPO.KeyDown
        ' The type picker's result is copied as it is, with no cancel check.
        If e.KeyCode = Keys.F3 Then
            Dim dia_tipoc As New Utility.Dia_tipocli2
            dia_tipoc = New Utility.Dia_tipocli2
            dia_tipoc.AZI_codice = AZI_codice
            dia_tipoc.AZI_user = AZI_User
            dia_tipoc.ShowDialog()
            editTIPO.Text = dia_tipoc.G_tipocli
        End If
    End Sub

    Private Sub editTIPO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editTIPO.Leave
        editTIPO.BackColor = Color.Gainsboro
    End Sub

    Private Sub editTIPO_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles editTIPO.TextChanged

    End Sub

    ''' <summary>
    ''' Copies the grid rows into ST_PROMO of a separate print database, then opens the report built
    ''' on that table.
    ''' </summary>
    Private Sub btn_stampa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_stampa.Click
        ' A RowCount of 1 is only the new-record row, so there is nothing to print.
        If grd_clienti.RowCount <= 1 Then
            MsgBox("Nulla da stampare", 0, "")
            Return
        End If
        'impostazioni per query database
        Dim cmd As System.Data.OleDb.OleDbCommand
        Dim dataCN As New System.Data.OleDb.OleDbConnection()
        Dim sqlReader As System.Data.OleDb.OleDbDataReader
        Dim listamail As Utility.st_documento
        Dim strsql As String = ""
        Dim i As Integer
        dataCN.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\BRINEBEX.NET\arc\STFATTURE.mdb;Persist Security Info=True;"
        dataCN.Open()
        Try
            dataCN.InitializeLifetimeService()
        Catch excp As Exception
            MsgBox(">>> " & Err.Description)
            dataCN.Close()
            Return
        End Try
        cmd = New System.Data.OleDb.OleDbCommand
        cmd.Connection = dataCN
        'cancellazione tabella
        Dim y As String
        strsql = ""
        i = 0
        strsql = "SELECT ALL * FROM ST_PROMO"
        cmd.CommandText = strsql
        cmd.ExecuteNonQuery()
        ' HasRows converted to Integer is -1 when True and 0 when False. So l < 0 means the table
        ' still holds rows from an earlier print, and they are deleted.
        sqlReader = cmd.ExecuteReader()
        sqlReader.Read()
        Dim l As Integer = sqlReader.HasRows
        If l < 0 Then
            sqlReader.Close()
            strsql = "DELETE FROM ST_PROMO"
            cmd.CommandText = strsql
            cmd.ExecuteNonQuery()
            sqlReader = cmd.ExecuteReader()
            sqlReader.Close()
        Else
            sqlReader.Close()
        End If

        'inserimento nella tabella
        Dim Numriga As Integer
        ' One row is written per list item, with ID as the 0-based position. Grid row i - 1 is
        ' that item's row.
        Numriga = PROMOINVIATEBindingSource.Count
        For i = 1 To Numriga
            Try
                strsql = "INSERT INTO ST_PROMO (ID,ST_CODCLI,ST_RAGCLI,ST_CITCLI,ST_INDCLI,ST_PR,ST_TIPO,ST_EMAIL,ST_TELUFF,ST_CELUFF,ST_SETTORE,ST_FASCIA,ST_SODDISF) VALUES "
                strsql = strsql & "(" & (i - 1) & ", "
                ' The client code goes in unquoted, as a number.
                strsql = strsql & grd_clienti("PR_CLI", i - 1).Value & ", "
                ' ragione sociale
                y = grd_clienti("RAGCLI", i - 1).Value
                y = Replace(y, "'", "''")
                strsql = strsql & "'" & y & "', "
                ' città 
                y = grd_clienti("CITCLI", i - 1).Value
                y = Replace(y, "'", "''")
                strsql = strsql & "'" & y & "', "

                ' indirizzo
                y = grd_clienti("INDCLI", i - 1).Value
                y = Replace(y, "'", "''")
                strsql = strsql & "'" & y & "', "
                ' provincia
                y = grd_clienti("PR", i - 1).Value
                y = Replace(y, "'", "''")
                strsql = strsql & "'" & y & "', "
                ' tipo 
                y = grd_clienti("TIPO", i - 1).Value
                y = Replace(y, "'", "''")
                strsql = strsql & "'" & y & "', "
                ' email 
                y = grd_clienti("EMAIL", i - 1).Value
                y = Replace(y, "'", "''")
                strsql = strsql & "'" & y & "', "
                ' telefono ufficio 
                y = grd_clienti("TELUFF", i - 1).Value
                y = Replace(y, "'", "''")
                strsql = strsql & "'" & y & "', "
                ' cellulare ufficio
                y = grd_clienti("CELLUFF", i - 1).Value
                y = Replace(y, "'", "''")
                strsql = strsql & "'" & y & "', "
                ' settore ufficio
                y = editSETTORE.Text
                y = Replace(y, "'", "''")
                strsql = strsql & "'" & y & "', "
                ' fascia ufficio
                y = editFASCIA.Text
                y = Replace(y, "'", "''")
                strsql = strsql & "'" & y & "', "
                'soddisfazione
                y = editSODDISF.Text
                y = Replace(y, "'", "''")
                strsql = strsql & "'" & y & "') "

                cmd.CommandText = strsql
                cmd.ExecuteNonQuery()

                Application.DoEvents()
            Catch excp As Exception
                MessageBox.Show("Errore: " & Err.Description)
            End Try

        Next
        sqlReader.Dispose()
        cmd.Dispose()
        dataCN.Close()

        ' The report file name and title are passed to st_documento, which is shown as a dialog.
        listamail = New Utility.st_documento
        listamail.P_titrep = "Elenco promozioni"
        listamail.P_nomerep = "st_promoinviate.rpt"
        listamail.ShowDialog()

    End Sub

    Private Sub grd_clienti_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grd_clienti.CellContentClick

    End Sub

    ''' <summary>
    ''' Shows the message linked to the promotion, whichever row is double-clicked, together with
    ''' the sender's account data for the viewer.
    ''' </summary>
    Private Sub grd_clienti_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grd_clienti.CellDoubleClick
        Dim numriga As Integer
        Try
            ' With no current cell, CurrentCell is Nothing and the access throws, which is
            ' reported as no valid row.
            numriga = grd_clienti.CurrentCell.RowIndex
        Catch ex As Exception
            MsgBox("Selezionare una riga valida", 0, "")
            Return
        End Try
        ' G_idmail belongs to the whole promotion: the one picked through F3, loaded by Ricerca or
        ' just e-mailed.
        ' Any row shows the same message, and a value of 0 or less means no message is linked.
        If G_idmail <= 0 Then
            MsgBox("Nessuna mail inviata", 0, "")
            Return
        End If

        Dim dia_vis As New mnu_email.frmVisMes


        Dim cmd As System.Data.OleDb.OleDbCommand
        Dim sqlReader As System.Data.OleDb.OleDbDataReader
        Dim dataCN As New System.Data.OleDb.OleDbConnection()
        Dim xSql As String

        dataCN.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + G_dir + "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=<db-password>"
        ' G_idmail is an integer, so it goes into the query unquoted.
        xSql = "select ALL * from MAILBOX WHERE MB_ID=" & G_idmail & " "
        dataCN.Open()
        Try
            dataCN.InitializeLifetimeService()
        Catch excp As Exception
            MsgBox(">>> " & Err.Description)
        End Try

        cmd = New System.Data.OleDb.OleDbCommand(xSql, dataCN)

        sqlReader = cmd.ExecuteReader()
        Try
            While (sqlReader.Read())
                ' Each MAILBOX column is copied only when it is not null. If several rows match,
                ' the last one read wins.
                If IsDBNull(sqlReader("MB_ACCOUNT")) = False Then
                    dia_vis.P_account = sqlReader("MB_ACCOUNT")
                End If
                If IsDBNull(sqlReader("MB_DAA")) = False Then
                    dia_vis.P_DA = sqlReader("MB_DAA")
                End If
                If IsDBNull(sqlReader("MB_CCN")) = False Then
                    dia_vis.P_CCN = sqlReader("MB_CCN")
                End If
                If IsDBNull(sqlReader("MB_OGGETTO")) = False Then
                    dia_vis.P_oggetto = sqlReader("MB_OGGETTO")
                End If
                If IsDBNull(sqlReader("MB_ALLEGATI")) = False Then
                    dia_vis.P_allegati = sqlReader("MB_ALLEGATI")
                End If
                If IsDBNull(sqlReader("MB_BODY")) = False Then
                    dia_vis.P_body = sqlReader("MB_BODY")
                End If
                Application.DoEvents()
            End While
        Catch excp As Exception
            MessageBox.Show("Errore: " & Err.Description)
        End Try
        cmd.Dispose()
        sqlReader.Close()
        sqlReader.Dispose()
        dataCN.Close()
        dataCN.Dispose()
        dataCN.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + G_dir + "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=<db-password>"
        ' The account name found in the message selects the sender data in AccountUt, and doubling
        ' quotes keeps the name one SQL string.
        xSql = "select ALL *  from AccountUt WHERE AccountC='" & Replace(dia_vis.P_account, "'", "''") & "' "
        dataCN.Open()
        Try
            dataCN.InitializeLifetimeService()
        Catch excp As Exception
            MsgBox(">>> " & Err.Description)
        End Try
        cmd.Connection = dataCN
        cmd.CommandText = xSql

        Try
            sqlReader = cmd.ExecuteReader()
            While (sqlReader.Read())
                If IsDBNull(sqlReader("PASSWORD1")) = False Then
                    dia_vis.P_password = sqlReader("PASSWORD1")
                End If
                If IsDBNull(sqlReader("SMTP1")) = False Then
                    dia_vis.P_Smtp = sqlReader("SMTP1")
                End If
                If IsDBNull(sqlReader("Psmtp")) = False Then
                    dia_vis.P_PSmtp = sqlReader("Psmtp")
                End If
                If IsDBNull(sqlReader("NomeVis")) = False Then
                    dia_vis.P_nomevis = sqlReader("NomeVis")
                End If
                Application.DoEvents()
            End While
        Catch excp As Exception
            MessageBox.Show("Errore: " & Err.Description)
        End Try
        cmd.Dispose()
        sqlReader.Close()
        sqlReader.Dispose()
        dataCN.Close()
        dataCN.Dispose()
        ' The viewer gets the stored message and account, with P_annulla and P_pwdserver set as
        ' btn_email sets them for a new message.
        dia_vis.P_annulla = False
        dia_vis.AZI_codice = AZI_codice
        dia_vis.AZI_User = AZI_User
        dia_vis.P_pwdserver = False
        dia_vis.ShowDialog()
    End Sub

    ''' <summary>
    ''' Writes the grid to an XML spreadsheet file with a header row and seven text columns per
    ''' client.
    ''' </summary>
    Private Sub btn_Excel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Excel.Click
        Dim NomeFile As String
        Dim i As Integer
        Dim stRiga As String
        Dim nRighe As Integer
        Try
            nRighe = grd_clienti.RowCount
        Catch ex As Exception
            MsgBox("Nulla da esportare", 0, "")
            Return
        End Try

        salva.ShowDialog()
        NomeFile = salva.FileName
        ' The extension is always appended, so a name chosen as elenco becomes elenco.xml.
        NomeFile = NomeFile & ".xml"
        ' File number 2 is used by every PrintLine below and is freed by FileClose at the end.
        FileOpen(2, NomeFile, OpenMode.Output)

        stRiga = "<?xml version='1.0'?>"
        PrintLine(2, stRiga)
        stRiga = "<?mso-application progid='Excel.Sheet'?>"
        PrintLine(2, stRiga)
        stRiga = "<Workbook xmlns='urn:schemas-microsoft-com:office:spreadsheet'"
        PrintLine(2, stRiga)
        stRiga = " xmlns:o = 'urn:schemas-microsoft-com:office:office'"
        PrintLine(2, stRiga)
        stRiga = " xmlns:x = 'urn:schemas-microsoft-com:office:excel'"
        PrintLine(2, stRiga)
        stRiga = " xmlns:ss = 'urn:schemas-microsoft-com:office:spreadsheet'"
        PrintLine(2, stRiga)
        stRiga = " xmlns:html='http://www.w3.org/TR/REC-html40'>"
        PrintLine(2, stRiga)
        stRiga = "<Worksheet ss:Name='Foglio1'>"
        PrintLine(2, stRiga)
        ' ExpandedRowCount must equal the rows written, and the new-record row in RowCount is
        ' counted in place of the header row. With 3 clients RowCount is 4, and 1 header plus 3
        ' data rows are written. The column count of 7 matches the seven cells of each row.
        stRiga = "<Table ss:ExpandedColumnCount='7' ss:ExpandedRowCount='" & nRighe & "' x:FullColumns='1' x:FullRows='1' ss:DefaultRowHeight='15'>"
        PrintLine(2, stRiga)
        stRiga = "<Column ss:Width='86.25'/>"
        PrintLine(2, stRiga)
        stRiga = "<Row>"
        PrintLine(2, stRiga)
        stRiga = "<Cell><Data ss:Type='String'>Ragione Sociale</Data></Cell>"
        PrintLine(2, stRiga)
        stRiga = "<Cell><Data ss:Type='String'>Indirizzo</Data></Cell>"
        PrintLine(2, stRiga)
        stRiga = "<Cell><Data ss:Type='String'>Citta'</Data></Cell>"
        PrintLine(2, stRiga)
        stRiga = "<Cell><Data ss:Type='String'>Prov.</Data></Cell>"
        PrintLine(2, stRiga)
        stRiga = "<Cell><Data ss:Type='String'>Tel. Ufficio</Data></Cell>"
        PrintLine(2, stRiga)
        stRiga = "<Cell><Data ss:Type='String'>Cell. Ufficio</Data></Cell>"
        PrintLine(2, stRiga)
        stRiga = "<Cell><Data ss:Type='String'>email</Data></Cell>"
        PrintLine(2, stRiga)
        stRiga = "</Row>"
        PrintLine(2, stRiga)
        'contenuto
        ' Each value is escaped, so a name such as "Rossi & Figli" keeps the file well formed.
        For i = 0 To nRighe - 2
            ' Rows 0 to nRighe - 2 are the clients, and the last grid row is the new-record row.
            stRiga = "<Row>"
            PrintLine(2, stRiga)

            ' Appending an empty string turns the cell value into text before Escape.
            stRiga = "<Cell><Data ss:Type='String'>" & System.Security.SecurityElement.Escape(grd_clienti("RAGCLI", i).Value & "") & "</Data></Cell>"
            PrintLine(2, stRiga)
            stRiga = "<Cell><Data ss:Type='String'>" & System.Security.SecurityElement.Escape(grd_clienti("INDCLI", i).Value & "") & "</Data></Cell>"
            PrintLine(2, stRiga)
            stRiga = "<Cell><Data ss:Type='String'>" & System.Security.SecurityElement.Escape(grd_clienti("CITCLI", i).Value & "") & "</Data></Cell>"
            PrintLine(2, stRiga)
            stRiga = "<Cell><Data ss:Type='String'>" & System.Security.SecurityElement.Escape(grd_clienti("PR", i).Value & "") & "</Data></Cell>"
            PrintLine(2, stRiga)
            stRiga = "<Cell><Data ss:Type='String'>" & System.Security.SecurityElement.Escape(grd_clienti("TELUFF", i).Value & "") & "</Data></Cell>"
            PrintLine(2, stRiga)
            stRiga = "<Cell><Data ss:Type='String'>" & System.Security.SecurityElement.Escape(grd_clienti("CELLUFF", i).Value & "") & "</Data></Cell>"
            PrintLine(2, stRiga)
            stRiga = "<Cell><Data ss:Type='String'>" & System.Security.SecurityElement.Escape(grd_clienti("EMAIL", i).Value & "") & "</Data></Cell>"
            PrintLine(2, stRiga)
            stRiga = "</Row>"
            PrintLine(2, stRiga)
        Next

        stRiga = "</Table>"
        PrintLine(2, stRiga)
        stRiga = "</Worksheet>"
        PrintLine(2, stRiga)
        stRiga = "</Workbook>"
        PrintLine(2, stRiga)
        FileClose(2)
        MsgBox("Esportazione effettuata", 0, "")

    End Sub

    Private Sub fl_protel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fl_protel.CheckedChanged

    End Sub

    Private Sub grd_clienti_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles grd_clienti.MouseLeave
        ' Leaving the grid commits any cell being edited, so the value is in the list when Salva
        ' runs.
        grd_clienti.EndEdit()
    End Sub

    Private Sub btn_help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_help.Click
        ' Opens the promotions page of the help file with the form's parent as owner.
        Help.ShowHelp(Me.Parent, "c:\brinebex.net\Help\gs_crm.chm", "promozioni.html")
    End Sub
End Class
