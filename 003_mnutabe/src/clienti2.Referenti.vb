' Builds a filtered contact list from the CRM database and stages it for a report. The button
' handler turns the form's filter fields into a parameterized query over CLIENTI and INDAGINI,
' optionally joined to SERVIZI or SERPRO. It then empties and refills the ST_CONTATTI and STTEMP
' tables in a second database and opens st_documento on them. Data flows one way, from the CRM
' connection's reader, row by row, into INSERT statements on the second connection, so both
' connections stay open together until the copy ends. The remaining handlers highlight focused
' entry boxes, and leggicrm loads seven labels from the first TABCRM row.
Imports System.Data.OleDb
Imports Utility
Partial Public Class clienti2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Validates the filters and builds the WHERE clause in campoval, with matching OleDb
    ''' parameters in parametri. It then runs the query, copies each result row into ST_CONTATTI,
    ''' writes the filter texts into STTEMP and shows the report. Every validation failure exits
    ''' before any connection is opened.
    ''' </summary>
    Private Sub btn_cont_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_cont.Click
        Dim cn As New OleDbConnection
        Dim cn2 As New OleDbConnection
        Dim cm As OleDbCommand
        Dim cm2 As OleDbCommand

        Dim campoval As String = ""
        Dim arrival As ArrayList
        Dim arrclo As ArrayList
        Dim dataread As OleDbDataReader
        Dim dataread2 As OleDbDataReader

        Dim t_cli1 As Integer
        Dim t_cli2 As Integer
        Dim parametri As New List(Of OleDbParameter)
        ' Code range: text that does not convert to Integer becomes 0, and two zeros mean no range
        ' was given, so 1 to 99999 is used. For example, Cod1 "50" with an empty Cod2 gives 50 and
        ' 0, which fails the order check below and shows the message.
        If CodRag1.Checked = True Then
            Try
                t_cli1 = Cod1.Text
            Catch excp As Exception
                t_cli1 = 0
            End Try
            Try
                t_cli2 = Cod2.Text
            Catch excp As Exception
                t_cli2 = 0
            End Try
            If t_cli1 = 0 And t_cli2 = 0 Then
                t_cli1 = 1
                t_cli2 = 99999
            End If
            If t_cli1 > t_cli2 Then
                MsgBox("Selezione codice errata")
                Exit Sub
            End If
            ' Both bounds are already Integers, so they are concatenated into the SQL rather than
            ' passed as parameters, and they add nothing to parametri.
            campoval = "(CLIENTI.CODCLI >=" & t_cli1 & " AND CLIENTI.CODCLI <=" & t_cli2 & ")"

        End If
        ' Only one service filter may be used because each one selects a different join below.
        ' With both filled the handler stops here, which also guarantees that exactly one FROM
        ' clause is appended later.
        If Trim(serinuso.Text) <> "" And Trim(serpro.Text) <> "" Then
            MsgBox("Inserire 'Servizi in uso' o 'Servizi richiesti'", MsgBoxStyle.Critical, "A T T E N Z I O N E")
            Exit Sub
        End If

        ' Name range: the bounds are compared as strings, so the range is alphabetical. This
        ' assignment replaces any code range built above, and RAGCLI1 and RAGCLI2 become the first
        ' two parameters.
        If CodRag2.Checked = True Then
            If Cod1.Text > Cod2.Text Then
                MsgBox("Selezione nominativo errata")
                Exit Sub
            End If
            campoval = "(CLIENTI.RAGCLI >=? AND CLIENTI.RAGCLI <=?)"
            parametri.Add(New OleDbParameter("RAGCLI1", Cod1.Text))
            parametri.Add(New OleDbParameter("RAGCLI2", Cod2.Text))
        End If

        ' Each optional filter below follows the same pattern: start the clause or append it with
        ' AND, then add one parameter. OleDb binds ? placeholders by position, not by name, so
        ' parameters must be added in the same order their placeholders appear in campoval. Moving
        ' a block means moving both parts together.
        If Trim(cit1.Text) <> "" Then
            If Trim(campoval) = "" Then
                campoval = "(CLIENTI.CITCLI =?)"
            Else
                campoval = campoval & " AND (CLIENTI.CITCLI =?)"
            End If
            parametri.Add(New OleDbParameter("CITCLI", cit1.Text))
        End If
        If Trim(pr.Text) <> "" Then
            If Trim(campoval) = "" Then
                campoval = "(CLIENTI.PR =?)"
            Else
                campoval = campoval & " AND (CLIENTI.PR =?)"
            End If
            parametri.Add(New OleDbParameter("PR", pr.Text))
        End If
        If Trim(Tcodage.Text) <> "" Then
            If Trim(campoval) = "" Then
                campoval = "(CLIENTI.AGENTE =?)"
            Else
                campoval = campoval & " AND (CLIENTI.AGENTE =?)"
            End If
            ' CInt needs numeric text in Tcodage; non-numeric input raises an exception here,
            ' before any connection is opened. The FASCIA filter below converts editCODF the same
            ' way.
            parametri.Add(New OleDbParameter("AGENTE", CInt(Tcodage.Text)))
        End If
        If Trim(destipo.Text) <> "" Then
            If Trim(campoval) = "" Then
                campoval = "(CLIENTI.TIPO =?)"
            Else
                campoval = campoval & " AND (CLIENTI.TIPO =?)"
            End If
            parametri.Add(New OleDbParameter("TIPO", destipo.Text))
        End If
        If Trim(settore.Text) <> "" Then
            If Trim(campoval) = "" Then
                campoval = "(CLIENTI.SETTORE =?)"
            Else
                campoval = campoval & " AND (CLIENTI.SETTORE =?)"
            End If
            parametri.Add(New OleDbParameter("SETTORE", settore.Text))
        End If
        If Trim(editCODF.Text) <> "" Then
            If Trim(campoval) = "" Then
                campoval = "(CLIENTI.FASCIA =?)"
            Else
                campoval = campoval & " AND (CLIENTI.FASCIA =?)"

            End If
            parametri.Add(New OleDbParameter("FASCIA", CInt(editCODF.Text)))
        End If
        If Trim(soddisfazione.Text) <> "" Then
            If Trim(campoval) = "" Then
                campoval = "(CLIENTI.SODDISF =?)"
            Else
                campoval = campoval & " AND (CLIENTI.SODDISF =?)"
            End If
            parametri.Add(New OleDbParameter("SODDISF", soddisfazione.Text))
        End If
        ' The filter is switched on by the description text in serpro, but the value bound is the
        ' code in codserpro. The services-in-use filter below pairs serinuso with codserinuso in
        ' the same way.
        If Trim(serpro.Text) <> "" Then
            If Trim(campoval) = "" Then
                campoval = "(SERPRO.SPCOD =?)"
            Else
                campoval = campoval & " AND (SERPRO.SPCOD =?)"

            End If
            parametri.Add(New OleDbParameter("SPCOD", CInt(codserpro.Text)))
        End If
        If Trim(serinuso.Text) <> "" Then
            If Trim(campoval) = "" Then
                campoval = "(SERVIZI.SERCOD =?)"
            Else
                campoval = campoval & " AND (SERVIZI.SERCOD =?)"

            End If
            parametri.Add(New OleDbParameter("SERCOD", CInt(codserinuso.Text)))
        End If

        Dim sqlstring As String
        ' The copy loop reads these columns by name (IN_CLOSE, IN_DATA, IN_DESC, RAGCLI, EMAIL,
        ' SERDES, SPDES), so renaming one here needs a matching change there.
        sqlstring = "SELECT CLIENTI.CODCLI, CLIENTI.RAGCLI, "
        sqlstring = sqlstring & "CLIENTI.CITCLI, CLIENTI.PR, CLIENTI.AGENTE, CLIENTI.TIPO, CLIENTI.SETTORE, CLIENTI.SODDISF, CLIENTI.EMAIL, "
        sqlstring = sqlstring & "INDAGINI.IN_DATA, INDAGINI.IN_DESC, INDAGINI.IN_SCAD, INDAGINI.IN_CLOSE, INDAGINI.IN_COD "

        ' INDAGINI.IN_COD is joined to the service table's client column, so a client appears once
        ' for each matching pair of INDAGINI and service rows.
        If Trim(serinuso.Text) <> "" Then
            sqlstring = sqlstring & ", SERVIZI.SERDES, SERVIZI.SERCOD "
            sqlstring = sqlstring & "FROM (CLIENTI INNER JOIN INDAGINI ON CLIENTI.CODCLI = INDAGINI.IN_COD) INNER JOIN SERVIZI ON INDAGINI.IN_COD = SERVIZI.SERCLI "

        End If
        If Trim(serpro.Text) <> "" Then
            sqlstring = sqlstring & ", SERPRO.SPDES, SERPRO.SPCOD "
            sqlstring = sqlstring & "FROM (CLIENTI INNER JOIN INDAGINI ON CLIENTI.CODCLI = INDAGINI.IN_COD) INNER JOIN SERPRO ON INDAGINI.IN_COD = SERPRO.SPCLI "

        End If
        ' With no service filter this is a plain join, and each result row is one INDAGINI record
        ' carrying its client's data.
        If Trim(serinuso.Text) = "" And Trim(serpro.Text) = "" Then
            sqlstring = sqlstring & "FROM CLIENTI INNER JOIN INDAGINI ON CLIENTI.CODCLI = INDAGINI.IN_COD "
        End If
        sqlstring = sqlstring & " WHERE " & campoval

        ' cn reads the CRM data from the G_dir folder. cn2, opened next, holds the report staging
        ' tables ST_CONTATTI and STTEMP.
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=DB_PASSWORD"
        cn.Open()
        cn2.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\BRINEBEX.NET\arc\STFATTURE.mdb;Persist Security Info=True;"
        cn2.Open()

        ' A failure in either of these calls shows the error text and closes both connections
        ' before leaving the handler.
        Try
            cn.InitializeLifetimeService()
        Catch ex As Exception
            MsgBox(">>> " & Err.Description)
            cn2.Close()
            cn.Close()
            Exit Sub
        End Try
        Try
            cn2.InitializeLifetimeService()
        Catch ex As Exception
            MsgBox(">>> " & Err.Description)
            cn2.Close()
            cn.Close()
            Exit Sub
        End Try

        cm = New OleDbCommand(sqlstring, cn)
        cm.Parameters.AddRange(parametri.ToArray())
        ' CONTIENE I DATI DA ELABORARE
        cm2 = New OleDbCommand
        cm2.Connection = cn2
        ' DEVE CONTENERE I DATI DA PASSARE AL DOCUMENTO
        arrival = New ArrayList
        arrclo = New ArrayList
        campoval = ""
        Dim manon As Integer
        ' t_cli1 is reused as the row counter for the id column of ST_CONTATTI, so ids run 0, 1, 2
        ' and so on in reader order.
        t_cli1 = 0
        campoval = "SELECT ALL * FROM ST_CONTATTI"
        cm2.CommandText = campoval
        cm2.ExecuteNonQuery()
        dataread2 = cm2.ExecuteReader
        dataread2.Read()
        ' Assigning the Boolean HasRows to an Integer yields -1 for True and 0 for False. So manon
        ' < 0 means the table still has rows and is emptied, while an empty table is left alone.
        manon = dataread2.HasRows
        If manon < 0 Then
            dataread2.Close()
            campoval = "DELETE FROM ST_CONTATTI"
            cm2.CommandText = campoval
            cm2.ExecuteNonQuery()
            dataread2 = cm2.ExecuteReader
            dataread2.Close()
        Else
            dataread2.Close()
        End If

        ' STTEMP is cleared the same way, so after this handler it holds only the single header
        ' row inserted after the loop.
        campoval = "SELECT ALL * FROM STTEMP"
        cm2.CommandText = campoval
        cm2.ExecuteNonQuery()
        dataread2 = cm2.ExecuteReader
        dataread2.Read()
        manon = dataread2.HasRows
        If manon < 0 Then
            dataread2.Close()
            campoval = "DELETE FROM STTEMP"
            cm2.CommandText = campoval
            cm2.ExecuteNonQuery()
            dataread2 = cm2.ExecuteReader
            dataread2.Close()
        Else
            dataread2.Close()
        End If

        Dim appstring As String
        dataread = cm.ExecuteReader()
        Try
            ' Each result row becomes one INSERT into ST_CONTATTI. Text values are wrapped in
            ' single quotes with every embedded quote doubled, so l'ufficio is written as
            ' 'l''ufficio'.
            While dataread.Read

                campoval = "INSERT INTO ST_CONTATTI (id,ST_CONF,ST_DATAAPP,ST_NOTE,ST_PERSONA,ST_PROP,ST_SERVIZIO, ST_EMAIL) VALUES "
                campoval = campoval & "(" & t_cli1 & ", "
                ' IN_CLOSE goes into ST_CONF unquoted, as a bare value in the VALUES list.
                campoval = campoval & dataread("IN_CLOSE") & ", "
                ' Jet date literals are delimited by # and read month first. The date is therefore
                ' formatted with the invariant culture as MM/dd/yyyy HH:mm:ss, whatever the
                ' machine's regional settings.
                campoval = campoval & "#" & CDate(dataread("IN_DATA")).ToString("MM/dd/yyyy HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) & "#, "
                appstring = dataread("IN_DESC")
                appstring = Replace(appstring, "'", "''")
                campoval = campoval & "'" & appstring & "', "
                ' Only the first 60 characters of RAGCLI are stored as ST_PERSONA.
                appstring = Mid(dataread("RAGCLI"), 1, 60)
                appstring = Replace(appstring, "'", "''")
                campoval = campoval & "'" & appstring & "'"
                appstring = ""
                ' The next values fill ST_PROP and ST_SERVIZIO. ST_PROP is always empty, and
                ' ST_SERVIZIO gets the joined service's description, or empty when that column
                ' cannot be read; with no service filter both are empty.
                If Trim(serinuso.Text) <> "" Then
                    Try
                        appstring = dataread("SERDES")
                    Catch exc As Exception
                        appstring = ""
                    End Try
                    If appstring <> "" Then
                        appstring = Replace(appstring, "'", "''")
                    End If
                    campoval = campoval & ", '','" & appstring & "',"
                End If
                If Trim(serpro.Text) <> "" Then
                    Try
                        appstring = dataread("SPDES")
                    Catch exc As Exception
                        appstring = ""
                    End Try
                    If appstring <> "" Then
                        appstring = Replace(appstring, "'", "''")

                    End If
                    campoval = campoval & ", '','" & appstring & "',"
                End If
                If Trim(serinuso.Text) = "" And Trim(serpro.Text) = "" Then
                    campoval = campoval & ", '','',"
                End If

                ' A null email is stored as '.' so ST_EMAIL always receives a quoted value.
                If IsDBNull(dataread("EMAIL")) = False Then
                    campoval = campoval & "'" & Replace(dataread("EMAIL"), "'", "''") & "'"
                Else
                    campoval = campoval & "'.'"
                End If
                campoval = campoval & ") "

                cm2.CommandText = campoval
                cm2.ExecuteNonQuery()
                t_cli1 = t_cli1 + 1
                ' DoEvents lets the form repaint and respond while rows are copied one at a time.
                Application.DoEvents()
            End While
        Catch excp As Exception
            ' An exception on any row ends the loop at that row and keeps the rows already
            ' inserted. The handler then continues to the header row and the report.
            MessageBox.Show("Errore: " & Err.Description)
        End Try




        ' One header row in STTEMP records the filter texts as typed in RIGA01 to RIGA08, plus a
        ' fixed title in RIGA09. Descriptions, not codes, are stored here, and the band comes from
        ' fascia.Text while the query filtered on editCODF.
        campoval = "INSERT INTO STTEMP (RIGA01, RIGA02, RIGA03, RIGA04, RIGA05, RIGA06, RIGA07, RIGA08, RIGA09) VALUES "
        appstring = cit1.Text
        appstring = Replace(appstring, "'", "''")
        campoval = campoval & "('" & appstring & "', "
        appstring = pr.Text
        appstring = Replace(appstring, "'", "''")
        campoval = campoval & "'" & appstring & "',"
        appstring = destipo.Text
        appstring = Replace(appstring, "'", "''")
        campoval = campoval & "'" & appstring & "',"
        appstring = settore.Text
        appstring = Replace(appstring, "'", "''")
        campoval = campoval & "'" & appstring & "',"
        appstring = fascia.Text
        appstring = Replace(appstring, "'", "''")
        campoval = campoval & "'" & appstring & "',"
        appstring = soddisfazione.Text
        appstring = Replace(appstring, "'", "''")
        campoval = campoval & "'" & appstring & "',"
        appstring = serinuso.Text
        appstring = Replace(appstring, "'", "''")
        campoval = campoval & "'" & appstring & "',"
        appstring = serpro.Text
        appstring = Replace(appstring, "'", "''")
        campoval = campoval & "'" & appstring & "',"
        campoval = campoval & "'Elenco CONTATTI'"
        campoval = campoval & ") "
        cm2.CommandText = campoval
        cm2.ExecuteNonQuery()

        cm2.Dispose()
        cn2.Close()


        cm.Dispose()
        dataread.Close()
        dataread.Dispose()
        cm2.Dispose()
        cn.Close()
        ' Title and report file are set before ShowDialog, which blocks until the report window
        ' closes; by then the staging tables are filled and cn2 is closed.
        Dim st_documento As New st_documento
        st_documento.P_titrep = "Elenco contatti"
        st_documento.P_nomerep = "st_contagenzia.rpt"
        st_documento.ShowDialog()

    End Sub

#Region "ESEGUITO per controllo cambio colore"
    ''' <summary>
    ''' The Enter and Leave pairs in this region colour the box with focus yellow and restore
    ''' Gainsboro when focus moves on.
    ''' </summary>
    Private Sub editPERSONA1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editPERSONA1.Enter
        editPERSONA1.BackColor = Color.Yellow
    End Sub

    Private Sub editPERSONA1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editPERSONA1.Leave
        editPERSONA1.BackColor = Color.Gainsboro
    End Sub

    Private Sub editPERSONA1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editPERSONA1.TextChanged

    End Sub
    Private Sub editEMAIL1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editEMAIL1.Enter
        editEMAIL1.BackColor = Color.Yellow
    End Sub

    Private Sub editEMAIL1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editEMAIL1.Leave
        editEMAIL1.BackColor = Color.Gainsboro
    End Sub

    Private Sub editEMAIL1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editEMAIL1.TextChanged

    End Sub
    Private Sub editPERSONA2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editPERSONA2.Enter
        editPERSONA2.BackColor = Color.Yellow
    End Sub

    Private Sub editPERSONA2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editPERSONA2.Leave
        editPERSONA2.BackColor = Color.Gainsboro
    End Sub

    Private Sub editPERSONA2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editPERSONA2.TextChanged

    End Sub
    Private Sub editEMAIL2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editEMAIL2.Enter
        editEMAIL2.BackColor = Color.Yellow
    End Sub

    Private Sub editEMAIL2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editEMAIL2.Leave
        editEMAIL2.BackColor = Color.Gainsboro
    End Sub

    Private Sub editEMAIL2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editEMAIL2.TextChanged

    End Sub
    Private Sub editPERSONA3_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editPERSONA3.Enter
        editPERSONA3.BackColor = Color.Yellow
    End Sub

    Private Sub editPERSONA3_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editPERSONA3.Leave
        editPERSONA3.BackColor = Color.Gainsboro
    End Sub

    Private Sub editPERSONA3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editPERSONA3.TextChanged

    End Sub
    Private Sub editEMAIL3_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editEMAIL3.Enter
        editEMAIL3.BackColor = Color.Yellow
    End Sub

    Private Sub editEMAIL3_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editEMAIL3.Leave
        editEMAIL3.BackColor = Color.Gainsboro
    End Sub

    Private Sub editEMAIL3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editEMAIL3.TextChanged

    End Sub
#End Region
    ''' <summary>
    ''' Reads the first TABCRM row and copies columns CRM_01 to CRM_07 into lbl_crm01 to lbl_crm07.
    ''' </summary>
    Private Sub leggicrm()


        Dim cn As New OleDbConnection
        Dim cm As OleDbCommand
        Dim campoval As String = ""
        Dim arrival As ArrayList
        Dim arrclo As ArrayList
        Dim dataread As OleDbDataReader
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=DB_PASSWORD"
        cn.Open()
        Try
            cn.InitializeLifetimeService()
        Catch ex As Exception
            MsgBox(">>> " & Err.Description)
            cn.Close()
            Exit Sub
        End Try

        cm = New OleDbCommand
        cm.Connection = cn
        cm.CommandText = "SELECT ALL * FROM TABCRM"

        arrival = New ArrayList
        arrclo = New ArrayList

        dataread = cm.ExecuteReader()
        ' Only the first row is used. If the table is empty, Read returns False and every column
        ' access below fails.
        dataread.Read()

        ' Each label has its own Try, so a null or missing column shows its error and the
        ' remaining labels are still filled. With an empty table this yields seven messages.
        Try
            lbl_crm01.Text = dataread("CRM_01")
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
        Try
            lbl_crm02.Text = dataread("CRM_02")
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
        Try
            lbl_crm03.Text = dataread("CRM_03")
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
        Try
            lbl_crm04.Text = dataread("CRM_04")
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
        Try
            lbl_crm05.Text = dataread("CRM_05")
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
        Try
            lbl_crm06.Text = dataread("CRM_06")
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
        Try
            lbl_crm07.Text = dataread("CRM_07")
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try


        cm.Dispose()
        dataread.Close()
        cn.Close()

        Exit Sub


    End Sub
End Class
