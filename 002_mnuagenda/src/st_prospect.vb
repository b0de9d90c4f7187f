' Prints statistics on clients grouped by band and service, drawn from the CRM Access database. On
' load, two checked lists are filled from TB_SERVIZI and TB_FASCIA, and each row's ID is stored in
' a parallel array at the same position as its list item. Clicking print checks the selections and
' builds one or two SQL queries from the checked IDs, the optional city and province filters and
' the mode flags. For each query, stampa copies the result rows into staging tables in a second
' database and then opens st_documento on one of two report files.
Imports System.ComponentModel
Imports System.Data.OleDb
Imports Utility


Public Class st_prospect
    ''' <summary>
    ''' AZI_user and AZI_codice must be set before the form loads: Load copies AZI_codice into
    ''' G_azi, and the F3 city lookup passes both on to Dia_citta.
    ''' </summary>
    Public AZI_user As String
    Public AZI_codice As String
    ''' <summary>
    ''' Band IDs in list_fascia order, so G_fascia(i) is the ID of list item i; it holds indices 0
    ''' to 100, which is 101 entries.
    ''' </summary>
    Dim G_fascia(100) As Integer
    ''' <summary>
    ''' Service IDs in list_serpro order, filled the same way, so G_serpro(i) is the ID of list item
    ''' i, up to index 100.
    ''' </summary>
    Dim G_serpro(100) As Integer

    ''' <summary>
    ''' assegnadir runs before the two loaders because they build their database path from G_dir;
    ''' status panel 1 starts out showing today's date.
    ''' </summary>
    Private Sub st_prospect_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ''//Caricamento codice azienda
        G_azi = AZI_codice

        ''//Assegna le directory
        assegnadir()

        ''//Carica List
        carica_list()

        ''//Carica fascia
        carica_fascia()

        ''//Data corrente
        stb00.Panels(1).Text = Date.Now.Date

    End Sub
    ''' <summary>
    ''' Fills list_serpro with service descriptions sorted alphabetically and records each one's ID
    ''' in G_serpro at the same index.
    ''' </summary>
    Private Sub carica_list()

        ''//Carica la lista dei servizi
        Dim cmd As OleDbCommand
        Dim cn As OleDbConnection
        Dim dr As OleDbDataReader
        Dim i As Integer
        Dim ss As String = ""

        ''//Apre connessione
        cn = New OleDbConnection()
        cmd = New OleDb.OleDbCommand
        cmd.Connection = cn

        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + G_dir + "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=<password>"

        cn.Open()
        ' If InitializeLifetimeService throws, the error is shown, the connection is closed and
        ' the list stays empty.
        Try
            cn.InitializeLifetimeService()
        Catch errnumerr As Exception
            MsgBox(">>> " + Err.Description)
            cn.Close()
            ss = ""
            Exit Sub
        End Try
        ss = ""

        ''////////////////////////////////////////////////////
        ''//Carica combo servizi
        ''////////////////////////////////////////////////////
        ss = "SELECT ALL * FROM TB_SERVIZI ORDER BY TS_DESCRI"

        cmd.CommandText = ss
        dr = cmd.ExecuteReader

        i = 0
        ' i only advances when an item is added, so list item positions and G_serpro indices stay
        ' aligned even when rows are skipped.
        Do While dr.Read
            ss = ""
            Try
                ' A NULL description fails the String conversion and falls into the Catch; that
                ' row is then skipped along with empty descriptions.
                ss = dr!TS_DESCRI
            Catch errnumerr As Exception
                ss = ""
            End Try
            If ss <> "" Then
                list_serpro.Items.Add(ss)
                ' The ID is stored only after the matching Add, which keeps G_serpro(i) tied to
                ' list_serpro item i.
                G_serpro(i) = dr!ID
                i = i + 1
            End If
        Loop

        cmd.Dispose()
        dr.Close()
        dr.Dispose()
        cn.Close()

    End Sub

    ''' <summary>
    ''' Works like carica_list but reads TB_FASCIA in ID order into list_fascia and G_fascia, using
    ''' TI_DESC as the text.
    ''' </summary>
    Private Sub carica_fascia()
        ''//Carica la lista delle fasce
        Dim cmd As OleDbCommand
        Dim cn As OleDbConnection
        Dim dr As OleDbDataReader
        Dim i As Integer
        Dim ss As String = ""

        ''//Apre connessione
        cn = New OleDbConnection()
        cmd = New OleDb.OleDbCommand
        cmd.Connection = cn

        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + G_dir + "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=<password>"

        cn.Open()
        Try
            cn.InitializeLifetimeService()
        Catch errnumerr As Exception
            MsgBox(">>> " + Err.Description)
            cn.Close()
            ss = ""
            Exit Sub
        End Try
        ss = ""

        ''////////////////////////////////////////////////////
        ''//Carica lista fasce
        ''////////////////////////////////////////////////////
        ss = "SELECT ALL * FROM TB_FASCIA ORDER BY ID"

        cmd.CommandText = ss
        dr = cmd.ExecuteReader

        i = 0
        ' Bands with an empty or unreadable TI_DESC are skipped and take no slot in G_fascia.
        Do While dr.Read
            ss = ""
            Try
                ss = dr!TI_DESC
            Catch errnumerr As Exception
                ss = ""
            End Try
            If ss <> "" Then
                list_fascia.Items.Add(ss)
                ' The slot index matches the position of the item just added, which is what
                ' CheckedIndices relies on in btn_stampa_Click.
                G_fascia(i) = dr!ID
                i = i + 1
            End If
        Loop

        cmd.Dispose()
        dr.Close()
        dr.Dispose()
        cn.Close()
    End Sub

    ''' <summary>
    ''' Builds the report queries from p checked bands and k checked services. One side must have
    ''' exactly one item checked: a single band with any number of services, or a single service
    ''' with any number of bands. Each checked mode flag runs its own block, and each block calls
    ''' stampa once per branch that applies.
    ''' </summary>
    Private Sub btn_stampa_Click(sender As System.Object, e As System.EventArgs) Handles btn_stampa.Click

        ''//Stampa statistiche
        Dim n1 As String
        Dim n2 As String
        Dim p As Integer
        Dim ric As String = ""
        Dim appo As String = ""
        Dim cit As String = ""
        Dim pro As String = ""

        ''//Controlla le selezioni
        p = list_fascia.CheckedItems.Count
        Dim k As Integer = list_serpro.CheckedItems.Count


        ''//Condizioni città e provincia
        If Trim(cit1.Text) <> "" Then
            cit = cit1.Text
            cit = Replace(cit, "'", "''")
            cit = " AND (CLIENTI.CITCLI='" + cit + "')"
        End If

        If Trim(pr.Text) <> "" Then
            pro = pr.Text
            pro = Replace(pro, "'", "''")
            pro = " AND (CLIENTI.PR='" + pro + "')"
        End If

        ' These checks leave only cases where both p and k are at least 1 and at least one of them
        ' equals 1.
        If p = 0 And k = 0 Then
            MsgBox("Nessuna scelta effettuata", , "")
            Exit Sub
        End If

        ' With p = 3 and k = 2 this rejects the request; with p = 1 and k = 2 it passes and the p
        ' = 1 branch runs.
        If p >= 2 And k >= 2 Then
            MsgBox("Selezionare una sola fascia " + Chr(13) + "oppure" + Chr(13) + "un solo servizio", , "")
            Exit Sub
        End If

        ' These two checks require both sides to have at least one selection.
        If p = 0 And k >= 1 Then
            MsgBox("Selezionare almeno una fascia ", , "")
            Exit Sub
        End If

        ' After this check, when p = 1 and k = 1 both the band branch and the service branch below
        ' run, so two reports are produced one after the other.
        If k = 0 And p >= 1 Then
            MsgBox("Selezionare almeno un servizio ", , "")
            Exit Sub
        End If

        ''///SOLO SERVIZI IN USO
        If fl_uso.Checked Then
            ''///////////////////////////////////////////////////////////////////////////////////////////////
            ''//SELEZIONE FASCI DI SERVIZI IN USO
            ''//////////////////////////////////////////////////////////////////////////////////////////////

            '''''SELEZIONE FASCE SERVIZI IN USO 

            If p = 1 Then
                ' appo collects the checked service IDs as an OR group. For example, indices 0 and
                ' 2 with G_serpro values 5 and 9 give " AND (SERVIZI.SERCOD =5  OR SERVIZI.SERCOD
                ' =9)".
                appo = ""
                ' CheckedIndices are list positions, which map straight to G_serpro because both
                ' were filled at the same indices.
                For Each i As Integer In list_serpro.CheckedIndices
                    If appo = "" Then
                        appo = appo & " AND (SERVIZI.SERCOD =" & G_serpro(i) & " "
                    Else
                        appo = appo & " OR SERVIZI.SERCOD =" & G_serpro(i) & ""
                    End If
                Next
                ' The closing parenthesis is added only when the group was opened; since k is at
                ' least 1 here, the group is never empty in practice.
                If Trim(appo) <> "" Then
                    appo = appo + ")"
                End If

                ' The query joins each client to its services and to its band description; the
                ' selected columns are the ones stampa reads by name.
                ric = "SELECT CLIENTI.RAGCLI,CLIENTI.FASCIA, CLIENTI.PR, SERVIZI.SER, SERVIZI.SERDES,  TB_FASCIA.TI_DESC, SERVIZI.SERCOD "
                ric = ric + "FROM (CLIENTI INNER JOIN SERVIZI ON CLIENTI.CODCLI = SERVIZI.SERCLI) INNER JOIN TB_FASCIA ON CLIENTI.FASCIA = TB_FASCIA.ID "
                ' The single checked band gives the FASCIA condition, then the service group, city
                ' and province are appended, and the final ")" closes the outer WHERE parenthesis.
                ric = ric & "WHERE (((CLIENTI.FASCIA)=" & G_fascia(list_fascia.CheckedIndices(0)) & ")" & appo & cit & pro & ");"

                ''//Stampa per fascia servizio
                stampa(ric, "Fascia di selezione: " + list_fascia.CheckedItems(0).ToString(), 1)
            End If

            ''''SELEZIONE SOLO SERVIZIO
            If k = 1 Then
                ' In the single-service branch the OR group holds the checked bands instead, with
                ' no leading AND because it opens the WHERE clause.
                appo = ""
                For Each i As Integer In list_fascia.CheckedIndices
                    If appo = "" Then
                        appo = appo & " (CLIENTI.FASCIA =" & G_fascia(i) & " "
                    Else
                        appo = appo & " OR CLIENTI.FASCIA =" & G_fascia(i) & ""
                    End If
                Next
                If Trim(appo) <> "" Then
                    appo = appo + ")"
                End If

                ric = "SELECT CLIENTI.RAGCLI, CLIENTI.FASCIA, CLIENTI.PR, SERVIZI.SER, SERVIZI.SERDES,  TB_FASCIA.TI_DESC, SERVIZI.SERCOD "
                ric = ric + "FROM (CLIENTI INNER JOIN SERVIZI ON CLIENTI.CODCLI = SERVIZI.SERCLI) INNER JOIN TB_FASCIA ON CLIENTI.FASCIA = TB_FASCIA.ID "
                ' The city and province conditions go inside the SERCOD parenthesis; the two
                ' closing parentheses that follow balance that parenthesis and the one opened
                ' after WHERE.
                ric = ric & "WHERE (" & appo & " AND ((SERVIZI.SERCOD)=" & G_serpro(list_serpro.CheckedIndices(0)) & cit & pro & "));"

                ''//Stampa per servizio
                stampa(ric, "Servizi in uso: " + list_serpro.CheckedItems(0).ToString(), 2)
            End If


        End If

        ''///SOLO SERVIZI PROPOSTI
        If fl_prop.Checked Then
            ''///////////////////////////////////////////////////////////////////////////////////////////////
            ''//SELEZIONE FASCI DI SERVIZI PROPOSTI
            ''//////////////////////////////////////////////////////////////////////////////////////////////
            If p = 1 Then
                ' Proposed services come from SERPRO, so the group is built on SPCOD; the IDs
                ' still come from G_serpro.
                appo = ""
                For Each i As Integer In list_serpro.CheckedIndices
                    If appo = "" Then
                        appo = appo & " AND (SERPRO.SPCOD =" & G_serpro(i) & " "
                    Else
                        appo = appo & " OR SERPRO.SPCOD =" & G_serpro(i) & ""
                    End If
                Next
                If Trim(appo) <> "" Then
                    appo = appo + ")"
                End If

                ric = "SELECT CLIENTI.RAGCLI,CLIENTI.FASCIA, CLIENTI.PR, SERPRO.SPSER, SERPRO.SPDES,  TB_FASCIA.TI_DESC, SERPRO.SPCOD, SERPRO.DATACON "
                ric = ric + "FROM (CLIENTI INNER JOIN SERPRO ON CLIENTI.CODCLI = SERPRO.SPCLI) INNER JOIN TB_FASCIA ON CLIENTI.FASCIA = TB_FASCIA.ID "
                ' DATACON IS NULL limits the rows to proposals that have no contact date yet.
                ric = ric & "WHERE (((CLIENTI.FASCIA)=" & G_fascia(list_fascia.CheckedIndices(0)) & ")" & appo & " AND SERPRO.DATACON IS NULL" & cit & pro & ");"


                ''//Stampa per fascia servizio
                stampa(ric, "Fascia di selezione: " + list_fascia.CheckedItems(0).ToString() + " per servizi proposti", 1)
            End If

            ''''SELEZIONE SOLO SERVIZIO
            If k = 1 Then
                ' This is the same band OR group as the in-use single-service branch, here applied
                ' to the SERPRO join.
                appo = ""
                For Each i As Integer In list_fascia.CheckedIndices
                    If appo = "" Then
                        appo = appo & " (CLIENTI.FASCIA =" & G_fascia(i) & " "
                    Else
                        appo = appo & " OR CLIENTI.FASCIA =" & G_fascia(i) & ""
                    End If
                Next
                If Trim(appo) <> "" Then
                    appo = appo + ")"
                End If

                ric = "SELECT CLIENTI.RAGCLI, CLIENTI.FASCIA, CLIENTI.PR, SERPRO.SPSER, SERPRO.SPDES,  TB_FASCIA.TI_DESC, SERPRO.SPCOD, SERPRO.DATACON "
                ric = ric + "FROM (CLIENTI INNER JOIN SERPRO ON CLIENTI.CODCLI = SERPRO.SPCLI) INNER JOIN TB_FASCIA ON CLIENTI.FASCIA = TB_FASCIA.ID "
                ' The SPCOD parenthesis is closed before the IS NULL test, unlike the in-use
                ' version where the filters sit inside it.
                ric = ric & "WHERE (" & appo & " AND ((SERPRO.SPCOD)=" & G_serpro(list_serpro.CheckedIndices(0)) & ") AND SERPRO.DATACON IS NULL" & cit & pro & ");"

                ''//Stampa per servizi proposti
                stampa(ric, "Servizi proposti: " + list_serpro.CheckedItems(0).ToString(), 2)
            End If
        End If

        ''///SOLO PROSPECT ACQUISITI
        If fl_acq.Checked Then
            ' dt1 and dt2 are read as dd/mm/yyyy and reordered into mm/dd/yyyy for the #...# date
            ' literals Jet expects: characters 4-5 give the month, 1-2 the day and 7-10 the year.
            n1 = Mid(dt1.Text, 4, 2) + "/" + Mid(dt1.Text, 1, 2) + "/" + Mid(dt1.Text, 7, 4)
            n2 = Mid(dt2.Text, 4, 2) + "/" + Mid(dt2.Text, 1, 2) + "/" + Mid(dt2.Text, 7, 4)

            ''///////////////////////////////////////////////////////////////////////////////////////////////
            ''//SELEZIONE PER DATA DI CONTATTO
            ''//////////////////////////////////////////////////////////////////////////////////////////////
            If p = 1 Then
                ' Acquired prospects use the same SPCOD group as proposed services, but filter by
                ' contact date instead of a missing date.
                appo = ""
                For Each i As Integer In list_serpro.CheckedIndices
                    If appo = "" Then
                        appo = appo & " AND (SERPRO.SPCOD =" & G_serpro(i) & " "
                    Else
                        appo = appo & " OR SERPRO.SPCOD =" & G_serpro(i) & ""
                    End If
                Next
                If Trim(appo) <> "" Then
                    appo = appo + ")"
                End If

                ric = "SELECT CLIENTI.RAGCLI, CLIENTI.FASCIA, CLIENTI.PR, SERPRO.SPSER, SERPRO.SPDES,  TB_FASCIA.TI_DESC, SERPRO.SPCOD, SERPRO.DATACON "
                ric = ric + "FROM (CLIENTI INNER JOIN SERPRO ON CLIENTI.CODCLI = SERPRO.SPCLI) INNER JOIN TB_FASCIA ON CLIENTI.FASCIA = TB_FASCIA.ID "
                ' The date range includes both ends: DATACON has to fall between n1 and n2, both
                ' inclusive.
                ric = ric & "WHERE (((CLIENTI.FASCIA)=" & G_fascia(list_fascia.CheckedIndices(0)) & ")" & appo & " AND (SERPRO.DATACON >= #" & n1 & "# AND SERPRO.DATACON <= #" & n2 & "#)" & cit & pro & ");"

                ''//Stampa per fascia servizio
                stampa(ric, "Fascia di selezione: " + list_fascia.CheckedItems(0).ToString() + " per servizi proposti", 1)

            End If

            ''' SELEZIONE SOLO SERVIZIO
            If k = 1 Then
                appo = ""
                For Each i As Integer In list_fascia.CheckedIndices
                    If appo = "" Then
                        appo = appo & " (CLIENTI.FASCIA =" & G_fascia(i) & " "
                    Else
                        appo = appo & " OR CLIENTI.FASCIA =" & G_fascia(i) & ""
                    End If
                Next
                If Trim(appo) <> "" Then
                    appo = appo + ")"
                End If

                ric = "SELECT CLIENTI.RAGCLI, CLIENTI.FASCIA, CLIENTI.PR, SERPRO.SPSER, SERPRO.SPDES,  TB_FASCIA.TI_DESC, SERPRO.SPCOD, SERPRO.DATACON "
                ric = ric + "FROM (CLIENTI INNER JOIN SERPRO ON CLIENTI.CODCLI = SERPRO.SPCLI) INNER JOIN TB_FASCIA ON CLIENTI.FASCIA = TB_FASCIA.ID "
                ' This is the single-service variant with the same inclusive date range between
                ' the SPCOD test and the city and province filters.
                ric = ric & "WHERE (" & appo & " AND ((SERPRO.SPCOD)=" & G_serpro(list_serpro.CheckedIndices(0)) & ") AND (SERPRO.DATACON >= #" & n1 & "# AND SERPRO.DATACON <= #" & n2 & "#)" & cit & pro & ");"

                ''//Stampa per servizi proposti
                stampa(ric, "Servizi proposti: " + list_serpro.CheckedItems(0).ToString(), 2)
            End If
        End If

    End Sub
    ''' <summary>
    ''' Runs ric against the CRM database and copies every row into ST_STATAGE in the staging
    ''' database. It then writes one heading row to STTEMP and opens st_documento on the report
    ''' chosen by id. The fascia argument becomes the report heading line.
    ''' </summary>
    Private Sub stampa(ByVal ric As String, ByVal fascia As String, ByVal id As Integer)

        Dim cmd As OleDbCommand
        Dim cmd1 As OleDbCommand
        Dim cn As OleDbConnection
        Dim cn1 As OleDbConnection
        Dim dr As OleDbDataReader
        Dim dr1 As OleDbDataReader
        Dim docST As st_documento
        Dim n As Integer
        Dim ss As String = ""

        ''//Apre connessione
        cn = New OleDbConnection()
        cn1 = New OleDbConnection()

        cmd = New OleDb.OleDbCommand
        cmd1 = New OleDb.OleDbCommand

        cmd.Connection = cn
        cmd1.Connection = cn1

        ' This connection reads the CRM data, and cn1 below opens the staging database where the
        ' report tables are written.
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + G_dir + "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=<password>"
        cn.Open()

        cn1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\BRINEBEX.NET\arc\STFATTURE.mdb;Persist Security Info=True;"
        cn1.Open()

        Dim cit As String
        Dim k As Integer

        Try
            cn.InitializeLifetimeService()
        Catch errnumerr As Exception
            MsgBox(">>> " + Err.Description)
            cn.Close()
            Exit Sub
        End Try

        Try
            cn1.InitializeLifetimeService()
        Catch errnumerr As Exception
            MsgBox(">>> " + Err.Description)
            cn.Close()
            cn1.Close()
            Exit Sub
        End Try


        ' The wait cursor stays on while the staging tables are filled and goes back to normal
        ' before the report dialog opens.
        Me.Cursor = Cursors.WaitCursor

        ss = ""
        n = 0

        ''////////////////////////////////////////////////////////
        ''//Carica archivio provvisorio xx  .DBF da stampare
        ''////////////////////////////////////////////////////////

        ss = "SELECT ALL * FROM ST_STATAGE"
        ' The SELECT first runs as a non-query and then again as a reader, only to find out
        ' whether the staging table already has rows.
        cmd1.CommandText = ss
        cmd1.ExecuteNonQuery()
        dr1 = cmd1.ExecuteReader()
        dr1.Read()

        ' HasRows is a Boolean, and assigning it to an Integer gives -1 for True and 0 for False,
        ' so k < 0 means old rows exist and must be deleted.
        k = dr1.HasRows
        If k < 0 Then
            dr1.Close()
            ss = "DELETE FROM ST_STATAGE"
            cmd1.CommandText = ss
            cmd1.ExecuteNonQuery()
            dr1 = cmd1.ExecuteReader()
            dr1.Close()
        Else
            dr1.Close()
        End If

        cmd.CommandText = ric
        dr = cmd.ExecuteReader
        ' ST_ID starts at 1 and advances only after a successful insert, so the IDs stay
        ' consecutive even when an insert fails.
        n = 1

        Do While dr.Read
            ss = ""

            ss = "INSERT INTO ST_STATAGE(ST_ID, ST_COD, ST_SER, ST_DES, ST_CODFASCIA, ST_DESFASCIA) " + _
             "VALUES "

            ' The in-use query returns SER/SERDES/SERCOD while the other two return
            ' SPSER/SPDES/SPCOD, so the checked flag decides which column names are read.
            If fl_uso.Checked Then
                ss = ss & "(" & n & ", "
                ss = ss & dr!SERCOD & ", "
                ss = ss & "'" & Replace(dr!SER & "", "'", "''") & "', "
                ss = ss & "'" & Replace(dr!SERDES & "", "'", "''") & "', "
                ss = ss & dr!FASCIA & ", "
                ss = ss & "'" & Replace(dr!TI_DESC & "", "'", "''") & "' "
            End If

            ' Appending "" to each text field turns a NULL into an empty string before the quotes
            ' are doubled.
            If fl_prop.Checked Or fl_acq.Checked Then
                ss = ss & "(" & n & ", "
                ss = ss & dr!SPCOD & ", "
                ss = ss & "'" & Replace(dr!SPSER & "", "'", "''") & "', "
                ss = ss & "'" & Replace(dr!SPDES & "", "'", "''") & "', "
                ss = ss & dr!FASCIA & ", "
                ss = ss & "'" & Replace(dr!TI_DESC & "", "'", "''") & "' "
            End If

            ' One closing parenthesis ends the VALUES tuple opened by whichever block ran above.
            ss = ss & ")"

            ' A failed insert shows the error and moves on to the next row; DoEvents keeps the
            ' form redrawing during long copies.
            Try
                cmd1.CommandText = ss
                cmd1.ExecuteNonQuery()
                n = n + 1
                Application.DoEvents()

            Catch errnum As Exception
                MsgBox(Err.Description, , "")
            End Try
        Loop

        ' The CRM connection is closed here, but cn1 stays open because STTEMP is written next.
        cmd.Dispose()
        dr.Close()
        dr.Dispose()
        cn.Close()
        dr1.Close()
        dr1.Dispose()


        ''////////////////////////////////////////////////////////
        ''//Carica archivio provvisorio xx  per la fascia
        ''////////////////////////////////////////////////////////

        ss = "SELECT ALL * FROM STTEMP"
        ' STTEMP is emptied with the same HasRows check as ST_STATAGE, so it ends up with only the
        ' heading row inserted below.
        cmd1.CommandText = ss
        cmd1.ExecuteNonQuery()
        dr1 = cmd1.ExecuteReader()
        dr1.Read()

        k = dr1.HasRows
        If k < 0 Then
            dr1.Close()
            ss = "DELETE FROM STTEMP"
            cmd1.CommandText = ss
            cmd1.ExecuteNonQuery()
            dr1 = cmd1.ExecuteReader()
            dr1.Close()
        Else
            dr1.Close()
        End If

        ' RIGA01 gets the selection text passed in, RIGA02 the city and RIGA03 the province, each
        ' prefixed with its label and quote-escaped.
        ss = "INSERT INTO STTEMP (RIGA01,RIGA02,RIGA03) VALUES "
        ss = ss + "('" + Replace(fascia, "'", "''") + "'"

        cit = cit1.Text
        cit = Replace(cit, "'", "''")
        cit = "'Città: " + cit + "'"

        ss = ss + "," + cit + ","
        ss = ss + "'Provincia: " + Replace(pr.Text, "'", "''") + "')"

        Try
            cmd1.CommandText = ss
            cmd1.ExecuteNonQuery()
            Application.DoEvents()
        Catch errnum As Exception
            MsgBox(Err.Description, , "")
        End Try

        cmd1.Dispose()
        cn1.Close()

        Me.Cursor = Cursors.Default

        ''///Chiama stampa
        docST = New st_documento

        docST.P_titrep = "Statistiche acquisizioni"


        ' id 1 comes from the single-band branches and id 2 from the single-service branches, and
        ' each picks its own report file; any other id leaves P_nomerep unset.
        If id = 1 Then
            docST.P_nomerep = "st_statage.rpt"
        End If

        If id = 2 Then
            docST.P_nomerep = "st_statage2.rpt"
        End If

        ' The report opens modally, so with p = 1 and k = 1 the second report appears only after
        ' the first dialog is closed.
        docST.ShowDialog()

    End Sub


    ''' <summary>
    ''' Only checking a flag changes the date pickers: the in-use and proposed modes disable them,
    ''' and acquired mode enables them because only its queries use dt1 and dt2.
    ''' </summary>
    Private Sub fl_uso_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles fl_uso.CheckedChanged
        If fl_uso.Checked Then
            dt1.Enabled = False
            dt2.Enabled = False
        End If
    End Sub

    Private Sub fl_prop_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles fl_prop.CheckedChanged
        If fl_prop.Checked Then
            dt1.Enabled = False
            dt2.Enabled = False
        End If
    End Sub

    Private Sub fl_acq_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles fl_acq.CheckedChanged
        If fl_acq.Checked Then
            dt1.Enabled = True
            dt2.Enabled = True
        End If
    End Sub

    Private Sub cit1_TextChanged(sender As System.Object, e As System.EventArgs) Handles cit1.TextChanged

    End Sub

    ''' <summary>
    ''' While the city box has focus, it turns yellow and status panel 1 shows the F3 search hint.
    ''' </summary>
    Private Sub cit1_Enter(sender As Object, e As System.EventArgs) Handles cit1.Enter
        cit1.BackColor = Color.Yellow

        stb00.Panels(1).Text = "F3 - Ricerca"
    End Sub

    ''' <summary>
    ''' On leaving the box, the colour goes back and the status panel shows today's date again.
    ''' </summary>
    Private Sub cit1_Leave(sender As Object, e As System.EventArgs) Handles cit1.Leave
        cit1.BackColor = Color.Gainsboro
        stb00.Panels(1).Text = Date.Now.Date
    End Sub

    Private Sub cit1_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles cit1.KeyDown
        ' F3 puts the trimmed city text in D_citta, opens Dia_citta modally with the company and
        ' user, and then copies its P_incomune back into the box.
        If e.KeyCode = Keys.F3 Then
            D_citta = Trim(cit1.Text)

            Dim doc As Dia_citta

            doc = New Dia_citta
            doc.AZI_Codice = AZI_codice
            doc.AZI_User = AZI_user
            doc.ShowDialog()

            cit1.Text = doc.P_incomune
        End If
    End Sub

    Private Sub pr_Enter(sender As Object, e As System.EventArgs) Handles pr.Enter
        pr.BackColor = Color.Yellow
    End Sub

    Private Sub pr_Leave(sender As Object, e As System.EventArgs) Handles pr.Leave
        pr.BackColor = Color.Gainsboro
    End Sub

    Private Sub btn_help_Click(sender As System.Object, e As System.EventArgs) Handles btn_help.Click
        ' Opens the help page for this statistics screen in the application's compiled help file.
        Help.ShowHelp(Me.Parent, "c:\brinebex.net\Help\gs_crm.chm", "statistiche-acquisizioni.html")
    End Sub

End Class
