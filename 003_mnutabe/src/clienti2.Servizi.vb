' Lets the user attach services to a client and print contact lists. Three menu handlers open the
' Utility.Dia_servizi picker and copy the chosen service's id, code and description into the
' in-use grid (grd_uso) or the proposed grid (grd_propos). Each such row is stamped with the
' client code, or "0" when G_clinuo is set. Two print handlers empty and refill table ST_CONTATTI
' in a separate Access file: one copies the appointments grid through DAO, the other a filtered
' join over the CRM database through OleDb. Both then show Utility.st_documento with
' st_contagenzia.rpt, so the table is complete before the report dialog opens.
Partial Public Class clienti2
    Inherits System.Windows.Forms.Form

    Private Sub mnu_modser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_modser.Click
        Dim dia_ser As Utility.Dia_servizi
        Dim n_ser As Integer

        Try
            ' CurrentCell is Nothing when the grid has no selection, so reading RowIndex throws
            ' and the catch turns that into a message instead of a crash.
            n_ser = grd_uso.CurrentCell.RowIndex
        Catch ex As Exception
            MsgBox("Selezionare riga valida")
            Exit Sub
        End Try
        ' The placeholder new row has no bound record behind it, so writing service values there
        ' would not edit an existing entry; only real rows can be changed.
        If grd_uso.Rows(n_ser).IsNewRow Then

            MsgBox("Selezionare riga valida", , )

            Exit Sub
        End If

        dia_ser = New Utility.Dia_servizi

        dia_ser = New Utility.Dia_servizi
        dia_ser.AZI_codice = AZI_codice
        dia_ser.AZI_user = AZI_user

        dia_ser.ShowDialog()

        ' The picker reports cancellation by putting the literal "ANNULLA" in P_tsservizi, so
        ' nothing in the grid is touched.
        If dia_ser.P_tsservizi = "ANNULLA" Then Exit Sub

        ' OrElse short-circuits, so the <= 0 comparison only runs on a numeric id; an empty or
        ' non-numeric id, or one such as 0 or -3, is rejected.
        If IsNumeric(dia_ser.P_codid) = False OrElse dia_ser.P_codid <= 0 Then
            MsgBox("Servizio non selezionato")
            Exit Sub
        End If
        ' The owning client code goes into SERCLI: "0" while G_clinuo is set, otherwise whatever
        ' editCODCLI currently shows.
        If G_clinuo Then
            grd_uso.Item("SERCLI", n_ser).Value = "0"
        Else
            grd_uso.Item("SERCLI", n_ser).Value = editCODCLI.Text
        End If

        grd_uso.Item("SERCOD", n_ser).Value = dia_ser.P_codid
        grd_uso.Item("SER", n_ser).Value = dia_ser.P_tsservizi
        grd_uso.Item("SERDES", n_ser).Value = dia_ser.P_tsdescri

    End Sub

    Private Sub mnu_inspro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_inspro.Click
        ' Insertion is allowed only while G_clinuo or G_clivis is set; with both False the menu
        ' item does nothing.
        If G_clinuo = False And G_clivis = False Then Exit Sub
        Dim dia_ser As Utility.Dia_servizi
        Dim n_pro As Integer
        Try
            n_pro = grd_propos.CurrentCell.RowIndex
        Catch ex As Exception
            MsgBox("Selezionare l'ultima riga della griglia per inserire nuovo elemento")
            Exit Sub
        End Try


        dia_ser = New Utility.Dia_servizi

        dia_ser = New Utility.Dia_servizi
        dia_ser.AZI_codice = AZI_codice
        dia_ser.AZI_user = AZI_user
        dia_ser.ShowDialog()

        If dia_ser.P_tsservizi = "ANNULLA" Then Exit Sub
        ' Unlike the edit handlers, only a blank id is rejected here; there is no numeric or
        ' positive check.
        If Trim(dia_ser.P_codid) = "" Then
            MsgBox("Servizio non selezionato")
            Exit Sub
        End If

        ' Whichever row the user selected, the target is always the grid's last row. With no
        ' current cell a new record is first added to SERPROBindingSource.
        If n_pro < 0 Then
            n_pro = grd_propos.RowCount - 1
            SERPROBindingSource.AddNew()
        Else
            n_pro = grd_propos.RowCount - 1
            ' Made current, the new-row line gets the SERPROBindingSource row that the values go to.
            If n_pro = grd_propos.NewRowIndex Then grd_propos.CurrentCell = grd_propos("SPSER", n_pro)
        End If
        ' Same client stamping as the in-use grid: "0" while G_clinuo is set, else the code from
        ' editCODCLI.
        If G_clinuo Then
            grd_propos.Item("SPCLI", n_pro).Value = "0"
        Else
            grd_propos.Item("SPCLI", n_pro).Value = editCODCLI.Text
        End If

        grd_propos.Item("SPCOD", n_pro).Value = dia_ser.P_codid
        grd_propos.Item("SPSER", n_pro).Value = dia_ser.P_tsservizi
        grd_propos.Item("SPDES", n_pro).Value = dia_ser.P_tsdescri

        ' Commits the pending edit on the binding source so the values written into the cells
        ' become a finished record in the underlying list.
        SERPROBindingSource.EndEdit()

    End Sub

    ''' <summary>
    ''' Mirrors mnu_modser_Click but edits the selected row of the proposed-services grid, using the
    ''' SP* columns instead of the SER* ones.
    ''' </summary>
    Private Sub mnu_modpro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_modpro.Click
        Dim dia_ser As Utility.Dia_servizi
        Dim n_ser As Integer

        Try
            n_ser = grd_propos.CurrentCell.RowIndex
        Catch ex As Exception
            MsgBox("Selezionare riga valida")
            Exit Sub
        End Try
        If grd_propos.Rows(n_ser).IsNewRow Then

            MsgBox("Selezionare riga valida", , )

            Exit Sub
        End If

        dia_ser = New Utility.Dia_servizi

        dia_ser = New Utility.Dia_servizi
        dia_ser.AZI_codice = AZI_codice
        dia_ser.AZI_user = AZI_user

        dia_ser.ShowDialog()

        If dia_ser.P_tsservizi = "ANNULLA" Then Exit Sub

        If IsNumeric(dia_ser.P_codid) = False OrElse dia_ser.P_codid <= 0 Then
            MsgBox("Servizio non selezionato")
            Exit Sub
        End If
        If G_clinuo Then
            grd_propos.Item("SPCLI", n_ser).Value = "0"
        Else
            grd_propos.Item("SPCLI", n_ser).Value = editCODCLI.Text
        End If

        grd_propos.Item("SPCOD", n_ser).Value = dia_ser.P_codid
        grd_propos.Item("SPSER", n_ser).Value = dia_ser.P_tsservizi
        grd_propos.Item("SPDES", n_ser).Value = dia_ser.P_tsdescri

    End Sub

    Private Sub btn_stapp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_stapp.Click
        ' With no contacts bound there is nothing to copy, so the report table is left as it is.
        If CONTATTIBindingSource.Count <= 0 Then
            MsgBox("Nulla da stampare")
            Exit Sub
        End If

        Dim conn As DAO.Database
        conn = UpgradeSupport.DAODBEngine_definst.OpenDatabase("C:\BRINEBEX.NET\arc\STFATTURE.mdb")

        Dim rst As DAO.Recordset
        Dim num_st As Integer
        Dim cont As Integer
        Dim occ As Integer
        Dim st_rag As String
        Dim ST_PROP As String

        Dim dia_st As Utility.st_documento
        rst = conn.OpenRecordset("ST_CONTATTI")
        ' Every existing row of ST_CONTATTI is deleted first, so the report only sees rows written
        ' by this run.
        If rst.NoMatch = False And rst.EOF = False Then
            rst.MoveFirst()

            Do While rst.EOF = False
                rst.Delete()
                rst.MoveNext()
            Loop
        End If

        ' The row count minus one is used as the copy bound; the loop below then runs from row 0
        ' up to num_st - 1.
        num_st = grd_app.RowCount - 1

        For occ = 0 To num_st - 1
            rst.AddNew()
            ' The grid row index doubles as the record id, so ids start at 0 and rise by one per
            ' copied row.
            rst.Fields("id").Value = occ
            rst.Fields("ST_CONF").Value = grd_app.Item("COCONFAPP", occ).Value
            rst.Fields("ST_SVOLTO").Value = grd_app.Item("COSVOLTO", occ).Value
            rst.Fields("ST_PERSONA").Value = grd_app.Item("CO_PERSONA", occ).Value
            rst.Fields("ST_TIPOAPP").Value = grd_app.Item("COTIPOAPP", occ).Value

            rst.Fields("ST_DATAAPP").Value = grd_app.Item("CO_RIC", occ).Value
            rst.Fields("ST_ORE").Value = grd_app.Item("COINI2", occ).Value
            rst.Fields("ST_OREFINE").Value = grd_app.Item("COFIN2", occ).Value
            rst.Fields("ST_NOTE").Value = grd_app.Item("CONOTE", occ).Value
            ' Every row carries the client name cut to its first 60 characters; a 75-character
            ' name keeps characters 1 to 60.
            rst.Fields("ST_PROP").Value = Mid(editRAGCLI.Text, 1, 60)
            rst.Update(DAO.UpdateTypeEnum.dbUpdateRegardless, False)
        Next occ
        rst.Close()
        ' Both the recordset and the database are closed before the report dialog opens.
        conn.Close()

        dia_st = New Utility.st_documento
        dia_st.P_titrep = "Elenco contatti"
        dia_st.P_nomerep = "st_contagenzia.rpt"


        dia_st.ShowDialog()
    End Sub

    ''' <summary>
    ''' Builds a filtered appointment list across clients, copies it into ST_CONTATTI and writes a
    ''' header row into STTEMP before showing the same report dialog as btn_stapp.
    ''' </summary>
    Private Sub btn_cont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_app.Click
        '---------------------------------------------------
        ' STAMPA ELENCO APPUNTAMENTI
        '----------------------------------------------------
        Dim conn1 As New OleDb.OleDbConnection
        Dim conn2 As New OleDb.OleDbConnection
        Dim cmd As OleDb.OleDbCommand
        Dim cmd1 As OleDb.OleDbCommand
        Dim al_cl As ArrayList
        Dim al_ser As ArrayList
        Dim rs_cl As OleDb.OleDbDataReader
        Dim rs_prat As OleDb.OleDbDataReader
        Dim tsqla1 As String = ""
        Dim cod_giac1 As Integer
        Dim cod_giac2 As Integer
        Dim cod_conto1 As String
        Dim cod_conto2 As String
        Dim tsqlc1 As String
        Dim dia_st As Utility.st_documento
        Dim num_st As Integer
        Dim cont As Integer
        Dim occ As Integer
        Dim st_rag As String
        Dim schioc As Integer
        Dim st_ser As String
        Dim par_where As New ArrayList

        If CodRag1.Checked Then
            Try
                ' Implicit conversion of the text box; text that is not a number throws and falls
                ' back to 0.
                cod_giac1 = Cod1.Text
            Catch ex As Exception
                cod_giac1 = 0
            End Try

            Try
                cod_giac2 = Cod2.Text
            Catch ex As Exception
                cod_giac2 = 0
            End Try

            ' Two unusable or empty bounds mean no range was given, so the full span 1 to 99999 is
            ' used. For example, Cod1 "abc" and Cod2 "" both give 0, then 1 to 99999.
            If cod_giac1 = 0 And cod_giac2 = 0 Then
                cod_giac1 = 1
                cod_giac2 = 99999
            End If

            ' A reversed range such as 50 to 20 is refused before any query runs.
            If cod_giac1 > cod_giac2 Then
                MsgBox("Selezione codice errata")
                Exit Sub
            End If
            ' The numeric range is written straight into the SQL and adds nothing to par_where, so
            ' it does not shift the positions of the later ? parameters.
            tsqla1 = "(CLIENTI.CODCLI >=" & cod_giac1 & " AND CLIENTI.CODCLI <=" & cod_giac2 & ")"
        End If

        ' Only one of the two service filters may be set, because each one appends its own FROM
        ' clause below and both together would produce two.
        If Trim(serinuso.Text) <> "" And Trim(serpro.Text) <> "" Then
            MsgBox("Inserire 'Servizi in uso' o 'Servizi richiesti'", MsgBoxStyle.Critical, "A T T E N Z I O N E")
            Exit Sub
        End If

        If CodRag2.Checked Then
            ' Here Cod1 and Cod2 are compared as text, so the name range is checked in string
            ' order.
            If Cod1.Text > Cod2.Text Then
                MsgBox("Selezione nominativo errata")
                Exit Sub
            End If
            ' Assigns rather than appends, so this replaces the numeric range condition when both
            ' options are checked.
            tsqla1 = "(CLIENTI.RAGCLI >=? AND CLIENTI.RAGCLI <=?)"
            par_where.Add(Cod1.Text)
            par_where.Add(Cod2.Text)
        End If

        ' Every optional filter follows the same pattern: append an AND clause with a ?
        ' placeholder and push its value onto par_where. OleDb binds ? by position, so the order
        ' of these blocks must match the order of values added.
        If Trim(cit1.Text) <> "" Then
            If Trim(tsqla1) = "" Then
                tsqla1 = "(CLIENTI.CITCLI =?)"
            Else
                tsqla1 = tsqla1 & " AND (CLIENTI.CITCLI =?)"
            End If
            par_where.Add(cit1.Text)
        End If

        'pr
        If Trim(pr.Text) <> "" Then
            If Trim(tsqla1) = "" Then
                tsqla1 = "(CLIENTI.PR =?)"
            Else
                tsqla1 = tsqla1 & " AND (CLIENTI.PR =?)"
            End If
            par_where.Add(pr.Text)
        End If

        If Trim(Tcodage.Text) <> "" Then
            If Trim(tsqla1) = "" Then
                tsqla1 = "(CLIENTI.AGENTE =?)"
            Else
                tsqla1 = tsqla1 & " AND (CLIENTI.AGENTE =?)"
            End If
            par_where.Add(Tcodage.Text)
        End If

        'tipo
        If Trim(destipo.Text) <> "" Then
            If Trim(tsqla1) = "" Then
                tsqla1 = "(CLIENTI.TIPO =?)"
            Else
                tsqla1 = tsqla1 & " AND (CLIENTI.TIPO =?)"
            End If
            par_where.Add(destipo.Text)
        End If

        'settore
        If Trim(settore.Text) <> "" Then
            If Trim(tsqla1) = "" Then
                tsqla1 = "(CLIENTI.SETTORE =?)"
            Else
                tsqla1 = tsqla1 & " AND (CLIENTI.SETTORE =?)"
            End If
            par_where.Add(settore.Text)
        End If

        'fasce
        If Trim(editCODF.Text) <> "" Then
            If Trim(tsqla1) = "" Then
                tsqla1 = "(CLIENTI.FASCIA =?)"
            Else
                tsqla1 = tsqla1 & " AND (CLIENTI.FASCIA =?)"
            End If
            par_where.Add(editCODF.Text)
        End If

        'soddisfazione
        If Trim(soddisfazione.Text) <> "" Then
            If Trim(tsqla1) = "" Then
                tsqla1 = "(CLIENTI.SODDISF =?)"
            Else
                tsqla1 = tsqla1 & " AND (CLIENTI.SODDISF =?)"
            End If
            par_where.Add(soddisfazione.Text)
        End If

        ' Whether the filter applies is decided by the description box serpro, but the value bound
        ' is the code in codserpro.
        If Trim(serpro.Text) <> "" Then
            If Trim(tsqla1) = "" Then
                tsqla1 = "(SERPRO.SPCOD =?)"

            Else
                tsqla1 = tsqla1 & " AND (SERPRO.SPCOD =?)"


            End If
            par_where.Add(codserpro.Text)

        End If


        ' Same pattern for in-use services: serinuso decides whether the filter applies, and
        ' codserinuso supplies the bound value.
        If Trim(serinuso.Text) <> "" Then
            If Trim(tsqla1) = "" Then
                tsqla1 = "(SERVIZI.SERCOD =?)"

            Else
                tsqla1 = tsqla1 & " AND (SERVIZI.SERCOD =?)"


            End If
            par_where.Add(codserinuso.Text)

        End If
        ' elenco appuntamenti
        tsqlc1 = "SELECT CLIENTI.CODCLI, CLIENTI.RAGCLI, CLIENTI.CITCLI, CLIENTI.PR, CLIENTI.AGENTE, CLIENTI.TIPO, CLIENTI.SETTORE, CLIENTI.SODDISF, "

        tsqlc1 = tsqlc1 & "CONTATTI.CO_RIC, CONTATTI.CO_INI2, CONTATTI.CO_FIN2, CONTATTI.CO_DESC, CONTATTI.CO_SVOLTO, CONTATTI.CO_INTERLC, CONTATTI.CO_NOTE, CONTATTI.CO_CONFAPP, CONTATTI.CO_TIPOAPP, CONTATTI.CO_PERSONA, CONTATTI.CO_RICHI "
        ' The join target follows the active service filter. A contact whose client has several
        ' matching service rows comes back once per row.
        If Trim(serinuso.Text) <> "" Then
            tsqlc1 = tsqlc1 & ", SERVIZI.SERDES, SERVIZI.SERCOD "
            tsqlc1 = tsqlc1 & "FROM (CLIENTI INNER JOIN CONTATTI ON CLIENTI.CODCLI = CONTATTI.CO_RICHI) INNER JOIN SERVIZI ON CONTATTI.CO_RICHI = SERVIZI.SERCLI "
        End If

        If Trim(serpro.Text) <> "" Then

            tsqlc1 = tsqlc1 & ", SERPRO.SPDES, SERPRO.SPCOD "
            tsqlc1 = tsqlc1 & "FROM (CLIENTI INNER JOIN CONTATTI ON CLIENTI.CODCLI = CONTATTI.CO_RICHI) INNER JOIN SERPRO ON CONTATTI.CO_RICHI = SERPRO.SPCLI "
        End If

        If Trim(serinuso.Text) = "" And Trim(serpro.Text) = "" Then
            tsqlc1 = tsqlc1 & "FROM CLIENTI INNER JOIN CONTATTI ON CLIENTI.CODCLI = CONTATTI.CO_RICHI "

        End If
        ' The assembled conditions become the WHERE clause, in the same order as the values in
        ' par_where.
        tsqlc1 = tsqlc1 & " WHERE " & tsqla1


        conn1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Module2.G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=<db-password>"
        conn1.Open()
        conn2.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\BRINEBEX.NET\arc\STFATTURE.mdb;Persist Security Info=True;"
        conn2.Open()

        Try
            conn1.InitializeLifetimeService()
        Catch ex As Exception
            MsgBox(">>> " + Err.Description)
            conn2.Close()
            conn1.Close()
            Exit Sub
        End Try

        Try
            conn2.InitializeLifetimeService()
        Catch ex As Exception
            MsgBox(">>> " + Err.Description)
            conn2.Close()
            conn1.Close()
            Exit Sub
        End Try
        Try
        cmd = New OleDb.OleDbCommand(tsqlc1, conn1)
        ' Values are added in the order collected, one per ? placeholder in tsqlc1.
        For Each par_val As Object In par_where
            cmd.Parameters.AddWithValue("?", par_val)
        Next

        cmd1 = New OleDb.OleDbCommand

        cmd1.Connection = conn2
        al_cl = New ArrayList
        al_ser = New ArrayList
        tsqla1 = ""
        cont = 0
        tsqla1 = "SELECT ALL * FROM ST_CONTATTI"

        cmd1.CommandText = tsqla1

        cmd1.ExecuteNonQuery()

        rs_prat = cmd1.ExecuteReader
        rs_prat.Read()
        ' HasRows is Boolean, and assigning True to an Integer gives -1 in VB. So schioc < 0 means
        ' the table has rows and must be emptied before refilling.
        schioc = rs_prat.HasRows
        If schioc < 0 Then
            rs_prat.Close()
            tsqla1 = "DELETE FROM ST_CONTATTI"
            cmd1.CommandText = tsqla1
            cmd1.ExecuteNonQuery()
            rs_prat = cmd1.ExecuteReader
            rs_prat.Close()
        Else
            rs_prat.Close()
        End If

        tsqla1 = "SELECT ALL * FROM STTEMP"

        cmd1.CommandText = tsqla1

        cmd1.ExecuteNonQuery()

        rs_prat = cmd1.ExecuteReader
        rs_prat.Read()
        schioc = rs_prat.HasRows
        ' Same emptying check for STTEMP, the header table filled after the contact rows.
        If schioc < 0 Then
            rs_prat.Close()
            tsqla1 = "DELETE FROM STTEMP"
            cmd1.CommandText = tsqla1
            cmd1.ExecuteNonQuery()
            rs_prat = cmd1.ExecuteReader
            rs_prat.Close()
        Else
            rs_prat.Close()
        End If
        ' The filtered query runs only after both report tables have been cleared. Any failure up
        ' to here closes both connections and leaves.
        rs_cl = cmd.ExecuteReader
        Catch ex As Exception
            MsgBox(">>> " + Err.Description)
            conn2.Close()
            conn1.Close()
            Exit Sub
        End Try



        Try

            ' Each result row becomes one ST_CONTATTI record. Its id comes from cont, which starts
            ' at 0 and rises by one per inserted row.
            Do While rs_cl.Read()


                tsqla1 = "INSERT INTO ST_CONTATTI (id,ST_CONF,ST_SVOLTO,ST_PERSONA,ST_TIPOAPP,ST_DATAAPP,ST_ORE,ST_OREFINE,ST_NOTE,ST_PROP,ST_SERVIZIO) VALUES "
                tsqla1 = tsqla1 & "(?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?) "
                cmd1.Parameters.Clear()
                cmd1.Parameters.AddWithValue("?", cont)
                cmd1.Parameters.AddWithValue("?", rs_cl("CO_CONFAPP"))
                cmd1.Parameters.AddWithValue("?", rs_cl("CO_SVOLTO"))
                cmd1.Parameters.AddWithValue("?", rs_cl("CO_PERSONA"))
                cmd1.Parameters.AddWithValue("?", rs_cl("CO_TIPOAPP"))
                cmd1.Parameters.AddWithValue("?", rs_cl("CO_RIC"))
                cmd1.Parameters.AddWithValue("?", rs_cl("CO_INI2"))
                cmd1.Parameters.AddWithValue("?", rs_cl("CO_FIN2"))
                cmd1.Parameters.AddWithValue("?", rs_cl("CO_NOTE"))
                ' The client name is cut to 60 characters before binding, as in btn_stapp_Click.
                st_rag = Mid(rs_cl("RAGCLI"), 1, 60)
                cmd1.Parameters.AddWithValue("?", st_rag)
                st_rag = ""
                st_ser = ""
                ' The service description column exists only when the matching join was added. The
                ' Try turns a read that fails, such as a null value, into an empty string.
                If Trim(serinuso.Text) <> "" Then
                    Try
                        st_ser = rs_cl("SERDES")
                    Catch ex As Exception
                        st_ser = ""
                    End Try


                End If

                If Trim(serpro.Text) <> "" Then
                    Try
                        st_ser = rs_cl("SPDES")
                    Catch ex As Exception
                        st_ser = ""
                    End Try


                End If
                cmd1.Parameters.AddWithValue("?", st_ser)

                cmd1.CommandText = tsqla1
                cmd1.ExecuteNonQuery()
                cont = cont + 1
                ' Lets the form repaint and respond while a long result set is copied.
                Application.DoEvents()
            Loop
        Catch ex As Exception
            ' An error stops the copy but not the method: the header row and the report dialog
            ' still follow, with whatever rows were inserted.
            MessageBox.Show("Errore: " + Err.Description)
        End Try

        'stampa intestazione
        tsqla1 = "INSERT INTO STTEMP (RIGA01, RIGA02, RIGA03, RIGA04, RIGA05, RIGA06, RIGA07, RIGA08, RIGA09) VALUES "
        ' Eight ? placeholders take the filter texts for RIGA01 to RIGA08. RIGA09 gets the literal
        ' title, which is appended before the closing parenthesis.
        tsqla1 = tsqla1 & "(?, ?, ?, ?, ?, ?, ?, ?, "
        cmd1.Parameters.Clear()
        cmd1.Parameters.AddWithValue("?", cit1.Text)
        cmd1.Parameters.AddWithValue("?", pr.Text)
        cmd1.Parameters.AddWithValue("?", destipo.Text)
        cmd1.Parameters.AddWithValue("?", settore.Text)
        cmd1.Parameters.AddWithValue("?", fascia.Text)
        cmd1.Parameters.AddWithValue("?", soddisfazione.Text)
        cmd1.Parameters.AddWithValue("?", serinuso.Text)
        cmd1.Parameters.AddWithValue("?", serpro.Text)
        tsqla1 = tsqla1 & "'Elenco APPUNTAMENTI'"

        tsqla1 = tsqla1 & ") "
        cmd1.CommandText = tsqla1
        cmd1.ExecuteNonQuery()

        ' Both connections are closed before the report dialog opens.
        cmd1.Dispose()
        conn2.Close()
        cmd.Dispose()
        rs_cl.Close()
        rs_cl.Dispose()
        cmd1.Dispose()
        conn1.Close()
        dia_st = New Utility.st_documento
        dia_st.P_titrep = "Elenco contatti"
        dia_st.P_nomerep = "st_contagenzia.rpt"


        dia_st.ShowDialog()

    End Sub

End Class
