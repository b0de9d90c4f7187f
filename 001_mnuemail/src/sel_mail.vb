''' <summary>
''' Lets the user pick one of their mail accounts stored in the CRMDB database, shows its server
''' settings, and returns the chosen values through public fields. Load sets G_azi from AZI_Codice,
''' runs assegnadir, and then builds the connection string from G_dir, so that order must be kept.
''' It then fills the account list for AZI_User. Focusing the list and selecting an entry loads that
''' account's fields through leggi_param. The confirm button copies the shown values into the P_
''' fields and hides the form, and the caller reads those fields afterwards.
''' </summary>
Public Class sel_mail

    ''' <summary>
    ''' Written only by btnsalva2_Click. The caller reads them after the dialog returns.
    ''' </summary>
    Public P_account, P_password, P_Smtp As String
    Public P_PSmtp As Integer
    Public P_nomevis As String
    Public P_pwdserver As Boolean
    Public P_annulla As String
    Public P_oggetto As String
    ''' <summary>
    ''' AZI_User and AZI_Codice must be set before the form loads. AZI_User filters the accounts and
    ''' is shown in the status bar.
    ''' </summary>
    Public AZI_User As String
    Public AZI_Codice As String
    Dim G_lblMItt, G_txtOg, G_txtDest As String
    Dim G_body As POP3Message1.Message

    Private Sub sel_mail_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim connectionString As String
        G_azi = AZI_Codice
        assegnadir()
        connectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=DB_PASSWORD"
        Me.UTENTITableAdapter.Connection.ConnectionString = connectionString
        Me.UTENTITableAdapter.Fill(Me.UtentiDS.UTENTI)

        edit_UTENTE.Text = ""

        ' Puts today's date without a time in the first status panel.
        stb00.Panels("stb01").Text() = DateTime.Now.Date()
        stb00.Panels("SB_utente").Text() = AZI_User

        stb00.Panels("slblMess").Text = ""

        edit_UTENTE.Text = AZI_User

        ' Runs last, once G_dir and AZI_User are in place.
        leggi_account()
    End Sub


    Private Sub leggi_account()
        Dim cmd As OleDb.OleDbCommand
        Dim cn As New OleDb.OleDbConnection
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=DB_PASSWORD"

        Dim mysql As String
        Dim lisprev, listulim As ArrayList
        Dim RIGA As OleDb.OleDbDataReader


        ' OleDb binds "?" parameters by position, not by name, so the parameter added below fills
        ' this placeholder whatever it is called.
        mysql = "select ALL * from AccountUT WHERE Utente=? ORDER BY AccountC"
        cn.Open()
        Try
            cn.InitializeLifetimeService()
        Catch ex As Exception
            MsgBox(">>> " & Err.Description)
        End Try
        cmd = New OleDb.OleDbCommand(mysql, cn)
        ' A Nothing user becomes an empty string, which matches only rows whose Utente is empty.
        cmd.Parameters.AddWithValue("@Utente", If(AZI_User, ""))
        lisprev = New ArrayList()
        listulim = New ArrayList()

        ' Clearing first keeps a second call from duplicating entries.
        emaillist.Items.Clear()
        RIGA = cmd.ExecuteReader
        Try
            Do While RIGA.Read()
                ' Rows with a null AccountC are skipped, so the list can hold fewer entries than
                ' there are rows.
                If Not IsDBNull(RIGA.Item("AccountC")) Then
                    Me.emaillist.Items.Add(RIGA.Item("AccountC"))
                End If

                ' Each row adds a 100 ms pause and a message pump, so 20 accounts take about 2
                ' seconds to load.
                Threading.Thread.Sleep(100)
                Application.DoEvents()


            Loop
        Catch ex As Exception
            MessageBox.Show("Errore: " & vbCr & Err.Description)
        End Try

        cmd.Dispose()
        RIGA.Close()
        RIGA.Dispose()
        cn.Close()

    End Sub


    Private Sub emaillist_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles emaillist.SelectedIndexChanged
        ' Selection changes made while the list is not focused, such as those during the fill,
        ' trigger no query.
        If emaillist.Focused = False Then
            Exit Sub
        End If
        ' The selected text is the AccountC value shown in the list.
        leggi_param(emaillist.Text)
    End Sub

    Private Sub leggi_param(ByVal nome As String)
        ' A blank or whitespace-only name leaves every field unchanged.
        If Trim(nome) = "" Then
            Exit Sub
        End If

        Dim cmd As OleDb.OleDbCommand
        Dim cn As New OleDb.OleDbConnection
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=DB_PASSWORD"

        Dim mysql As String
        Dim lisprev, listulim As ArrayList
        Dim RIGA As OleDb.OleDbDataReader


        ' The lookup matches on AccountC alone and is not filtered by user.
        mysql = "select ALL * from AccountUT WHERE AccountC=?"
        cn.Open()
        Try
            cn.InitializeLifetimeService()
        Catch ex As Exception
            MsgBox(">>> " & Err.Description)
        End Try
        cmd = New OleDb.OleDbCommand(mysql, cn)
        cmd.Parameters.AddWithValue("@AccountC", nome)
        lisprev = New ArrayList()
        listulim = New ArrayList()


        RIGA = cmd.ExecuteReader
        Try
            Do While RIGA.Read()

                ' A null server, port or password clears its field; other columns are copied only
                ' when not null, so a null field keeps the value shown for the previously selected
                ' account. If several rows match, the last one wins.
                If Not IsDBNull(RIGA.Item("AccountC")) Then
                    Me.Email.Text = RIGA.Item("AccountC")
                End If
                If Not IsDBNull(RIGA.Item("Pop3")) Then
                    Me.ServerPOP3.Text = RIGA.Item("Pop3")
                End If
                If Not IsDBNull(RIGA.Item("Ppop3")) Then
                    Me.txtPpop3.Text = RIGA.Item("Ppop3")
                End If
                If Not IsDBNull(RIGA.Item("SMTP1")) Then
                    Me.ServerSMTP.Text = RIGA.Item("SMTP1")
                Else
                    Me.ServerSMTP.Text = ""
                End If
                If Not IsDBNull(RIGA.Item("Psmtp")) Then
                    Me.txtPsmtp.Text = RIGA.Item("Psmtp")
                Else
                    Me.txtPsmtp.Text = ""
                End If
                If Not IsDBNull(RIGA.Item("Password1")) Then
                    Me.Passw.Text = RIGA.Item("Password1")
                Else
                    Me.Passw.Text = ""
                End If
                If Not IsDBNull(RIGA.Item("NomeVis")) Then
                    Me.editNOMEVIS.Text = RIGA.Item("NomeVis")
                End If


                Threading.Thread.Sleep(100)
                Application.DoEvents()


            Loop
        Catch ex As Exception
            MessageBox.Show("Errore: " & vbCr & Err.Description)
        End Try

        cmd.Dispose()
        RIGA.Close()
        RIGA.Dispose()
        cn.Close()

    End Sub

    Private Sub btnsalva2_Click(sender As System.Object, e As System.EventArgs) Handles btnsalva2.Click
        ' The account is taken from the list, not from the Email box. These three fields are set
        ' before the port check, so they change even when the port is rejected.
        P_account = Me.emaillist.Text
        P_password = Me.Passw.Text
        P_Smtp = Me.ServerSMTP.Text
        ' The port text is converted to Integer here; empty or non-numeric text shows a message
        ' and the form then stays open.
        If Not Integer.TryParse(Me.txtPsmtp.Text, P_PSmtp) Then
            MessageBox.Show("Porta SMTP non valida")
            Exit Sub
        End If
        P_nomevis = Me.editNOMEVIS.Text
        ' Always False on this path.
        P_pwdserver = False


        ' The form is hidden rather than closed, so the caller can still read the P_ fields.
        Me.Hide()

    End Sub

    ''' <summary>
    ''' The dialog hands its choice back with Hide. Windows then ends ShowDialog with Cancel and enables
    ''' the caller's windows again; Mono does the latter only for a dialog closed with a DialogResult.
    ''' </summary>
    Private Sub sel_mail_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' Because the confirm button never sets a result, both confirming and any other hide end
        ' with Cancel. The caller cannot tell them apart by DialogResult.
        If Not Me.Visible AndAlso Me.Modal AndAlso Me.DialogResult = DialogResult.None Then Me.DialogResult = DialogResult.Cancel
    End Sub
End Class
