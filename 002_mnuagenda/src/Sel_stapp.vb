''' <summary>
''' Collects client and appointment filters, turns them into an SQL SELECT over CLIENTI joined with
''' CONTATTI, and hands that query back through P_sql. P_sql is reset to "ANNULLA" on Load and is
''' replaced only when the print button gets through all its checks, so a caller can tell a
''' completed selection from an abandoned one. The service, band, sector, type, satisfaction and
''' city fields are filled by F3 lookup dialogs from Utility. Service and band lookups also fill
''' hidden code boxes, and it is those codes, not the visible descriptions, that go into the WHERE
''' clause. The form hides rather than closes, so its public P_ fields stay readable afterwards.
''' </summary>
Public Class Sel_stapp
    ''' <summary>
    ''' Built query text, or "ANNULLA" (set on Load) when the print button never completed.
    ''' </summary>
    Public P_sql As String
    ''' <summary>
    ''' P_serinuso through P_soddisfazione copy the visible description texts after printing. For
    ''' the band this is fascia's description, while the query itself uses the code held in
    ''' editCODF.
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
    ''' Both are set by the caller before the form loads and are passed to every lookup dialog;
    ''' AZI_codice is also copied into G_azi on Load.
    ''' </summary>
    Public AZI_User As String
    Public AZI_codice As String

    ''' <summary>
    ''' Builds comando one clause at a time from every filled filter, joined with " AND ". It then
    ''' adds the column list, a FROM clause chosen by which service box is filled, WHERE and ORDER
    ''' BY. Any failed check shows a message and exits before P_sql is touched, so the caller still
    ''' sees "ANNULLA".
    ''' </summary>
    Private Sub btn_stampa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_stampa.Click
        Dim rifc1 As Integer
        Dim rifc2 As Integer
        Dim comando As String = ""
        Dim qsql As String
        Dim Var_data1 As String
        Dim Var_data2 As String

        If fl_codice.Checked = True Then
            Try
                ' The implicit Text-to-Integer conversion throws on empty or non-numeric text. The
                ' Catch turns that into 0, so a blank bound counts as 0.
                rifc1 = Cod1.Text
            Catch ex As Exception
                rifc1 = 0
            End Try
            Try
                rifc2 = Cod2.Text
            Catch ex As Exception
                rifc2 = 0
            End Try
            ' Two blank bounds mean the whole range 1 to 99999. Only one blank bound is not
            ' widened: Cod1 "5" with Cod2 empty gives rifc1 5 and rifc2 0, so the check below
            ' rejects it.
            If rifc1 = 0 And rifc2 = 0 Then
                rifc1 = 1
                rifc2 = 99999
            End If
            If rifc1 > rifc2 Then
                MsgBox("Selezione codice errata")
                Exit Sub
            End If
            comando = "(CLIENTI.CODCLI >=" & CStr(rifc1) & " AND CLIENTI.CODCLI <=" & CStr(rifc2) & ")"
        End If

        ' Only one service join can be built, because each service box adds its own FROM clause.
        ' Filling both is refused here, before any SQL is written.
        If Trim(serinuso.Text) <> "" And Trim(serpro.Text) <> "" Then
            MsgBox("Inserire 'Servizi in uso' o 'Servizi richiesti'", MsgBoxStyle.Critical, "A T T E N Z I O N E")
            Exit Sub
        End If

        If fl_ragsoc.Checked = True Then
            ' This is a plain string comparison of the two names. An empty Cod1 passes against any
            ' Cod2, but a filled Cod1 with an empty Cod2 is always "greater" and is rejected.
            If Cod1.Text > Cod2.Text Then
                MsgBox("Selezione nominativo errata")
                Exit Sub
            End If
            If Trim(Cod1.Text) <> "" Or Trim(Cod2.Text) <> "" Then
                ' Each single quote is doubled so that names containing apostrophes stay inside
                ' the SQL string literal. The same Replace guards every quoted filter below.
                comando = "(CLIENTI.RAGCLI >='" & Replace(Cod1.Text, "'", "''") & "' AND CLIENTI.RAGCLI <='" & Replace(Cod2.Text, "'", "''") & "')"
            End If
        End If

        ' Every filter below follows one pattern: the first non-empty clause starts comando, and
        ' each later one is prefixed with " AND ".
        If Trim(cit1.Text) <> "" Then
            If Trim(comando) = "" Then
                comando = "(CLIENTI.CITCLI ='" & Replace(cit1.Text, "'", "''") & "')"
            Else
                comando = comando & " AND (CLIENTI.CITCLI ='" & Replace(cit1.Text, "'", "''") & "')"
            End If
        End If

        If Trim(pr.Text) <> "" Then
            If Trim(comando) = "" Then
                comando = "(CLIENTI.PR ='" & Replace(pr.Text, "'", "''") & "')"
            Else
                comando = comando & " AND (CLIENTI.PR ='" & Replace(pr.Text, "'", "''") & "')"
            End If
        End If

        ' The agent code is written without quotes, so it is compared as a number.
        If Trim(Tcodage.Text) <> "" Then
            If Trim(comando) = "" Then
                comando = "(CLIENTI.AGENTE =" & Tcodage.Text & ")"
            Else
                comando = comando & " AND (CLIENTI.AGENTE =" & Tcodage.Text & ")"
            End If
        End If

        If Trim(destipo.Text) <> "" Then
            If Trim(comando) = "" Then
                comando = "(CLIENTI.TIPO ='" & Replace(destipo.Text, "'", "''") & "')"
            Else
                comando = comando & " AND (CLIENTI.TIPO ='" & Replace(destipo.Text, "'", "''") & "')"
            End If
        End If

        If Trim(settore.Text) <> "" Then
            If Trim(comando) = "" Then
                comando = "(CLIENTI.SETTORE ='" & Replace(settore.Text, "'", "''") & "')"
            Else
                comando = comando & " AND (CLIENTI.SETTORE ='" & Replace(settore.Text, "'", "''") & "')"
            End If
        End If

        ' editCODF is the numeric band code stored by the F3 lookup on fascia. Typing into fascia
        ' alone adds no band filter.
        If Trim(editCODF.Text) <> "" Then
            If Trim(comando) = "" Then
                comando = "(CLIENTI.FASCIA =" & editCODF.Text & ")"
            Else
                comando = comando & " AND (CLIENTI.FASCIA =" & editCODF.Text & ")"
            End If
        End If

        If Trim(soddisfazione.Text) <> "" Then
            If Trim(comando) = "" Then
                comando = "(CLIENTI.SODDISF ='" & Replace(soddisfazione.Text, "'", "''") & "')"
            Else
                comando = comando & " AND (CLIENTI.SODDISF ='" & Replace(soddisfazione.Text, "'", "''") & "')"
            End If
        End If

        If Trim(serpro.Text) <> "" Then
            ' A description typed without using F3 leaves the hidden code empty. Printing is
            ' blocked because the clause needs that code.
            If Trim(codserpro.Text) = "" Then
                MsgBox("Selezionare 'Servizi richiesti' con F3", MsgBoxStyle.Critical, "A T T E N Z I O N E")
                Exit Sub
            End If
            If Trim(comando) = "" Then
                comando = "(SERPRO.SPCOD =" & codserpro.Text & ")"
            Else
                comando = comando & " AND (SERPRO.SPCOD =" & codserpro.Text & ")"
            End If
        End If

        If Trim(serinuso.Text) <> "" Then
            ' Same rule as for requested services: the in-use code only comes from the F3 lookup.
            If Trim(codserinuso.Text) = "" Then
                MsgBox("Selezionare 'Servizi in uso' con F3", MsgBoxStyle.Critical, "A T T E N Z I O N E")
                Exit Sub
            End If
            If Trim(comando) = "" Then
                comando = "(SERVIZI.SERCOD =" & codserinuso.Text & ")"
            Else
                comando = comando & " AND (SERVIZI.SERCOD =" & codserinuso.Text & ")"
            End If
        End If

        If Trim(editCO_TIPOAPP.Text) <> "" Then
            If Trim(comando) = "" Then
                comando = "(CONTATTI.CO_TIPOAPP ='" & Replace(editCO_TIPOAPP.Text, "'", "''") & "')"
            Else
                comando = comando & " AND (CONTATTI.CO_TIPOAPP ='" & Replace(editCO_TIPOAPP.Text, "'", "''") & "')"
            End If
        End If

        If editCO_CONFAPP.Checked = True Then
            If Trim(comando) = "" Then
                ' CStr(True) gives the text "True", so the flag is compared with the bare word
                ' True. Unchecked boxes add no condition at all, rather than a False condition.
                comando = "(CONTATTI.CO_CONFAPP =" & CStr(True) & ")"
            Else
                comando = comando & " AND (CONTATTI.CO_CONFAPP =" & CStr(True) & ")"
            End If
        End If
        If editCO_SVOLTO.Checked = True Then
            If Trim(comando) = "" Then
                comando = "(CONTATTI.CO_SVOLTO =" & CStr(True) & ")"
            Else
                comando = comando & " AND (CONTATTI.CO_SVOLTO =" & CStr(True) & ")"
            End If
        End If

        If editCO_ANNULLATO.Checked = True Then
            If Trim(comando) = "" Then
                comando = "(CONTATTI.CO_ANNULLATO =" & CStr(True) & ")"
            Else
                comando = comando & " AND (CONTATTI.CO_ANNULLATO =" & CStr(True) & ")"
            End If
        End If

        ' Reorders text typed as dd/mm/yyyy into mm/dd/yyyy for the #...# date literal, by taking
        ' characters 4-5, then 1-2, then 7-10. The input must keep that fixed layout.
        Var_data1 = Mid(editCO_RIC1.Text, 4, 2) & "/" & Mid(editCO_RIC1.Text, 1, 2) & "/" & Mid(editCO_RIC1.Text, 7, 4)
        Var_data2 = Mid(editCO_RIC2.Text, 4, 2) & "/" & Mid(editCO_RIC2.Text, 1, 2) & "/" & Mid(editCO_RIC2.Text, 7, 4)
        ' The date range clause is added on every run, so comando is never empty when WHERE is
        ' appended.
        If Trim(comando) = "" Then
            comando = "(CONTATTI.CO_RIC >= #" & Var_data1 & "# AND CONTATTI.CO_RIC <= #" & Var_data2 & "#)"
        Else
            comando = comando & " AND (CONTATTI.CO_RIC >= #" & Var_data1 & "# AND CONTATTI.CO_RIC <= #" & Var_data2 & "#)"
        End If


        ' Client columns first, then appointment columns. A service's description and code are
        ' appended below only when that service filter is used.
        qsql = "SELECT CLIENTI.CODCLI, CLIENTI.RAGCLI, CLIENTI.CITCLI, CLIENTI.PR, CLIENTI.AGENTE, CLIENTI.TIPO, CLIENTI.SETTORE, CLIENTI.SODDISF, CLIENTI.EMAIL,  "
        qsql += "CONTATTI.CO_RIC, CONTATTI.CO_INI2, CONTATTI.CO_FIN2, CONTATTI.CO_DESC, CONTATTI.CO_SVOLTO, CONTATTI.CO_INTERLC, CONTATTI.CO_NOTE, CONTATTI.CO_CONFAPP, CONTATTI.CO_TIPOAPP, CONTATTI.CO_PERSONA, CONTATTI.CO_RICHI, CONTATTI.CO_ANNULLATO "

        ' Exactly one of the three FROM branches applies, because both service boxes being filled
        ' was rejected earlier. The service table is joined on the requesting client, CO_RICHI.
        If Trim(serinuso.Text) <> "" Then
            qsql += ", SERVIZI.SERDES, SERVIZI.SERCOD "
            qsql += "FROM (CLIENTI INNER JOIN CONTATTI ON CLIENTI.CODCLI = CONTATTI.CO_RICHI) INNER JOIN SERVIZI ON CONTATTI.CO_RICHI = SERVIZI.SERCLI "
        End If
        If Trim(serpro.Text) <> "" Then
            qsql += ", SERPRO.SPDES, SERPRO.SPCOD "
            qsql += "FROM (CLIENTI INNER JOIN CONTATTI ON CLIENTI.CODCLI = CONTATTI.CO_RICHI) INNER JOIN SERPRO ON CONTATTI.CO_RICHI = SERPRO.SPCLI "
        End If


        ' With no service filter, only clients and their appointments are joined.
        If Trim(serinuso.Text) = "" And Trim(serpro.Text) = "" Then
            qsql += "FROM CLIENTI INNER JOIN CONTATTI ON CLIENTI.CODCLI = CONTATTI.CO_RICHI "
        End If

        qsql = qsql & " WHERE " & comando
        ' Adds an ORDER BY clause for each checked sort option.
        If fl_citta.Checked = True Then
            qsql += " ORDER BY CLIENTI.CITCLI"
        End If
        If fl_codice.Checked = True Then
            qsql += " ORDER BY CLIENTI.CODCLI"
        End If
        If fl_data.Checked = True Then
            qsql += " ORDER BY CONTATTI.CO_RIC"
        End If
        If fl_ragsoc.Checked = True Then
            qsql += " ORDER BY CLIENTI.RAGCLI"
        End If

        ' Publishing P_sql is what tells the caller a selection was made. The P_ fields are copied
        ' before Hide so the caller can read them once the form is no longer visible.
        P_sql = qsql
        P_serinuso = serinuso.Text
        P_serpro = serpro.Text
        P_cit1 = cit1.Text
        P_pr = pr.Text
        P_destipo = destipo.Text
        P_settore = settore.Text
        P_fascia = fascia.Text
        P_soddisfazione = soddisfazione.Text
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Copies the company code to the global G_azi, marks the result as cancelled until printing
    ''' succeeds, and shows the user and today's date in the status bar.
    ''' </summary>
    Private Sub Sel_stapp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        G_azi = AZI_codice
        P_sql = "ANNULLA"
        stb00.Panels("stb01").Text = "Utente : " & AZI_User
        stb00.Panels("stb02").Text = Date.Now.Date
    End Sub

    ''' <summary>
    ''' Each input box turns yellow on focus and back to Gainsboro on leave. The same Enter/Leave
    ''' pair is repeated for every filter field below.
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

    Private Sub destipo_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles destipo.Enter
        destipo.BackColor = Color.Yellow
    End Sub

    Private Sub destipo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles destipo.Leave
        destipo.BackColor = Color.Gainsboro
    End Sub

    Private Sub destipo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles destipo.TextChanged

    End Sub

    Private Sub settore_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles settore.Enter
        settore.BackColor = Color.Yellow
    End Sub

    Private Sub settore_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles settore.Leave
        settore.BackColor = Color.Gainsboro
    End Sub

    Private Sub settore_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles settore.TextChanged

    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged

    End Sub

    Private Sub fascia_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fascia.Enter
        fascia.BackColor = Color.Yellow
    End Sub

    Private Sub fascia_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fascia.Leave
        fascia.BackColor = Color.Gainsboro
    End Sub

    ''' <summary>
    ''' F3 opens the band dialog modally. "ANNULLA" from the dialog clears both the description and
    ''' the hidden code. Otherwise the description goes to fascia and the numeric code goes to
    ''' editCODF, which is what the query filters on.
    ''' </summary>
    Private Sub fascia_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles fascia.KeyDown
        If e.KeyCode = Keys.F3 Then
            Dim P_NewForm As New Utility.Dia_fascia()
            P_NewForm = New Utility.Dia_fascia()
            P_NewForm.AZI_codice = AZI_codice
            P_NewForm.AZI_user = AZI_User
            P_NewForm.ShowDialog()
            If P_NewForm.P_fascia = "ANNULLA" Then
                fascia.Text = ""
                editCODF.Text = ""
            Else
                fascia.Text = P_NewForm.P_fascia
                editCODF.Text = CStr(P_NewForm.P_codfas)
            End If
            ' The dialog's results are read before Dispose releases the form.
            P_NewForm.Dispose()
        End If
    End Sub

    Private Sub fascia_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fascia.TextChanged

    End Sub

    Private Sub soddisfazione_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles soddisfazione.Enter
        soddisfazione.BackColor = Color.Yellow
    End Sub

    Private Sub soddisfazione_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles soddisfazione.Leave
        soddisfazione.BackColor = Color.Gainsboro
    End Sub

    Private Sub soddisfazione_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles soddisfazione.TextChanged

    End Sub

    Private Sub serinuso_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles serinuso.Enter
        serinuso.BackColor = Color.Yellow
    End Sub

    Private Sub serinuso_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles serinuso.Leave
        serinuso.BackColor = Color.Gainsboro
    End Sub

    Private Sub serinuso_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles serinuso.TextChanged

    End Sub

    Private Sub serpro_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles serpro.Enter
        serpro.BackColor = Color.Yellow
    End Sub

    Private Sub serpro_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles serpro.Leave
        serpro.BackColor = Color.Gainsboro
    End Sub

    Private Sub serpro_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles serpro.TextChanged

    End Sub

    ''' <summary>
    ''' Cod1 and Cod2 serve both the code range and the name range, so their labels follow whichever
    ''' option is checked. Only the newly checked box changes the text.
    ''' </summary>
    Private Sub fl_ragsoc_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fl_ragsoc.CheckedChanged
        If fl_ragsoc.Checked = True Then
            lbl_codrag1.Text = "Da Rag. Soc."
            lbl_codrag2.Text = "A Rag. Soc."
        End If
    End Sub

    ''' <summary>
    ''' Switching back to code mode relabels the same two boxes for numeric bounds.
    ''' </summary>
    Private Sub fl_codice_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fl_codice.CheckedChanged
        If fl_codice.Checked = True Then
            lbl_codrag1.Text = "Da Codice"
            lbl_codrag2.Text = "A Codice"
        End If
    End Sub

    ''' <summary>
    ''' The client type dialog's G_tipocli is copied as is. There is no "ANNULLA" check here, unlike
    ''' the other lookups.
    ''' </summary>
    Private Sub destipo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles destipo.KeyDown
        If e.KeyCode = Keys.F3 Then
            Dim P_NewForm As New Utility.Dia_tipocli2()
            P_NewForm = New Utility.Dia_tipocli2()
            P_NewForm.AZI_codice = AZI_codice
            P_NewForm.AZI_user = AZI_User
            P_NewForm.ShowDialog()
            destipo.Text = P_NewForm.G_tipocli
            P_NewForm.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' The trimmed city text is stored in D_citta before the dialog opens. The dialog's P_incomune
    ''' then replaces the box text unconditionally.
    ''' </summary>
    Private Sub cit1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cit1.KeyDown
        If e.KeyCode = Keys.F3 Then
            D_citta = Trim(cit1.Text)
            Dim P_NewForm As Utility.Dia_citta
            P_NewForm = New Utility.Dia_citta
            P_NewForm.AZI_Codice = AZI_codice
            P_NewForm.AZI_User = AZI_User
            P_NewForm.ShowDialog()
            cit1.Text = P_NewForm.P_incomune
            P_NewForm.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' "ANNULLA" from the sector dialog empties the field, which drops the sector filter from the
    ''' query.
    ''' </summary>
    Private Sub settore_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles settore.KeyDown
        If e.KeyCode = Keys.F3 Then
            Dim P_NewForm As New Utility.Dia_settore()
            P_NewForm = New Utility.Dia_settore()
            P_NewForm.AZI_codice = AZI_codice
            P_NewForm.AZI_user = AZI_User
            P_NewForm.ShowDialog()
            If P_NewForm.P_settore = "ANNULLA" Then
                settore.Text = ""
            Else
                settore.Text = P_NewForm.P_settore
            End If
            P_NewForm.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Same cancel rule as for the sector: "ANNULLA" empties the field and removes the satisfaction
    ''' filter.
    ''' </summary>
    Private Sub soddisfazione_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles soddisfazione.KeyDown
        If e.KeyCode = Keys.F3 Then
            Dim P_NewForm As New Utility.Dia_soddis()
            P_NewForm = New Utility.Dia_soddis()
            P_NewForm.AZI_codice = AZI_codice
            P_NewForm.AZI_user = AZI_User
            P_NewForm.ShowDialog()
            If P_NewForm.P_soddis = "ANNULLA" Then
                soddisfazione.Text = ""
            Else
                soddisfazione.Text = P_NewForm.P_soddis
            End If
            P_NewForm.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Fills the hidden codserinuso that the print button requires for an in-use service filter. A
    ''' cancelled lookup clears both boxes.
    ''' </summary>
    Private Sub serinuso_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles serinuso.KeyDown
        If e.KeyCode = Keys.F3 Then
            Dim P_NewForm As New Utility.Dia_servizi()
            P_NewForm = New Utility.Dia_servizi()
            P_NewForm.AZI_codice = AZI_codice
            P_NewForm.AZI_user = AZI_User
            P_NewForm.ShowDialog()
            If P_NewForm.P_tsservizi = "ANNULLA" Then
                serinuso.Text = ""
                codserinuso.Text = ""
            Else
                serinuso.Text = P_NewForm.P_tsdescri
                codserinuso.Text = CStr(P_NewForm.P_codid)
            End If
            P_NewForm.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Uses the same services dialog as above but writes to the requested-service pair, serpro and
    ''' codserpro. The query then joins SERPRO instead of SERVIZI.
    ''' </summary>
    Private Sub serpro_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles serpro.KeyDown
        If e.KeyCode = Keys.F3 Then
            Dim P_NewForm As New Utility.Dia_servizi()
            P_NewForm = New Utility.Dia_servizi()
            P_NewForm.AZI_codice = AZI_codice
            P_NewForm.AZI_user = AZI_User
            P_NewForm.ShowDialog()
            If P_NewForm.P_tsservizi = "ANNULLA" Then
                serpro.Text = ""
                codserpro.Text = ""
            Else
                serpro.Text = P_NewForm.P_tsdescri
                codserpro.Text = CStr(P_NewForm.P_codid)
            End If
            P_NewForm.Dispose()
        End If
    End Sub

End Class
