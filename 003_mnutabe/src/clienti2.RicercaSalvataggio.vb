' Builds a filtered client and contact list for a report, and runs the client form's lookup keys,
' field highlighting, data bindings and saving. SEARCH turns the filter controls into a WHERE
' clause whose "?" placeholders match the values in parametri by position. It then empties
' ST_IMMOCLI in a second database, copies every joined row into it and opens a report dialog.
' Saving depends on the shared flags G_clinuo (insert) and G_clivis (view/update): btn_nuovo_Click
' sets G_clinuo, binds the editors and adds a row, and btn_salva_Click assigns a code from the
' CODCLIENTI counter, writes CLIENTI and both related grids' tables, then clears the form.
' binda_campi and libera_campi must alternate, because WinForms throws when a second binding
' targets a property that is already bound.
Imports DAO
Partial Public Class clienti2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Filters are joined with AND, and each "?" gets a value appended to parametri in the same
    ''' order, because OLE DB binds parameters by position, not by name. For example, name range "A"
    ''' to "C" plus city "Roma" gives Sel "(CLIENTI.RAGCLI &gt;=? AND CLIENTI.RAGCLI &lt;=?) AND
    ''' (CLIENTI.CITCLI =?)" with parametri holding "A", "C", "Roma".
    ''' </summary>
    Private Sub SEARCH()
        Dim con1 As New OleDb.OleDbConnection
        Dim con2 As New OleDb.OleDbConnection
        Dim cmb As OleDb.OleDbCommand
        Dim oCmd As OleDb.OleDbCommand
        Dim drd3 As OleDb.OleDbDataReader
        Dim Drd2 As OleDb.OleDbDataReader
        Dim St_doc As Utility.st_documento
        Dim Sel As String = ""
        Dim semaforo As Integer
        Dim Ini, Fin As Integer
        Dim Env As String
        Dim _cdBianche As ArrayList
        Dim _cdVuote As ArrayList
        Dim rowsaff As Integer
        Dim parametri As New List(Of Object)
        ' --------------------------------
        If CodRag1.Checked Then
            ' Assigning the text to an Integer converts it implicitly, so non-numeric text throws
            ' and the bound becomes 0.
            Try
                Ini = Cod1.Text
            Catch ex As Exception
                Ini = 0
            End Try
            Try
                Fin = Cod2.Text
            Catch ex As Exception
                Fin = 0
            End Try
            ' With both bounds empty or non-numeric (0 and 0), the range widens to 1..99999, which
            ' covers every code of up to five digits. If only Cod1 is 10 and Cod2 is empty, Ini 10
            ' is greater than Fin 0, so the message is shown instead.
            If Ini = 0 And Fin = 0 Then
                Ini = 1
                Fin = 99999
            End If
            If Ini > Fin Then
                MsgBox("Selezione codice errata")
                Exit Sub
            End If
            ' Ini and Fin are Integers, so concatenating them into the SQL inserts only digits;
            ' the name branch below uses parameters instead.
            Sel = "(CLIENTI.CODCLI >=" & CStr(Ini) & " AND CLIENTI.CODCLI <=" & CStr(Fin) & ")"
        End If
        If CodRag2.Checked Then
            ' The two names are compared as strings before any query runs, so an inverted range is
            ' rejected without touching the database.
            If Cod1.Text > Cod2.Text Then
                MsgBox("Selezione nominativo errata")
                Exit Sub
            End If
            Sel = "(CLIENTI.RAGCLI >=? AND CLIENTI.RAGCLI <=?)"
            parametri.Clear()
            parametri.Add(Cod1.Text)
            parametri.Add(Cod2.Text)
        End If

        ' Each optional filter applies only when the control is not blank after Trim, but the
        ' untrimmed text is what gets passed as the parameter value.
        If Trim(cit1.Text) <> "" Then
            If Trim(Sel) = "" Then
                Sel = "(CLIENTI.CITCLI =?)"
            Else
                Sel = Sel & " AND (CLIENTI.CITCLI =?)"
            End If
            parametri.Add(cit1.Text)
        End If
        If Trim(pr.Text) <> "" Then
            If Trim(Sel) = "" Then
                Sel = "(CLIENTI.PR =?)"
            Else
                Sel = Sel & " AND (CLIENTI.PR =?)"
            End If
            parametri.Add(pr.Text)
        End If
        If Trim(Tcodage.Text) <> "" Then
            If Trim(Sel) = "" Then
                Sel = "(CLIENTI.AGENTE =?)"
            Else
                Sel = Sel & " AND (CLIENTI.AGENTE =?)"
            End If
            ' The agent code is converted with CInt, so non-numeric text raises an exception that
            ' is not caught inside SEARCH.
            parametri.Add(CInt(Tcodage.Text))
        End If
        If Trim(destipo.Text) <> "" Then
            If Trim(Sel) = "" Then
                Sel = "(CLIENTI.TIPO =?)"
            Else
                Sel = Sel & " AND (CLIENTI.TIPO =?)"
            End If
            parametri.Add(destipo.Text)
        End If
        If Trim(settore.Text) <> "" Then
            If Trim(Sel) = "" Then
                Sel = "(CLIENTI.SETTORE =?)"
            Else
                Sel = Sel & " AND (CLIENTI.SETTORE =?)"
            End If
            parametri.Add(settore.Text)
        End If
        If Trim(editCODF.Text) <> "" Then
            If Trim(Sel) = "" Then
                Sel = "(CLIENTI.FASCIA =?)"
            Else
                Sel = Sel & " AND (CLIENTI.FASCIA =?)"
            End If
            parametri.Add(editCODF.Text)
        End If
        If Trim(soddisfazione.Text) <> "" Then
            If Trim(Sel) = "" Then
                Sel = "(CLIENTI.SODDISF =?)"
            Else
                Sel = Sel & " AND (CLIENTI.SODDISF =?)"
            End If
            parametri.Add(soddisfazione.Text)
        End If
        Env = "SELECT CLIENTI.CODCLI, CLIENTI.RAGCLI, CLIENTI.CITCLI, CLIENTI.PR, CLIENTI.AGENTE, CLIENTI.TIPO, CLIENTI.SETTORE, CLIENTI.SODDISF, "
        Env += "CLIENTI.INDCLI, CLIENTI.TELCASA, CLIENTI.TELUFF, CLIENTI.CELL, CLIENTI.CELLUFF, "
        Env += "CONTATTI.CO_RIC, CONTATTI.CO_INI2, CONTATTI.CO_FIN2, CONTATTI.CO_DESC, CONTATTI.CO_SVOLTO, CONTATTI.CO_INTERLC, CONTATTI.CO_NOTE, CONTATTI.CO_CONFAPP, CONTATTI.CO_TIPOAPP, CONTATTI.CO_PERSONA, CONTATTI.CO_RICHI "
        ' The inner join returns one row per contact and only for clients that have at least one
        ' contact, so a client with three contacts appears three times.
        Env += "FROM CLIENTI INNER JOIN CONTATTI ON CLIENTI.CODCLI = CONTATTI.CO_RICHI "
        Env = Env & " WHERE " & Sel
        ' con1 reads clients and contacts from CRMDB.MDB under G_dir; con2 points at the fixed
        ' STFATTURE.mdb that holds the report table.
        con1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
        con1.Open()
        con2.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\GEA.NET\arc\STFATTURE.mdb;Persist Security Info=True;"
        con2.Open()

        Try
            ' On an exception here, the message uses Err.Description, both connections are closed
            ' and the search ends.
            con1.InitializeLifetimeService()
        Catch ex As Exception
            MsgBox(">>> " & Err.Description)
            con2.Close()
            con1.Close()
            Exit Sub
        End Try
        Try
            con2.InitializeLifetimeService()
        Catch ex As Exception
            MsgBox(">>> " & Err.Description)
            con2.Close()
            con1.Close()
            Exit Sub
        End Try
        cmb = New OleDb.OleDbCommand(Env, con1)
        ' Values are added in list order so that each one lands on the matching "?" in Env.
        For Each valore As Object In parametri
            cmb.Parameters.AddWithValue("?", valore)
        Next
        ' oCmd is reused on con2 for the row check, the DELETE and every INSERT; its text and
        ' parameters are replaced each time.
        oCmd = New OleDb.OleDbCommand
        oCmd.Connection = con2
        _cdBianche = New ArrayList
        _cdVuote = New ArrayList
        Sel = ""
        semaforo = 0
        '---- controllo

        Sel = "SELECT ALL * FROM ST_IMMOCLI"
        oCmd.CommandText = Sel
        oCmd.ExecuteNonQuery()
        Drd2 = oCmd.ExecuteReader
        Drd2.Read()
        ' ST_IMMOCLI is emptied only when it already has rows. The reader must be closed before
        ' the DELETE runs on the same connection.
        rowsaff = Drd2.HasRows
        ' rowsaff is an Integer, so HasRows True is stored as -1 and False as 0; any nonzero value
        ' takes the delete branch.
        If rowsaff Then
            Drd2.Close()
            Sel = "DELETE FROM ST_IMMOCLI"
            oCmd.CommandText = Sel
            oCmd.ExecuteNonQuery()
            Drd2 = oCmd.ExecuteReader
            Drd2.Close()
        Else
            Drd2.Close()
        End If

        ' Each result row becomes one ST_IMMOCLI row with eight client columns, so repeated
        ' clients from the join are copied repeatedly.
        drd3 = cmb.ExecuteReader
        Try
            Do While drd3.Read()
                Sel = "INSERT INTO ST_IMMOCLI"
                Sel += "(ST_CODCLI,ST_RAGCLI,ST_INDCLI,ST_CITCLI,ST_TELCASA,ST_TELUFF, ST_CELL,ST_CELLUFF) VALUES "
                Sel += "(?, ?, ?, ?, ?, ?, ?, ?) "
                oCmd.CommandText = Sel
                ' Parameters are cleared on every pass; otherwise the previous row's eight values
                ' would stay ahead of the new ones.
                oCmd.Parameters.Clear()
                oCmd.Parameters.AddWithValue("?", drd3("CODCLI"))
                oCmd.Parameters.AddWithValue("?", drd3("RAGCLI"))
                oCmd.Parameters.AddWithValue("?", drd3("INDCLI"))
                oCmd.Parameters.AddWithValue("?", drd3("CITCLI"))
                oCmd.Parameters.AddWithValue("?", drd3("TELCASA"))
                oCmd.Parameters.AddWithValue("?", drd3("TELUFF"))
                oCmd.Parameters.AddWithValue("?", drd3("CELL"))
                oCmd.Parameters.AddWithValue("?", drd3("CELLUFF"))
                oCmd.ExecuteNonQuery()
                semaforo += 1
                ' DoEvents lets the form repaint and handle input between inserts, so other event
                ' handlers can run while both connections are still open.
                Application.DoEvents()
            Loop
        Catch ex As Exception

            ' An error stops the copy at the failing row; rows inserted before it stay in
            ' ST_IMMOCLI, and the report still opens below.
            MessageBox.Show("Errore: " & Err.Description)
        End Try

        cmb.Dispose()
        ' drd3 is closed before con1, because the reader needs its connection open until it is
        ' closed.
        drd3.Close()
        drd3.Dispose()
        oCmd.Dispose()

        con2.Close()
        con1.Close()

        ' The report dialog opens modally only after the table has been filled and both
        ' connections have been closed.
        St_doc = New Utility.st_documento
        St_doc.P_titrep = "Elenco clienti"
        St_doc.P_nomerep = "st_immocli01.rpt"
        St_doc.ShowDialog()

    End Sub

    ''' <summary>
    ''' Name mode allows 40 characters per bound and enables the F3 client lookup on Cod1 and Cod2.
    ''' </summary>
    Private Sub CodRag2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CodRag2.CheckedChanged
        If CodRag2.Checked Then
            lbl_codrag1.Text = "Da Rag.Soc."
            lbl_codrag2.Text = "A  Rag.Soc."
            Cod1.MaxLength = 40
            Cod2.MaxLength = 40
        End If
    End Sub

    ''' <summary>
    ''' Code mode allows 5 characters per bound, which matches the default upper bound of 99999 used
    ''' in SEARCH.
    ''' </summary>
    Private Sub CodRag1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CodRag1.CheckedChanged
        If CodRag1.Checked Then
            lbl_codrag1.Text = "Da Codice  "
            lbl_codrag2.Text = "A Codice   "
            Cod1.MaxLength = 5
            Cod2.MaxLength = 5
        End If
    End Sub


    ''' <summary>
    ''' The city is exchanged through the shared D_citta: it is seeded with the trimmed text, and
    ''' whatever D_citta holds after the modal dialog closes replaces the text box.
    ''' </summary>
    Private Sub cit1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cit1.KeyDown
        Dim StCitta As Dia_comuni
        If e.KeyCode = Keys.F3 Then
            D_citta = Trim(cit1.Text)
            StCitta = New Dia_comuni
            StCitta.AZI_codice = AZI_codice
            StCitta.AZI_user = AZI_user
            StCitta.ShowDialog()
            cit1.Text = D_citta
        End If
    End Sub

    ''' <summary>
    ''' Leaving a field restores the gray background and puts today's date back in status panel 1,
    ''' replacing the F3 hint shown on Enter.
    ''' </summary>
    Private Sub cit1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cit1.Leave
        cit1.BackColor = Color.Gainsboro
        stb00.Panels.Item(1).Text = Date.Now.Date
    End Sub

    Private Sub cit1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cit1.Enter
        cit1.BackColor = Color.Yellow
        stb00.Panels.Item(1).Text = "F3 -  Ricerca"
    End Sub

    ''' <summary>
    ''' The F3 hint appears only in name mode, because Cod1_KeyDown opens the lookup only then.
    ''' </summary>
    Private Sub Cod1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cod1.Enter
        Cod1.BackColor = Color.Yellow
        If CodRag2.Checked Then
            stb00.Panels.Item(1).Text = "F3 -  Ricerca"
        End If
    End Sub

    ''' <summary>
    ''' F3 copies only the selected client's name into Cod1; the code is kept in the shared D_codcli
    ''' but not used here.
    ''' </summary>
    Private Sub Cod1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Cod1.KeyDown
        Dim StDr As Utility.Dia_riccli
        If e.KeyCode = Keys.F3 Then
            If CodRag2.Checked Then
                StDr = New Utility.Dia_riccli
                StDr = New Utility.Dia_riccli
                StDr.P_codcli = 0
                StDr.AZI_codice = AZI_codice
                StDr.AZI_user = AZI_user
                StDr.ShowDialog()
                D_ragsoc = StDr.P_ragsoc
                D_codcli = StDr.P_codcli
                Cod1.Text = D_ragsoc
            End If
        End If
    End Sub

    Private Sub Cod1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cod1.Leave
        Cod1.BackColor = Color.Gainsboro
        stb00.Panels.Item(1).Text = Date.Now.Date
    End Sub

    Private Sub Cod2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cod2.Enter
        Cod2.BackColor = Color.Yellow
        If CodRag2.Checked Then
            stb00.Panels.Item(1).Text = "F3 -  Ricerca"
        End If
    End Sub

    Private Sub Cod2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Cod2.KeyDown
        Dim StDr As Utility.Dia_riccli
        If e.KeyCode = Keys.F3 Then
            If CodRag2.Checked Then
                StDr = New Utility.Dia_riccli
                StDr = New Utility.Dia_riccli
                StDr.P_codcli = 0
                StDr.AZI_codice = AZI_codice
                StDr.AZI_user = AZI_user
                StDr.ShowDialog()
                D_ragsoc = StDr.P_ragsoc
                D_codcli = StDr.P_codcli
                Cod2.Text = D_ragsoc
            End If
        End If
    End Sub

    Private Sub Cod2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cod2.Leave
        Cod2.BackColor = Color.Gainsboro
        stb00.Panels.Item(1).Text = Date.Now.Date
    End Sub

    Private Sub Tage_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tage.Enter
        Tage.BackColor = Color.Yellow
        stb00.Panels.Item(1).Text = "F3 -  Ricerca"
    End Sub

    ''' <summary>
    ''' The agent lookup fills Tcodage with the code and Tage with the name; SEARCH filters on
    ''' Tcodage.
    ''' </summary>
    Private Sub Tage_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Tage.KeyDown
        Dim Ag1 As Utility.Dia_agenti
        If e.KeyCode = Keys.F3 Then
            Ag1 = New Utility.Dia_agenti
            Ag1.AZI_codice = AZI_codice
            Ag1.AZI_user = AZI_user
            Ag1.ShowDialog()
            Tcodage.Text = Ag1.P_codage
            Tage.Text = Ag1.P_agente
        End If
    End Sub

    Private Sub Tage_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tage.Leave
        Tage.BackColor = Color.Gainsboro
        stb00.Panels.Item(1).Text = Date.Now.Date
    End Sub
    ''' <summary>
    ''' Binds each editor's Text to a CLIENTI column through CLIENTIBindingSource. editCODFAS is
    ''' bound to FASCIA, and editCODCLI is bound to CODCLI, which btn_salva_Click relies on to carry
    ''' the new code.
    ''' </summary>
    Private Sub binda_campi()
        editCODCLI.DataBindings.Add("Text", CLIENTIBindingSource, "CODCLI")
        editRAGCLI.DataBindings.Add("Text", CLIENTIBindingSource, "RAGCLI")
        editINDCLI.DataBindings.Add("Text", CLIENTIBindingSource, "INDCLI")
        editCAP.DataBindings.Add("Text", CLIENTIBindingSource, "CAP")
        editPR.DataBindings.Add("Text", CLIENTIBindingSource, "PR")
        editTELCASA.DataBindings.Add("Text", CLIENTIBindingSource, "TELCASA")
        editPIVA.DataBindings.Add("Text", CLIENTIBindingSource, "PIVA")
        editCODFIS.DataBindings.Add("Text", CLIENTIBindingSource, "CODFIS")
        editNAZIONE.DataBindings.Add("Text", CLIENTIBindingSource, "NAZIONE")
        editTELUFF.DataBindings.Add("Text", CLIENTIBindingSource, "TELUFF")
        editCELL.DataBindings.Add("Text", CLIENTIBindingSource, "CELL")
        editCELLUFF.DataBindings.Add("Text", CLIENTIBindingSource, "CELLUFF")
        editFAX.DataBindings.Add("Text", CLIENTIBindingSource, "FAX")
        editNOTE.DataBindings.Add("Text", CLIENTIBindingSource, "NOTE")
        editCITCLI.DataBindings.Add("Text", CLIENTIBindingSource, "CITCLI")
        editTIPO.DataBindings.Add("Text", CLIENTIBindingSource, "TIPO")
        editEMAIL.DataBindings.Add("Text", CLIENTIBindingSource, "EMAIL")
        editSTR.DataBindings.Add("Text", CLIENTIBindingSource, "STR")
        editNUM.DataBindings.Add("Text", CLIENTIBindingSource, "NUM")
        editAGENTE.DataBindings.Add("Text", CLIENTIBindingSource, "AGENTE")
        editLIBERO1.DataBindings.Add("Text", CLIENTIBindingSource, "LIBERO1")
        editLIBERO2.DataBindings.Add("Text", CLIENTIBindingSource, "LIBERO2")
        editSETTORE.DataBindings.Add("Text", CLIENTIBindingSource, "SETTORE")
        editNUMDIPE.DataBindings.Add("Text", CLIENTIBindingSource, "NUMDIPE")
        editSODDISF.DataBindings.Add("Text", CLIENTIBindingSource, "SODDISF")
        editCODFAS.DataBindings.Add("Text", CLIENTIBindingSource, "FASCIA")
        editPERSONA1.DataBindings.Add("Text", CLIENTIBindingSource, "PERSONA1")
        editPERSONA2.DataBindings.Add("Text", CLIENTIBindingSource, "PERSONA2")
        editPERSONA3.DataBindings.Add("Text", CLIENTIBindingSource, "PERSONA3")
        editEMAIL1.DataBindings.Add("Text", CLIENTIBindingSource, "EMAIL1")
        editEMAIL2.DataBindings.Add("Text", CLIENTIBindingSource, "EMAIL2")
        editEMAIL3.DataBindings.Add("Text", CLIENTIBindingSource, "EMAIL3")
    End Sub

    ''' <summary>
    ''' Removes every binding added by binda_campi, so that binda_campi can run again without a
    ''' duplicate-binding error.
    ''' </summary>
    Private Sub libera_campi()
        editLIBERO1.DataBindings.Clear()
        editLIBERO2.DataBindings.Clear()
        editCODCLI.DataBindings.Clear()
        editRAGCLI.DataBindings.Clear()
        editINDCLI.DataBindings.Clear()
        editCAP.DataBindings.Clear()
        editPR.DataBindings.Clear()
        editTELCASA.DataBindings.Clear()
        editPIVA.DataBindings.Clear()
        editCODFIS.DataBindings.Clear()
        editNAZIONE.DataBindings.Clear()
        editTELUFF.DataBindings.Clear()
        editCELL.DataBindings.Clear()
        editCELLUFF.DataBindings.Clear()
        editFAX.DataBindings.Clear()
        editNOTE.DataBindings.Clear()
        editCITCLI.DataBindings.Clear()
        editTIPO.DataBindings.Clear()
        editEMAIL.DataBindings.Clear()
        editSTR.DataBindings.Clear()
        editNUM.DataBindings.Clear()
        editAGENTE.DataBindings.Clear()
        editSETTORE.DataBindings.Clear()
        editNUMDIPE.DataBindings.Clear()
        editSODDISF.DataBindings.Clear()
        editCODFAS.DataBindings.Clear()
        editPERSONA1.DataBindings.Clear()
        editPERSONA2.DataBindings.Clear()
        editPERSONA3.DataBindings.Clear()
        editEMAIL1.DataBindings.Clear()
        editEMAIL2.DataBindings.Clear()
        editEMAIL3.DataBindings.Clear()

    End Sub

    ''' <summary>
    ''' In the save path this runs after libera_campi, so the emptied text boxes are no longer tied
    ''' to the data source.
    ''' </summary>
    Private Sub azzeracampi()
        editEMAIL.Text = ""
        editCODCLI.Text = ""
        editRAGCLI.Text = ""
        editINDCLI.Text = ""
        editCAP.Text = ""
        editPR.Text = ""
        editTELCASA.Text = ""
        editPIVA.Text = ""
        editCODFIS.Text = ""
        editNAZIONE.Text = ""
        editTELUFF.Text = ""
        editCELL.Text = ""
        editCELLUFF.Text = ""
        editFAX.Text = ""
        editNOTE.Text = ""
        editCITCLI.Text = ""
        editTIPO.Text = ""
        AG_nome.Text = ""
        lblNavLocation.Text = ""
        editAGENTE.Text = ""
        AG_nome.Text = ""
        editLIBERO1.Text = ""
        editLIBERO2.Text = ""
        editSETTORE.Text = ""
        editNUMDIPE.Text = ""
        editSODDISF.Text = ""
        editCODFAS.Text = ""
        editPERSONA1.Text = ""
        editPERSONA2.Text = ""
        editPERSONA3.Text = ""
        editEMAIL1.Text = ""
        editEMAIL2.Text = ""
        editEMAIL3.Text = ""
    End Sub

    Private Sub editCL_TIPO_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editTIPO.Enter
        editTIPO.BackColor = Color.Yellow
        stb00.Panels(1).Text = "F3 -  Ricerca"
    End Sub

    Private Sub editCL_TIPO_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles editTIPO.KeyDown
        Dim tipo As Utility.Dia_tipocli2
        ' Outside insert or view mode the key is ignored, so no lookup runs when no record is
        ' open.
        If G_clinuo = False And G_clivis = False Then
            Exit Sub
        End If
        If e.KeyCode = Keys.F3 Then
            tipo = New Utility.Dia_tipocli2
            tipo = New Utility.Dia_tipocli2
            tipo.AZI_codice = AZI_codice
            tipo.AZI_user = AZI_user
            tipo.ShowDialog()
            editTIPO.Text = tipo.G_tipocli
        End If
        ' Return moves focus to the name field.
        If e.KeyCode = Keys.Return Then
            Me.editRAGCLI.Focus()
        End If
    End Sub


    Private Sub editCL_TIPO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editTIPO.Leave
        editTIPO.BackColor = Color.Gainsboro
        stb00.Panels(1).Text = Date.Now.Date
    End Sub

 ''' <summary>
 ''' New entry starts only when neither insert nor view is active. It disables navigation and
 ''' loading, binds the editors and starts a new CLIENTI row with AddNew; btn_salva_Click clears
 ''' G_clinuo after saving.
 ''' </summary>
 Private Sub btn_nuovo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_nuovo.Click
        If G_clinuo = True Then
            MsgBox("Fase inserimento nuovo cliente iniziata")
        Else
            If G_clivis = True Then
                MsgBox("Fase visualizzazione cliente iniziata. Fare ANNULLA per nuovo inserimento")
            Else
                G_clinuo = True
                Me.btnNavFirst.Enabled = False
                Me.btnNavNext.Enabled = False
                Me.btnLast.Enabled = False
                Me.btnNavPrev.Enabled = False
                Me.btnCancel.Enabled = True
                Me.btn_load.Enabled = False
                binda_campi()
                Me.CLIENTIBindingSource.AddNew()
                numrec()
            End If
        End If
    End Sub

    Private Sub btn_salva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_salva.Click

        ' Insert mode saves a new client and returns early; otherwise the view branch saves
        ' changes to the current record.
        If G_clinuo = False And G_clivis = False Then
            MsgBox("Impossibile registrare. Fare Nuovo o Visualizza")
        Else
            If G_clinuo = True Then
                Dim MyDb As Database
                Dim rec As DAO.Recordset
                ' The first CODCLIENTI record's NUMCLI holds the next free client code.
                MyDb = DAODBEngine_definst.OpenDatabase(G_dir & "\CRMDB.MDB", False, False, ";PWD=YOUR_DB_PASSWORD")
                rec = MyDb.OpenRecordset("CODCLIENTI")
                If Not (rec.BOF And rec.EOF) Then rec.MoveFirst()
                ' If the table is empty, a counter record is created with NUMCLI 2 and the client
                ' gets code 1. Otherwise, if NUMCLI is 57, the client gets 57 and the counter
                ' becomes 58.
                If rec.NoMatch = True Or rec.EOF = True Then
                    rec.AddNew()
                    rec.Fields("KEY01").Value = "CLI"
                    rec.Fields("NUMCLI").Value = 2
                    rec.Update()
                    Me.editCODCLI.Text = 1
                    rec.Close()
                    MyDb.Close()
                Else
                    rec.Edit()
                    Me.editCODCLI.Text = rec.Fields("NUMCLI").Value
                    rec.Fields("NUMCLI").Value = rec.Fields("NUMCLI").Value + 1
                    rec.Update()
                    rec.Close()
                    MyDb.Close()
                End If
                G_clinuo = False
                Dim i As Integer
                Dim conta As Integer
                ' editCODCLI is bound to CODCLI, so the code must be in the text box before
                ' EndEdit pushes the field values into the row.
                ' Mono's EndEdit does not read the bound controls back, as Windows' does: each binding is written here
                ' (a value that does not parse is left out).
                For Each b As Binding In Me.CLIENTIBindingSource.CurrencyManager.Bindings
                    Try
                        b.WriteValue()
                    Catch ex As Exception
                    End Try
                Next
                Me.CLIENTIBindingSource.EndEdit()
                ' The CLIENTI update in the insert branch sits outside any Try, so an exception
                ' here leaves SaveClick without the messages below.
                Me.CLIENTITableAdapter.Update(Me.Clienti2DS.CLIENTI)
                Me.Clienti2DS.AcceptChanges()
                Try
                    ' RowCount - 1 leaves out the grid's last row. With RowCount 4, conta is 3 and
                    ' rows 0 to 2 receive the new code; with an empty grid, conta is -1 and the
                    ' loop does not run.
                    conta = Me.grd_uso.RowCount - 1
                Catch ex As Exception
                    conta = 0
                End Try
                For i = 0 To conta - 1 Step +1
                    Me.grd_uso.Item("SERCLI", i).Value() = editCODCLI.Text
                Next
                ' ---------------------------
                Try
                    conta = Me.grd_propos.RowCount - 1
                Catch ex As Exception
                    conta = 0
                End Try
                For i = 0 To conta - 1 Step +1
                    Me.grd_propos.Item("SPCLI", i).Value() = editCODCLI.Text
                Next
                ' ---------------------------
                If grd_uso.RowCount > 1 Then
                    Me.SERVIZIBindingSource.EndEdit()
                    Me.SERVIZITableAdapter.Update(Me.Servizi_DS)
                    Me.Servizi_DS.AcceptChanges()
                End If
                If grd_propos.RowCount > 1 Then
                    Me.SERPROBindingSource.EndEdit()
                    Me.SERPROTableAdapter.Update(Me.Serpro_DS)
                    Me.Serpro_DS.AcceptChanges()
                End If
                ' The log entry keeps at most 40 characters of the name, followed by the code.
                agg_log("Ins.Cli.:" & Mid(editRAGCLI.Text, 1, 40) & " " & editCODCLI.Text)
                MsgBox("Cliente inserito")
                ' Bindings are removed before the fields are cleared, and then all three datasets
                ' are emptied. In this branch only loading is re-enabled; navigation stays
                ' disabled.
                libera_campi()
                azzeracampi()
                Me.Clienti2DS.Clear()
                Me.Servizi_DS.Clear()
                Me.Serpro_DS.Clear()
                Me.btn_load.Enabled = True
                Exit Sub
            End If
            ' View/update mode writes the bindings back and ends the edit, just as the insert path
            ' does, but no new code is assigned.
            For Each b As Binding In Me.CLIENTIBindingSource.CurrencyManager.Bindings
                Try
                    b.WriteValue()
                Catch ex As Exception
                End Try
            Next
            Me.CLIENTIBindingSource.EndEdit()
            ' Any exception while saving is reported as a change by another user. The log entry
            ' and confirmation below run only when this block succeeds.
            Try
                Me.CLIENTITableAdapter.Update(Me.Clienti2DS.CLIENTI)
                Me.Clienti2DS.AcceptChanges()
                If grd_uso.RowCount > 1 Then
                    Me.SERVIZIBindingSource.EndEdit()
                    Me.SERVIZITableAdapter.Update(Me.Servizi_DS)
                    Me.Servizi_DS.AcceptChanges()
                End If
                If grd_propos.RowCount > 1 Then
                    Me.SERPROBindingSource.EndEdit()
                    Me.SERPROTableAdapter.Update(Me.Serpro_DS)
                    Me.Serpro_DS.AcceptChanges()
                End If
            Catch ex As Exception
                MsgBox("Dati variati da altro utente. Chiudere e riaprire il Cliente")
                Exit Sub
            End Try
            ' Navigation and loading are re-enabled only after a successful save. G_clivis is left
            ' unchanged, so the record stays in view mode.
            agg_log("Agg.Cli.:" & Mid(editRAGCLI.Text, 1, 40) & " " & editCODCLI.Text)
            Me.btn_load.Enabled = True
            Me.btnNavFirst.Enabled = True
            Me.btnNavPrev.Enabled = True
            Me.btnNavNext.Enabled = True
            Me.btnLast.Enabled = True

            MsgBox("Cliente aggiornato")
        End If
    End Sub

End Class
