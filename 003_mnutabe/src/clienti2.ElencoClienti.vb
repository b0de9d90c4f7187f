' Fills print tables in Access databases from customer queries and then opens a report dialog on
' them. Button1_Click turns the filter controls into a WHERE clause plus a positional parameter
' list and reads matching CLIENTI rows through one connection. Through a second connection it
' empties ST_IMMOCLI and STTEMP, copies each client into ST_IMMOCLI and stores the filter texts as
' one STTEMP row. btn_searchcont_Click loads INDAGINI rows for one customer code into grd_cont,
' and btn_stcont_Click copies those grid rows into ST_CONTATTI through DAO before opening a second
' report, so the search must run before that print.
Imports System.Data.OleDb

Partial Public Class clienti2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs in a fixed order: validate the selection, build the query text and parameters, open
    ''' both databases, empty the two print tables, copy the matching clients, write the filter
    ''' summary row, close everything and only then show the report.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim CON As New OleDbConnection
        Dim CON2 As New OleDbConnection
        Dim OleDbDataReader As OleDbDataReader

        Dim OleDbDataReader2 As OleDbDataReader
        Dim olecontr As OleDbCommand

        Dim CMD As OleDbCommand
        Dim redi, messaggio As String

        Dim arr As ArrayList
        Dim arr2 As ArrayList
        Dim parametri As New ArrayList
        Dim numero As Integer
        Dim stampa, numerr, numerl As Integer

        Dim utilita As Utility.st_documento

        '1. Creo il testo della stringa di selezione
        redi = ""

        If CodRag1.Checked = True Then
            '1
            Try
                ' Assigning Text to an Integer converts implicitly, so blank or non-numeric text
                ' throws and that bound counts as 0.
                numerr = Cod1.Text
            Catch ex As Exception
                numerr = 0
            End Try
            '2
            Try
                numerl = Cod2.Text

            Catch ex As Exception
                numerl = 0
            End Try

            ' Both bounds 0 select the full range 1 to 99999. With only one bound 0 the other is
            ' kept: Cod1 = 0 and Cod2 = 10 give 0 to 10, while Cod1 = 5 and a blank Cod2 give 5 >
            ' 0 and are rejected. The code range is written into the SQL as numbers and adds no
            ' parameter.
            If numerr = 0 And numerl = 0 Then
                numerr = 1
                numerl = 99999
            End If
            If numerr > numerl Then
                MsgBox("Selezione codice errata")
                Exit Sub
            End If
            'Ripristino
            redi = "(CLIENTI.CODCLI >=" & numerr & " AND CLIENTI.CODCLI <=" & numerl & ")"
        End If


        ' Only one service filter may be set because the FROM clause built below joins either
        ' SERVIZI or SERPRO. This check runs after the code range check, so a bad range is
        ' reported first.
        If Trim(serinuso.Text) <> "" And Trim(serpro.Text) <> "" Then
            MsgBox("Inserire 'Servizi in uso' o 'Servizi richiesti'", MsgBoxStyle.Critical, "A T T E N Z I O N E")
            Exit Sub
        End If


        If CodRag2.Checked = True Then
            ' This compares text, not numbers: Cod1 = "9" and Cod2 = "10" are rejected because "9"
            ' sorts after "10".
            If Cod1.Text > Cod2.Text Then
                MsgBox("Selezione nominativo errata")
                Exit Sub
            End If
            ' This assigns rather than appends, so when both boxes are checked the name range
            ' replaces the code range built above. Its two values become the first entries of
            ' parametri.
            redi = "(CLIENTI.RAGCLI >=? AND CLIENTI.RAGCLI <=?)"
            parametri.Add(Cod1.Text)
            parametri.Add(Cod2.Text)
        End If

        ' Each filter appends its "?" and pushes its value in the same order, because OleDb binds
        ' "?" markers by position. A value added out of step would bind to the wrong column.
        If Trim(cit1.Text) <> "" Then
            If Trim(redi) = "" Then
                redi = "(CLIENTI.CITCLI =?)"
            Else
                'Aggiungio 
                redi = redi & " AND (CLIENTI.CITCLI =?)"
            End If
            parametri.Add(cit1.Text)
        End If


        If Trim(pr.Text) <> "" Then
            If Trim(redi) = "" Then
                redi = "(CLIENTI.PR =?)"
            Else
                'Aggiungio 
                redi = redi & " AND (CLIENTI.PR =?)"
            End If
            parametri.Add(pr.Text)
        End If

        If Trim(Tcodage.Text) <> "" Then
            If Trim(redi) = "" Then
                redi = "(CLIENTI.AGENTE =?)"
            Else
                redi = redi & " AND (CLIENTI.AGENTE =?)"
            End If
            ' Val turns the agent text into a Double and gives 0 for text that does not start with
            ' a number, instead of raising an error.
            parametri.Add(Val(Tcodage.Text))
        End If

        If Trim(destipo.Text) <> "" Then
            If Trim(redi) = "" Then
                redi = "(CLIENTI.TIPO =?)"
            Else
                'Aggiungio 
                redi = redi & " AND (CLIENTI.TIPO =?)"
            End If
            parametri.Add(destipo.Text)
        End If

        If Trim(settore.Text) <> "" Then
            If Trim(redi) = "" Then
                redi = "(CLIENTI.SETTORE =?)"
            Else
                redi = redi & " AND (CLIENTI.SETTORE =?)"
            End If
            parametri.Add(settore.Text)
        End If

        If Trim(editCODF.Text) <> "" Then
            If Trim(redi) = "" Then
                redi = "(CLIENTI.FASCIA =?)"
            Else
                redi = redi & " AND (CLIENTI.FASCIA =?)"
            End If
            parametri.Add(Val(editCODF.Text))
        End If

        If Trim(soddisfazione.Text) <> "" Then
            If Trim(redi) = "" Then
                redi = "(CLIENTI.SODDISF =?)"
            Else
                'Aggiungio 
                redi = redi & " AND (CLIENTI.SODDISF =?)"
            End If
            parametri.Add(soddisfazione.Text)
        End If


        ' Whether this filter applies depends on serpro.Text, but the bound value is taken from
        ' codserpro.Text. The serinuso filter below works the same way with codserinuso.
        If Trim(serpro.Text) <> "" Then
            If Trim(redi) = "" Then
                redi = "(SERPRO.SPCOD =?)"
            Else
                'Aggiungio 
                redi = redi & " AND (SERPRO.SPCOD =?)"
            End If
            parametri.Add(Val(codserpro.Text))
        End If

        If Trim(serinuso.Text) <> "" Then
            If Trim(redi) = "" Then
                redi = "(SERVIZI.SERCOD =?)"
            Else
                'Aggiungio 
                redi = redi & " AND (SERVIZI.SERCOD =?)"
            End If
            parametri.Add(Val(codserinuso.Text))
        End If

        'Genero 2 com diversi 
        'a) Servizio in uso
        'b) Servizio da offrire


        messaggio = "SELECT CLIENTI.CODCLI, CLIENTI.RAGCLI, CLIENTI.CITCLI, CLIENTI.PR, CLIENTI.INDCLI, CLIENTI.TIPO, "
        messaggio = messaggio & "CLIENTI.SETTORE, CLIENTI.SODDISF, CLIENTI.FASCIA, CLIENTI.TELUFF, CLIENTI.CELLUFF,CLIENTI.EMAIL "
        ' The FROM clause depends on the same two text boxes as the service conditions, so a
        ' SERVIZI or SERPRO condition in the WHERE clause always comes with its join.
        If Trim(serinuso.Text) <> "" Then
            messaggio = messaggio & ", SERVIZI.SERDES, SERVIZI.SERCOD "
            messaggio = messaggio & "FROM CLIENTI INNER JOIN SERVIZI ON CLIENTI.CODCLI = SERVIZI.SERCLI "
        End If

        If Trim(serpro.Text) <> "" Then
            messaggio = messaggio & ", SERPRO.SPDES, SERPRO.SPCOD "
            messaggio = messaggio & "FROM CLIENTI INNER JOIN SERPRO ON CLIENTI.CODCLI = SERPRO.SPCLI "
        End If

        If Trim(serinuso.Text) = "" And Trim(serpro.Text) = "" Then
            messaggio = messaggio & "FROM CLIENTI "
        End If

        If Trim(redi) <> "" Then
            messaggio = messaggio & " WHERE " & redi
        End If

        ' CON reads clients from CRMDB.MDB under G_dir. CON2 holds the print tables in
        ' STFATTURE.mdb at a fixed path.
        CON.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_PASSWORD"
        CON.Open()

        CON2.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\BRINEBEX.NET\arc\STFATTURE.mdb;Persist Security Info=True;"
        CON2.Open()

        ' If either call fails, the error is shown and both connections are closed before leaving.
        Try
            CON.InitializeLifetimeService()
        Catch ex As Exception
            MsgBox(">>> " & Err.Description)
            CON2.Close()
            CON.Close()
            Exit Sub
        End Try

        Try
            CON2.InitializeLifetimeService()
        Catch ex As Exception
            MsgBox(">>> " & Err.Description)
            CON2.Close()
            CON.Close()
            Exit Sub
        End Try

        CMD = New OleDbCommand(messaggio, CON)
        ' Parameters are attached in list order, which matches the order of the "?" markers in
        ' redi.
        For Each valore As Object In parametri
            CMD.Parameters.AddWithValue("?", valore)
        Next

        olecontr = New OleDbCommand
        olecontr.Connection = CON2

        arr = New ArrayList
        arr2 = New ArrayList

        redi = ""
        numero = 0

        '******************************************************
        'Preparo la tabella di stampa
        '******************************************************

        'a) Definisco la LISTA DEI CLIENTI see ripristino

        redi = "SELECT ALL * FROM ST_IMMOCLI"

        olecontr.CommandText = redi
        olecontr.ExecuteNonQuery()
        OleDbDataReader2 = olecontr.ExecuteReader()
        OleDbDataReader2.Read()

        'Verifico se ci sono elementi in archivio
        stampa = OleDbDataReader2.HasRows()
        ' HasRows is Boolean, and storing it in an Integer gives -1 for True and 0 for False. So
        ' stampa < 0 means the table has rows and the DELETE empties it. Both branches close the
        ' reader before olecontr runs its next statement.
        If stampa < 0 Then
            'Cancello tutto
            OleDbDataReader2.Close()

            redi = "DELETE FROM ST_IMMOCLI"

            'Cancello tutto
            olecontr.CommandText = redi
            olecontr.ExecuteNonQuery()
            OleDbDataReader2 = olecontr.ExecuteReader
            OleDbDataReader2.Close()
        Else
            OleDbDataReader2.Close()
        End If


        redi = "SELECT ALL * FROM STTEMP"

        olecontr.CommandText = redi
        olecontr.ExecuteNonQuery()
        OleDbDataReader2 = olecontr.ExecuteReader()
        OleDbDataReader2.Read()

        'Verifico se ci sono elementi in archivio
        stampa = OleDbDataReader2.HasRows()
        ' STTEMP is emptied the same way, so after this point both print tables hold only what
        ' this run writes.
        If stampa < 0 Then
            OleDbDataReader2.Close()

            redi = "DELETE FROM STTEMP"

            'Cancello tutto
            olecontr.CommandText = redi
            olecontr.ExecuteNonQuery()
            OleDbDataReader2 = olecontr.ExecuteReader
            OleDbDataReader2.Close()

        Else
            'Azzero l'archivio 
            OleDbDataReader2.Close()
        End If

        ' This reader stays open on CON for the whole loop, while the inserts go through olecontr
        ' on CON2.
        OleDbDataReader = CMD.ExecuteReader

        Try
            ' Each client becomes one INSERT built as literal text, with CODCLI written unquoted
            ' as a number.
            While OleDbDataReader.Read()
                'a) Inserisco nell'archivio la lista dei contatti

                redi = "INSERT INTO ST_IMMOCLI (ST_CODCLI, ST_RAGCLI, ST_INDCLI, ST_CITCLI, ST_TELUFF,ST_CELLUFF, ST_EMAIL) VALUES "
                'Codice del cliente
                redi = redi & "(" & OleDbDataReader.Item("CODCLI") & ", "

                'Insegna
                If IsDBNull(OleDbDataReader.Item("RAGCLI")) = False Then
                    ' Quotes are doubled so a name like Bar d'Italia is stored as 'Bar d''Italia'
                    ' and does not end the literal early. A null field becomes "." instead.
                    messaggio = OleDbDataReader.Item("RAGCLI")
                    messaggio = Replace(messaggio, "'", "''")
                    redi = redi & "'" & messaggio & "', "
                Else
                    redi = redi & "'" & "." & "', "
                End If

                'Indirizzo

                If IsDBNull(OleDbDataReader.Item("INDCLI")) = False Then
                    messaggio = OleDbDataReader.Item("INDCLI")
                    messaggio = Replace(messaggio, "'", "''")
                    redi = redi & "'" & messaggio & "', "
                Else
                    redi = redi & "'" & "." & "', "
                End If


                'Localita
                If IsDBNull(OleDbDataReader.Item("CITCLI")) = False Then
                    messaggio = OleDbDataReader.Item("CITCLI")
                    messaggio = Replace(messaggio, "'", "''")
                    redi = redi & "'" & messaggio & "', "
                Else
                    redi = redi & "'" & "." & "', "
                End If

                'Telefono
                If IsDBNull(OleDbDataReader.Item("TELUFF")) = False Then
                    redi = redi & "'" & Replace(CStr(OleDbDataReader.Item("TELUFF")), "'", "''") & "', "
                Else
                    redi = redi & "'" & "." & "', "
                End If

                'Cellulare
                If IsDBNull(OleDbDataReader.Item("CELLUFF")) = False Then
                    redi = redi & "'" & Replace(CStr(OleDbDataReader.Item("CELLUFF")), "'", "''") & "', "
                Else
                    redi = redi & "'" & "." & "', "
                End If

                'Email'
                If IsDBNull(OleDbDataReader.Item("EMAIL")) = False Then
                    ' Email is the last value, so it has no trailing comma before the closing
                    ' parenthesis.
                    redi = redi & "'" & Replace(CStr(OleDbDataReader.Item("EMAIL")), "'", "''") & "' "
                Else
                    redi = redi & "'" & "." & "'"
                End If

                redi = redi & ") "


                olecontr.CommandText = redi
                olecontr.ExecuteNonQuery()

                numero += 1

                ' DoEvents lets the form repaint and respond while a long client list is being
                ' copied.
                Application.DoEvents()
            End While

        Catch ex As Exception
            ' A failure stops the copy at that row. Rows already inserted stay, and the method
            ' still writes STTEMP and opens the report.
            MessageBox.Show("Errore: " & Err.Description)
        End Try

        '01 cozione
        redi = "INSERT INTO STTEMP (RIGA01, RIGA02, RIGA03, RIGA04, RIGA05, RIGA06, RIGA07, RIGA08) VALUES "

        ' STTEMP gets exactly one row holding the filter texts as typed, quotes doubled. RIGA05
        ' takes fascia.Text rather than the code typed in editCODF.
        messaggio = cit1.Text
        messaggio = Replace(messaggio, "'", "''")
        redi = redi & "('" & messaggio & "', "

        messaggio = pr.Text
        messaggio = Replace(messaggio, "'", "''")
        'Provincia
        redi = redi & "'" & messaggio & "',"

        'tpi
        messaggio = destipo.Text
        messaggio = Replace(messaggio, "'", "''")
        redi = redi & "'" & messaggio & "',"

        'Settore merceologico
        messaggio = settore.Text
        messaggio = Replace(messaggio, "'", "''")
        redi = redi & "'" & messaggio & "',"

        'classificazione
        messaggio = fascia.Text
        messaggio = Replace(messaggio, "'", "''")
        redi = redi & "'" & messaggio & "',"

        'soddisfazne
        'Segnalazione del cliente 
        messaggio = soddisfazione.Text
        messaggio = Replace(messaggio, "'", "''")
        redi = redi & "'" & messaggio & "',"

        'Servizio in uso

        messaggio = serinuso.Text
        messaggio = Replace(messaggio, "'", "''")
        redi = redi & "'" & messaggio & "',"


        'servizio in offerta
        messaggio = serpro.Text
        messaggio = Replace(messaggio, "'", "''")

        redi = redi & "'" & messaggio & "'"
        redi = redi & ") "
        olecontr.CommandText = redi
        olecontr.ExecuteNonQuery()


        'Disconnessione
        olecontr.Dispose()
        CON2.Close()
        CMD.Dispose()
        OleDbDataReader.Close()
        OleDbDataReader.Dispose()

        olecontr.Dispose()
        CON.Close()

        ' By this point every write is done and both connections are closed.
        utilita = New Utility.st_documento
        utilita.P_titrep = "Elenco clienti"
        utilita.P_nomerep = "st_ageana.rpt"

        utilita.ShowDialog()
    End Sub

    ''' <summary>
    ''' Clears the grid and dataset, then fills the INDAGINI table for one customer code and rebinds
    ''' the grid to it. btn_stcont_Click prints from this result.
    ''' </summary>
    Private Sub btn_searchcont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_searchcont.Click
        grd_cont.DataSource = Nothing
        Me.IndaginiDS.Clear()
        ' An empty or non-numeric code leaves the grid empty.
        Dim codcli As Integer
        If Not Integer.TryParse(editCODCLI.Text, codcli) Then
            MsgBox("Selezione codice errata")
            Exit Sub
        End If
        ' The grid is unbound while the table adapter fills the typed table and is rebound
        ' afterwards.
        Me.INDAGINITableAdapter.FillCODCLI(Me.IndaginiDS.INDAGINI, codcli)
        grd_cont.DataSource = INDAGINIBindingSource
        Me.grd_cont.Refresh()
    End Sub

    ''' <summary>
    ''' Replaces the contents of ST_CONTATTI with the rows shown in grd_cont and then opens the
    ''' contacts report. It refuses to run while the binding source is empty.
    ''' </summary>
    Private Sub btn_stcont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_stcont.Click

        Dim Dbs As DAO.Database
        Dim Ultimo As Integer
        Dim i As Integer
        Dim Rs As DAO.Recordset
        Dim utilita As Utility.st_documento

        If INDAGINIBindingSource.Count <= 0 Then
            MsgBox("Nulla da stampare")
            Exit Sub
        End If

        '******************************************************
        'Preparo la tabella di stampa
        '******************************************************

        Dbs = UpgradeSupport.DAODBEngine_definst.OpenDatabase("C:\BRINEBEX.NET\arc\STFATTURE.mdb")
        ' DAO opens the same fixed-path STFATTURE.mdb used by CON2 in Button1_Click, independently
        ' of any OleDb connection.
        Rs = Dbs.OpenRecordset("ST_CONTATTI")

        ' NoMatch or EOF means there is nothing to delete. Otherwise every record is removed from
        ' first to EOF, with MoveNext after each Delete because the current record is gone.
        If Rs.NoMatch = True Or Rs.EOF = True Then
        Else
            Rs.MoveFirst()

            'Cancello tutto

            While Rs.EOF = False

                Rs.Delete()
                Rs.MoveNext()

            End While

        End If

        'Statistiche
        Ultimo = Me.grd_cont.RowCount - 1


        ' Ultimo is RowCount - 1 and the loop stops at Ultimo - 1, so the last grid row is not
        ' copied: with RowCount = 4, rows 0, 1 and 2 are written. The id field takes the grid row
        ' index.
        For i = 0 To Ultimo - 1
            Rs.AddNew()
            Rs.Fields("id").Value = i
            'Data
            Rs.Fields("ST_DATAAPP").Value = grd_cont.Item("INDATA", i).Value
            'Note
            Rs.Fields("ST_NOTE").Value = grd_cont.Item("INDESC", i).Value
            'Tipologia
            Rs.Fields("ST_TIPOAPP").Value = grd_cont.Item("INSCAD", i).Value
            ' Update commits each record opened by AddNew before the next row starts.
            Rs.Fields("ST_CONF").Value = grd_cont.Item("INCLOSE", i).Value
            Rs.Update()
        Next

        'Stampa dei dati 
        Rs.Close()
        ' The recordset and database are closed before the report dialog opens.
        Dbs.Close()

        utilita = New Utility.st_documento
        utilita.P_titrep = "Elenco contatti"
        utilita.P_nomerep = "st_indaginiage.rpt"

        utilita.ShowDialog()
    End Sub

End Class
