' Loads a client's employee count and band description from the Jet database into shared globals,
' and handles the band field's highlighting, F3 lookup dialog and help button. leggicli first
' queries CLIENTI by the code in editCODCLI, storing NUMDIPE in G_dip and keeping the FASCIA id
' locally. It then looks that id up in TB_FASCIA to set G_fascia. On entry the band field turns
' yellow and shows an F3 hint in the status bar; on leave it turns grey and the status bar shows
' today's date.
Partial Public Class clienti2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The two queries must run in this order, because the TB_FASCIA lookup uses the G_codfas value
    ''' read by the first query.
    ''' </summary>
    Private Sub leggicli()
        Dim CONNECT As New OleDb.OleDbConnection
        Dim comando_codlis As OleDb.OleDbCommand
        Dim xcli As System.Collections.ArrayList
        Dim xcod As System.Collections.ArrayList
        Dim READRIGA As OleDb.OleDbDataReader
        Dim G_ele As String
        Dim G_codfas As Integer
        Dim SQLServerString As String
        G_ele = ""
        SQLServerString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=<db-password>"
        CONNECT.ConnectionString = SQLServerString
        CONNECT.Open()
        Try
            CONNECT.InitializeLifetimeService()
        Catch errore As Exception
            MsgBox(">>> " & Err.Description)
            CONNECT.Close()
            Exit Sub
        End Try
        comando_codlis = New OleDb.OleDbCommand
        comando_codlis.Connection = CONNECT
        comando_codlis.CommandText = "SELECT ALL * FROM CLIENTI WHERE CODCLI=?"
        ' Jet binds OleDb parameters by position, so the "?" name has no effect and the client
        ' code text is passed unchanged.
        comando_codlis.Parameters.AddWithValue("?", Me.editCODCLI.Text)
        xcli = New Collections.ArrayList
        xcod = New Collections.ArrayList
        READRIGA = comando_codlis.ExecuteReader
        ' The result of Read is not checked, so when no client matches, the field reads below
        ' throw and their Catch blocks set both G_dip and G_codfas to 0.
        READRIGA.Read()
        Try
            G_dip = READRIGA("NUMDIPE")
        Catch
            G_dip = 0
        End Try
        Try
            G_codfas = READRIGA("FASCIA")
        Catch
            G_codfas = 0
        End Try
        comando_codlis.Dispose()
        READRIGA.Close()
        CONNECT.Close()
        CONNECT.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;" & _
                                       "Data Source=" + G_dir + "\CRMDB.MDB;Persist Security Info=True;" & _
                                       "Jet OLEDB:Data" & _
                                       "base Password=<db-password>"
        ' G_codfas is an Integer, so a band of 3 gives "...WHERE ID =3". If no row matches, the
        ' loop below never runs and G_fascia keeps its previous value.
        Dim var_query As String = "select ALL * from TB_FASCIA WHERE ID =" & G_codfas
        CONNECT.Open()
        Try
            CONNECT.InitializeLifetimeService()
        Catch errore As Exception
            MsgBox(">>> " & Err.Description)
        End Try
        comando_codlis.Parameters.Clear()
        comando_codlis.Connection = CONNECT
        comando_codlis.CommandText = var_query
        READRIGA = comando_codlis.ExecuteReader
        Try
            ' When several rows match, the last non-null TI_DESC wins; each row also waits 100 ms
            ' and pumps UI messages.
            Do While READRIGA.Read = True
                If IsDBNull(READRIGA("TI_DESC")) = False Then
                    G_fascia = READRIGA("TI_DESC")
                End If
                System.Threading.Thread.Sleep(100)
                Application.DoEvents()
            Loop
        Catch
            G_fascia = ""
        End Try
        comando_codlis.Dispose()
        READRIGA.Close()
        READRIGA.Dispose()
        CONNECT.Close()
    End Sub

    Private Sub editFASCIA_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editFASCIA.Enter
        editFASCIA.BackColor = Color.Yellow
        stb00.Panels(1).Text = "F3 - Ricerca"
    End Sub

    Private Sub editFASCIA_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles editFASCIA.KeyDown
        If e.KeyCode = Keys.F3 Then
            Dim listini As New Utility.Dia_fascia
            listini = New Utility.Dia_fascia
            ' The dialog receives the company code and user, and after it closes its band
            ' description and code are copied into the two fields.
            listini.AZI_codice = AZI_codice
            listini.AZI_user = AZI_user
            listini.ShowDialog()
            editFASCIA.Text = listini.P_fascia
            editCODFAS.Text = listini.P_codfas
        End If
    End Sub

    Private Sub editFASCIA_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editFASCIA.Leave
        editFASCIA.BackColor = Color.Gainsboro
        ' This replaces the F3 hint set on Enter.
        stb00.Panels(1).Text = Date.Now.Date
    End Sub

    Private Sub btn_help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_help.Click
        Call Help.ShowHelp(Me.Parent, "c:\brinebex.net\Help\gs_crm.chm", "anagrafica-clienti.html")
    End Sub
End Class
