' A client-record form: the user loads the CLIENTI table, steps through its rows, and for each row
' the form refills two grids with the SERVIZI and SERPRO rows for that client's code. It reaches
' one database file under G_dir in two ways. OLE DB table adapters get their connection strings on
' Load, while DAO is opened and closed within each call for the log, the agent name and the
' fiscal-code check. G_clivis records whether view mode is on and is toggled by btn_load; G_clinuo
' marks a new record that Cancel throws away. Every navigation button moves the binding source
' first and then calls numrec, so the label and the grids follow the current row.
Imports DAO
Partial Class clienti2
    Inherits System.Windows.Forms.Form

#Region " Procedure generiche "

    ''' <summary>
    ''' Appends one LOG row holding the user, today's date, the current time and at most the first
    ''' 50 characters of descri, so a 70-character text is stored as its first 50.
    ''' </summary>
    Sub agg_log(ByVal descri As String)
        Dim dbs1 As Database
        ' Starts as Nothing so the Finally block can tell whether OpenRecordset ever succeeded
        ' before closing it.
        Dim log100 As Recordset = Nothing


        ' The database is opened outside the Try, so if opening fails there is nothing for Finally
        ' to close.
        dbs1 = DAODBEngine_definst.OpenDatabase(G_dir & "\CRMDB.MDB", False, False, ";PWD=<password>")
        Try
        log100 = dbs1.OpenRecordset("LOG")
        log100.AddNew()
        log100.Fields("LOG_UTENTE").Value = AZI_user
        log100.Fields("LOG_DATA").Value = FormatDateTime(Date.Today, vbShortDate)
        log100.Fields("LOG_ORA").Value = FormatDateTime(TimeOfDay, vbShortTime)
        log100.Fields("LOG_DES").Value = Mid(descri, 1, 50)
        log100.Update()
        Finally
        If log100 IsNot Nothing Then log100.Close()
        dbs1.Close()
        End Try
    End Sub

