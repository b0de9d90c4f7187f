' Searches a contacts and appointments list loaded from the CONTATTI table of CRMDB.MDB, and
' prints it. Load fills the dataset once, and the search button narrows the grid by setting a
' filter on RICCONTBindingSource, built from a date range, a numeric CO_RICHI code and a CITCLI
' city. F3 on the code or city box opens a lookup dialog whose result is copied back into the box.
' Double-clicking a row opens the appuntamenti dialog and reloads the data unless it was
' cancelled. Printing copies the visible grid rows into ST_CONTATTI in another database, then
' shows a report built on that table. AZI_codice and AZI_user must be set before the form is
' shown, because Load and every dialog read them.
Imports DAO
Imports Utility

Public Class ricapp
  Public AZI_codice As String
  Public AZI_user As String

  ''' <summary>
  ''' Closes the adapter's connection when the form closes, since Load points it at the database
  ''' file.
  ''' </summary>
  Private Sub riccont_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
    RICCONTTableAdapter.Connection.Close()

  End Sub

  Private Sub riccont_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    Dim conn As String

    ' The company code goes into G_azi before assegnadir runs, and the connection string then
    ' reads G_dir for the folder holding CRMDB.MDB.
    G_azi = AZI_codice

    assegnadir()

    conn = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\CRMDB.MDB;" &
           "Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"

    RICCONTTableAdapter.Connection.ConnectionString = conn


    Me.RicContDS.EnforceConstraints = False
    Me.RICCONTTableAdapter.Fill(Me.RicContDS.CONTATTI)

    stb00.Panels("stb02").Text = Date.Now.Date

    dt1.Focus()
    stb00.Panels("stb01").Text = "Utente : " & AZI_user
    stb00.Panels("stb02").Text = Date.Now.Date

  End Sub


  ''' <summary>
  ''' While the box has focus it turns yellow and the second status panel shows the F3 hint, and
  ''' Leave puts back grey and today's date.
  ''' </summary>
  Private Sub editCO_RICHI_Enter(sender As Object, e As EventArgs) Handles editCO_RICHI.Enter
    editCO_RICHI.BackColor = Color.Yellow
    stb00.Panels("stb02").Text = "F3 - Ricerca"

  End Sub

  Private Sub editCO_RICHI_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles editCO_RICHI.KeyDown
    Dim riccli As Dia_riccli

    If e.KeyCode = Keys.Enter Then
    End If
    ' F3 opens the client lookup starting from code 0, and after it closes its P_codcli and
    ' P_ragsoc are copied into the code and description boxes, with no check for a cancelled
    ' lookup.
    If e.KeyCode = Keys.F3 Then

      riccli = New Dia_riccli()
      riccli = New Dia_riccli()
      riccli.P_codcli = 0
      riccli.AZI_codice = AZI_codice
      riccli.AZI_user = AZI_user
      riccli.ShowDialog()

      editCO_RICHI.Text = riccli.P_codcli
      desric.Text = riccli.P_ragsoc

    End If
  End Sub


  Private Sub editCO_RICHI_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editCO_RICHI.Leave
    editCO_RICHI.BackColor = Color.Gainsboro
    stb00.Panels("stb02").Text = Date.Now.Date

  End Sub

  Private Sub dt2_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles dt2.Enter
    dt2.BackColor = Color.Yellow

  End Sub


  Private Sub dt2_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles dt2.Leave
    Dim dta As String

    dt2.BackColor = Color.Gainsboro

    ' Takes the day, month and year slots of the masked text with the separators left out, so a
    ' mask with nothing typed trims to an empty string and is left as it is.
    dta = Trim(Mid(dt2.Text, 1, 2) & Mid(dt2.Text, 4, 2) & Mid(dt2.Text, 7, 4))

    If dta = "" Then
      Exit Sub
    End If

    ' Any partly typed or impossible date is cleared, so the search sees only empty or valid end
    ' dates.
    If IsDate(dt2.Text) = False Then
      dt2.Text = ""
    End If

  End Sub

  Private Sub dt2_MaskInputRejected(ByVal sender As Object, ByVal e As MaskInputRejectedEventArgs) Handles dt2.MaskInputRejected
  End Sub

  Private Sub btn_cerca_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_cerca.Click

    Dim dta As String
    Dim strfind As String = ""

    ' The text is taken as dd/mm/yyyy and rebuilt as mm/dd/yyyy between # marks, the order in
    ' which the binding source's filter expression reads date literals, giving an inclusive range
    ' on CO_RIC.
    dta = Mid(dt1.Text, 4, 2) & "/" & Mid(dt1.Text, 1, 2) & "/" & Mid(dt1.Text, 7, 10)
    strfind = "(CO_RIC >=#" & dta
    dta = Mid(dt2.Text, 4, 2) & "/" & Mid(dt2.Text, 1, 2) & "/" & Mid(dt2.Text, 7, 10)
    strfind = strfind & "# AND CO_RIC <=#" & dta & "#)"

    ' If either date is missing or invalid, the whole date clause is dropped and the search uses
    ' only the code and city.
    If IsDate(dt1.Text) = False Or IsDate(dt2.Text) = False Then
      strfind = ""
    End If


    If IsNumeric(editCO_RICHI.Text) Then
      If Trim(strfind) = "" Then
        ' The code is written with the invariant culture so that a decimal separator always
        ' appears as a point in the filter expression.
        strfind = "(CO_RICHI = " & CDec(editCO_RICHI.Text).ToString(System.Globalization.CultureInfo.InvariantCulture) & ")"
      Else
        strfind = strfind & " AND (CO_RICHI = " & CDec(editCO_RICHI.Text).ToString(System.Globalization.CultureInfo.InvariantCulture) & ")"
      End If
    End If

    If Trim(editCITTA.Text) <> "" Then
      If Trim(strfind) = "" Then
        ' Single quotes in the city are doubled so that the name stays one string literal inside
        ' the filter.
        strfind = "(CITCLI ='" & Replace(editCITTA.Text, "'", "''") & "')"
      Else
        strfind = strfind & " AND (CITCLI ='" & Replace(editCITTA.Text, "'", "''") & "')"
      End If
    End If

    ' The previous filter is cleared first, so a search with no criteria at all leaves every
    ' loaded row visible.
    RICCONTBindingSource.RemoveFilter()

    If Trim(strfind) = "" Then
      grd_cont2.Refresh()
      Exit Sub
    End If

    RICCONTBindingSource.Filter = "(" & strfind & ")"
    grd_cont2.Refresh()

  End Sub

  Private Sub btn_azz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_azz.Click
    editCO_RICHI.Text = ""
    dt1.Text = ""
    dt2.Text = ""
    editCITTA.Text = ""
    desric.Text = ""

    RICCONTBindingSource.RemoveFilter()
    ' After the reset, the filter keeps only rows whose CO_ID is '0', so the grid starts empty
    ' again until the next search.
    RICCONTBindingSource.Filter = "(CO_ID ='0')"
    grd_cont2.Refresh()

  End Sub

  Private Sub btn_salva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_salva.Click


  End Sub

  Private Sub grd_cont2_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grd_cont2.CellContentClick

  End Sub

  Private Sub grd_cont2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grd_cont2.DoubleClick
    Dim app As appuntamenti
    Dim row As Integer

    'verifica che la riga sia selezionata
    Try
      ' CurrentCell is Nothing when no cell is selected, and the exception this raises is mapped
      ' to -1 so the handler just returns.
      row = grd_cont2.CurrentCell.RowIndex
    Catch ex As Exception
      row = -1
    End Try

    If row = -1 Then
      Exit Sub
    End If


    app = New appuntamenti
    app = New appuntamenti
    app.P_giorno = ""
    app.P_stato = "VISUAL"
    app.P_ora = ""
    app.Azi_user = AZI_user
    ' The row's id cell is passed as P_COID, with 0 standing for a null id, and P_stato "VISUAL"
    ' is set before the dialog opens.
    If IsDBNull(grd_cont2.Item("id", row).Value) Then
      app.P_COID = 0
    Else
      app.P_COID = grd_cont2.Item("id", row).Value
    End If

    app.AZI_codice = AZI_codice
    app.Azi_user = AZI_user
    app.ShowDialog()
    ' If the dialog leaves P_stato as "ANNULLA", nothing is reloaded. Otherwise the dataset is
    ' cleared and filled again so the grid shows any changes made in the dialog.
    If app.P_stato = "ANNULLA" Then
      Exit Sub
    End If

    Call Me.RicContDS.Clear()
    Me.RicContDS.EnforceConstraints = False
    Me.RICCONTTableAdapter.Fill(Me.RicContDS.CONTATTI)

  End Sub

  Private Sub editCO_REFSOC_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

  End Sub

  Private Sub btn_stampa_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_stampa.Click
    Dim dbstf As Database
    Dim stamp As st_documento
    Dim RS3 As DAO.Recordset
    Dim riga, rig As Integer

    ' RowCount counts only the rows the current filter shows, so the printout matches what is on
    ' screen.
    Try : rig = grd_cont2.RowCount : Catch ex As Exception : rig = -1 : End Try
    If rig <= 0 Then
      MsgBox("Nulla da stampare")
      Exit Sub
    End If

    Cursor = Cursors.WaitCursor

    dbstf = DAODBEngine_definst.OpenDatabase("C:\BRINEBEX.NET\ARC\STFATTURE.MDB")
    RS3 = dbstf.OpenRecordset("ST_CONTATTI")


    ' Verifica se ci sono record presenti
    If Not (RS3.NoMatch Or RS3.EOF) Then

      ' Cancella tutti i record
      RS3.MoveFirst()
      ' esegue fin tanto che non e' end of file
      While Not RS3.EOF
        ' Every record already in ST_CONTATTI is deleted, so the report reads only rows from this
        ' print run.
        RS3.Delete()
        RS3.MoveNext()
      End While

    End If

    ' One record is added per grid row. Date cells are written only when they parse as dates, note
    ' and time cells only when not null, and ST_TIPOAPP always.
    For riga = 0 To rig - 1

      RS3.AddNew()
      RS3.Fields("ID").Value = riga   ' valore di testa di tabella vedi query in stampa

      If Not IsDBNull(grd_cont2.Item("CODC2", riga).Value) Then
        If IsDate(grd_cont2.Item("CODC2", riga).Value) Then
          RS3.Fields("ST_DATCON").Value = CDate(grd_cont2.Item("CODC2", riga).Value)
        End If
      End If

      RS3.Fields("ST_TIPOAPP").Value = grd_cont2.Item("COTIPOAPP", riga).Value

      If Not IsDBNull(grd_cont2.Item("CORIC2", riga).Value) Then
        If IsDate(grd_cont2.Item("CORIC2", riga).Value) Then
          RS3.Fields("ST_DATAAPP").Value = CDate(grd_cont2.Item("CORIC2", riga).Value)
        End If
      End If

      If Not IsDBNull(grd_cont2.Item("COINI22", riga).Value) Then
        RS3.Fields("ST_ORE").Value = grd_cont2.Item("COINI22", riga).Value
      End If

      If Not IsDBNull(grd_cont2.Item("CONOTE2", riga).Value) Then
        RS3.Fields("ST_NOTE").Value = grd_cont2.Item("CONOTE2", riga).Value
      End If

      RS3.Update()

    Next riga

    ' Both the recordset and the database are closed before the report opens, so the report reads
    ' the finished table.
    RS3.Close()
    dbstf.Close()
    Cursor = Cursors.Default

    stamp = New st_documento()
    stamp = New st_documento()
    ' The report window is given its title and the report file st_contatti.rpt, which reads the
    ' table filled above.
    stamp.P_titrep = "Stampa ELENCO CONTATTI/APPUNTAMENTI"
    stamp.P_nomerep = "st_contatti.rpt"
    stamp.ShowDialog()

  End Sub

  Private Sub clifor()
    Dim db As Database
    Dim rs As Recordset
    Dim riga As Integer

    db = DAODBEngine_definst.OpenDatabase(G_dir & "\CRMDB.MDB", False, False, ";PWD=YOUR_DB_PASSWORD")
    rs = db.OpenRecordset("CLIENTI")
    rs.Index = "INDICE"

    For riga = 0 To grd_cont2.RowCount - 1

      If Not IsDBNull(grd_cont2.Item("COROCHI2", riga).Value) Then
        rs.Seek("=", grd_cont2.Item("COROCHI2", riga).Value)
        If rs.NoMatch Or rs.EOF Then
          grd_cont2.Item("NOMRIC", riga).Value = ""
        Else
          grd_cont2.Item("NOMRIC", riga).Value = rs.Fields("RAGCLI").Value
        End If
      End If

    Next riga

    rs.Close()
    db.Close()

  End Sub


  Private Sub editCITTA_Enter(sender As Object, e As EventArgs) Handles editCITTA.Enter
    editCITTA.BackColor = Color.Yellow
    stb00.Panels("stb02").Text = "F3 - Ricerca"


  End Sub

  ''' <summary>
  ''' F3 opens the city lookup, and if it returns "ANNULLA" the box keeps the text it already had.
  ''' </summary>
  Private Sub editCITTA_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles editCITTA.KeyDown
    Dim cit As Dia_citta

    If e.KeyCode = Keys.F3 Then

      cit = New Dia_citta()
      cit = New Dia_citta()
      cit.AZI_Codice = AZI_codice
      cit.AZI_User = AZI_user
      cit.ShowDialog()
      If cit.P_incomune = "ANNULLA" Then Exit Sub
      editCITTA.Text = cit.P_incomune

    End If
  End Sub

  Private Sub editCITTA_Leave(sender As Object, e As EventArgs) Handles editCITTA.Leave
    editCITTA.BackColor = Color.Gainsboro
    stb00.Panels("stb02").Text = Date.Now.Date

  End Sub

  Private Sub dt1_Enter(sender As Object, e As EventArgs) Handles dt1.Enter
    dt1.BackColor = Color.Yellow

  End Sub

  Private Sub dt1_Leave(sender As Object, e As EventArgs) Handles dt1.Leave
    dt1.BackColor = Color.Gainsboro

  End Sub

  Private Sub btn_help_Click(sender As Object, e As EventArgs) Handles btn_help.Click

    ' Opens the help topic for this search page, with the form's parent as the owner window.
    Help.ShowHelp(Me.Parent, "c:\brinebex.net\Help\velsalio.chm", "ricerca-appuntamenti.html")


  End Sub
End Class
