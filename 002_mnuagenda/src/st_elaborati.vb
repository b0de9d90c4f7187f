' Builds customer listings for printing. The form collects filters: name range, city, province,
' agent, type, sector, band, satisfaction, a service in use or requested, and appointment
' criteria. btn_stampa_Click turns them into a Jet SQL query in P_sql and then runs the routine
' for each checked listing box. Each routine reads the query from CRMDB under G_dir, empties its
' table and STTEMP in the STFATTURE database, copies the result rows and one filter-summary row
' there, and opens Utility.st_documento with a report file name. st_nocontact also asks vedicont,
' for each client, whether any CONTATTI row exists. The caller must set AZI_codice and AZI_User
' before the form loads, because the Load handler and every F3 lookup dialog read them.
Imports System
Imports System.Drawing
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports vb = Microsoft.VisualBasic

Public Class st_elaborati
    ''' <summary>
    ''' Query text assembled by btn_stampa_Click and executed against CRMDB by the listing routines.
    ''' Load sets it to the value ANNULLA, and st_appuntamenti stops when it still holds that value.
    ''' </summary>
    Public P_sql As String
    ''' <summary>
    ''' These eight fields are copies of the filter boxes, taken by btn_stampa_Click just before the
    ''' listing routines run. st_appuntamenti reads them, instead of the controls, when it decides
    ''' on service columns and fills its STTEMP summary row.
    ''' </summary>
    Public P_serinuso As String
    Public P_serpro As String
    Public P_cit1 As String
    Public P_pr As String
    Public P_destipo As String
    Public P_settore As String
    Public P_fascia As String
    Public P_soddisfazione As String
    ''' <summary>
    ''' Caller-supplied user name and company code. Load shows the user in the status bar and copies
    ''' the code to G_azi, and each F3 lookup dialog receives both values.
    ''' </summary>
    Public AZI_User As String
    Public AZI_codice As String
    ''' <summary>
    ''' Validates the filters, builds the AND-joined condition text in selstr, assembles P_sql for
    ''' the chosen listing, copies the filter boxes into the P_ fields, then calls the routine of
    ''' each ticked listing box. Every validation message exits before P_sql is reassigned, so a
    ''' rejected request leaves the previous query untouched.
    ''' </summary>
    Private Sub btn_stampa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_stampa.Click
        Dim datada As String
        Dim dataa As String
        Dim selstr As String = ""

        ' At most one service filter may be set, because each listing below appends its FROM
        ' clause inside the service branch. With both set, two FROM clauses would follow one
        ' another.
        If Trim(serinuso.Text) <> "" And Trim(serpro.Text) <> "" Then
            MsgBox("Inserire 'Servizi in uso' o 'Servizi richiesti'", MsgBoxStyle.Critical, "A T T E N Z I O N E")
            Exit Sub
        End If

        ' The bounds are compared as strings. The Load defaults pass: 'A' sorts before 'zzzzzz'.
        If Cod1.Text > Cod2.Text Then
            MsgBox("Selezione nominativo errata")
            Exit Sub
        End If

        ' The name range is written first, and both bounds are inclusive. For example, Cod1 'B'
        ' and Cod2 'C' keep names starting with B and the exact name 'C', but not 'CA...', since
        ' 'CA' sorts after 'C'. Apostrophes are doubled so that a value like L'ARTE stays inside
        ' the quoted literal as L''ARTE.
        selstr = "(CLIENTI.RAGCLI >='" & Replace(Cod1.Text, "'", "''") & "' AND CLIENTI.RAGCLI <='" & Replace(Cod2.Text, "'", "''") & "')"
        If Cod1.Text > Cod2.Text Then
            MsgBox("Selezione nominativi errata")
            Exit Sub
        End If
        ' Every optional filter follows the same pattern. A blank box adds nothing. Otherwise a
        ' parenthesised equality on a CLIENTI column is appended with AND, and text values are
        ' quoted with their apostrophes doubled.
        If Trim(cit1.Text) <> "" Then
            If Trim(selstr) = "" Then
                selstr = "(CLIENTI.CITCLI ='" & Replace(cit1.Text, "'", "''") & "')"
            Else
                selstr = selstr & " AND (CLIENTI.CITCLI ='" & Replace(cit1.Text, "'", "''") & "')"
            End If
        End If

        If Trim(pr.Text) <> "" Then
            If Trim(selstr) = "" Then
                selstr = "(CLIENTI.PR ='" & Replace(pr.Text, "'", "''") & "')"
            Else
                selstr = selstr & " AND (CLIENTI.PR ='" & Replace(pr.Text, "'", "''") & "')"
            End If
        End If

        ' The agent code is inserted without quotes, so the box text must be a number for the
        ' query to parse.
        If Trim(Tcodage.Text) <> "" Then
            If Trim(selstr) = "" Then
                selstr = "(CLIENTI.AGENTE =" & Tcodage.Text & ")"
            Else
                selstr = selstr & " AND (CLIENTI.AGENTE =" & Tcodage.Text & ")"
            End If
        End If

        If Trim(destipo.Text) <> "" Then
            If Trim(selstr) = "" Then
                selstr = "(CLIENTI.TIPO ='" & Replace(destipo.Text, "'", "''") & "')"
            Else
                selstr = selstr & " AND (CLIENTI.TIPO ='" & Replace(destipo.Text, "'", "''") & "')"
            End If
        End If

        If Trim(settore.Text) <> "" Then
            If Trim(selstr) = "" Then
                selstr = "(CLIENTI.SETTORE ='" & Replace(settore.Text, "'", "''") & "')"
            Else
                selstr = selstr & " AND (CLIENTI.SETTORE ='" & Replace(settore.Text, "'", "''") & "')"
            End If
        End If

        ' Filters on the hidden band code in editCODF, not on the visible fascia text.
        ' fascia_KeyDown fills editCODF, and fascia_TextChanged empties it when the description is
        ' cleared, which removes this condition.
        If Trim(editCODF.Text) <> "" Then
            If Trim(selstr) = "" Then
                selstr = "(CLIENTI.FASCIA =" & editCODF.Text & ")"
            Else
                selstr = selstr & " AND (CLIENTI.FASCIA =" & editCODF.Text & ")"
            End If
        End If

        If Trim(soddisfazione.Text) <> "" Then
            If Trim(selstr) = "" Then
                selstr = "(CLIENTI.SODDISF ='" & Replace(soddisfazione.Text, "'", "''") & "')"
            Else
                selstr = selstr & " AND (CLIENTI.SODDISF ='" & Replace(soddisfazione.Text, "'", "''") & "')"
            End If
        End If

        ' A requested-service filter needs the code that the F3 dialog puts in codserpro. Typed
        ' text alone is rejected, because serpro_TextChanged can only clear the code and never
        ' fills it.
        If Trim(serpro.Text) <> "" Then
            If Trim(codserpro.Text) = "" Then
                MsgBox("Selezionare 'Servizi richiesti' con F3", MsgBoxStyle.Critical, "A T T E N Z I O N E")
                Exit Sub
            End If
            If Trim(selstr) = "" Then
                selstr = "(SERPRO.SPCOD =" & codserpro.Text & ")"
            Else
                selstr = selstr & " AND (SERPRO.SPCOD =" & codserpro.Text & ")"
            End If
        End If

        ' The same rule applies to services in use: the code in codserinuso becomes a
        ' SERVIZI.SERCOD condition, unquoted.
        If Trim(serinuso.Text) <> "" Then
            If Trim(codserinuso.Text) = "" Then
                MsgBox("Selezionare 'Servizi in uso' con F3", MsgBoxStyle.Critical, "A T T E N Z I O N E")
                Exit Sub
            End If
            If Trim(selstr) = "" Then
                selstr = "(SERVIZI.SERCOD =" & codserinuso.Text & ")"
            Else
                selstr = selstr & " AND (SERVIZI.SERCOD =" & codserinuso.Text & ")"
            End If
        End If
        ' Appointment criteria are added only for the appointment listing, whose query is the only
        ' one joining CONTATTI.
        If fl_stapp.Checked = True Then
            If Trim(editCO_TIPOAPP.Text) <> "" Then
                If Trim(selstr) = "" Then
                    selstr = "(CONTATTI.CO_TIPOAPP ='" & Replace(editCO_TIPOAPP.Text, "'", "''") & "')"
                Else
                    selstr = selstr & " AND (CONTATTI.CO_TIPOAPP ='" & Replace(editCO_TIPOAPP.Text, "'", "''") & "')"
                End If
            End If

            ' A ticked box adds '=True', because concatenating the Boolean True yields the text
            ' True, which Jet reads as a keyword. An unticked box adds no condition at all; it
            ' does not restrict the column to False.
            If editCO_CONFAPP.Checked = True Then
                If Trim(selstr) = "" Then
                    selstr = "(CONTATTI.CO_CONFAPP =" & True & ")"
                Else
                    selstr = selstr & " AND (CONTATTI.CO_CONFAPP =" & True & ")"
                End If
            End If

            If editCO_SVOLTO.Checked = True Then
                If Trim(selstr) = "" Then
                    selstr = "(CONTATTI.CO_SVOLTO =" & True & ")"
                Else
                    selstr = selstr & " AND (CONTATTI.CO_SVOLTO =" & True & ")"
                End If
            End If

            If editCO_ANNULLATO.Checked = True Then
                If Trim(selstr) = "" Then
                    selstr = "(CONTATTI.CO_ANNULLATO =" & True & ")"
                Else
                    selstr = selstr & " AND (CONTATTI.CO_ANNULLATO =" & True & ")"
                End If
            End If

            ' The date boxes hold day/month/year text. Characters 4-5 (month), 1-2 (day) and 7-10
            ' (year) are reordered because Jet # literals are read month first: box text
            ' 05/03/yyyy becomes 03/05/yyyy. Both bounds are inclusive, and the range is added
            ' whenever appointments are listed.
            datada = Mid(editCO_RIC1.Text, 4, 2) & "/" & Mid(editCO_RIC1.Text, 1, 2) & "/" & Mid(editCO_RIC1.Text, 7, 4)
            dataa = Mid(editCO_RIC2.Text, 4, 2) & "/" & Mid(editCO_RIC2.Text, 1, 2) & "/" & Mid(editCO_RIC2.Text, 7, 4)
            If Trim(selstr) = "" Then
                selstr = "(CONTATTI.CO_RIC >= #" & datada & "# AND CONTATTI.CO_RIC <= #" & dataa & "#)"
            Else
                selstr = selstr & " AND (CONTATTI.CO_RIC >= #" & datada & "# AND CONTATTI.CO_RIC <= #" & dataa & "#)"
            End If
        End If
        ' P_sql is rebuilt from scratch. Each listing block below assigns it anew, so if several
        ' listing boxes were ticked, the last block to run would determine the SELECT.
        P_sql = ""
        ' Contact listing: CLIENTI joined to INDAGINI on the client code. With a service filter,
        ' the matching service table is joined on the same code, so that the SERVIZI or SERPRO
        ' condition in selstr has a table to refer to.
        If fl_stcont.Checked = True Then
            P_sql = "SELECT CLIENTI.CODCLI, CLIENTI.RAGCLI, CLIENTI.CITCLI, CLIENTI.PR, CLIENTI.AGENTE, CLIENTI.TIPO, CLIENTI.SETTORE, CLIENTI.SODDISF, CLIENTI.EMAIL, CLIENTI.PERSONA1, CLIENTI.NUMDIPE, CLIENTI.NOTE, "
            P_sql = P_sql & "INDAGINI.IN_DATA, INDAGINI.IN_DESC, INDAGINI.IN_SCAD, INDAGINI.IN_CLOSE, INDAGINI.IN_COD "
            ' The service columns and their FROM clause are appended together. The check at the
            ' top lets at most one of the two service branches run, and the third branch runs only
            ' when neither did, so exactly one FROM is written.
            If Trim(serinuso.Text) <> "" Then
                P_sql = P_sql & ", SERVIZI.SERDES, SERVIZI.SERCOD "
                P_sql = P_sql & "FROM (CLIENTI INNER JOIN INDAGINI ON CLIENTI.CODCLI = INDAGINI.IN_COD) INNER JOIN SERVIZI ON INDAGINI.IN_COD = SERVIZI.SERCLI "
            End If
            If Trim(serpro.Text) <> "" Then
                P_sql = P_sql & ", SERPRO.SPDES, SERPRO.SPCOD "
                P_sql = P_sql & "FROM (CLIENTI INNER JOIN INDAGINI ON CLIENTI.CODCLI = INDAGINI.IN_COD) INNER JOIN SERPRO ON INDAGINI.IN_COD = SERPRO.SPCLI "
            End If
            If Trim(serinuso.Text) = "" And Trim(serpro.Text) = "" Then
                P_sql = P_sql & "FROM CLIENTI INNER JOIN INDAGINI ON CLIENTI.CODCLI = INDAGINI.IN_COD "
            End If
        End If

        If fl_stpromo.Checked = True Then
            ' PROMOINVIATE is matched to TB_PROMO by name text (PR_NOME = PROM_NOME). The inner
            ' join drops sent promotions whose name has no TB_PROMO match, and repeats a row for
            ' each TB_PROMO row that has the same name.
            P_sql = "SELECT CLIENTI.CODCLI, CLIENTI.RAGCLI, CLIENTI.CITCLI, CLIENTI.PR, CLIENTI.AGENTE, CLIENTI.TIPO, CLIENTI.SETTORE, CLIENTI.SODDISF, CLIENTI.PERSONA1, CLIENTI.TELUFF, CLIENTI.EMAIL, CLIENTI.NUMDIPE, CLIENTI.NOTE,  "
            P_sql = P_sql & "PROMOINVIATE.PR_CLI, PROMOINVIATE.PR_NOME, PROMOINVIATE.PR_NOTE, TB_PROMO.PROM_DATA "
            ' With a service in use, SERVIZI sits between CLIENTI and PROMOINVIATE, all joined on
            ' the client code. Each promotion row appears once for every SERVIZI row of that
            ' client that passes the SERCOD condition.
            If Trim(serinuso.Text) <> "" Then
                P_sql = P_sql & ", SERVIZI.SERDES, SERVIZI.SERCOD "
                P_sql = P_sql & "FROM ((CLIENTI INNER JOIN SERVIZI ON CLIENTI.CODCLI = SERVIZI.SERCLI) INNER JOIN PROMOINVIATE ON SERVIZI.SERCLI = PROMOINVIATE.PR_CLI) INNER JOIN TB_PROMO ON PROMOINVIATE.PR_NOME = TB_PROMO.PROM_NOME "
            End If
            If Trim(serpro.Text) <> "" Then
                P_sql = P_sql & ", SERPRO.SPDES, SERPRO.SPCOD "
                ' For requested services, the promotion-to-TB_PROMO join is nested and then
                ' matched to SERPRO on the client code. The effect is the same as in the in-use
                ' form, but it is written with a different bracket order.
                P_sql = P_sql & "FROM (CLIENTI INNER JOIN SERPRO ON CLIENTI.CODCLI = SERPRO.SPCLI) INNER JOIN (PROMOINVIATE INNER JOIN TB_PROMO ON PROMOINVIATE.PR_NOME = TB_PROMO.PROM_NOME) ON SERPRO.SPCLI = PROMOINVIATE.PR_CLI "
            End If
            If Trim(serinuso.Text) = "" And Trim(serpro.Text) = "" Then
                ' Without service filters, promotions are tied to clients only through PR_CLI, so
                ' a client with no sent promotion does not appear.
                P_sql = P_sql & "FROM CLIENTI INNER JOIN (PROMOINVIATE INNER JOIN TB_PROMO ON PROMOINVIATE.PR_NOME = TB_PROMO.PROM_NOME) ON CLIENTI.CODCLI = PROMOINVIATE.PR_CLI "
            End If
        End If


        ' Appointment listing: CONTATTI is joined through CO_RICHI, the client code stored on each
        ' appointment. Its columns match the CONTATTI conditions added to selstr above.
        If fl_stapp.Checked = True Then
            P_sql = "SELECT CLIENTI.CODCLI, CLIENTI.RAGCLI, CLIENTI.CITCLI, CLIENTI.PR, CLIENTI.AGENTE, CLIENTI.TIPO, CLIENTI.SETTORE, CLIENTI.SODDISF, CLIENTI.EMAIL, CLIENTI.NUMDIPE, CLIENTI.NOTE, "
            P_sql = P_sql & "CONTATTI.CO_RIC, CONTATTI.CO_INI2, CONTATTI.CO_FIN2, CONTATTI.CO_DESC, CONTATTI.CO_SVOLTO, CONTATTI.CO_INTERLC, CONTATTI.CO_NOTE, CONTATTI.CO_CONFAPP, CONTATTI.CO_TIPOAPP, CONTATTI.CO_PERSONA, CONTATTI.CO_RICHI "
            If Trim(serinuso.Text) <> "" Then
                P_sql = P_sql & ", SERVIZI.SERDES, SERVIZI.SERCOD "
                P_sql = P_sql & "FROM (CLIENTI INNER JOIN CONTATTI ON CLIENTI.CODCLI = CONTATTI.CO_RICHI) INNER JOIN SERVIZI ON CONTATTI.CO_RICHI = SERVIZI.SERCLI "
            End If
            If Trim(serpro.Text) <> "" Then
                P_sql = P_sql & ", SERPRO.SPDES, SERPRO.SPCOD "
                P_sql = P_sql & "FROM (CLIENTI INNER JOIN CONTATTI ON CLIENTI.CODCLI = CONTATTI.CO_RICHI) INNER JOIN SERPRO ON CONTATTI.CO_RICHI = SERPRO.SPCLI "
            End If
            If Trim(serinuso.Text) = "" And Trim(serpro.Text) = "" Then
                P_sql = P_sql & "FROM CLIENTI INNER JOIN CONTATTI ON CLIENTI.CODCLI = CONTATTI.CO_RICHI "
            End If
        End If

        ' The WHERE clause is appended after whichever FROM was chosen. selstr is not empty here,
        ' because the name range is always written.
        P_sql = P_sql & " WHERE " & selstr

        ' Each sort option is appended on its own. fl_data picks the date column of the active
        ' listing and falls back to CO_RIC when neither contacts nor promotions is ticked.
        If fl_citta.Checked = True Then
            P_sql = P_sql & " ORDER BY CLIENTI.CITCLI"
        End If

        If fl_data.Checked = True Then
            If fl_stpromo.Checked = True Then
                P_sql = P_sql & " ORDER BY TB_PROMO.PROM_DATA"
            End If
            If fl_stcont.Checked = True Then
                P_sql = P_sql & " ORDER BY INDAGINI.IN_DATA"
            End If
            If fl_stcont.Checked = False And fl_stpromo.Checked = False Then
                P_sql = P_sql & " ORDER BY CONTATTI.CO_RIC"
            End If
        End If
        If fl_ragsoc.Checked = True Then
            P_sql = P_sql & " ORDER BY CLIENTI.RAGCLI"
        End If

        ' The customer and never-contacted listings replace P_sql completely, with their own
        ' CLIENTI column list (address, band and both phones included), an optional service join,
        ' the same WHERE, and a sort on bare column names. Any ORDER BY appended above is
        ' discarded along with the rest.
        If fl_stanagraf.Checked = True Or fl_nocontact.Checked = True Then
            P_sql = "SELECT CLIENTI.CODCLI, CLIENTI.RAGCLI, CLIENTI.CITCLI, CLIENTI.PR, CLIENTI.INDCLI, CLIENTI.TIPO, CLIENTI.NUMDIPE, CLIENTI.NOTE, "
            P_sql = P_sql & "CLIENTI.SETTORE, CLIENTI.SODDISF, CLIENTI.FASCIA, CLIENTI.TELUFF, CLIENTI.CELLUFF,CLIENTI.EMAIL "
            If Trim(serinuso.Text) <> "" Then
                P_sql = P_sql & ", SERVIZI.SERDES, SERVIZI.SERCOD "
                P_sql = P_sql & "FROM CLIENTI INNER JOIN SERVIZI ON CLIENTI.CODCLI = SERVIZI.SERCLI "
            End If
            If Trim(serpro.Text) <> "" Then
                P_sql = P_sql & ", SERPRO.SPDES, SERPRO.SPCOD "
                P_sql = P_sql & "FROM CLIENTI INNER JOIN SERPRO ON CLIENTI.CODCLI = SERPRO.SPCLI "
            End If
            If Trim(serinuso.Text) = "" And Trim(serpro.Text) = "" Then
                P_sql = P_sql & "FROM CLIENTI "
            End If
            ' The same selstr is used here. If appointment criteria were present, they would name
            ' CONTATTI, which this query does not join.
            P_sql = P_sql & " WHERE " & selstr
            If fl_ragsoc.Checked = True Then
                P_sql = P_sql & " ORDER BY RAGCLI"
            End If
            If fl_citta.Checked = True Then
                P_sql = P_sql & " ORDER BY CITCLI"
            End If
        End If

        ' Snapshot of the filter texts taken after validation. Only st_appuntamenti reads these
        ' fields; the other routines read the controls directly.
        P_serinuso = serinuso.Text
        P_serpro = serpro.Text
        P_cit1 = cit1.Text
        P_pr = pr.Text
        P_destipo = destipo.Text
        P_settore = settore.Text
        P_fascia = fascia.Text
        P_soddisfazione = soddisfazione.Text

        ' Each ticked listing box runs its routine in turn. Every routine ends with a modal report
        ' dialog, so the next routine starts only after the previous window closes.
        If fl_stanagraf.Checked = True Then
            st_clienti()
        End If
        If fl_stapp.Checked = True Then
            st_appuntamenti()
        End If
        If fl_stcont.Checked = True Then
            st_contatti()
        End If
        If fl_stpromo.Checked = True Then
            st_promozioni()
        End If
        If fl_nocontact.Checked = True Then
            st_nocontact()
        End If

    End Sub

    ''' <summary>
    ''' Fills ST_CONTATTI with one row per promotion returned by P_sql, writes the filter-summary
    ''' row into STTEMP, and shows the promotions report. Mapping: PROM_DATA goes to ST_DATAAPP, the
    ''' client name to ST_PROP, PR_NOME to ST_NOTE, PERSONA1 to ST_PERSONA, TELUFF to ST_TEL, EMAIL
    ''' to ST_EMAIL, NUMDIPE to ST_NUMERO and NOTE to ST_NOTE1.
    ''' </summary>
    Private Sub st_promozioni()
        Dim cmd As OleDbCommand
        Dim Cn As New OleDbConnection
        Dim Cn1 As New OleDbConnection
        Dim LrArray As ArrayList
        Dim LrArray1 As ArrayList
        Dim Lr As OleDbDataReader
        Dim ST_emailcont As Utility.st_documento

        Dim appo_rag As String
        'Carica immediatamewnte le variabili passate dal programma chiamante
        Dim sqlst01 As String
        ' assegnazione stringa estratta dal programma chiamante per il self-service
        sqlst01 = P_sql

        ' Cn reads the CRM data from CRMDB in the G_dir folder. Cn1 opens the STFATTURE database,
        ' where the ST_CONTATTI and STTEMP tables filled below live.
        Cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
        Cn.Open()
        Cn1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\BRINEBEX.NET\arc\STFATTURE.mdb;Persist Security Info=True;"
        Cn1.Open()

        ' An exception from either of these calls shows the error, closes both connections and
        ' abandons the listing before anything is written.
        Try
            Cn.InitializeLifetimeService()
        Catch myerror As Exception
            MsgBox(">>> " & Err.Description)
            Cn1.Close()
            Cn.Close()
            Exit Sub
        End Try
        Try
            Cn1.InitializeLifetimeService()
        Catch myerror As Exception
            MsgBox(">>> " & Err.Description)
            Cn1.Close()
            Cn.Close()
            Exit Sub
        End Try

        ' Cmd runs the filtered query on CRMDB. Cmd1 is reused for every statement against
        ' STFATTURE, so each reader opened on Cmd1 is closed before its CommandText changes,
        ' because an OleDb connection cannot run another command while a reader is open on it.
        Cmd = New OleDbCommand(sqlst01, Cn)
        Dim Cmd1 As New OleDbCommand
        Cmd1.Connection = Cn1

        Dim Lr1 As OleDbDataReader
        LrArray = New ArrayList()
        LrArray1 = New ArrayList()
        Dim sqlstr As String = ""
        Dim indice As Integer = 0
        Dim selstr As String
        Dim hasrec As Integer

        ' Empties the table left by the previous run. The table is read first; HasRows, stored in
        ' the Integer hasrec as -1 for True, is compared back to True, and only then is DELETE
        ' issued. The reader is closed before DELETE runs on the same connection.
        sqlstr = "SELECT ALL * FROM ST_CONTATTI"
        cmd1.CommandText = sqlstr
        cmd1.ExecuteNonQuery()
        Lr = cmd1.ExecuteReader
        Lr.Read()
        hasrec = Lr.HasRows
        If hasrec = True Then
            Lr.Close()
            sqlstr = "DELETE FROM ST_CONTATTI"
            cmd1.CommandText = sqlstr
            cmd1.ExecuteNonQuery()
            Lr = cmd1.ExecuteReader
            Lr.Close()
        Else
            Lr.Close()
        End If
        ' STTEMP is emptied the same way, so the report finds only the summary row written by this
        ' run.
        sqlstr = "SELECT ALL * FROM STTEMP"
        cmd1.CommandText = sqlstr
        cmd1.ExecuteNonQuery()
        Lr = cmd1.ExecuteReader
        Lr.Read()
        hasrec = Lr.HasRows
        If hasrec = True Then
            Lr.Close()
            sqlstr = "DELETE FROM STTEMP"
            cmd1.CommandText = sqlstr
            cmd1.ExecuteNonQuery()
            Lr = cmd1.ExecuteReader
            Lr.Close()
        Else
            Lr.Close()
        End If

        ' Each source row becomes one INSERT whose id is the 0-based counter indice. Ids run 0, 1,
        ' 2... in the order the query returns rows, which follows any ORDER BY from the sort
        ' options.
        Lr1 = cmd.ExecuteReader
        Try
            Do While Lr1.Read
                sqlstr = "INSERT INTO ST_CONTATTI (id,ST_DATAAPP,ST_PROP,ST_NOTE, ST_PERSONA,ST_TEL,ST_EMAIL,ST_NUMERO,ST_NOTE1) VALUES "
                sqlstr = sqlstr & "(" & indice & ", "
                ' The backslash keeps '/' as a literal separator whatever the culture's date
                ' separator is, giving the month/day/year text that Jet # literals expect.
                sqlstr = sqlstr & "#" & Format(Lr1.Item("PROM_DATA"), "MM\/dd\/yyyy") & "#, "
                ' The client name is cut to its first 60 characters before apostrophes are
                ' doubled. Cutting first means a doubled pair can never be split in half by the
                ' cut.
                appo_rag = Mid(Lr1.Item("RAGCLI"), 1, 60)
                appo_rag = Replace(appo_rag, "'", "''")
                sqlstr = sqlstr & "'" & appo_rag & "',"
                appo_rag = Lr1.Item("PR_NOME")
                appo_rag = Replace(appo_rag, "'", "''")
                sqlstr = sqlstr & "'" & appo_rag & "',"
                ' A null contact person becomes an empty string. The phone is concatenated with ''
                ' so that its value is a string before Replace.
                If IsDBNull(Lr1.Item("PERSONA1")) Then
                    sqlstr = sqlstr & "'',"
                Else
                    appo_rag = Mid(Lr1.Item("PERSONA1"), 1, 60)
                    appo_rag = Replace(appo_rag, "'", "''")
                    sqlstr = sqlstr & "'" & appo_rag & "',"
                End If
                If IsDBNull(Lr1.Item("TELUFF")) Then
                    sqlstr = sqlstr & "'',"
                Else
                    sqlstr = sqlstr & "'" & Replace(Lr1.Item("TELUFF") & "", "'", "''") & "',"
                End If
                ' A null EMAIL fails the conversion inside Trim. The exception is caught, and a
                ' single space is stored instead.
                Try
                    sqlstr = sqlstr & "'" & Replace(Trim(Lr1.Item("EMAIL")), "'", "''") & "',"
                Catch ex As Exception
                    sqlstr = sqlstr & "' ',"
                End Try
                ' NUMDIPE is written unquoted as a number, with 0 for null.
                If IsDBNull(Lr1.Item("NUMDIPE")) Then
                    sqlstr = sqlstr & 0 & ","
                Else
                    sqlstr = sqlstr & Lr1.Item("NUMDIPE") & ","
                End If
                ' Assigning a null NOTE to the String raises an exception, and the note falls back
                ' to an empty string.
                Try
                    appo_rag = Lr1.Item("NOTE")
                Catch ex As Exception
                    appo_rag = ""
                End Try
                appo_rag = Replace(appo_rag, "'", "''")
                sqlstr = sqlstr & "'" & appo_rag & "'"
                sqlstr = sqlstr & ") "
                cmd1.CommandText = sqlstr
                cmd1.ExecuteNonQuery()
                indice = indice + 1
                ' DoEvents lets the form repaint and respond while many rows are inserted one by
                ' one.
                Application.DoEvents()
            Loop
        Catch ex As Exception
            MessageBox.Show("Errore: " & Err.Description)
        End Try

        ' A single summary row: RIGA01 to RIGA08 carry city, province, type, sector, band
        ' description, satisfaction, service in use and requested service as currently shown in
        ' the boxes, and RIGA09 carries the listing title.
        sqlstr = "INSERT INTO STTEMP (RIGA01, RIGA02, RIGA03, RIGA04, RIGA05, RIGA06, RIGA07, RIGA08, RIGA09) VALUES "
        selstr = cit1.Text
        selstr = Replace(selstr, "'", "''")
        sqlstr = sqlstr & "('" & selstr & "', "
        selstr = pr.Text
        selstr = Replace(selstr, "'", "''")
        sqlstr = sqlstr & "'" & selstr & "',"
        selstr = destipo.Text
        selstr = Replace(selstr, "'", "''")
        sqlstr = sqlstr & "'" & selstr & "',"
        selstr = settore.Text
        selstr = Replace(selstr, "'", "''")
        sqlstr = sqlstr & "'" & selstr & "',"
        selstr = fascia.Text
        selstr = Replace(selstr, "'", "''")
        sqlstr = sqlstr & "'" & selstr & "',"
        selstr = soddisfazione.Text
        selstr = Replace(selstr, "'", "''")
        sqlstr = sqlstr & "'" & selstr & "',"
        selstr = serinuso.Text
        selstr = Replace(selstr, "'", "''")
        sqlstr = sqlstr & "'" & selstr & "',"
        selstr = serpro.Text
        selstr = Replace(selstr, "'", "''")
        sqlstr = sqlstr & "'" & selstr & "',"

        sqlstr = sqlstr & "'Elenco PROMOZIONI'"
        sqlstr = sqlstr & ") "
        cmd1.CommandText = sqlstr
        cmd1.ExecuteNonQuery()


        ' Releases the STFATTURE command and connection and the CRMDB reader before the report
        ' dialog opens.
        cmd1.Dispose()
        Cn1.Close()
        Cmd.Dispose()
        Lr1.Close()
        Lr1.Dispose()

        cmd1.Dispose()
        Cn1.Close()


        ' The report file depends on the layout boxes: fl_stgiustifica selects the detailed file
        ' and fl_sttabbellare the tabular one. The tabular assignment comes second, so it wins
        ' when both are ticked, which is how fl_stpromo_CheckedChanged leaves them.
        ST_emailcont = New Utility.st_documento
        ST_emailcont.P_titrep = "Elenco promozioni"
        If fl_stgiustifica.Checked = True Then
            ST_emailcont.P_nomerep = "st_promoinviate2.rpt"
        End If
        If fl_sttabbellare.Checked = True Then
            ST_emailcont.P_nomerep = "st_tabpromo.rpt"
        End If

        ' Modal: control returns to btn_stampa_Click only after the report window closes.
        ST_emailcont.ShowDialog()

    End Sub

    ''' <summary>
    ''' Copies the appointments selected by P_sql into ST_CONTATTI, writes the STTEMP summary from
    ''' the P_ snapshot fields, and shows st_contagenzia.rpt. It differs from the other listings in
    ''' two ways: it returns at once while P_sql still holds ANNULLA, and its service choice follows
    ''' P_serinuso and P_serpro.
    ''' </summary>
    Private Sub st_appuntamenti()
        Dim cmd As OleDbCommand
        Dim Cn As New OleDbConnection
        Dim Cn1 As New OleDbConnection
        Dim LrArray As ArrayList
        Dim LrArray1 As ArrayList
        Dim Lr As OleDbDataReader
        Dim ST_emailcont As Utility.st_documento

        Dim appo_rag As String
        'Carica immediatamewnte le variabili passate dal programma chiamante
        Dim sqlst01 As String
        ' assegnazione stringa estratta dal programma chiamante per il self-service
        sqlst01 = P_sql
        If sqlst01 = "ANNULLA" Then
            Exit Sub
        End If

        ' Uses the same two databases as st_promozioni: query rows come from CRMDB, and
        ' ST_CONTATTI and STTEMP are written in STFATTURE.
        Cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
        Cn.Open()
        Cn1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\BRINEBEX.NET\arc\STFATTURE.mdb;Persist Security Info=True;"
        Cn1.Open()

        Try
            Cn.InitializeLifetimeService()
        Catch myerror As Exception
            MsgBox(">>> " & Err.Description)
            Cn1.Close()
            Cn.Close()
            Exit Sub
        End Try
        Try
            Cn1.InitializeLifetimeService()
        Catch myerror As Exception
            MsgBox(">>> " & Err.Description)
            Cn1.Close()
            Cn.Close()
            Exit Sub
        End Try

        Cmd = New OleDbCommand(sqlst01, Cn)
        Dim Cmd1 As New OleDbCommand
        Cmd1.Connection = Cn1

        Dim Lr1 As OleDbDataReader
        LrArray = New ArrayList()
        LrArray1 = New ArrayList()
        Dim sqlstr As String = ""
        Dim indice As Integer = 0
        Dim selstr As String
        Dim hasrec As Integer

        ' Empties ST_CONTATTI and then STTEMP, using the same read-then-delete sequence as the
        ' promotions listing.
        sqlstr = "SELECT ALL * FROM ST_CONTATTI"
        cmd1.CommandText = sqlstr
        cmd1.ExecuteNonQuery()
        Lr = cmd1.ExecuteReader
        Lr.Read()
        hasrec = Lr.HasRows
        If hasrec = True Then
            Lr.Close()
            sqlstr = "DELETE FROM ST_CONTATTI"
            cmd1.CommandText = sqlstr
            cmd1.ExecuteNonQuery()
            Lr = cmd1.ExecuteReader
            Lr.Close()
        Else
            Lr.Close()
        End If
        sqlstr = "SELECT ALL * FROM STTEMP"
        cmd1.CommandText = sqlstr
        cmd1.ExecuteNonQuery()
        Lr = cmd1.ExecuteReader
        Lr.Read()
        hasrec = Lr.HasRows
        If hasrec = True Then
            Lr.Close()
            sqlstr = "DELETE FROM STTEMP"
            cmd1.CommandText = sqlstr
            cmd1.ExecuteNonQuery()
            Lr = cmd1.ExecuteReader
            Lr.Close()
        Else
            Lr.Close()
        End If

        ' Rows are copied in query order, with ids starting at 0 as in the other staging copies.
        Lr1 = cmd.ExecuteReader
        Try
            Do While Lr1.Read
                ' Values follow the column order: id, confirmed and done flags, person, type,
                ' date, start and end time, notes, client name, service description, email,
                ' employees, client notes.
                sqlstr = "INSERT INTO ST_CONTATTI (id,ST_CONF,ST_SVOLTO,ST_PERSONA,ST_TIPOAPP,ST_DATAAPP,ST_ORE,ST_OREFINE,ST_NOTE,ST_PROP,ST_SERVIZIO, ST_EMAIL,ST_NUMERO,ST_NOTE1) VALUES "
                sqlstr = sqlstr & "(" & indice & ", "
                ' The Boolean columns are concatenated directly, which produces the Jet keywords
                ' True or False, so ST_CONF and ST_SVOLTO copy the flags unchanged.
                sqlstr = sqlstr & "" & Lr1.Item("CO_CONFAPP") & ", "
                sqlstr = sqlstr & "" & Lr1.Item("CO_SVOLTO") & ", "
                ' Appending '' turns a null column into an empty string before apostrophes are
                ' doubled, so null text is stored as ''.
                sqlstr = sqlstr & "'" & Replace(Lr1.Item("CO_PERSONA") & "", "'", "''") & "', "
                sqlstr = sqlstr & "'" & Replace(Lr1.Item("CO_TIPOAPP") & "", "'", "''") & "', "
                sqlstr = sqlstr & "#" & Format(Lr1.Item("CO_RIC"), "MM\/dd\/yyyy") & "#, "
                sqlstr = sqlstr & "'" & Replace(Lr1.Item("CO_INI2") & "", "'", "''") & "', "
                sqlstr = sqlstr & "'" & Replace(Lr1.Item("CO_FIN2") & "", "'", "''") & "', "
                sqlstr = sqlstr & "'" & Replace(Lr1.Item("CO_NOTE") & "", "'", "''") & "', "
                appo_rag = Mid(Lr1.Item("RAGCLI"), 1, 60)
                appo_rag = Replace(appo_rag, "'", "''")
                ' No trailing comma here. Each service branch below begins with ', ', so the
                ' client name and the service value are separated exactly once.
                sqlstr = sqlstr & "'" & appo_rag & "'"
                appo_rag = ""
                ' The service description is read from SERDES or SPDES, matching the service
                ' columns that btn_stampa_Click added to P_sql. A missing or null column is caught
                ' and treated as empty.
                If Trim(P_serinuso) <> "" Then
                    Try
                        appo_rag = Lr1.Item("SERDES")
                    Catch ex As Exception
                        appo_rag = ""
                    End Try
                    If appo_rag <> "" Then
                        appo_rag = Replace(appo_rag, "'", "''")
                        sqlstr = sqlstr & ", '" & appo_rag & "',"
                    End If
                End If
                If Trim(P_serpro) <> "" Then
                    Try
                        appo_rag = Lr1.Item("SPDES")
                    Catch ex As Exception
                        appo_rag = ""
                    End Try
                    If appo_rag <> "" Then
                        appo_rag = Replace(appo_rag, "'", "''")
                        sqlstr = sqlstr & ", '" & appo_rag & "',"
                    End If
                End If

                ' Without any service filter, ST_SERVIZIO receives an empty string, keeping the
                ' value count equal to the column list.
                If Trim(P_serinuso) = "" And Trim(P_serpro) = "" Then
                    sqlstr = sqlstr & ", '',"
                End If

                ' A null email is stored as a single space.
                If Not IsDBNull(Lr1.Item("EMAIL")) Then
                    sqlstr = sqlstr & "'" & Replace(Lr1.Item("EMAIL") & "", "'", "''") & "',"
                Else
                    sqlstr = sqlstr & "' ',"
                End If

                If IsDBNull(Lr1.Item("NUMDIPE")) Then
                    sqlstr = sqlstr & 0 & ","
                Else
                    sqlstr = sqlstr & Lr1.Item("NUMDIPE") & ","
                End If

                Try
                    appo_rag = Lr1.Item("NOTE")
                Catch ex As Exception
                    appo_rag = ""
                End Try
                appo_rag = Replace(appo_rag, "'", "''")
                sqlstr = sqlstr & "'" & appo_rag & "'"

                sqlstr = sqlstr & ") "
                cmd1.CommandText = sqlstr
                cmd1.ExecuteNonQuery()
                indice = indice + 1
                Application.DoEvents()
            Loop
        Catch ex As Exception
            ' The message includes the INSERT text being built when the error occurred, so the
            ' failing row can be identified.
            MessageBox.Show("Errore: " & Err.Description & vbCr & sqlstr)
        End Try

        ' The summary row is built from the P_ snapshot, not from the controls.
        sqlstr = "INSERT INTO STTEMP (RIGA01, RIGA02, RIGA03, RIGA04, RIGA05, RIGA06, RIGA07, RIGA08, RIGA09) VALUES "
        selstr = P_cit1
        selstr = Replace(selstr, "'", "''")
        sqlstr = sqlstr & "('" & selstr & "', "
        selstr = P_pr
        selstr = Replace(selstr, "'", "''")
        sqlstr = sqlstr & "'" & selstr & "',"
        selstr = P_destipo
        selstr = Replace(selstr, "'", "''")
        sqlstr = sqlstr & "'" & selstr & "',"
        selstr = P_settore
        selstr = Replace(selstr, "'", "''")
        sqlstr = sqlstr & "'" & selstr & "',"
        selstr = P_fascia
        selstr = Replace(selstr, "'", "''")
        sqlstr = sqlstr & "'" & selstr & "',"
        selstr = P_soddisfazione
        selstr = Replace(selstr, "'", "''")
        sqlstr = sqlstr & "'" & selstr & "',"
        selstr = P_serinuso
        selstr = Replace(selstr, "'", "''")
        sqlstr = sqlstr & "'" & selstr & "',"
        selstr = P_serpro
        selstr = Replace(selstr, "'", "''")
        sqlstr = sqlstr & "'" & selstr & "',"

        sqlstr = sqlstr & "'Elenco APPUNTAMENTI'"
        sqlstr = sqlstr & ") "
        cmd1.CommandText = sqlstr
        cmd1.ExecuteNonQuery()


        cmd1.Dispose()
        Cn1.Close()
        Cmd.Dispose()
        Lr1.Close()
        Lr1.Dispose()

        cmd1.Dispose()
        Cn1.Close()


        ' One report file serves both layouts. fl_stapp_CheckedChanged unticks the layout boxes,
        ' and they are not read here.
        ST_emailcont = New Utility.st_documento
        ST_emailcont.P_titrep = "Elenco appuntamenti"
        ST_emailcont.P_nomerep = "st_contagenzia.rpt"
        ST_emailcont.ShowDialog()

    End Sub

    ''' <summary>
    ''' Copies the contact records (INDAGINI rows) selected by P_sql into ST_CONTATTI, writes the
    ''' STTEMP summary from the filter boxes, and shows the contact report in the layout chosen by
    ''' the layout boxes.
    ''' </summary>
    Private Sub st_contatti()
        Dim cmd As OleDbCommand
        Dim Cn As New OleDbConnection
        Dim Cn1 As New OleDbConnection
        Dim LrArray As ArrayList
        Dim LrArray1 As ArrayList
        Dim Lr As OleDbDataReader
        Dim ST_emailcont As Utility.st_documento

        Dim appo_rag As String
        'Carica immediatamewnte le variabili passate dal programma chiamante
        Dim sqlst01 As String
        ' assegnazione stringa estratta dal programma chiamante per il self-service
        sqlst01 = P_sql

        Cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
        Cn.Open()
        Cn1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\BRINEBEX.NET\arc\STFATTURE.mdb;Persist Security Info=True;"
        Cn1.Open()

        Try
            Cn.InitializeLifetimeService()
        Catch myerror As Exception
            MsgBox(">>> " & Err.Description)
            Cn1.Close()
            Cn.Close()
            Exit Sub
        End Try
        Try
            Cn1.InitializeLifetimeService()
        Catch myerror As Exception
            MsgBox(">>> " & Err.Description)
            Cn1.Close()
            Cn.Close()
            Exit Sub
        End Try

        Cmd = New OleDbCommand(sqlst01, Cn)
        Dim Cmd1 As New OleDbCommand
        Cmd1.Connection = Cn1

        Dim Lr1 As OleDbDataReader
        LrArray = New ArrayList()
        LrArray1 = New ArrayList()
        Dim sqlstr As String = ""
        Dim indice As Integer = 0
        Dim selstr As String
        Dim hasrec As Integer

        sqlstr = "SELECT ALL * FROM ST_CONTATTI"
        cmd1.CommandText = sqlstr
        cmd1.ExecuteNonQuery()
        Lr = cmd1.ExecuteReader
        Lr.Read()
        hasrec = Lr.HasRows
        If hasrec = True Then
            Lr.Close()
            sqlstr = "DELETE FROM ST_CONTATTI"
            cmd1.CommandText = sqlstr
            cmd1.ExecuteNonQuery()
            Lr = cmd1.ExecuteReader
            Lr.Close()
        Else
            Lr.Close()
        End If
        sqlstr = "SELECT ALL * FROM STTEMP"
        cmd1.CommandText = sqlstr
        cmd1.ExecuteNonQuery()
        Lr = cmd1.ExecuteReader
        Lr.Read()
        hasrec = Lr.HasRows
        If hasrec = True Then
            Lr.Close()
            sqlstr = "DELETE FROM STTEMP"
            cmd1.CommandText = sqlstr
            cmd1.ExecuteNonQuery()
            Lr = cmd1.ExecuteReader
            Lr.Close()
        Else
            Lr.Close()
        End If


        ' One INSERT per contact record, numbered from 0 by indice.
        Lr1 = cmd.ExecuteReader
        Try
            Do While Lr1.Read

                ' Column order: id, closed flag, date, description, person, ST_PROP, ST_SERVIZIO,
                ' email, client name (into ST_AZIENDA), employees, notes. ST_PROP is given an
                ' empty string here.
                sqlstr = "INSERT INTO ST_CONTATTI (id,ST_CONF,ST_DATAAPP,ST_NOTE,ST_PERSONA,ST_PROP,ST_SERVIZIO, ST_EMAIL,ST_AZIENDA,ST_NUMERO,ST_NOTE1) VALUES "
                sqlstr = sqlstr & "(" & indice & ", "

                ' IN_CLOSE is written as a bare True or False into ST_CONF.
                sqlstr = sqlstr & "" & Lr1.Item("IN_CLOSE") & ", "
                sqlstr = sqlstr & "#" & Format(Lr1.Item("IN_DATA"), "MM\/dd\/yyyy") & "#, "

                ' IN_DESC is assigned with no null check. A null value raises an exception, and
                ' the outer handler ends the copy.
                selstr = Lr1.Item("IN_DESC")
                selstr = Replace(selstr, "'", "''")
                sqlstr = sqlstr & "'" & selstr & "', "

                If IsDBNull(Lr1.Item("PERSONA1")) Then
                    sqlstr = sqlstr & "'',"
                Else
                    appo_rag = Mid(Lr1.Item("PERSONA1"), 1, 60)
                    appo_rag = Replace(appo_rag, "'", "''")
                    sqlstr = sqlstr & "'" & appo_rag & "',"
                End If

                appo_rag = ""
                If Trim(serinuso.Text) <> "" Then
                    Try
                        appo_rag = Lr1.Item("SERDES")
                    Catch ex As Exception
                        appo_rag = ""
                    End Try
                    If appo_rag <> "" Then
                        appo_rag = Replace(appo_rag, "'", "''")
                        ' Each service branch writes two values: an empty ST_PROP and the
                        ' description for ST_SERVIZIO. With no service filter, both values are
                        ' empty strings.
                        sqlstr = sqlstr & "'', '" & appo_rag & "',"
                    End If
                End If

                If Trim(serpro.Text) <> "" Then
                    Try
                        appo_rag = Lr1.Item("SPDES")
                    Catch ex As Exception
                        appo_rag = ""
                    End Try
                    If appo_rag <> "" Then
                        appo_rag = Replace(appo_rag, "'", "''")
                        sqlstr = sqlstr & "'', '" & appo_rag & "',"
                    End If
                End If
                If Trim(serinuso.Text) = "" And Trim(serpro.Text) = "" Then
                    sqlstr = sqlstr & "'','',"
                End If

                If Not IsDBNull(Lr1.Item("EMAIL")) Then
                    sqlstr = sqlstr & "'" & Replace(Lr1.Item("EMAIL") & "", "'", "''") & "',"
                Else
                    ' A null email becomes '.' in this listing.
                    sqlstr = sqlstr & "'.', "
                End If

                appo_rag = Mid(Lr1.Item("RAGCLI"), 1, 60)
                appo_rag = Replace(appo_rag, "'", "''")
                sqlstr = sqlstr & "'" & appo_rag & "',"

                If IsDBNull(Lr1.Item("NUMDIPE")) Then
                    sqlstr = sqlstr & 0 & ","
                Else
                    sqlstr = sqlstr & Lr1.Item("NUMDIPE") & ","
                End If

                ' If NOTE cannot be read as text, for instance when it is null, '.' is stored
                ' instead.
                Try
                    appo_rag = Lr1.Item("NOTE")
                Catch ex As Exception
                    appo_rag = "."
                End Try
                appo_rag = Replace(appo_rag, "'", "''")
                sqlstr = sqlstr & "'" & appo_rag & "'"

                sqlstr = sqlstr & ") "
                cmd1.CommandText = sqlstr
                cmd1.ExecuteNonQuery()
                indice = indice + 1
                Application.DoEvents()
            Loop
        Catch ex As Exception
            MessageBox.Show("Errore: " & Err.Description & vbCr & sqlstr)
        End Try

        sqlstr = "INSERT INTO STTEMP (RIGA01, RIGA02, RIGA03, RIGA04, RIGA05, RIGA06, RIGA07, RIGA08, RIGA09) VALUES "
        selstr = cit1.Text
        selstr = Replace(selstr, "'", "''")
        sqlstr = sqlstr & "('" & selstr & "', "
        selstr = pr.Text
        selstr = Replace(selstr, "'", "''")
        sqlstr = sqlstr & "'" & selstr & "',"
        selstr = destipo.Text
        selstr = Replace(selstr, "'", "''")
        sqlstr = sqlstr & "'" & selstr & "',"
        selstr = settore.Text
        selstr = Replace(selstr, "'", "''")
        sqlstr = sqlstr & "'" & selstr & "',"
        selstr = fascia.Text
        selstr = Replace(selstr, "'", "''")
        sqlstr = sqlstr & "'" & selstr & "',"
        selstr = soddisfazione.Text
        selstr = Replace(selstr, "'", "''")
        sqlstr = sqlstr & "'" & selstr & "',"
        selstr = serinuso.Text
        selstr = Replace(selstr, "'", "''")
        sqlstr = sqlstr & "'" & selstr & "',"
        selstr = serpro.Text
        selstr = Replace(selstr, "'", "''")
        sqlstr = sqlstr & "'" & selstr & "',"

        sqlstr = sqlstr & "'Elenco CONTATTI'"
        sqlstr = sqlstr & ") "
        cmd1.CommandText = sqlstr
        cmd1.ExecuteNonQuery()


        cmd1.Dispose()
        Cn1.Close()
        Cmd.Dispose()
        Lr1.Close()
        Lr1.Dispose()

        cmd1.Dispose()
        Cn1.Close()

        ' The detailed layout uses st_contagenzia.rpt, the same file as the appointment listing.
        ' The tabular st_tabcont.rpt is assigned second and wins when both boxes are ticked, which
        ' is how fl_stcont_CheckedChanged leaves them.
        ST_emailcont = New Utility.st_documento
        ST_emailcont.P_titrep = "Elenco contatti"
        If fl_stgiustifica.Checked = True Then
            ST_emailcont.P_nomerep = "st_contagenzia.rpt"
        End If
        If fl_sttabbellare.Checked = True Then
            ST_emailcont.P_nomerep = "st_tabcont.rpt"
        End If

        ST_emailcont.ShowDialog()

    End Sub

    ''' <summary>
    ''' Lists clients from the customer query in P_sql that have no CONTATTI row. Each client code
    ''' is checked with vedicont, and only clients for which it returns False are copied into
    ''' ST_IMMOCLI. The summary row is titled for never-contacted clients, and st_ageana.rpt is
    ''' shown.
    ''' </summary>
    Private Sub st_nocontact()
        Dim cmd As OleDbCommand
        Dim Cn As New OleDbConnection
        Dim Cn1 As New OleDbConnection
        Dim LrArray As ArrayList
        Dim LrArray1 As ArrayList
        Dim Lr As OleDbDataReader
        Dim ST_emailcont As Utility.st_documento

        Dim appo_rag As String

        Cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
        Cn.Open()
        Cn1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\BRINEBEX.NET\arc\STFATTURE.mdb;Persist Security Info=True;"
        Cn1.Open()

        Try
            Cn.InitializeLifetimeService()
        Catch myerror As Exception
            MsgBox(">>> " & Err.Description)
            Cn1.Close()
            Cn.Close()
            Exit Sub
        End Try
        Try
            Cn1.InitializeLifetimeService()
        Catch myerror As Exception
            MsgBox(">>> " & Err.Description)
            Cn1.Close()
            Cn.Close()
            Exit Sub
        End Try

        Cmd = New OleDbCommand(P_sql, Cn)
        Dim Cmd1 As New OleDbCommand
        Cmd1.Connection = Cn1

        Dim Lr1 As OleDbDataReader
        LrArray = New ArrayList()
        LrArray1 = New ArrayList()
        Dim sqlstr As String = ""
        Dim indice As Integer = 0
        Dim selstr As String
        Dim hasrec As Integer

        ' ST_IMMOCLI and then STTEMP are emptied with the same read-then-delete sequence used by
        ' the other listings.
        sqlstr = "SELECT ALL * FROM ST_IMMOCLI"
        cmd1.CommandText = sqlstr
        cmd1.ExecuteNonQuery()
        Lr = cmd1.ExecuteReader
        Lr.Read()
        hasrec = Lr.HasRows
        If hasrec = True Then
            Lr.Close()
            sqlstr = "DELETE FROM ST_IMMOCLI"
            cmd1.CommandText = sqlstr
            cmd1.ExecuteNonQuery()
            Lr = cmd1.ExecuteReader
            Lr.Close()
        Else
            Lr.Close()
        End If
        sqlstr = "SELECT ALL * FROM STTEMP"
        cmd1.CommandText = sqlstr
        cmd1.ExecuteNonQuery()
        Lr = cmd1.ExecuteReader
        Lr.Read()
        hasrec = Lr.HasRows
        If hasrec = True Then
            Lr.Close()
            sqlstr = "DELETE FROM STTEMP"
            cmd1.CommandText = sqlstr
            cmd1.ExecuteNonQuery()
            Lr = cmd1.ExecuteReader
            Lr.Close()
        Else
            Lr.Close()
        End If

        ' The wait cursor covers the loop, which opens an extra CRMDB connection per client
        ' through vedicont. The cursor is reset after the loop even when an error ends it, because
        ' the handler does not exit the method.
        Cursor = Cursors.WaitCursor
        Dim ver_nocont As Boolean
        Lr1 = cmd.ExecuteReader
        Try
            Do While Lr1.Read
                ' CODCLI is converted with CInt to match vedicont's Integer parameter. A value
                ' outside the Integer range raises an exception and ends the loop.
                ver_nocont = vedicont(CInt(Lr1.Item("CODCLI")))
                If ver_nocont = False Then
                    sqlstr = "INSERT INTO ST_IMMOCLI (ST_CODCLI, ST_RAGCLI, ST_INDCLI, ST_CITCLI, ST_TELUFF,ST_CELLUFF, ST_EMAIL,ST_NOTE1) VALUES "

                    ' The client code is written unquoted. Null text columns below become '.' so
                    ' the report shows a placeholder instead of an empty field.
                    sqlstr = sqlstr & "(" & Lr1.Item("CODCLI") & ", "

                    If Not IsDBNull(Lr1.Item("RAGCLI")) Then
                        selstr = Lr1.Item("RAGCLI")
                        selstr = Replace(selstr, "'", "''")
                        sqlstr = sqlstr & "'" & selstr & "', "
                    Else
                        sqlstr = sqlstr & "'.', "
                    End If
                    If Not IsDBNull(Lr1.Item("INDCLI")) Then

                        selstr = Lr1.Item("INDCLI")
                        selstr = Replace(selstr, "'", "''")
                        sqlstr = sqlstr & "'" & selstr & "', "
                    Else
                        sqlstr = sqlstr & "'.', "
                    End If

                    If Not IsDBNull(Lr1.Item("CITCLI")) Then
                        selstr = Lr1.Item("CITCLI")
                        selstr = Replace(selstr, "'", "''")
                        sqlstr = sqlstr & "'" & selstr & "', "
                    Else
                        sqlstr = sqlstr & "'.', "
                    End If

                    If Not IsDBNull(Lr1.Item("TELUFF")) Then
                        sqlstr = sqlstr & "'" & Replace(Lr1.Item("TELUFF") & "", "'", "''") & "', "
                    Else
                        sqlstr = sqlstr & "'.', "
                    End If

                    If Not IsDBNull(Lr1.Item("CELLUFF")) Then
                        sqlstr = sqlstr & "'" & Replace(Lr1.Item("CELLUFF") & "", "'", "''") & "', "
                    Else
                        sqlstr = sqlstr & "'.', "
                    End If

                    If Not IsDBNull(Lr1.Item("EMAIL")) Then
                        sqlstr = sqlstr & "'" & Replace(Lr1.Item("EMAIL") & "", "'", "''") & "', "
                    Else
                        sqlstr = sqlstr & "'.',"
                    End If

                    Try
                        appo_rag = Lr1.Item("NOTE")
                    Catch ex As Exception
                        appo_rag = ""
                    End Try
                    appo_rag = Replace(appo_rag, "'", "''")
                    sqlstr = sqlstr & "'" & appo_rag & "'"

                    sqlstr = sqlstr & ") "
                    cmd1.CommandText = sqlstr
                    cmd1.ExecuteNonQuery()
                    indice = indice + 1
                    Application.DoEvents()
                End If

            Loop
        Catch ex As Exception
            MessageBox.Show("Errore: " & Err.Description)
        End Try
        Cursor = Cursors.Default
        ' Nine values: the same filters as the customer listing, plus the title in RIGA09.
        sqlstr = "INSERT INTO STTEMP (RIGA01, RIGA02, RIGA03, RIGA04, RIGA05, RIGA06, RIGA07, RIGA08,RIGA09) VALUES "
        selstr = cit1.Text
        selstr = Replace(selstr, "'", "''")
        sqlstr = sqlstr & "('" & selstr & "', "
        selstr = pr.Text
        selstr = Replace(selstr, "'", "''")
        sqlstr = sqlstr & "'" & selstr & "',"
        selstr = destipo.Text
        selstr = Replace(selstr, "'", "''")
        sqlstr = sqlstr & "'" & selstr & "',"
        selstr = settore.Text
        selstr = Replace(selstr, "'", "''")
        sqlstr = sqlstr & "'" & selstr & "',"
        selstr = fascia.Text
        selstr = Replace(selstr, "'", "''")
        sqlstr = sqlstr & "'" & selstr & "',"
        selstr = soddisfazione.Text
        selstr = Replace(selstr, "'", "''")
        sqlstr = sqlstr & "'" & selstr & "',"
        selstr = serinuso.Text
        selstr = Replace(selstr, "'", "''")
        sqlstr = sqlstr & "'" & selstr & "',"
        selstr = serpro.Text
        selstr = Replace(selstr, "'", "''")
        sqlstr = sqlstr & "'" & selstr & "',"

        sqlstr = sqlstr & "'Elenco clienti mai contattati'"
        sqlstr = sqlstr & ") "
        cmd1.CommandText = sqlstr
        cmd1.ExecuteNonQuery()


        cmd1.Dispose()
        Cn1.Close()
        Cmd.Dispose()
        Lr1.Close()
        Lr1.Dispose()
        ' Both connections are closed here before the report opens.
        Cn.Close()

        cmd1.Dispose()
        Cn1.Close()


        ST_emailcont = New Utility.st_documento
        ST_emailcont.P_titrep = "Elenco clienti"
        ST_emailcont.P_nomerep = "st_ageana.rpt"
        ST_emailcont.ShowDialog()

    End Sub

    ''' <summary>
    ''' Returns True when CONTATTI holds at least one row whose CO_RICHI equals the client code, and
    ''' False otherwise. An error while testing the reader also yields True, so st_nocontact leaves
    ''' that client out, while a failure right after opening returns the initial False. Each call
    ''' opens and closes its own connection, and the Boolean result is returned as Object.
    ''' </summary>
    Private Function vedicont(ByVal codice As Integer) As Object
        Dim Blocco As Boolean = False
        Dim Cn As New OleDbConnection
        Dim contarec As Integer
        Dim cmd As OleDbCommand
        Dim Lr As OleDbDataReader
        Dim sqlstr As String

        sqlstr = "SELECT ALL * FROM CONTATTI WHERE CO_RICHI=" & codice
        Cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
        Cn.Open()
        Try
            Cn.InitializeLifetimeService()
        Catch myerror As Exception
            MsgBox(">>> " & Err.Description)
            Cn.Close()
            Return (Blocco)
        End Try
        cmd = New OleDbCommand(sqlstr, Cn)

        ' The reader is opened on this method's own connection, so it does not collide with the
        ' reader st_nocontact keeps open on Cn.
        Lr = cmd.ExecuteReader
        Try
            ' HasRows decides the result. Stored in the Integer contarec it becomes -1 for True,
            ' which compares equal to True below. The Read call does not change the outcome.
            contarec = Lr.HasRows
            Lr.Read()

            If contarec = True Then
                Blocco = True
            Else
                Blocco = False

            End If


        Catch ex As Exception
            MessageBox.Show("Errore: " & Err.Description)
            Blocco = True
        End Try
        cmd.Dispose()
        Lr.Close()
        Lr.Dispose()
        Cn.Close()
        Return (Blocco)

    End Function

    ''' <summary>
    ''' Copies each client returned by the customer query in P_sql into ST_IMMOCLI, with '.'
    ''' placeholders for null text. It then writes an eight-value STTEMP row of filters with no
    ''' title and shows st_ageana.rpt titled "Elenco clienti".
    ''' </summary>
    Private Sub st_clienti()
        Dim cmd As OleDbCommand
        Dim Cn As New OleDbConnection
        Dim Cn1 As New OleDbConnection
        Dim LrArray As ArrayList
        Dim LrArray1 As ArrayList
        Dim Lr As OleDbDataReader
        Dim ST_emailcont As Utility.st_documento

        Dim appo_rag As String

        Cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
        Cn.Open()
        Cn1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\BRINEBEX.NET\arc\STFATTURE.mdb;Persist Security Info=True;"
        Cn1.Open()


        Try
            Cn.InitializeLifetimeService()
        Catch myerror As Exception
            MsgBox(">>> " & Err.Description)
            Cn1.Close()
            Cn.Close()
            Exit Sub
        End Try
        Try
            Cn1.InitializeLifetimeService()
        Catch myerror As Exception
            MsgBox(">>> " & Err.Description)
            Cn1.Close()
            Cn.Close()
            Exit Sub
        End Try

        Cmd = New OleDbCommand(P_sql, Cn)
        Dim Cmd1 As New OleDbCommand
        Cmd1.Connection = Cn1

        Dim Lr1 As OleDbDataReader
        LrArray = New ArrayList()
        LrArray1 = New ArrayList()
        Dim sqlstr As String = ""
        Dim indice As Integer = 0
        Dim selstr As String
        Dim hasrec As Integer

        sqlstr = "SELECT ALL * FROM ST_IMMOCLI"
        cmd1.CommandText = sqlstr
        cmd1.ExecuteNonQuery()
        Lr = cmd1.ExecuteReader
        Lr.Read()
        hasrec = Lr.HasRows
        If hasrec = True Then
            Lr.Close()
            sqlstr = "DELETE FROM ST_IMMOCLI"
            cmd1.CommandText = sqlstr
            cmd1.ExecuteNonQuery()
            Lr = cmd1.ExecuteReader
            Lr.Close()
        Else
            Lr.Close()
        End If
        sqlstr = "SELECT ALL * FROM STTEMP"
        cmd1.CommandText = sqlstr
        cmd1.ExecuteNonQuery()
        Lr = cmd1.ExecuteReader
        Lr.Read()
        hasrec = Lr.HasRows
        If hasrec = True Then
            Lr.Close()
            sqlstr = "DELETE FROM STTEMP"
            cmd1.CommandText = sqlstr
            cmd1.ExecuteNonQuery()
            Lr = cmd1.ExecuteReader
            Lr.Close()
        Else
            Lr.Close()
        End If

        ' Same column mapping as in st_nocontact, but every returned client is copied without the
        ' CONTATTI test.
        Lr1 = cmd.ExecuteReader
        Try
            Do While Lr1.Read
                sqlstr = "INSERT INTO ST_IMMOCLI (ST_CODCLI, ST_RAGCLI, ST_INDCLI, ST_CITCLI, ST_TELUFF,ST_CELLUFF, ST_EMAIL,ST_NOTE1) VALUES "
                sqlstr = sqlstr & "(" & Lr1.Item("CODCLI") & ", "

                If Not IsDBNull(Lr1.Item("RAGCLI")) Then
                    selstr = Lr1.Item("RAGCLI")
                    selstr = Replace(selstr, "'", "''")
                    sqlstr = sqlstr & "'" & selstr & "', "
                Else
                    sqlstr = sqlstr & "'.', "
                End If
                If Not IsDBNull(Lr1.Item("INDCLI")) Then

                    selstr = Lr1.Item("INDCLI")
                    selstr = Replace(selstr, "'", "''")
                    sqlstr = sqlstr & "'" & selstr & "', "
                Else
                    sqlstr = sqlstr & "'.', "
                End If

                If Not IsDBNull(Lr1.Item("CITCLI")) Then
                    selstr = Lr1.Item("CITCLI")
                    selstr = Replace(selstr, "'", "''")
                    sqlstr = sqlstr & "'" & selstr & "', "
                Else
                    sqlstr = sqlstr & "'.', "
                End If

                If Not IsDBNull(Lr1.Item("TELUFF")) Then
                    sqlstr = sqlstr & "'" & Replace(Lr1.Item("TELUFF") & "", "'", "''") & "', "
                Else
                    sqlstr = sqlstr & "'.', "
                End If

                If Not IsDBNull(Lr1.Item("CELLUFF")) Then
                    sqlstr = sqlstr & "'" & Replace(Lr1.Item("CELLUFF") & "", "'", "''") & "', "
                Else
                    sqlstr = sqlstr & "'.', "
                End If

                If Not IsDBNull(Lr1.Item("EMAIL")) Then
                    sqlstr = sqlstr & "'" & Replace(Lr1.Item("EMAIL") & "", "'", "''") & "', "
                Else
                    sqlstr = sqlstr & "'.',"
                End If

                Try
                    appo_rag = Lr1.Item("NOTE")
                Catch ex As Exception
                    appo_rag = ""
                End Try
                appo_rag = Replace(appo_rag, "'", "''")
                sqlstr = sqlstr & "'" & appo_rag & "'"

                sqlstr = sqlstr & ") "
                cmd1.CommandText = sqlstr
                cmd1.ExecuteNonQuery()
                indice = indice + 1
                Application.DoEvents()
            Loop
        Catch ex As Exception
            MessageBox.Show("Errore: " & Err.Description)
        End Try


        ' Only RIGA01 to RIGA08 are written, so the last value has no trailing comma. RIGA09 is
        ' not given a value, unlike the never-contacted listing that shares this report file.
        sqlstr = "INSERT INTO STTEMP (RIGA01, RIGA02, RIGA03, RIGA04, RIGA05, RIGA06, RIGA07, RIGA08) VALUES "
        selstr = cit1.Text
        selstr = Replace(selstr, "'", "''")
        sqlstr = sqlstr & "('" & selstr & "', "
        selstr = pr.Text
        selstr = Replace(selstr, "'", "''")
        sqlstr = sqlstr & "'" & selstr & "',"
        selstr = destipo.Text
        selstr = Replace(selstr, "'", "''")
        sqlstr = sqlstr & "'" & selstr & "',"
        selstr = settore.Text
        selstr = Replace(selstr, "'", "''")
        sqlstr = sqlstr & "'" & selstr & "',"
        selstr = fascia.Text
        selstr = Replace(selstr, "'", "''")
        sqlstr = sqlstr & "'" & selstr & "',"
        selstr = soddisfazione.Text
        selstr = Replace(selstr, "'", "''")
        sqlstr = sqlstr & "'" & selstr & "',"
        selstr = serinuso.Text
        selstr = Replace(selstr, "'", "''")
        sqlstr = sqlstr & "'" & selstr & "',"
        selstr = serpro.Text
        selstr = Replace(selstr, "'", "''")
        sqlstr = sqlstr & "'" & selstr & "'"

        sqlstr = sqlstr & ") "
        cmd1.CommandText = sqlstr
        cmd1.ExecuteNonQuery()


        cmd1.Dispose()
        Cn1.Close()
        Cmd.Dispose()
        Lr1.Close()
        Lr1.Dispose()

        cmd1.Dispose()
        Cn1.Close()


        ST_emailcont = New Utility.st_documento
        ST_emailcont.P_titrep = "Elenco clienti"
        ST_emailcont.P_nomerep = "st_ageana.rpt"
        ST_emailcont.ShowDialog()

    End Sub
    ''' <summary>
    ''' P_sql starts as ANNULLA for st_appuntamenti's check. The company code goes to G_azi, then
    ''' assegnadir runs before leggicrm opens CRMDB through G_dir. Cod1 'A' and Cod2 'zzzzzz' preset
    ''' a wide name range, so printing with untouched bounds keeps nearly every name.
    ''' </summary>
    Private Sub Sel_stapp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        P_sql = "ANNULLA"
        G_azi = AZI_codice
        assegnadir()
        stb00.Panels("stb01").Text = "Utente : " & AZI_User
        ' The second status panel shows today's date and is reused as the F3 hint while a lookup
        ' box has focus.
        stb00.Panels("stb02").Text = Date.Now.Date
        leggicrm()
        Cod1.Text = "A"
        Cod2.Text = "zzzzzz"

    End Sub

    ''' <summary>
    ''' A focused input box turns yellow and returns to Gainsboro on leave. The same pair of
    ''' handlers is repeated for each filter box.
    ''' </summary>
    Private Sub Cod1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cod1.Enter
        Cod1.BackColor = Color.Yellow
    End Sub

    Private Sub Cod1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cod1.Leave
        Cod1.BackColor = Color.Gainsboro
    End Sub

    Private Sub Cod1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cod1.TextChanged

    End Sub

    Private Sub Cod2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cod2.Enter
        Cod2.BackColor = Color.Yellow
    End Sub

    Private Sub Cod2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cod2.Leave
        Cod2.BackColor = Color.Gainsboro
    End Sub

    Private Sub Cod2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cod2.TextChanged

    End Sub

    Private Sub cit1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cit1.Enter
        cit1.BackColor = Color.Yellow
    End Sub

    Private Sub cit1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cit1.Leave
        cit1.BackColor = Color.Gainsboro
    End Sub

    Private Sub cit1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cit1.TextChanged

    End Sub

    Private Sub pr_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pr.Enter
        pr.BackColor = Color.Yellow
    End Sub

    Private Sub pr_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pr.Leave
        pr.BackColor = Color.Gainsboro
    End Sub

    Private Sub pr_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pr.TextChanged

    End Sub

    Private Sub Tcodage_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tcodage.Enter
        Tcodage.BackColor = Color.Yellow
    End Sub

    Private Sub Tcodage_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tcodage.Leave
        Tcodage.BackColor = Color.Gainsboro
    End Sub

    Private Sub Tcodage_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tcodage.TextChanged

    End Sub

    ''' <summary>
    ''' Boxes with an F3 lookup also show the hint "F3 Ricerca" in the status bar while focused and
    ''' put today's date back on leave.
    ''' </summary>
    Private Sub destipo_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles destipo.Enter
        destipo.BackColor = Color.Yellow
        stb00.Panels("stb02").Text = "F3 Ricerca"
    End Sub

    Private Sub destipo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles destipo.Leave
        destipo.BackColor = Color.Gainsboro
        stb00.Panels("stb02").Text = Date.Now.Date()
    End Sub

    Private Sub destipo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles destipo.TextChanged

    End Sub

    Private Sub settore_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles settore.Enter
        settore.BackColor = Color.Yellow
        stb00.Panels("stb02").Text = "F3 Ricerca"
    End Sub

    Private Sub settore_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles settore.Leave
        settore.BackColor = Color.Gainsboro
        stb00.Panels("stb02").Text = Date.Now.Date()
    End Sub

    Private Sub settore_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles settore.TextChanged

    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged

    End Sub

    Private Sub fascia_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles fascia.Enter
        fascia.BackColor = Color.Yellow
        stb00.Panels("stb02").Text = "F3 Ricerca"
    End Sub

    Private Sub fascia_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles fascia.Leave
        fascia.BackColor = Color.Gainsboro
        stb00.Panels("stb02").Text = Date.Now.Date()
    End Sub

    ''' <summary>
    ''' F3 opens the band lookup. A cancelled dialog (P_fascia = ANNULLA) clears both the
    ''' description and the hidden code. Otherwise fascia shows the description and editCODF
    ''' receives P_codfas, the value the WHERE clause compares with CLIENTI.FASCIA.
    ''' </summary>
    Private Sub fascia_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles fascia.KeyDown
        If e.KeyCode = System.Windows.Forms.Keys.F3 Then
            Dim Dia_fas As Utility.Dia_fascia = New Utility.Dia_fascia
            Dia_fas = New Utility.Dia_fascia
            Dia_fas.AZI_codice = AZI_codice
            Dia_fas.AZI_user = AZI_User
            Dia_fas.ShowDialog()
            If Dia_fas.P_fascia = "ANNULLA" Then
                fascia.Text = ""
                editCODF.Text = ""
            Else
                fascia.Text = Dia_fas.P_fascia
                editCODF.Text = (Dia_fas.P_codfas)
            End If
            Dia_fas.Dispose()

        End If
    End Sub

    Private Sub fascia_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fascia.TextChanged

        ' Emptying the description also empties the code, so a cleared box removes the band
        ' filter.
        If Trim(fascia.Text) = "" Then
            editCODF.Text = ""
        End If
    End Sub
    Private Sub soddisfazione_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles soddisfazione.Enter
        soddisfazione.BackColor = Color.Yellow
        stb00.Panels("stb02").Text = "F3 Ricerca"
    End Sub

    Private Sub soddisfazione_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles soddisfazione.Leave
        soddisfazione.BackColor = Color.Gainsboro
        stb00.Panels("stb02").Text = Date.Now.Date()
    End Sub

    Private Sub soddisfazione_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles soddisfazione.TextChanged

    End Sub

    Private Sub serinuso_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles serinuso.Enter
        serinuso.BackColor = Color.Yellow
        stb00.Panels("stb02").Text = "F3 Ricerca"
    End Sub

    Private Sub serinuso_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles serinuso.Leave
        serinuso.BackColor = Color.Gainsboro
        stb00.Panels("stb02").Text = Date.Now.Date()
    End Sub

    Private Sub serinuso_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles serinuso.TextChanged
        ' Clearing the text empties the hidden code. Typing text never sets the code, which is why
        ' btn_stampa_Click asks for F3 when it is empty.
        If Trim(serinuso.Text) = "" Then
            codserinuso.Text = ""
        End If
    End Sub

    Private Sub serpro_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles serpro.Enter
        serpro.BackColor = Color.Yellow
        stb00.Panels("stb02").Text = "F3 Ricerca"
    End Sub

    Private Sub serpro_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles serpro.Leave
        serpro.BackColor = Color.Gainsboro
        stb00.Panels("stb02").Text = Date.Now.Date()
    End Sub

    ''' <summary>
    ''' Same rule for requested services: an empty description drops codserpro.
    ''' </summary>
    Private Sub serpro_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles serpro.TextChanged
        If Trim(serpro.Text) = "" Then
            codserpro.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Switches the range captions to company-name wording when name sort is chosen. Nothing here
    ''' changes them when the box is unticked.
    ''' </summary>
    Private Sub fl_ragsoc_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fl_ragsoc.CheckedChanged
        If fl_ragsoc.Checked = True Then
            lbl_codrag1.Text = "Da Rag. Soc."
            lbl_codrag2.Text = "A Rag. Soc."
        End If
    End Sub

    ''' <summary>
    ''' The dialog's G_tipocli is copied into the box unconditionally, with no ANNULLA test.
    ''' </summary>
    Private Sub destipo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles destipo.KeyDown
        If e.KeyCode = System.Windows.Forms.Keys.F3 Then
            Dim tc As Utility.Dia_tipocli2 = New Utility.Dia_tipocli2
            tc = New Utility.Dia_tipocli2
            tc.AZI_codice = AZI_codice
            tc.AZI_user = AZI_User
            tc.ShowDialog()
            destipo.Text = tc.G_tipocli
            tc.Dispose()
        End If
    End Sub

    Private Sub cit1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cit1.KeyDown
        If e.KeyCode = System.Windows.Forms.Keys.F3 Then

            ' The trimmed current text is stored in D_citta before the dialog opens. The chosen
            ' P_incomune then replaces the box text.
            D_citta = Trim(cit1.Text)
            Dim sc As Utility.Dia_citta = New Utility.Dia_citta
            sc.AZI_Codice = AZI_codice
            sc.AZI_User = AZI_User
            sc.ShowDialog()
            cit1.Text = sc.P_incomune
            sc.Dispose()
        End If
    End Sub

    Private Sub settore_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles settore.KeyDown
        If e.KeyCode = System.Windows.Forms.Keys.F3 Then
            Dim tsel As Utility.Dia_settore = New Utility.Dia_settore
            tsel = New Utility.Dia_settore
            tsel.AZI_codice = AZI_codice
            tsel.AZI_user = AZI_User
            tsel.ShowDialog()
            ' ANNULLA from the dialog means it was cancelled, and the box is cleared.
            If tsel.P_settore = "ANNULLA" Then
                settore.Text = ""
            Else
                settore.Text = tsel.P_settore
            End If
            tsel.Dispose()
        End If
    End Sub

    Private Sub soddisfazione_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles soddisfazione.KeyDown
        If e.KeyCode = System.Windows.Forms.Keys.F3 Then
            Dim tsel As Utility.Dia_soddis = New Utility.Dia_soddis
            tsel = New Utility.Dia_soddis
            tsel.AZI_codice = AZI_codice
            tsel.AZI_user = AZI_User
            tsel.ShowDialog()
            ' Same cancel convention for the satisfaction lookup.
            If tsel.P_soddis = "ANNULLA" Then
                soddisfazione.Text = ""
            Else
                soddisfazione.Text = tsel.P_soddis
            End If
            tsel.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Services in use and requested services share the Dia_servizi lookup. The description fills
    ''' the visible box, and P_codid fills the hidden code that becomes the SERVIZI.SERCOD
    ''' condition.
    ''' </summary>
    Private Sub serinuso_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles serinuso.KeyDown
        If e.KeyCode = System.Windows.Forms.Keys.F3 Then
            Dim Dia_serv As Utility.Dia_servizi = New Utility.Dia_servizi
            Dia_serv = New Utility.Dia_servizi
            Dia_serv.AZI_codice = AZI_codice
            Dia_serv.AZI_user = AZI_User
            Dia_serv.ShowDialog()
            If Dia_serv.P_tsservizi = "ANNULLA" Then
                serinuso.Text = ""
                codserinuso.Text = ""
            Else
                serinuso.Text = Dia_serv.P_tsdescri
                codserinuso.Text = (Dia_serv.P_codid)
            End If
            Dia_serv.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' For requested services the code lands in codserpro and becomes the SERPRO.SPCOD condition.
    ''' </summary>
    Private Sub serpro_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles serpro.KeyDown
        If e.KeyCode = System.Windows.Forms.Keys.F3 Then
            Dim Dia_serv As Utility.Dia_servizi = New Utility.Dia_servizi
            Dia_serv = New Utility.Dia_servizi
            Dia_serv.AZI_codice = AZI_codice
            Dia_serv.AZI_user = AZI_User
            Dia_serv.ShowDialog()
            If Dia_serv.P_tsservizi = "ANNULLA" Then
                serpro.Text = ""
                codserpro.Text = ""
            Else
                serpro.Text = Dia_serv.P_tsdescri
                codserpro.Text = (Dia_serv.P_codid)
            End If
            Dia_serv.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Each listing box sets the title and turns the appointment criteria on only for appointments.
    ''' Customer, appointment and never-contacted listings untick both layout boxes; contacts and
    ''' promotions tick both, which makes the tabular report the one chosen.
    ''' </summary>
    Private Sub fl_stanagraf_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fl_stanagraf.CheckedChanged
        If fl_stanagraf.Checked = True Then
            lbl_titolo.Text = "Anagrafica"
            editCO_RIC1.Enabled = False
            editCO_RIC2.Enabled = False
            editCO_CONFAPP.Enabled = False
            editCO_SVOLTO.Enabled = False
            editCO_ANNULLATO.Enabled = False
            editCO_TIPOAPP.Enabled = False
            fl_sttabbellare.Checked = False
            fl_stgiustifica.Checked = False
        End If
    End Sub

    Private Sub fl_stcont_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fl_stcont.CheckedChanged
        If fl_stcont.Checked = True Then
            lbl_titolo.Text = "Contatti"
            editCO_RIC1.Enabled = False
            editCO_RIC2.Enabled = False
            editCO_CONFAPP.Enabled = False
            editCO_SVOLTO.Enabled = False
            editCO_ANNULLATO.Enabled = False
            editCO_TIPOAPP.Enabled = False
            fl_sttabbellare.Checked = True
            fl_stgiustifica.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Only this listing enables the date range, the flags and the type. btn_stampa_Click reads
    ''' them only when fl_stapp is ticked.
    ''' </summary>
    Private Sub fl_stapp_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fl_stapp.CheckedChanged
        If fl_stapp.Checked = True Then
            lbl_titolo.Text = "Appuntamenti"
            editCO_RIC1.Enabled = True
            editCO_RIC2.Enabled = True
            editCO_CONFAPP.Enabled = True
            editCO_SVOLTO.Enabled = True
            editCO_ANNULLATO.Enabled = True
            editCO_TIPOAPP.Enabled = True
            fl_sttabbellare.Checked = False
            fl_stgiustifica.Checked = False
        End If
    End Sub

    Private Sub fl_stpromo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fl_stpromo.CheckedChanged
        If fl_stpromo.Checked = True Then
            lbl_titolo.Text = "Promozioni"
            editCO_RIC1.Enabled = False
            editCO_RIC2.Enabled = False
            editCO_CONFAPP.Enabled = False
            editCO_SVOLTO.Enabled = False
            editCO_ANNULLATO.Enabled = False
            editCO_TIPOAPP.Enabled = False
            fl_sttabbellare.Checked = True
            fl_stgiustifica.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Reads the first TABCRM row from CRMDB into the five CRM labels. Each column is read in its
    ''' own Try, so a missing or null value shows a message and the rest still load.
    ''' </summary>
    Private Sub leggicrm()
        Dim cmd As OleDbCommand
        Dim Cn As New OleDbConnection
        Dim LrArray As ArrayList
        Dim LrArray1 As ArrayList
        Dim Lr As OleDbDataReader
        Dim sqlstr As String = ""
        Cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
        Cn.Open()

        Try
            Cn.InitializeLifetimeService()
        Catch myerror As Exception
            MsgBox(">>> " & Err.Description)
            Cn.Close()
            Exit Sub
        End Try
        Cmd = New OleDbCommand()
        Cmd.Connection = Cn

        Cmd.CommandText = "SELECT ALL * FROM TABCRM"
        LrArray = New ArrayList()
        LrArray1 = New ArrayList()

        Lr = Cmd.ExecuteReader
        ' If TABCRM is empty, Read returns False, and each Item access below fails and is reported
        ' separately.
        Lr.Read()

        Try
            lbl_crm01.Text = Lr.Item("CRM_01")
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try

        Try
            lbl_crm02.Text = Lr.Item("CRM_02")
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try

        Try
            lbl_crm03.Text = Lr.Item("CRM_03")
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try

        Try
            lbl_crm04.Text = Lr.Item("CRM_04")
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try

        Try
            lbl_crm05.Text = Lr.Item("CRM_05")
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try

        Cmd.Dispose()
        Lr.Close()
        Cn.Close()
    End Sub

    Private Sub fl_nocontact_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fl_nocontact.CheckedChanged
        If fl_nocontact.Checked = True Then
            lbl_titolo.Text = "Mai contattati"
            editCO_RIC1.Enabled = False
            editCO_RIC2.Enabled = False
            editCO_CONFAPP.Enabled = False
            editCO_SVOLTO.Enabled = False
            editCO_ANNULLATO.Enabled = False
            editCO_TIPOAPP.Enabled = False
            fl_sttabbellare.Checked = False
            fl_stgiustifica.Checked = False
        End If
    End Sub

    Private Sub btn_help_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_help.Click
        ' Opens the statistiche.html topic of the gs_crm help file, with the parent control as
        ' owner.
        Help.ShowHelp(Me.Parent, "c:\brinebex.net\Help\gs_crm.chm", "statistiche.html")
    End Sub
End Class