#End Region
    ''' <summary>
    ''' Closes the connections of the CLIENTI and CODCLIENTI adapters when the form shuts.
    ''' </summary>
    Private Sub clienti2_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        CLIENTITableAdapter.Connection.Close()
        CODCLIENTITableAdapter.Connection.Close()
    End Sub
    Private Sub clienti2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        G_azi = AZI_codice
        ' Every connection string below is built from G_dir, so they are set only after
        ' assegnadir() has run.
        assegnadir()
        Me.CLIENTITableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + G_dir + "\CRMDB.MDB;" & _
        "Persist Security Info=True;Jet OLEDB:Database Password=<password>"

        Me.CODCLIENTITableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + G_dir + "\CRMDB.MDB;" & _
        "Persist Security Info=True;Jet OLEDB:Database Password=<password>"

        Me.CONTATTITableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + G_dir + "\CRMDB.MDB;" & _
        "Persist Security Info=True;Jet OLEDB:Database Password=<password>"

        Me.SERVIZITableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + G_dir + "\CRMDB.MDB;" & _
        "Persist Security Info=True;Jet OLEDB:Database Password=<password>"
        Me.INDAGINITableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + G_dir + "\CRMDB.MDB;" & _
        "Persist Security Info=True;Jet OLEDB:Database Password=<password>"

        ' CODCLIENTI is filled as soon as its own connection string is set; SERPRO's string is set
        ' after it but before numrec or btn_load can use that adapter.
        Me.CODCLIENTITableAdapter.Fill(Me.NumcliDS.CODCLIENTI)
        Me.SERPROTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + G_dir + "\CRMDB.MDB;" & _
        "Persist Security Info=True;Jet OLEDB:Database Password=<password>"


        ' The form opens with neither the new-record flag nor view mode set.
        G_clinuo = False
        G_clinuo = False
        G_clivis = False
        stb00.Panels(1).Text = System.DateTime.Now.Date
        ' Clearing first keeps the street-type list from holding duplicates if Load runs again.
        editSTR.Items.Clear()
        editSTR.Items.Add("Corso")
        editSTR.Items.Add("Largo")
        editSTR.Items.Add("Località")
        editSTR.Items.Add("Piazza")
        editSTR.Items.Add("Via")
        editSTR.Items.Add("Vicolo")
        leggicrm()
        Utility.riga_nuova.aggancia(grd_uso)
        Utility.riga_nuova.aggancia(grd_propos)


    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        ' A new record is discarded entirely: the dataset is emptied, the fields reset and
        ' navigation re-enabled. Otherwise only the pending edit of the current row is undone and
        ' the loaded rows stay.
        If G_clinuo Then
            libera_campi()
            Me.CLIENTIBindingSource.CancelEdit()
            Me.Clienti2DS.Clear()
            G_clinuo = False
            btnCancel.Enabled = False
            azzeracampi()
            btnNavFirst.Enabled = True
            btnNavNext.Enabled = True
            btnLast.Enabled = True
            btnNavPrev.Enabled = True
            btn_load.Enabled = True
        Else
            CLIENTIBindingSource.CancelEdit()
        End If

    End Sub
    Private Sub numrec()
        ' The position is zero-based, so Position 0 of 12 rows shows "1 di 12"; with no rows,
        ' Position is -1 and the label reads "0 di 0".
        lblNavLocation.Text = (CLIENTIBindingSource.Position + 1) & " di " & CLIENTIBindingSource.Count.ToString
        ' Converting a non-numeric code to Integer? would throw, so when the code is blank or not
        ' numeric the grids keep whatever they showed before.
        If IsNumeric(editCODCLI.Text) Then
            ' Mono's grid loses its rows when its list is refilled while bound: it is unbound meanwhile.
            grd_uso.DataSource = Nothing
            Servizi_DS.Clear()
            Me.SERVIZITableAdapter.FillCODCLI(Me.Servizi_DS.SERVIZI, CType(editCODCLI.Text, Integer?))
            grd_uso.DataSource = SERVIZIBindingSource
            grd_uso.Refresh()
            grd_propos.DataSource = Nothing
            Serpro_DS.Clear()
            Me.SERPROTableAdapter.FillCODCLI(Me.Serpro_DS.SERPRO, CType(editCODCLI.Text, Integer?))
            grd_propos.DataSource = SERPROBindingSource
            grd_propos.Refresh()
        End If
    End Sub
    Private Sub btnNavFirst_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNavFirst.Click
        CLIENTIBindingSource.MoveFirst()
        numrec()
    End Sub
    Private Sub btnLast_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLast.Click

        Me.CLIENTIBindingSource.MoveLast()
        numrec()
    End Sub
    Private Sub btnNavPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavPrev.Click

        Me.CLIENTIBindingSource.MovePrevious()
        numrec()
    End Sub
    Private Sub btnNavNext_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNavNext.Click
        ' MoveNext on the last row leaves the position where it is, so numrec then shows the same
        ' client again.
        Me.CLIENTIBindingSource.MoveNext()
        lblNavLocation.Text = (CLIENTIBindingSource.Position + 1) & " di " & CLIENTIBindingSource.Count.ToString
        numrec()
    End Sub
    ''' <summary>
    ''' Looks up the agent whose code matches editAGENTE and shows "cognome nome" in AG_nome, or
    ''' nothing if no code matches.
    ''' </summary>
    Private Sub leggiage()
        Dim db4 As Database
        Dim ag200 As Recordset
        Dim CODAGE As String
        db4 = DAODBEngine_definst.OpenDatabase(G_dir & "\CRMDB.MDB", False, False, ";PWD=<password>")
        ag200 = db4.OpenRecordset("AGENTI")
        CODAGE = editAGENTE.Text
        AG_nome.Text = ""

        ' The whole AGENTI table is scanned with no early exit, so if several rows match, the last
        ' one wins.
        Do While Not (ag200.EOF Or ag200.NoMatch)

            ' Codes are compared after right-trimming, so trailing spaces on either side do not
            ' prevent a match.
            If RTrim(CODAGE) = RTrim(ag200.Fields("AG_CODICE").Value) Then
                AG_nome.Text = ""
                ' A Null field makes the string call throw; the empty Catch keeps whatever text
                ' has been built so far.
                Try
                    AG_nome.Text = LTrim(ag200.Fields("AG_COGNOME").Value)
                Catch ex As Exception
                End Try
                Try
                    AG_nome.Text = AG_nome.Text & " " & Trim(ag200.Fields("AG_NOME").Value)
                Catch ex As Exception
                End Try

            End If
            ag200.MoveNext()
        Loop
        ag200.Close()

        db4.Close()

    End Sub

    Private Sub btn_load_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_load.Click
        ' btn_load toggles view mode. Leaving it clears all four datasets, unbinds the fields and
        ' disables navigation; entering it binds the fields, fills CLIENTI and shows the first
        ' client's grids.
        If G_clivis Then
            G_clinuo = False
            G_clivis = False
            btn_load.Text = "Visualizza"

            libera_campi()
            Me.CLIENTIBindingSource.CancelEdit()
            Me.Clienti2DS.Clear()
            AG_nome.Text = ""
            btnNavFirst.Enabled = False
            btnNavNext.Enabled = False
            btnLast.Enabled = False
            btnNavPrev.Enabled = False
            btnCancel.Enabled = False
            lblNavLocation.Text = ""
            azzeracampi()
            lblNavLocation.Text = ""
            Me.Servizi_DS.Clear()
            Me.Serpro_DS.Clear()
            Me.ContattiDS.Clear()
        Else

            G_clinuo = False
            G_clivis = True
            btn_load.Text = "Fine Visualizza"
            ' The fields are bound before the fill, so they take the loaded rows through
            ' CLIENTIBindingSource.
            binda_campi()
            Me.CLIENTITableAdapter.Fill(Me.Clienti2DS.CLIENTI)
            AG_nome.Text = ""
            btnNavFirst.Enabled = True
            btnNavNext.Enabled = True
            btnLast.Enabled = True
            btnNavPrev.Enabled = True
            btnCancel.Enabled = True
            grd_uso.DataSource = Nothing
            Me.Servizi_DS.Clear()
            ' As in numrec, the grids are filled only for a numeric client code: an empty table
            ' leaves the code blank.
            lblNavLocation.Text = (CLIENTIBindingSource.Position + 1) & " di " & CLIENTIBindingSource.Count.ToString
            ' The grids are rebound even when no fill happens, so they show the just-cleared,
            ' empty tables.
            If IsNumeric(editCODCLI.Text) Then Me.SERVIZITableAdapter.FillCODCLI(Me.Servizi_DS.SERVIZI, CType(editCODCLI.Text, Integer?))
            grd_uso.DataSource = SERVIZIBindingSource
            grd_uso.Refresh()
            grd_propos.DataSource = Nothing
            Serpro_DS.Clear()
            If IsNumeric(editCODCLI.Text) Then Me.SERPROTableAdapter.FillCODCLI(Me.Serpro_DS.SERPRO, CType(editCODCLI.Text, Integer?))
            grd_propos.DataSource = SERPROBindingSource
            grd_propos.Refresh()
        End If


    End Sub

    Private Sub editCITCLI_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editCITCLI.Enter
        editCITCLI.BackColor = Color.Yellow
        stb00.Panels(1).Text = "F3 -  Ricerca"

        ' The city dialog opens only on an empty field, so entering a city that is already filled
        ' in does not reopen it.
        If Trim(editCITCLI.Text) = "" Then
            Dim w_dia_citta As New UTILITY.dia_citta  'classe.form
            w_dia_citta = New UTILITY.dia_citta            'istanza della classe
            w_dia_citta.AZI_Codice = AZI_codice
            w_dia_citta.AZI_User = AZI_user
            w_dia_citta.ShowDialog()
            ' The dialog reports a cancel as "ANNULLA"; in that case city, CAP and province are
            ' left untouched.
            If w_dia_citta.P_incomune <> "ANNULLA" Then
                editCITCLI.Text = w_dia_citta.P_incomune
                editCAP.Text = w_dia_citta.P_cap
                editPR.Text = w_dia_citta.P_inprov
            End If
        End If
    End Sub

    Private Sub editCITCLI_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editCITCLI.Leave
        editCITCLI.BackColor = Color.Gainsboro
        stb00.Panels(1).Text = System.DateTime.Now.Date
    End Sub

    ''' <summary>
    ''' Handles focus on the fax field, highlighting it like the other inputs.
    ''' </summary>
    Private Sub editCITDEST_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editFAX.Enter
        editFAX.BackColor = Color.Yellow
    End Sub

    Private Sub editCITDEST_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editFAX.Leave
        editFAX.BackColor = Color.Gainsboro
    End Sub

    Private Sub editCODCLI_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editCODCLI.Enter
        editCODCLI.BackColor = Color.Yellow
        stb00.Panels(1).Text = "F3 - Ricerca"
    End Sub

    Private Sub editCODCLI_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editCODCLI.Leave
        editCODCLI.BackColor = Color.Gainsboro
        stb00.Panels(1).Text = System.DateTime.Now.Date
    End Sub

    Private Sub editCODFIS_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editCODFIS.Enter
        editCODFIS.BackColor = Color.Yellow
    End Sub

    ''' <summary>
    ''' On leaving the fiscal-code field, the form warns if another client already has this code.
    ''' </summary>
    Private Sub editCODFIS_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editCODFIS.Leave
        Dim dbs1 As Database
        Dim ana200 As Recordset


        editCODFIS.BackColor = Color.Gainsboro

        dbs1 = DAODBEngine_definst.OpenDatabase(G_dir & "\CRMDB.MDB", False, False, ";PWD=<password>")
        Dim SQY As String
        Dim qdf As QueryDef
        ' The code is passed as a query parameter, so its text is never spliced into the SQL.
        SQY = "PARAMETERS pCODFIS Text(255); SELECT ALL * FROM CLIENTI WHERE CODFIS=pCODFIS"
        qdf = dbs1.CreateQueryDef("", SQY)
        qdf.Parameters("pCODFIS").Value = editCODFIS.Text
        ana200 = qdf.OpenRecordset()
        ' Only the first matching row is checked. Its CODCLI equal to the client on screen means
        ' it is this same record, so no warning is shown.
        If Not ana200.NoMatch And Not ana200.EOF Then
            If CStr(ana200.Fields("CODCLI").Value) <> editCODCLI.Text Then
                ' The message only warns: focus still leaves the field and the value stays as
                ' typed.
                MsgBox("Codice Fiscale IVA già inserito con codice cliente n.:" & ana200.Fields("CODCLI").Value)
            End If
        End If
        ana200.Close()
        qdf.Close()
        dbs1.Close()
    End Sub

    ''' <summary>
    ''' Handles focus on the office telephone field.
    ''' </summary>
    Private Sub editDEST_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editTELUFF.Enter
        editTELUFF.BackColor = Color.Yellow
    End Sub

    Private Sub editDEST_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editTELUFF.Leave
        editTELUFF.BackColor = Color.Gainsboro
    End Sub

    Private Sub editINDCLI_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editINDCLI.Enter

        editINDCLI.BackColor = Color.Yellow
    End Sub

    Private Sub editINDCLI_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editINDCLI.Leave
        editINDCLI.BackColor = Color.Gainsboro
    End Sub

    ''' <summary>
    ''' Handles focus on the mobile field.
    ''' </summary>
    Private Sub editINDDEST_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editCELL.Enter
        editCELL.BackColor = Color.Yellow
    End Sub

    Private Sub editINDDEST_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editCELL.Leave
        editCELL.BackColor = Color.Gainsboro

    End Sub

    Private Sub editPIVA_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editPIVA.Enter
        editPIVA.BackColor = Color.Yellow
    End Sub


End Class
