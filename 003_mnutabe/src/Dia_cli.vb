' Shows one customer record from the CLIENTI table in bound controls, lets the user list that
' customer's contacts and print them, and looks up the agent name and the band description. On
' load the form points both table adapters at CRMDB.MDB under G_dir, binds every field control to
' CLIENTIBindingSource and fills it with the customer whose code is in P_codcli. The caller must
' set P_codcli, AZI_codice and AZI_user before the form is used. Printing copies the rows
' currently shown in grd_cont, so the contacts search has to run first. Each DAO and OleDb helper
' opens its own database and closes it before returning.
Imports System.Data.OleDb


Public Class Dia_cli
    ''' <summary>
    ''' Both flags are only ever assigned False, in clienti2_Load.
    ''' </summary>
    Private G_clinuo, G_clivis As Boolean
    Public AZI_user As String
    Public AZI_codice As String
    ''' <summary>
    ''' Customer code read once in clienti2_Load for FillCODCLI; changing it after the form has
    ''' loaded has no effect on the shown record.
    ''' </summary>
    Public P_codcli As Integer


    ''' <summary>
    ''' Appends one row to the LOG table of CRMDB.MDB, stamped with AZI_user and the current date
    ''' and time.
    ''' </summary>
    Public Sub agg_log(ByVal descri As String)
        Dim db_t1 As DAO.Database
        Dim wrk_sav As DAO.Recordset
        db_t1 = DAODBEngine_definst.OpenDatabase(G_dir & "\CRMDB.MDB", False, False, ";PWD=DB_PASSWORD")
        wrk_sav = db_t1.OpenRecordset("LOG")
        wrk_sav.AddNew()
        wrk_sav.Fields("LOG_UTENTE").Value = AZI_user
        ' Date and time are stored as short formatted strings, so their layout follows the
        ' machine's regional settings.
        wrk_sav.Fields("LOG_DATA").Value = FormatDateTime(Date.Today, DateFormat.ShortDate)
        wrk_sav.Fields("LOG_ORA").Value = FormatDateTime(TimeOfDay, DateFormat.ShortTime)
        ' Only the first 50 characters are kept: a 70-character description is stored as
        ' characters 1 to 50.
        wrk_sav.Fields("LOG_DES").Value = Mid(descri, 1, 50)
        wrk_sav.Update()
        wrk_sav.Close()
        db_t1.Close()
    End Sub

    
    ''' <summary>
    ''' Closes the connection of the CLIENTI adapter that clienti2_Load configured.
    ''' </summary>
    Private Sub clienti2_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Me.CLIENTITableAdapter.Connection.Close()
        ' Mono validates every bound field before closing (Windows only the active control): an empty
        ' number field of this read-only card must not keep it open.
        e.Cancel = False
    End Sub

    ''' <summary>
    ''' Configures the data connections, fills the street-type list, binds the controls and loads
    ''' the single customer P_codcli.
    ''' </summary>
    Private Sub clienti2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' AZI_codice is copied into the shared G_azi before assegnadir runs, and G_dir is read
        ' only after that call.
        G_azi = AZI_codice
        assegnadir()
        CLIENTITableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=DB_PASSWORD"
        CONTATTITableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=DB_PASSWORD"
        G_clinuo = False
        G_clinuo = False
        G_clivis = False
        stb00.Panels(1).Text = DateTime.Now.Date
        ' The list is cleared first, so it always holds exactly the six street types below.
        editSTR.Items.Clear()
        editSTR.Items.Add("Corso")
        editSTR.Items.Add("Largo")
        editSTR.Items.Add("Località")
        editSTR.Items.Add("Piazza")
        editSTR.Items.Add("Via")
        editSTR.Items.Add("Vicolo")
        ' The net effect is that the 21 controls handled by enable_campi end up enabled, and the
        ' dataset is empty before binding.
        disable_campi()
        Clienti2DS.Clear()
        enable_campi()
        ' Binding must happen before the fill so the controls show the loaded row; it may run only
        ' once per form unless libera_campi runs first, because adding a second binding for the
        ' same Text property throws.
        binda_campi()
        Me.CLIENTITableAdapter.FillCODCLI(Me.Clienti2DS.CLIENTI, P_codcli)
    End Sub

    ''' <summary>
    ''' editRAGCLI, editSETTORE, editNUMDIPE, editSODDISF and editCODFAS are not among these
    ''' controls and keep their own Enabled state.
    ''' </summary>
    Private Sub enable_campi()
        editLIBERO1.Enabled = True
        editLIBERO2.Enabled = True
        editCODCLI.Enabled = True
        editINDCLI.Enabled = True
        editCAP.Enabled = True
        editPR.Enabled = True
        editTELCASA.Enabled = True
        editPIVA.Enabled = True
        editCODFIS.Enabled = True
        editNAZIONE.Enabled = True
        editTELUFF.Enabled = True
        editCELL.Enabled = True
        editCELLUFF.Enabled = True
        editFAX.Enabled = True
        editNOTE.Enabled = True
        editCITCLI.Enabled = True
        editTIPO.Enabled = True
        editEMAIL.Enabled = True
        editSTR.Enabled = True
        editNUM.Enabled = True
        editAGENTE.Enabled = True
    End Sub

    Private Sub disable_campi()
        editLIBERO1.Enabled = False
        editLIBERO2.Enabled = False
        editCODCLI.Enabled = False
        editINDCLI.Enabled = False
        editCAP.Enabled = False
        editPR.Enabled = False
        editTELCASA.Enabled = False
        editPIVA.Enabled = False
        editCODFIS.Enabled = False
        editNAZIONE.Enabled = False
        editTELUFF.Enabled = False
        editCELL.Enabled = False
        editCELLUFF.Enabled = False
        editFAX.Enabled = False
        editNOTE.Enabled = False
        editCITCLI.Enabled = False
        editTIPO.Enabled = False
        editEMAIL.Enabled = False
        editSTR.Enabled = False
        editNUM.Enabled = False
        editAGENTE.Enabled = False
    End Sub
    ''' <summary>
    ''' Looks up the code typed in editAGENTE in AGENTI and writes "surname name" into AG_nome; with
    ''' no match AG_nome stays empty.
    ''' </summary>
    Private Sub leggiage()
        Dim appo As String
        Dim db_t1 As DAO.Database
        Dim wrk_sav As DAO.Recordset
        db_t1 = DAODBEngine_definst.OpenDatabase(G_dir & "\CRMDB.MDB", False, False, ";PWD=DB_PASSWORD")
        wrk_sav = db_t1.OpenRecordset("AGENTI")
        appo = editAGENTE.Text
        AG_nome.Text = ""
        
        ' Every record is scanned, so if several share the code the last one wins.
        While Not (wrk_sav.EOF Or wrk_sav.NoMatch)
            If RTrim(appo) = RTrim(wrk_sav.Fields("AG_CODICE").Value) Then
                AG_nome.Text = ""
                ' A failing read or trim of either field is swallowed: with a surname that fails
                ' and name "Mario", AG_nome becomes " Mario".
                Try
                    AG_nome.Text = LTrim(wrk_sav.Fields("AG_COGNOME").Value)
                Catch ex As Exception
                End Try
                Try
                    AG_nome.Text = AG_nome.Text & " " & Trim(wrk_sav.Fields("AG_NOME").Value)
                Catch ex As Exception
                End Try
            End If
            wrk_sav.MoveNext()
        End While
        wrk_sav.Close()
        db_t1.Close()
    End Sub

    ''' <summary>
    ''' Binds 26 controls to the current CLIENTI row; editCODFAS shows the FASCIA column, and each
    ''' value it receives triggers the band lookup in editCODFAS_TextChanged.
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
    End Sub

    ''' <summary>
    ''' Removes the same 26 bindings that binda_campi adds, which is needed before binding again.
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
    End Sub

    ''' <summary>
    ''' Blanks the field controls and AG_nome; editSTR and editNUM are left as they are.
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
        editAGENTE.Text = ""
        AG_nome.Text = ""
        editLIBERO1.Text = ""
        editLIBERO2.Text = ""
        editSETTORE.Text = ""
        editNUMDIPE.Text = ""
        editSODDISF.Text = ""
        editCODFAS.Text = ""

    End Sub
  

   
    Private Sub btn_cercont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_cercont.Click

        ' The previous result is cleared first, so no contacts from another search remain in the
        ' grid.
        ' Mono's grid loses its rows when its list is refilled while bound: it is unbound meanwhile.
        grd_cont.DataSource = Nothing
        Me.ContattiDS.Clear()
        ' Turning constraints off lets the fill load rows without checking them against the
        ' dataset's keys and relations.
        Me.ContattiDS.EnforceConstraints = False

        ' An empty or non-numeric code, as for a customer no longer in CLIENTI, is refused before any fill.
        Dim codcli As Integer
        ' "12" fills the contacts of customer 12; "" or "A1" shows the message and leaves the grid
        ' unbound and the dataset empty.
        If Not Integer.TryParse(editCODCLI.Text, codcli) Then
            MsgBox("Selezione codice errata")
            Exit Sub
        End If
        Me.CONTATTITableAdapter.FillCORICHI(Me.ContattiDS.CONTATTI, codcli)
        ' The grid is rebound only after the fill, as the comment above requires.
        grd_cont.DataSource = CONTATTIBindingSource


        Me.grd_cont.Refresh()
    End Sub

    ''' <summary>
    ''' Copies the listed contacts into the ST_CONTATTI table of a fixed report database and opens
    ''' the contacts report over it.
    ''' </summary>
    Private Sub btn_stcont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_stcont.Click
        Dim db_t1 As DAO.Database
        Dim docu As Utility.st_documento
        Dim wrk_sav As DAO.Recordset
        Dim i, ir As Integer


        ' The count comes from the binding source, so an empty or never-run search prints nothing.
        If CONTATTIBindingSource.Count > 0 Then
            db_t1 = DAODBEngine_definst.OpenDatabase("C:\BRINEBEX.NET\arc\STFATTURE.mdb")
            wrk_sav = db_t1.OpenRecordset("ST_CONTATTI")
            ' Existing rows are deleted one by one; an empty table skips the loop.
            If Not (wrk_sav.NoMatch Or wrk_sav.EOF) Then
                wrk_sav.MoveFirst()
                While Not wrk_sav.EOF
                    wrk_sav.Delete()
                    wrk_sav.MoveNext()
                End While
            End If

            ' With RowCount 5, ir is 4 and grid rows 0 to 3 are copied, leaving out the last grid
            ' row.
            ir = grd_cont.RowCount - 1
            For i = 0 To ir - 1
                wrk_sav.AddNew()
                ' The grid row index becomes the record id, so ids restart at 0 on every print.
                wrk_sav.Fields("id").Value = i
                wrk_sav.Fields("ST_CONF").Value = grd_cont("COCONFAPP", i).Value
                wrk_sav.Fields("ST_SVOLTO").Value = grd_cont("COSVOLTO", i).Value
                wrk_sav.Fields("ST_PERSONA").Value = grd_cont("CO_PERSONA", i).Value
                wrk_sav.Fields("ST_TIPOAPP").Value = grd_cont("COTIPOAPP", i).Value
                wrk_sav.Fields("ST_DATAAPP").Value = grd_cont("CO_RIC", i).Value
                wrk_sav.Fields("ST_ORE").Value = grd_cont("COINI2", i).Value
                wrk_sav.Fields("ST_OREFINE").Value = grd_cont("COFIN2", i).Value
                wrk_sav.Fields("ST_NOTE").Value = grd_cont("CONOTE", i).Value
                ' Every copied row carries the customer name, cut to 60 characters.
                wrk_sav.Fields("ST_PROP").Value = Mid(editRAGCLI.Text, 1, 60)
                wrk_sav.Update()
            Next

            wrk_sav.Close()
            db_t1.Close()

            ' The report dialog opens only after the recordset and database have been closed.
            docu = New Utility.st_documento
            docu.P_titrep = "Elenco contatti"
            docu.P_nomerep = "st_contagenzia.rpt"
            docu.ShowDialog()
        Else
            MsgBox("Nulla da stampare")
        End If
    End Sub
   

    ''' <summary>
    ''' Runs on every change of editCODFAS, including values pushed by the binding, and shows the
    ''' matching TB_FASCIA description in editFASCIA.
    ''' </summary>
    Private Sub editCODFAS_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editCODFAS.TextChanged
        If IsDBNull(editCODFAS.Text) Then
            Exit Sub
        End If
        ' A blank or spaces-only code leaves editFASCIA unchanged and opens no connection.
        If Trim(editCODFAS.Text) = "" Then Exit Sub

        Dim cmdoledb As OleDbCommand
        Dim conoledb As New OleDbConnection
        conoledb.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=DB_PASSWORD"
        Dim appoggio As String
        appoggio = "select ALL * from TB_FASCIA WHERE ID = ?"
        conoledb.Open()
        ' Any exception here only shows its description; the query still runs afterwards.
        Try
            conoledb.InitializeLifetimeService()
        Catch ex As Exception
            MsgBox(">>> " & Err.Description)
        End Try


        cmdoledb = New OleDbCommand(appoggio, conoledb)
        ' OleDb binds parameters by position, so this value fills the single ? in the query.
        cmdoledb.Parameters.AddWithValue("?", editCODFAS.Text)
        Dim res, num_str As ArrayList
        Dim reader As OleDbDataReader
        res = New ArrayList
        num_str = New ArrayList
        reader = cmdoledb.ExecuteReader

        Try
            ' Each row with a non-null TI_DESC overwrites editFASCIA, so the last such row wins;
            ' each row also waits 100 ms and lets pending UI events run.
            While reader.Read
                If Not IsDBNull(reader.Item("TI_DESC")) Then
                    editFASCIA.Text = reader.Item("TI_DESC")
                End If
                Threading.Thread.Sleep(100)
                Application.DoEvents()
            End While

        Catch ex As Exception
            MessageBox.Show("Errore: " & vbCr & Err.Description)
        End Try

        ' The command, reader and connection are released on every path that reaches here.
        cmdoledb.Dispose()
        reader.Close()
        reader.Dispose()
        conoledb.Close()
        conoledb.Dispose()
    End Sub
   
   
End Class
