' Customer master-data fields on the clienti2 form. Entering a field paints it yellow and leaving
' it paints it gray. Return moves focus along a fixed chain of fields, and F3 opens lookup dialogs
' for customer, city, country and agent. The G_clinuo and G_clivis flags decide which lookups may
' run; a successful customer lookup reloads Clienti2DS for one code and sets G_clivis. On leaving
' the VAT field, the value is checked for duplicates and for its check digit. Button7 turns the
' print filters into a query, copies the matching rows into the ST_IMMOCLI staging table and then
' opens the report dialog.
Imports mnu_tabe.Module2

Partial Public Class clienti2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs in two stages: first a duplicate lookup in CLIENTI, then the length and check-digit
    ''' test. A duplicate only shows a message; the check-digit test still runs afterwards.
    ''' </summary>
    Private Sub editPIVA_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editPIVA.Leave
        editPIVA.BackColor = Color.Gainsboro
        Dim N1, N2, num_val, TOTAL1, TOTAL2, controllo As Integer
        Dim d_iva, cod_iva, Stringa As String
        Dim Dd_iva As DAO.Database
        ' Opens CRMDB.MDB from the G_dir folder, not exclusive and not read-only, only for this
        ' lookup; the database is closed again right after.
        Dd_iva = UpgradeSupport.DAODBEngine_definst.OpenDatabase(G_dir & "\CRMDB.MDB", False, False, ";PWD=YOUR_DB_PASSWORD")
        Dim rs_biva As DAO.Recordset

        ' Single quotes are doubled so that a value containing an apostrophe still forms a valid
        ' SQL string literal.
        Stringa = "SELECT ALL * FROM CLIENTI WHERE PIVA='" & Replace(editPIVA.Text, "'", "''") & "'"
        rs_biva = Dd_iva.OpenRecordset(Stringa)
        ' Only the first matching row is examined. Its CODCLI is compared as text with the code on
        ' screen, so leaving the VAT field of the customer being edited does not warn about
        ' itself.
        If Not (rs_biva.NoMatch Or rs_biva.EOF) Then
            If CStr(rs_biva.Fields("CODCLI").Value) <> editCODCLI.Text Then
                MsgBox("Partita IVA già inserita con codice cliente n.:" & rs_biva.Fields("CODCLI").Value)
            End If
        End If
        rs_biva.Close()
        Dd_iva.Close()
        ' The duplicate search runs before this length test, so even a short or empty value is
        ' looked up.
        num_val = Len(editPIVA.Text)
        ' Exactly 11 characters are required. Longer input also gets the "insufficient" message
        ' and skips the check-digit test.
        If num_val <> 11 Then
            MsgBox("Caratteri insufficienti")
            Exit Sub
        End If
        TOTAL1 = 0
        TOTAL2 = 0
        N1 = 0
        N2 = 0
        'iva impari + iva pari
        TOTAL1 = Val(Mid$(editPIVA.Text, 1, 1))
        TOTAL1 = TOTAL1 + Val(Mid$(editPIVA.Text, 3, 1))
        TOTAL1 = TOTAL1 + Val(Mid$(editPIVA.Text, 5, 1))
        TOTAL1 = TOTAL1 + Val(Mid$(editPIVA.Text, 7, 1))
        TOTAL1 = TOTAL1 + Val(Mid$(editPIVA.Text, 9, 1))
        ' Even positions 2, 4, 6, 8 and 10 are doubled, and 9 is subtracted when the result
        ' exceeds 9, which equals summing its two digits. For example, 7 becomes 14 and then 5.
        N2 = Val(Mid$(editPIVA.Text, 2, 1)) * 2
        If N2 > 9 Then TOTAL2 = TOTAL2 + (N2 - 9) Else TOTAL2 = TOTAL2 + N2
        N2 = Val(Mid$(editPIVA.Text, 4, 1)) * 2
        If N2 > 9 Then TOTAL2 = TOTAL2 + (N2 - 9) Else TOTAL2 = TOTAL2 + N2
        N2 = Val(Mid$(editPIVA.Text, 6, 1)) * 2
        If N2 > 9 Then TOTAL2 = TOTAL2 + (N2 - 9) Else TOTAL2 = TOTAL2 + N2
        N2 = Val(Mid$(editPIVA.Text, 8, 1)) * 2
        If N2 > 9 Then TOTAL2 = TOTAL2 + (N2 - 9) Else TOTAL2 = TOTAL2 + N2
        N2 = Val(Mid$(editPIVA.Text, 10, 1)) * 2
        If N2 > 9 Then TOTAL2 = TOTAL2 + (N2 - 9) Else TOTAL2 = TOTAL2 + N2

        ' The expected digit is (10 − total mod 10), with 0 kept as 0. For "1234567890", the odd
        ' sum is 25 and the even sum is 4+8+3+7+0 = 22, giving 47. Then 47 mod 10 is 7 and 10 − 7
        ' = 3, so the eleventh digit must be 3.
        controllo = (TOTAL1 + TOTAL2) Mod 10
        If controllo <> 0 Then controllo = 10 - controllo
        If Val(Mid$(editPIVA.Text, 11, 1)) <> controllo Then
            MsgBox("Partita iva errata")
            Exit Sub
        End If

    End Sub

    Private Sub editPR_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editPR.Enter
        editPR.BackColor = Color.Yellow
    End Sub

    Private Sub editPR_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editPR.Leave
        editPR.BackColor = Color.Gainsboro
    End Sub

    Private Sub editRAGCLI_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editRAGCLI.Enter
        editRAGCLI.BackColor = Color.Yellow
        ' Panel 1 of the status bar shows the F3 hint while the field has focus. The Leave handler
        ' puts today's date back.
        stb00.Panels.Item(1).Text = "F3 - Ricerca"
    End Sub

    Private Sub editRAGCLI_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editRAGCLI.Leave
        editRAGCLI.BackColor = Color.Gainsboro
        stb00.Panels.Item(1).Text = Date.Now.Date
    End Sub

    Private Sub editNAZIONE_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editNAZIONE.Enter
        editNAZIONE.BackColor = Color.Yellow
        ' The country lookup is offered only in new or view mode. It opens automatically when the
        ' field is entered empty, and its result is copied back without checking for a cancel
        ' value.
        If G_clinuo = False And G_clivis = False Then Exit Sub
        stb00.Panels.Item(1).Text = "F3 - Ricerca"
        If Trim(editNAZIONE.Text) = "" Then
            Dim nazione As New Utility.Dia_nazione
            nazione = New Utility.Dia_nazione
            nazione.AZI_Codice = AZI_codice
            nazione.AZI_User = AZI_user
            nazione.ShowDialog()
            editNAZIONE.Text = nazione.P_nazione
        End If
    End Sub

    Private Sub editNAZIONE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editNAZIONE.Leave
        editNAZIONE.BackColor = Color.Gainsboro
        stb00.Panels.Item(1).Text = Date.Now.Date
    End Sub

    Private Sub editTELCLI_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editTELCASA.Enter
        editTELCASA.BackColor = Color.Yellow
    End Sub

    Private Sub editTELCLI_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editTELCASA.Leave
        editTELCASA.BackColor = Color.Gainsboro
    End Sub

    Private Sub editTELDES_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editCELLUFF.Enter
        editCELLUFF.BackColor = Color.Yellow
    End Sub

    Private Sub editTELDES_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editCELLUFF.Leave
        editCELLUFF.BackColor = Color.Gainsboro
    End Sub

    Private Sub edit_CAP_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editCAP.Enter
        editCAP.BackColor = Color.Yellow
    End Sub

    Private Sub edit_CAP_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editCAP.Leave
        editCAP.BackColor = Color.Gainsboro
    End Sub

    ''' <summary>
    ''' On F3 this opens the customer search only when neither the new nor the view mode is active,
    ''' so a loaded record must be cancelled first. The Return branch does nothing.
    ''' </summary>
    Private Sub editRAGCLI_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles editRAGCLI.KeyDown
        Dim vocecli As String = ""
        Dim VOCECLI1 As String
        Dim ld_codcli, c_ragcli As Integer
        If e.KeyCode = Keys.Return Then
        End If
        If e.KeyCode = Keys.F3 Then
            If G_clinuo Or G_clivis Then
                MsgBox("Fare annulla prima di iniziare una nuova ricerca")
                Exit Sub
            End If
            Dim riccli As New Utility.Dia_riccli
            riccli = New Utility.Dia_riccli
            ' P_codcli starts at 0. A code of 0 read back after the dialog means nothing was
            ' chosen, so the code field is cleared and the form stays unchanged.
            riccli.P_codcli = 0
            riccli.AZI_codice = AZI_codice
            riccli.AZI_user = AZI_user
            riccli.ShowDialog()
            D_ragsoc = riccli.P_ragsoc
            D_codcli = riccli.P_codcli
            editCODCLI.Text = D_codcli
            If Val(editCODCLI.Text) = 0 Then
                editCODCLI.Text = ""
                Exit Sub
            End If
            editRAGCLI.Text = D_ragsoc
            VOCECLI1 = D_ragsoc
            c_ragcli = Len(VOCECLI1)
            ' The dataset is emptied and refilled with the single chosen customer, then
            ' binda_campi and numrec run. Navigation, cancel and load are enabled, and G_clivis is
            ' set, which blocks further F3 searches here until cancel.
            Clienti2DS.Clear()
            CLIENTITableAdapter.FillCODCLI(Clienti2DS.CLIENTI, D_codcli)
            binda_campi()
            numrec()
            btnNavFirst.Enabled = True
            btnNavNext.Enabled = True
            btnLast.Enabled = True
            btnNavPrev.Enabled = True
            btnCancel.Enabled = True
            btn_load.Enabled = True
            btn_load.Text = "Fine Visualizza"
            G_clivis = True
        End If
    End Sub

    ''' <summary>
    ''' F3 here has the opposite guard to the name field: it works only while new or view mode is
    ''' already active, and it reloads the record for the typed code.
    ''' </summary>
    Private Sub editCODCLI_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles editCODCLI.KeyDown
        Dim ld_codcli As Integer
        If e.KeyCode = Keys.Return Then
            editTIPO.Focus()
        End If
        If e.KeyCode = Keys.F3 Then
            If G_clinuo = False And G_clivis = False Then Exit Sub
            ' A non-numeric code is replaced with 0 and nothing is loaded.
            If IsNumeric(editCODCLI.Text) = False Then
                editCODCLI.Text = 0
                Exit Sub
            End If
            ld_codcli = editCODCLI.Text
            Clienti2DS.Clear()
            CLIENTITableAdapter.FillCODCLI(Clienti2DS.CLIENTI, ld_codcli)
            ' The dataset was already cleared before the fill, so an unknown code leaves the form
            ' with no rows, and the navigation buttons keep their previous state.
            If CLIENTIBindingSource.Count <= 0 Then
                MsgBox("Cliente inesistente")
                Exit Sub
            End If
            binda_campi()
            numrec()
            btnNavFirst.Enabled = True
            btnNavNext.Enabled = True
            btnLast.Enabled = True
            btnNavPrev.Enabled = True
            btnCancel.Enabled = True
            btn_load.Text = "Fine Visualizza"
            G_clivis = True
            btn_load.Enabled = True
        End If
    End Sub

    Private Sub edit_CAP_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles editCAP.KeyDown
        If e.KeyCode = Keys.Return Then
            editPR.Focus()
        End If
    End Sub

    ''' <summary>
    ''' F3 opens the city lookup in new or view mode. The text "ANNULLA" marks a cancelled dialog;
    ''' otherwise city, postal code and province are filled together.
    ''' </summary>
    Private Sub editCITCLI_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles editCITCLI.KeyDown
        If e.KeyCode = Keys.Return Then
            editCAP.Focus()
        End If
        If e.KeyCode = Keys.F3 Then
            If G_clinuo = False And G_clivis = False Then Exit Sub
            Dim comuni As New Utility.Dia_citta
            comuni = New Utility.Dia_citta
            comuni.AZI_Codice = AZI_codice
            comuni.AZI_User = AZI_user
            comuni.ShowDialog()
            If comuni.P_incomune <> "ANNULLA" Then
                editCITCLI.Text = comuni.P_incomune
                editCAP.Text = comuni.P_cap
                editPR.Text = comuni.P_inprov
            End If
        End If
    End Sub

    ''' <summary>
    ''' GetNextControl receives True here, because the branch only runs on Return, so focus goes
    ''' forward to the next control in tab order.
    ''' </summary>
    Private Sub editCITDEST_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles editFAX.KeyDown
        Dim ctl As Control
        If e.KeyCode = Keys.Return Then
            ctl = Me.ActiveControl
            ctl = Me.GetNextControl(ctl, e.KeyCode = Keys.Return)
            ctl.Focus()
        End If

    End Sub


    Private Sub editCODFIS_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles editCODFIS.KeyDown
        If e.KeyCode = Keys.Return Then
            editNAZIONE.Focus()
        End If
    End Sub

    Private Sub editTELUFF_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles editTELUFF.KeyDown
        If e.KeyCode = Keys.Return Then
            editCELL.Focus()
        End If
    End Sub

    ''' <summary>
    ''' The Return chain on the address side is INDCLI → CITCLI → CAP → PR → PIVA → CODFIS → NAZIONE
    ''' → EMAIL. The phone side runs TELCASA → TELUFF → CELL → CELLUFF → FAX.
    ''' </summary>
    Private Sub editINDCLI_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles editINDCLI.KeyDown

        If e.KeyCode = Keys.Return Then
            editCITCLI.Focus()

        End If

    End Sub

    Private Sub editCELL_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles editCELL.KeyDown
        If e.KeyCode = Keys.Return Then
            editCELLUFF.Focus()
        End If
    End Sub

    Private Sub editPIVA_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles editPIVA.KeyDown
        If e.KeyCode = Keys.Return Then
            editCODFIS.Focus()
        End If
    End Sub

    Private Sub editPR_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles editPR.KeyDown
        If e.KeyCode = Keys.Return Then
            editPIVA.Focus()
        End If
    End Sub

    Private Sub editNAZIONE_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles editNAZIONE.KeyDown
        If e.KeyCode = Keys.Return Then
            editEMAIL.Focus()
        End If

        ' Unlike the Enter handler, F3 here opens the country lookup without the new-or-view
        ' guard, and it always overwrites the field with the dialog's result.
        If e.KeyCode = Keys.F3 Then
            Dim nazione As New Utility.Dia_nazione
            nazione = New Utility.Dia_nazione
            nazione.AZI_Codice = AZI_codice
            nazione.AZI_User = AZI_user
            nazione.ShowDialog()
            editNAZIONE.Text = nazione.P_nazione
        End If

    End Sub


    Private Sub editTELCLI_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles editTELCASA.KeyDown
        If e.KeyCode = Keys.Return Then
            editTELUFF.Focus()
        End If
    End Sub

    Private Sub editCELLUFF_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles editCELLUFF.KeyDown
        If e.KeyCode = Keys.Return Then
            editFAX.Focus()
        End If
    End Sub

    Private Sub editAGENTE_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editAGENTE.Enter
        editAGENTE.BackColor = Color.Yellow
        stb00.Panels.Item(1).Text = "F3 -  Ricerca"
    End Sub

    Private Sub editAGENTE_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles editAGENTE.KeyDown
        ' Every key is ignored outside new or view mode. On F3, a non-cancelled agent selection
        ' fills the agent code field and the agent name label.
        If G_clinuo = False And G_clivis = False Then Exit Sub
        If e.KeyCode = Keys.F3 Then
            Dim Ragage As New Utility.Dia_agenti
            Ragage.AZI_codice = AZI_codice
            Ragage.AZI_user = AZI_user
            Ragage.ShowDialog()
            If Ragage.P_agente <> "ANNULLA" Then
                editAGENTE.Text = Ragage.P_codage
                AG_nome.Text = Ragage.P_agente
            End If
        End If
    End Sub

    Private Sub editAGENTE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editAGENTE.Leave
        editAGENTE.BackColor = Color.Gainsboro
        stb00.Panels.Item(1).Text = Date.Now.Date
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click

        Dim db_st As DAO.Database
        Dim rs_anagra As DAO.Recordset
        Dim Stringa As String
        Dim cerca As Utility.st_documento


        ' The "(1=1)" base lets the optional filters below always be added with " AND ..." even
        ' when no range is selected.
        Stringa = "SELECT ALL * FROM CLIENTI WHERE (1=1)"
        ' Code range: both bounds must be numeric and ordered, so 10 to 5 is rejected. The bounds
        ' are inserted through Val, which keeps them as numbers in the SQL.
        If CodRag1.Checked = True Then
            If IsNumeric(Cod1.Text) = False Or IsNumeric(Cod2.Text) = False Then
                MsgBox("Valore errato nella selezione codice")
                Exit Sub
            End If
            If Val(Cod1.Text) > Val(Cod2.Text) Then
                MsgBox("Valore errato nella selezione codice")
                Exit Sub
            End If
            Stringa = "SELECT ALL * FROM CLIENTI WHERE (CODCLI >= " & Val(Cod1.Text) & " AND CODCLI<=" & Val(Cod2.Text) & ") "
        End If

        ' Name range: the bounds are compared as strings with no numeric check. If both range
        ' options are checked, this query replaces the code-range one.
        If CodRag2.Checked = True Then
            If Cod1.Text > Cod2.Text Then
                MsgBox("Valore errato nella selezione codice")
                Exit Sub
            End If

            Stringa = "SELECT ALL * FROM CLIENTI WHERE (RAGCLI >= '" & Replace(Cod1.Text, "'", "''") & "' AND RAGCLI<='" & Replace(Cod2.Text, "'", "''") & "')"
        End If


        ' The AND clauses below extend the WHERE built above.
        If Check_Citta.Checked = True Then

            ' The stored city is trimmed in SQL and the typed city in code, so trailing spaces on
            ' either side do not stop a match.
            Stringa = Stringa & " AND (TRIM(CITCLI)='" & Replace(Trim(cit1.Text), "'", "''") & "')"
        End If
        If Check_Agente.Checked = True Then

            ' Val turns a blank or non-numeric agent code into 0, which filters on AGENTE = 0.
            Stringa = Stringa & " AND (AGENTE=" & Val(Trim(Tcodage.Text)) & ")"
        End If

        If Check_Tipo.Checked = True Then
            Stringa = Stringa & " AND (TIPO='" & Replace(Trim(destipo.Text), "'", "''") & "')"
        End If


        Stringa = Stringa & " ORDER BY RAGCLI"

        db_st = UpgradeSupport.DAODBEngine_definst.OpenDatabase(G_dir & "\CRMDB.MDB", False, False, ";PWD=YOUR_DB_PASSWORD")
        rs_anagra = db_st.OpenRecordset(Stringa)
        ' With no matching rows, both objects are closed and the staging table is left untouched.
        If rs_anagra.NoMatch = True Or rs_anagra.EOF = True Then
            MsgBox("Nessun dato da stampare")
            rs_anagra.Close()
            db_st.Close()

            Exit Sub
        End If

        Dim db_stfat As DAO.Database
        Dim rs_stfat As DAO.Recordset

        ' Every existing row of ST_IMMOCLI is deleted before copying, so the staging table holds
        ' only the current selection.
        db_stfat = UpgradeSupport.DAODBEngine_definst.OpenDatabase("C:\GEA.NET\arc\STFATTURE.mdb")
        rs_stfat = db_stfat.OpenRecordset("ST_IMMOCLI")
        If Not (rs_stfat.NoMatch Or rs_stfat.EOF) Then
            rs_stfat.MoveFirst()
            Do Until rs_stfat.EOF
                rs_stfat.Delete()
                rs_stfat.MoveNext()
            Loop
        End If

        rs_anagra.MoveFirst()


        ' Each selected customer is copied into ST_IMMOCLI with eight columns, in RAGCLI order.
        ' Update saves each new row before moving on.
        Do Until rs_anagra.NoMatch = True Or rs_anagra.EOF = True
            rs_stfat.AddNew()

            rs_stfat.Fields("ST_CODCLI").Value = rs_anagra.Fields("CODCLI").Value
            rs_stfat.Fields("ST_RAGCLI").Value = rs_anagra.Fields("RAGCLI").Value
            rs_stfat.Fields("ST_INDCLI").Value = rs_anagra.Fields("INDCLI").Value
            rs_stfat.Fields("ST_CITCLI").Value = rs_anagra.Fields("CITCLI").Value
            rs_stfat.Fields("ST_TELCASA").Value = rs_anagra.Fields("TELCASA").Value
            rs_stfat.Fields("ST_TELUFF").Value = rs_anagra.Fields("TELUFF").Value
            rs_stfat.Fields("ST_CELL").Value = rs_anagra.Fields("CELL").Value
            rs_stfat.Fields("ST_CELLUFF").Value = rs_anagra.Fields("CELLUFF").Value
            rs_stfat.Update()
            rs_anagra.MoveNext()

        Loop
        rs_anagra.Close()
        db_st.Close()
        rs_stfat.Close()
        db_stfat.Close()


        ' The report dialog is opened modally with a title and a report file name. The staging
        ' rows written above remain in ST_IMMOCLI until the next run clears them.
        cerca = New Utility.st_documento
        cerca.P_titrep = "Elenco clienti"
        cerca.P_nomerep = "st_immocli01.rpt"
        cerca.ShowDialog()
    End Sub

End Class
