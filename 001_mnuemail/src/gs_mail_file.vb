' Runs the mail window of the CRM: it lists the current user's accounts from CRMDB.MDB, downloads
' POP3 messages into the MAILBOX table shown in grd_mail, and shows, deletes or opens the stored
' mail and its attachments. Load fills the datasets and calls leggi_account, which fills the
' account combo; choosing an account runs leggi_param, which fills the G_ fields. btn_ricevi and
' visMess read those fields to connect, and btn_nuovo hands them to the composer. Because of this,
' an account must be selected before mail is received or written. emaillist.Text is the current
' account and AZI_User the owner, and they are used as the MAILBOX keys throughout. A stored
' message is shown by converting its saved RTF file to HTML for editBODY.
Imports System
Imports System.IO
Imports DAO
Imports Microsoft
Imports System.Drawing
Imports System.Drawing.Image
Imports System.Windows.Forms.Form
Imports System.IO.StreamReader
Imports System.Drawing.Color
Imports System.DateTime
Imports Microsoft.VisualBasic
Imports System.Text
Imports System.Net.Mime
Imports System.Data
Imports System.Data.Common
Imports System.Data.OleDb
Imports Microsoft.VisualBasic.DateAndTime
Imports Microsoft.VisualBasic.Interaction
Imports System.ComponentModel
Imports System.Net.Sockets
Imports System.Net.Mail
Imports Utility

Public Class gs_mail_file
    ''' <summary>
    ''' Public so the opening code can set them before the form loads, because Load copies
    ''' AZI_Codice into G_azi and uses AZI_User for the status bar, the account query and every
    ''' MAILBOX filter.
    ''' </summary>
    Public AZI_User As String
    Public AZI_Codice As String
    ''' <summary>
    ''' Sender, subject and recipients of the message last opened by visMess, kept together with
    ''' G_body.
    ''' </summary>
    Private G_lblMItt, G_txtOg, G_txtDest As String
    Private G_body As New POP3Message1.Message
    ''' <summary>
    ''' Settings of the selected account, all filled by leggi_param. G_Email holds the account name,
    ''' which is also the POP3 login, and btn_nuovo hands these values on to frmNMess.
    ''' </summary>
    Private G_Email As String
    Private G_Password As String
    Private G_Nomevis As String
    Private G_ServerPop3 As String
    Private G_PPop3 As Integer
    Private G_ServerSMTP As String
    Private G_PSmtp As Integer
    Private G_Utente2 As String
    Private G_Password2 As String
    Private G_utmail As String
    ''' <summary>
    ''' Filled from the account's sslS column and passed to the composer as P_pwdserver.
    ''' </summary>
    Private G_pmdserver As Boolean

    Private Sub gs_email_file_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' G_azi is set before assegnadir runs, and the connection strings below are built from
        ' G_dir only after that call.
        G_azi = AZI_Codice
        assegnadir()
        EMAILTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
        ' EMAIL and UTENTI are loaded whole. The MAILBOX adapter only gets its connection here,
        ' and its rows are loaded later by btn_ricevi, postainviata or postaarrivata.
        Me.EMAILTableAdapter.Fill(Me.EmailDS.EMAIL)
        UTENTITableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
        Me.UTENTITableAdapter.Fill(Me.UtentiDS.UTENTI)

        edit_UTENTE.Text = ""
        MAILBOXTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"

        stb00.Panels("stb01").Text = Date.Now.Date
        stb00.Panels("SB_utente").Text = AZI_User
        stb00.Panels("slblMess").Text = ""

        ' A new message saves MB_UTENTE from this combo's text (NewMessage.AZI_User), while
        ' leggi_mail, FillLEGGIMAIL and the received rows use AZI_User. Setting both to the same
        ' value here keeps saved mail visible. The combo is disabled in the designer, so the user
        ' cannot change it.
        edit_UTENTE.Text = AZI_User

        ' When the user has exactly one account, leggi_account also selects it and loads its
        ' settings, so receiving works with no further choice.
        leggi_account()
        mnu_mail.ExpandAll()
    End Sub

    Private Sub btn_stampa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_stampa.Click
        Dim db As DAO.Database
        Dim RS As DAO.Recordset
        Dim i As Integer
        Dim intnumero, intdocum As Integer
        db = DAODBEngine_definst.OpenDatabase("C:\GEA.NET\arc\STFATTURE.MDB")
        RS = db.OpenRecordset("ST_CAMP1")
        If RS.NoMatch Or RS.EOF = True Then
        Else
            ' Deletes rows from the first one onward. In DAO, MoveNext after Delete lands on the
            ' row that followed the deleted one, so the loop empties ST_CAMP1.
            RS.MoveFirst()
            Do While RS.NoMatch = False And RS.EOF = False
                If RS.NoMatch Or RS.EOF Then
                    Exit Do
                End If
                RS.Delete()
                RS.MoveNext()
            Loop
        End If
        If intnumero <= 0 Then
            MsgBox("Nulla da stampare", MsgBoxStyle.Information, "Liste")
            RS.Close()
            db.Close()
            Exit Sub
        Else
        End If
        For i = 0 To intnumero
            RS.AddNew()
            RS.Fields("ST_ID").Value = i
            RS.Update()
        Next
        RS.Close()
        db.Close()
        ' STTEMP is reopened and emptied the same way, then gets a single row holding G_rag in
        ' RIGA01 and the heading in RIGA03.
        db = DAODBEngine_definst.OpenDatabase("C:\GEA.NET\arc\STFATTURE.MDB")
        RS = db.OpenRecordset("STTEMP")
        If RS.NoMatch Or RS.EOF = True Then
        Else
            RS.MoveFirst()
            Do While RS.NoMatch = False And RS.EOF = False
                RS.Delete()
                RS.MoveNext()
            Loop
        End If
        RS.AddNew()
        RS.Fields("RIGA01").Value = G_rag
        RS.Fields("RIGA03").Value = "EMAIL INVIATE"
        RS.Update()
        RS.Close()
        db.Close()
        Dim rptr As New st_documento
        Dim rpt As New st_documento
        ' The report window receives its title and the report file name before it is shown
        ' modally.
        rpt.P_titrep = "Stampa file log"
        rpt.P_nomerep = "st_log.rpt"
        rpt.ShowDialog()
    End Sub


    Private Sub btn_cerca_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_cerca.Click
        Dim cod As String = ""
        Dim rag1 As String = ""
        Dim cit1 As String = ""
    End Sub


    Private Sub btn_nuovo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_nuovo.Click
        ' The composer needs an account, because its SMTP settings come from the G_ fields that
        ' leggi_param filled for emaillist.Text.
        If Trim(emaillist.Text) = "" Then
            MsgBox("Selezionare account")
            Exit Sub
        End If

        Dim NewMessage As frmNMess = New frmNMess()
        NewMessage.P_account = emaillist.Text
        NewMessage.P_password = G_Password
        NewMessage.P_Smtp = G_ServerSMTP
        NewMessage.P_PSmtp = G_PSmtp
        ' P_pwdserver and AZI_User are each assigned twice. The later assignment wins in both
        ' cases, so the composer gets G_pmdserver and this form's AZI_User.
        NewMessage.P_pwdserver = False
        NewMessage.P_nomevis = G_Nomevis
        NewMessage.AZI_User = edit_UTENTE.Text
        NewMessage.P_utenete2 = G_Utente2
        NewMessage.P_password2 = G_Password2
        NewMessage.P_Utmail = G_utmail
        NewMessage.P_pwdserver = G_pmdserver
        NewMessage.AZI_codice = AZI_Codice
        NewMessage.AZI_User = AZI_User
        NewMessage.ShowDialog()
    End Sub

    ''' <summary>
    ''' With the default ind of -1 it connects and walks every message on the server. With an index
    ''' it connects again and shows only that message in the reading pane.
    ''' </summary>
    Public Sub visMess(Optional ByVal ind As Integer = -1)
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        slblMess.Text = "Connessione in corso..."
        Dim i As Integer
        Dim j As Integer
        If ind = -1 Then
            ' In Outlook express, le mail vengono visualizzate così come sono ovvero,
            ' non vengono scaricate e poi cancellate. Le mail scaricate possono (e vengono)
            ' visualizzate, inoltre, quando si chiude (e si apre) OE, dunque,
            ' per implementare una funzione simile, riesaminare dal messaggio #1, in questo modo
            ' è possibile visualizzare TUTTI i messaggi presenti, inclusi quelli eventualmente cancellati
            ' e scaricati. Per visualizzare NSOLO quelli nuovi, leggere il messaggio dall'indice
            '  [ultimo scaricato]+1 agli altri
            Dim lItem As ListViewItem
            With My.Settings
                ' The result of connect is used as the message count, and -1 means the connection
                ' failed, with the reason in POP3Message1.errMessage.
                j = connect(G_ServerPop3, G_PPop3, G_Email, G_Password)
            End With
            If j = -1 Then
                Me.Cursor = System.Windows.Forms.Cursors.Default
                slblMess.Text += "Errore: " + POP3Message1.errMessage
                MsgBox(slblMess.Text, 0, "Sub.:visMess 01")
            Else
                ' POP3 messages are numbered from 1, so the loop runs from 1 to the count. An
                ' empty text from GetMessage skips that number.
                For i = 1 To j
                    slblMess.Text = "Download messaggio: " & i.ToString & "/" & j.ToString
                    lItem = New ListViewItem
                    Dim body As String = POP3Message1.GetMessage(i)
                    If body <> "" Then
                        Dim msg As POP3Message1.Message
                        msg = POP3Message1.CreateFromText(body)
                        lItem.Text = msg._From
                        lItem.SubItems.Add(msg._Subject)
                        lItem.SubItems.Add(msg._Date)
                        lItem.SubItems.Add(msg._To)
                        lItem.ImageIndex = 5
                    End If
                Next
            End If

        Else
            ' Connetti...
            With My.Settings
                j = connect(G_ServerPop3, G_PPop3, G_Email, G_Password)
            End With
            If j = -1 Then
                Me.Cursor = System.Windows.Forms.Cursors.Default
                MsgBox(POP3Message1.errMessage, MsgBoxStyle.Critical)
                slblMess.Text = "Errore: " + POP3Message1.errMessage
                MsgBox(slblMess.Text, 0, "Sub.:visMess 02")
                Exit Sub
            End If

            ' ind is used as a 1-based server message number, and no range check is done here.
            Dim body1 As String = POP3Message1.GetMessage(ind)
            Dim msg1 As POP3Message1.Message
            msg1 = POP3Message1.CreateFromText(body1)
            ' eleMess decodes the quoted-printable body and puts it into editBODY. G_body then
            ' reads the body back from editBODY, so this order must stay.
            eleMess(msg1._Body)
            lbl_MItt.Text = msg1._From
            txtOg.Text = msg1._Subject
            txtDest.Text = msg1._To

            G_lblMItt = msg1._From
            G_txtOg = msg1._Subject
            G_txtDest = msg1._To
            G_body._Body = editBODY.DocumentText
        End If

        ' The count shown is the number of rows in grd_mail, not the number of messages on the
        ' server.
        slblMess.Text = "N° messaggi: " & grd_mail.RowCount
        Me.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

    ''' <summary>
    ''' Decodes quoted-printable text by brute force and keeps only the HTML part, if there is one,
    ''' before showing it in editBODY.
    ''' </summary>
    Public Sub eleMess(ByVal messag As String)
        Dim b As String = ""
        Dim x1 As Integer = -1
        Dim x2 As Integer = -1

        ' Soft line breaks ("=" at the end of a line) are removed first, so that encoded words
        ' split across lines join again.
        messag = messag.Replace("=" & vbNewLine, "")
        Dim cha As Short
        ' Each pass turns one =XX escape into its character. For example, cha 10 gives Hex "A",
        ' padded to "0A", so "=0A" becomes Chr(10). Hex returns capitals, so lower-case escapes
        ' are left as they are.
        For cha = 1 To 255
            b = Hex(cha)
            If Len(b) = 1 Then b = "0" & b
            b = "=" & b
            messag = messag.Replace(b, Chr(CInt(cha)))

        Next cha
        ' The search runs on a lower-cased copy, and the positions are then used on the original
        ' string, whose length is the same.
        x1 = LCase(messag).IndexOf("<html")
        If x1 > -1 Then
            x2 = LCase(messag).LastIndexOf("</html>")
            If x2 = -1 Then x2 = Len(messag) - 7
            ' Length x2-x1+7 includes the 7 characters of "</html>". For "ab<html>x</html>", x1=2
            ' and x2=9, giving 14 characters starting at 2. Without a closing tag, x2 is Len-7, so
            ' the cut runs to the end.
            messag = messag.Substring(x1, System.Math.Abs(x2 - x1 + 7))

        End If
        editBODY.DocumentText = messag
    End Sub
    ''' <summary>
    ''' Fills the account combo with the AccountC values of AZI_User, in alphabetical order.
    ''' </summary>
    Private Sub leggi_account()
        Dim conn As New OleDbConnection
        conn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
        ' OleDb binds "?" markers by position, so the one parameter added below fills Utente
        ' whatever its name.
        Dim stringasql As String = "select ALL * from AccountUT WHERE Utente=? ORDER BY AccountC"
        conn.Open()
        Try
            conn.InitializeLifetimeService()
        Catch ex As Exception
            MsgBox(">>> " + Err.Description)
        End Try
        Dim command As New OleDbCommand(stringasql, conn)
        ' A Nothing AZI_User is sent as an empty string, which matches only accounts stored with
        ' an empty user.
        command.Parameters.AddWithValue("@Utente", If(AZI_User, ""))
        Dim listacodici As New ArrayList(), listadescrizioni As New ArrayList()
        Dim emailr As OleDbDataReader
        emaillist.Items.Clear()
        emailr = command.ExecuteReader()
        Try
            While emailr.Read()
                If Not IsDBNull(emailr("AccountC")) Then
                    emaillist.Items.Add(emailr("AccountC"))
                End If
                ' Each row waits 100 ms and then pumps the message loop, so the form keeps
                ' painting, but a list of n accounts takes at least n tenths of a second.
                System.Threading.Thread.Sleep(100)
                System.Windows.Forms.Application.DoEvents()
            End While
        Catch ex As Exception
            MessageBox.Show("Errore: " & vbCr & Err.Description)
        End Try
        command.Dispose()
        emailr.Close()
        emailr.Dispose()
        ' The settings are loaded here explicitly, because setting Text from code does not pass
        ' the Focused check in emaillist_SelectedIndexChanged.
        If emaillist.Items.Count = 1 Then
            emaillist.Text = emaillist.Items(0).ToString
            leggi_param(emaillist.Text)
        End If
    End Sub
    Private Sub btn_account_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_account.Click
        Dim account As New frmAccount()
        account.AZI_codice = AZI_Codice
        account.AZI_user = AZI_User

        account.ShowDialog()
    End Sub


    Private Sub emaillist_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles emaillist.SelectedIndexChanged
        ' Only a change made by the user, while the combo has focus, reloads the account settings.
        ' Changes made from code are ignored here.
        If emaillist.Focused = False Then Exit Sub
        leggi_param(emaillist.Text)
    End Sub

    ''' <summary>
    ''' Loads one account's settings into the G_ fields used for POP3 download and by the composer.
    ''' A null server, port or password clears its field; another field is overwritten only when
    ''' its column is not null. A null column, or no matching row at all, keeps the value from the
    ''' account read before.
    ''' </summary>
    Private Sub leggi_param(ByVal nome As String)

        If Trim(nome) = "" Then Exit Sub

        Dim conn As New OleDbConnection
        conn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
        Dim stringasql As String = "select ALL * from AccountUT WHERE AccountC=?"
        conn.Open()

        Try
            conn.InitializeLifetimeService()
        Catch ex As Exception
            MsgBox(">>> " + Err.Description)
        End Try

        Dim command As New OleDbCommand(stringasql, conn)
        command.Parameters.AddWithValue("@AccountC", nome)
        Dim listacodici As New ArrayList(), listadescrizioni As New ArrayList()
        Dim emailr As OleDbDataReader

        emailr = command.ExecuteReader()
        Try
            ' Every row with this AccountC is applied in turn, so if the name appears twice, the
            ' last row read sets the fields.
            While emailr.Read()
                If Not IsDBNull(emailr("AccountC")) Then
                    G_Email = emailr("AccountC")
                End If
                If Not IsDBNull(emailr("Pop3")) Then
                    G_ServerPop3 = emailr("Pop3")
                Else
                    G_ServerPop3 = ""
                End If
                If Not IsDBNull(emailr("Ppop3")) Then
                    G_PPop3 = emailr("Ppop3")
                Else
                    G_PPop3 = 0
                End If
                If Not IsDBNull(emailr("SMTP1")) Then
                    G_ServerSMTP = emailr("SMTP1")
                Else
                    G_ServerSMTP = ""
                End If
                If Not IsDBNull(emailr("Psmtp")) Then
                    G_PSmtp = emailr("Psmtp")
                Else
                    G_PSmtp = 0
                End If
                If Not IsDBNull(emailr("Password1")) Then
                    G_Password = emailr("Password1")
                Else
                    G_Password = ""
                End If
                If Not IsDBNull(emailr("NomeVis")) Then
                    G_Nomevis = emailr("NomeVis")
                End If

                If Not IsDBNull(emailr("UTENTE2")) Then
                    G_Utente2 = emailr("UTENTE2")
                End If
                If Not IsDBNull(emailr("PASSWORD2")) Then
                    G_Password2 = emailr("PASSWORD2")
                Else
                    G_Password2 = ""
                End If
                If Not IsDBNull(emailr("UTMAIL")) Then
                    G_utmail = emailr("UTMAIL")
                End If
                If Not IsDBNull(emailr("sslS")) Then
                    ' The column value is converted to Boolean when it is assigned, so a non-null
                    ' sslS that cannot convert raises the error caught below.
                    G_pmdserver = emailr("sslS")
                End If

                System.Threading.Thread.Sleep(100)
                System.Windows.Forms.Application.DoEvents()
            End While
        Catch ex As Exception
            MessageBox.Show("Errore: " & vbCr & Err.Description)
        End Try
        command.Dispose()
        emailr.Close()
        emailr.Dispose()
    End Sub

    Private Sub postain()

        If Trim(emaillist.Text) = "" Then Exit Sub

        Dim conn As New OleDbConnection
        conn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
        ' Reads the EMAIL rows of the selected account. A null subject, date or customer adds no
        ' subitem, so the values that follow move one column left.
        Dim stringasql As String = "select ALL * from EMAIL WHERE EM_ACCOUNT=?"
        conn.Open()
        Dim i As Integer
        Try
            conn.InitializeLifetimeService()
        Catch ex As Exception
            MsgBox(">>> " + Err.Description)
        End Try
        Dim command As New OleDbCommand(stringasql, conn)
        command.Parameters.AddWithValue("@EM_ACCOUNT", emaillist.Text)
        Dim listacodici As New ArrayList(), listadescrizioni As New ArrayList()
        Dim emailr As OleDbDataReader
        i = 1
        emailr = command.ExecuteReader()
        Try
            While emailr.Read()
                Dim lItem As ListViewItem
                lItem = New ListViewItem
                lItem.Text = emailr("EM_ACCOUNT")


                If Not IsDBNull(emailr("EM_OGGETTO")) Then
                    lItem.SubItems.Add(emailr("EM_OGGETTO"))
                End If
                If Not IsDBNull(emailr("EM_DATA")) Then
                    lItem.SubItems.Add(emailr("EM_DATA"))
                End If

                If Not IsDBNull(emailr("EM_CLIENTE")) Then
                    lItem.SubItems.Add(emailr("EM_CLIENTE"))
                End If

                lItem.ImageIndex = 0
                System.Threading.Thread.Sleep(100)
                System.Windows.Forms.Application.DoEvents()
                i = i + 1
            End While
        Catch ex As Exception
            MessageBox.Show("Errore: " & vbCr & Err.Description)
        End Try
        command.Dispose()
        emailr.Close()
        emailr.Dispose()
    End Sub


    Private Sub btnSalva2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsalva2.Click

        ' Exits only when the text box holds the String.Empty instance itself. Any other text is
        ' treated as a file path.
        If txtimmagine.Text Is String.Empty Then Exit Sub


        Dim strmImagen As FileStream = New FileStream(txtimmagine.Text, FileMode.OpenOrCreate, FileAccess.Read)

        ' The whole file is read into memory in one call before the database is touched.
        Dim arrimagen(strmImagen.Length) As Byte

        strmImagen.Read(arrimagen, 0, Convert.ToInt32(strmImagen.Length))

        strmImagen.Close()

        Dim sSQL As String = "SELECT * FROM dati"

        Dim CONN As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0; Data Source=C:\dbimmagine.mdb")

        Try

            ' State 1 is ConnectionState.Open.
            If CONN.State <> 1 Then

                CONN.Open()

            End If

            Dim DA As New OleDbDataAdapter(sSQL, CONN)

            Dim CB As New OleDbCommandBuilder(DA)

            Dim MRow As DataRow

            Dim MDS As New DataSet

            ' AddWithKey loads the primary key of dati, which OleDbCommandBuilder needs in order
            ' to generate the INSERT used by Update.
            DA.MissingSchemaAction = MissingSchemaAction.AddWithKey

            DA.Fill(MDS, "Dati")

            MRow = MDS.Tables("Dati").NewRow


            ' Only the immagine column is set on the new row. Any other column gets its default or
            ' stays null, as the table allows.
            MRow("immagine") = arrimagen

            MDS.Tables("Dati").Rows.Add(MRow)

            DA.Update(MDS, "Dati")

            MessageBox.Show("Immagine salvata")

        Catch ex As Exception

            MessageBox.Show("Errore: " & ex.Message)

        Finally

            ' Closing and disposing in Finally releases the database file whether the insert
            ' worked or failed.
            If (CONN Is Nothing = False) Then

                If (CONN.State = 1) Then

                    CONN.Close()

                End If

                CONN.Dispose()

            End If

        End Try

    End Sub

    ''' <summary>
    ''' Downloads every message of the selected account, adds each one as a new MAILBOX row through
    ''' the bound grid, and saves them all in one Update at the end.
    ''' </summary>
    Private Sub btn_ricevi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ricevi.Click
        If Trim(emaillist.Text) = "" Then
            MsgBox("Seleziona account di posta", MsgBoxStyle.OkOnly, "A T T E N Z I O N E")
            Exit Sub
        End If


        ' Clearing the dataset first means the grid shows only this download, and the final Update
        ' inserts only the rows added here.
        Me.MailboxDS.Clear()
        lbl_msg.Text = "Download mail..."
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        slblMess.Text = "Connessione in corso..."
        Dim str2, body, value As String
        Dim body1 As String = ""
        Dim i, j, c, x, l As Integer
        Dim l1 As Integer, testo As String
        Dim nr As String, k As Integer
        Dim nome, Mitt_mail, Mitt_nome As String

        With My.Settings
            j = connect(G_ServerPop3, G_PPop3, G_Email, G_Password)
        End With

        If j = -1 Then
            Me.Cursor = System.Windows.Forms.Cursors.Default
            slblMess.Text += "Errore: " + POP3Message1.errMessage
            MsgBox(slblMess.Text, 0, "Sub.:btn_ricevi 01")
        Else
            ' The upper bound is read once when the For starts, so j can be reused inside the loop
            ' as a grid row index without changing how many messages are read.
            For i = 1 To j
                slblMess.Text = "Download messaggio: " & i.ToString & "/" & j.ToString
                Dim lItem As ListViewItem = New ListViewItem
                Dim messaggio As String = POP3Message1.GetMessage(i)
                If messaggio <> "" Then
                    Dim msg As POP3Message1.Message
                    msg = POP3Message1.CreateFromText(messaggio)
                    lItem.Text = msg._From
                    str2 = msg._Subject
                    lItem.SubItems.Add(msg._Subject)
                    lItem.SubItems.Add(msg._Date)
                    lItem.SubItems.Add(msg._To)
                    lItem.ImageIndex = 5

                    ' This is the same quoted-printable decoding and HTML cut as eleMess, but
                    ' applied to a string instead of editBODY.
                    x = -1
                    l1 = -1
                    value = msg._Body
                    value = value.Replace("=" & vbNewLine, "")

                    For c = 1 To 255
                        testo = Hex(c)

                        If Len(testo) = 1 Then testo = "0" & testo
                        testo = "=" & testo
                        value = value.Replace(testo, Chr(CInt(c)))

                    Next c

                    x = LCase(value).IndexOf("<html")

                    If x > -1 Then
                        l1 = LCase(value).LastIndexOf("</html>")
                        If l1 = -1 Then l1 = Len(value) - 7
                        value = value.Substring(x, System.Math.Abs(l1 - x + 7))
                    End If


                    ' Splits the From header. Text before "<", without quotes, becomes nome, and
                    ' text between "<" and ">" becomes nr. For example, "Sales" <info> gives nome
                    ' "Sales " and nr "info". Without "<", nome is the whole header and nr is
                    ' empty.
                    str2 = msg._From
                    l = Len(str2)
                    body = ""

                    For k = 1 To l
                        If Mid(str2, k, 1) = "<" Then Exit For
                        If Mid(str2, k, 1) <> Chr(34) Then body = body + Mid(str2, k, 1)
                    Next k
                    nome = body
                    body = ""

                    For k = 1 To l
                        If Mid(str2, k, 1) = "<" Then Exit For
                    Next k

                    ' If no "<" was found, k ends one past the length, so l starts beyond the
                    ' string and the address loop below does not run.
                    l = k + 1

                    For k = l To Len(str2)
                        If Mid(str2, k, 1) = ">" Then Exit For
                        If Mid(str2, k, 1) <> Chr(34) Then body = body + Mid(str2, k, 1)
                    Next k
                    nr = body


                    body1 = value.ToString
                    ' The quote substitution only affects body1. The grid's MBBODY below stores
                    ' value, the decoded HTML, without it.
                    body1 = Replace(body1, "'", Chr(244))

                    body1 = Replace(body1, Chr(34), Chr(245))

                    Try
                        ' Mitt_mail holds the message's short date, and Mitt_nome below holds its
                        ' short time. If the Date header cannot be parsed, the current day is used
                        ' instead.
                        Mitt_mail = FormatDateTime(CDate(msg._Date), DateFormat.ShortDate)
                    Catch ex As Exception
                        Mitt_mail = FormatDateTime(Today.Date, DateFormat.GeneralDate)
                    End Try

                    Try
                        Mitt_nome = FormatDateTime(CDate(msg._Date), DateFormat.ShortTime)
                    Catch ex As Exception
                        Mitt_nome = FormatDateTime(CDate(Today.TimeOfDay.ToString), DateFormat.GeneralDate)
                    End Try

                    Me.MAILBOXBindingSource.AddNew()
                    Me.MAILBOXBindingSource.Position = Me.MAILBOXBindingSource.Count - 1 ' Mono's AddNew doesn't move there
                    ' The new row is taken to be the last grid row, and its cells are filled
                    ' through the grid so that the binding writes them into the MAILBOX row.
                    j = grd_mail.RowCount - 1

                    grd_mail("MBUTENTE", j).Value = AZI_User
                    grd_mail("MBACCOUNT", j).Value = emaillist.Text
                    grd_mail("MBDAA", j).Value = nr

                    grd_mail("MBNOME", j).Value = nome
                    grd_mail("MBDATA", j).Value = Mitt_mail
                    grd_mail("MBORA", j).Value = Mitt_nome

                    grd_mail("MBOGGETTO", j).Value = Mid(Trim(msg._Subject), 1, 254)
                    grd_mail("MBCC", j).Value = ""

                    grd_mail("MBCCN", j).Value = ""


                    grd_mail("MBALLEGATI", j).Value = ""


                    grd_mail("MBPRIORITA", j).Value = ""

                    grd_mail("MBBODY", j).Value = Trim(value.ToString)
                    ' Downloaded rows are typed ARRIVATA, which is the value postaarrivata and
                    ' leggi_mail filter on.
                    grd_mail("EMTIPO", j).Value = "ARRIVATA"



                    Me.MAILBOXBindingSource.EndEdit()
                    Me.MAILBOXBindingSource.ResetBindings(False) ' Mono's grid adds a second row for the committed one
                End If
            Next
            ' One Update inserts all the rows added in the loop, and AcceptChanges then marks them
            ' as unchanged.
            Me.MAILBOXTableAdapter.Update(Me.MailboxDS.MAILBOX)
            Me.MailboxDS.AcceptChanges()
            lbl_msg.Text = "Posta in arrivo"
        End If
        If grd_mail.RowCount <= 0 Then
            slblMess.Text = "N° messaggi: 0"
            MsgBox("Nessun messaggio in arrivo", 0, "GS_Email")
        Else
            slblMess.Text = "N° messaggi: " & grd_mail.RowCount
        End If

        Me.Cursor = System.Windows.Forms.Cursors.Default
        lbl_msg.Text = "Posta in arrivo"
        ' The POP3 session is closed at the end of both the success path and the failure path.
        POP3Message1.Quit()
    End Sub

    ''' <summary>
    ''' Reads the MAILBOX rows of AZI_User, the selected account and the given EM_TIPO, in MB_ID
    ''' order.
    ''' </summary>
    Private Sub leggi_mail(ByVal tipo As String)


        Dim conn As New OleDbConnection
        conn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
        ' The three parameters below must stay in the order of the "?" markers: user, account,
        ' type.
        Dim stringasql As String = "select ALL * from MAILBOX WHERE MB_UTENTE=? AND MB_ACCOUNT =? AND EM_TIPO=? ORDER BY MB_ID"
        conn.Open()

        Try
            conn.InitializeLifetimeService()
        Catch ex As Exception
            MsgBox(">>> " + Err.Description)
        End Try
        Dim command As New OleDbCommand(stringasql, conn)
        command.Parameters.AddWithValue("@MB_UTENTE", If(AZI_User, ""))
        command.Parameters.AddWithValue("@MB_ACCOUNT", emaillist.Text)
        command.Parameters.AddWithValue("@EM_TIPO", If(tipo, ""))
        Dim listacodici As New ArrayList(), listadescrizioni As New ArrayList()
        Dim readerTable As OleDbDataReader

        readerTable = command.ExecuteReader()
        Try
            While readerTable.Read()
                Dim lItem As ListViewItem
                lItem = New ListViewItem
                lItem.Text = readerTable("MB_DAA")
                lItem.SubItems.Add(readerTable("MB_OGGETTO"))
                lItem.SubItems.Add(readerTable("MB_DATA"))
                lItem.SubItems.Add(emaillist.Text)
                lItem.SubItems.Add(readerTable("MB_BODY"))
                lItem.ImageIndex = 5
                System.Threading.Thread.Sleep(100)
                System.Windows.Forms.Application.DoEvents()
            End While
        Catch ex As Exception
            MessageBox.Show("Errore: " & vbCr & Err.Description)
        End Try
        command.Dispose()
        readerTable.Close()
        readerTable.Dispose()

        conn.Close()
    End Sub

    ''' <summary>
    ''' Inserts one MAILBOX row for the selected account. The user is taken from edit_UTENTE, which
    ''' Load sets equal to AZI_User.
    ''' </summary>
    Private Sub regmail(ByVal mb_nome As String, _
                        ByVal mb_da As String, _
                        ByVal mb_giorno As String, _
                        ByVal mb_ora As String, _
                        ByVal mb_oggetto As String, _
                        ByVal mb_cc As String, _
                        ByVal mb_ccn As String, _
                        ByVal mb_allegati As String, _
                        ByVal mb_prio As String, _
                        ByVal mb_corpo As String, _
                        ByVal mb_tipo As String)


        Dim conn As New OleDbConnection
        conn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
        conn.Open()
        Dim strcor As String
        Dim value As String
        Dim stringasql As String
        Try
            conn.InitializeLifetimeService()
        Catch ex As Exception
            MsgBox(">>> " + Err.Description)
        End Try
        ' The command starts with no text, and CommandText is set only after the INSERT has been
        ' assembled.
        Dim command As New OleDbCommand(stringasql, conn)
        Dim listacodici As New ArrayList(), listadescrizioni As New ArrayList()
        strcor = ""
        Try
            strcor = "INSERT INTO MAILBOX(MB_UTENTE, MB_ACCOUNT, MB_DAA, MB_NOME, MB_DATA, MB_ORA, MB_OGGETTO,"
            strcor = strcor + "MB_CC, MB_CCN, MB_ALLEGATI, MB_PRIORITA, MB_BODY, EM_TIPO) VALUES "
            strcor = strcor + "("
            ' Each "?" is appended next to its parameter, which keeps the thirteen markers and the
            ' thirteen parameters in the same positional order as the column list.
            strcor = strcor + "?,"
            command.Parameters.AddWithValue("@MB_UTENTE", Trim(edit_UTENTE.Text))
            strcor = strcor + "?,"
            command.Parameters.AddWithValue("@MB_ACCOUNT", Trim(emaillist.Text))
            strcor = strcor + "?,"
            command.Parameters.AddWithValue("@MB_DAA", Trim(mb_da))
            strcor = strcor + "?,"
            command.Parameters.AddWithValue("@MB_NOME", Trim(mb_nome))
            strcor = strcor + "?,"
            command.Parameters.AddWithValue("@MB_DATA", Trim(mb_giorno))
            strcor = strcor + "?,"
            command.Parameters.AddWithValue("@MB_ORA", Trim(mb_ora))
            value = Trim(mb_oggetto)
            strcor = strcor + "?,"
            command.Parameters.AddWithValue("@MB_OGGETTO", Trim(value))
            strcor = strcor + "?,"
            command.Parameters.AddWithValue("@MB_CC", Trim(mb_cc))
            strcor = strcor + "?,"
            command.Parameters.AddWithValue("@MB_CCN", Trim(mb_ccn))
            strcor = strcor + "?,"
            command.Parameters.AddWithValue("@MB_ALLEGATI", Trim(mb_allegati))
            strcor = strcor + "?,"
            command.Parameters.AddWithValue("@MB_PRIORITA", Trim(mb_prio))
            value = mb_corpo
            ' Single and double quotes in the body are replaced with Chr(244) and Chr(245), the
            ' same substitution btn_ricevi applies to body1.
            value = Replace(value, "'", Chr(244))
            value = Replace(value, Chr(34), Chr(245))
            strcor = strcor + "?,"
            command.Parameters.AddWithValue("@MB_BODY", If(value, ""))
            strcor = strcor + "?"
            command.Parameters.AddWithValue("@EM_TIPO", Trim(mb_tipo))


            strcor = strcor + ")"

            command.CommandText = strcor
            command.ExecuteNonQuery()
            System.Threading.Thread.Sleep(100)
            System.Windows.Forms.Application.DoEvents()
        Catch ex As Exception
            ' On failure the SQL text is shown too. Nothing is inserted, and the connection is
            ' still closed below.
            MessageBox.Show("Errore: " & vbCr & Err.Description)
            MsgBox(strcor)
        End Try
        command.Dispose()
        conn.Close()
    End Sub

    ''' <summary>
    ''' Lists the mail stored with type ELIMINATA for the current user and account.
    ''' </summary>
    Private Sub btn_eliminata_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        lbl_msg.Text = "Posta eliminata"
        leggi_mail("ELIMINATA")
    End Sub

    Private Sub grd_mail_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grd_mail.CellClick
        Dim selectedrow As Integer
        Try
            ' With no current cell, reading RowIndex throws, and the click is ignored.
            selectedrow = grd_mail.CurrentCell.RowIndex
        Catch ex As Exception
            Exit Sub
        End Try
        ' The body comes from the RTF file named after MBID, not from the MBBODY column.
        leggimail(grd_mail("MBID", selectedrow).Value)
        lsvAll.Items.Clear()
        lbl_MItt.Text = grd_mail("MBNOME", selectedrow).Value
        lbl_Mitmail.Text = grd_mail("MBDAA", selectedrow).Value
        If Not IsDBNull(grd_mail("MBCCN", selectedrow).Value) Then
            txtDest.Text = grd_mail("MBCCN", selectedrow).Value
        End If


        ' This assignment always wins over the one above. A DBNull converts to an empty string
        ' through ToString.
        txtDest.Text = grd_mail("MBCCN", selectedrow).Value.ToString

        txtOg.Text = grd_mail("MBOGGETTO", selectedrow).Value
        ' A non-null attachment list, whose paths are separated by ";", is loaded into lsvAll,
        ' which was cleared above.
        If Not IsDBNull(grd_mail("MBALLEGATI", selectedrow).Value) Then
            vis_allegati(grd_mail("MBALLEGATI", selectedrow).Value)
        End If

    End Sub


    ''' <summary>
    ''' Loads the saved RTF text of message id and shows it in editBODY as HTML.
    ''' </summary>
    Private Sub leggimail(ByVal id As Integer)

        Dim s As String
        ' The id is left-padded and its last six characters kept. For example, 42 gives
        ' "00000042", and Mid from position 3 gives "000042.rtf".
        s = "000000" + id.ToString
        s = Mid(s, (Len(s) - 6) + 1, 6) + ".rtf"
        Dim rtbDocument As New System.Windows.Forms.RichTextBox
        rtbDocument.Clear()
        Try
            rtbDocument.LoadFile("C:\brinebex.net\email\testo\" & s, RichTextBoxStreamType.RichText)
        Catch ex As Exception
            ' A missing or unreadable file leaves the box empty, and ConvertToHTML2 then returns
            ' an empty string.
            MsgBox("Testo email cancellato", 0, "A T T E N Z I O N E")
            rtbDocument.Text = ""
        End Try


        ' The same six-digit id without the extension is the prefix for the message's image files.
        s = "000000" + id.ToString
        s = Mid(s, (Len(s) - 6) + 1, 6)
        editBODY.DocumentText = ConvertToHTML2(rtbDocument, s)

    End Sub

    ''' <summary>
    ''' Turns the rich text into HTML one character at a time. It starts a new span when colour,
    ''' font or size changes, toggles b and i when bold or italic changes, and links embedded
    ''' objects to image files.
    ''' </summary>
    Function ConvertToHTML2(ByVal Box As System.Windows.Forms.RichTextBox, ByVal id As String) As String
        Const HTMLHeaderStr As String = "<html>"
        Const HTMLFooterStr As String = "</html>"
        Dim lpos, rpos As Long
        lpos = 0
        rpos = Box.TextLength
        Dim i As Integer
        If Box.Text.Length = 0 Then
            Return ""
        End If
        Dim strHTML As String
        Dim formato() As String
        Dim parte2 As String
        Dim estensione As String
        Dim colore As System.Drawing.Color
        Dim g As Int16
        Dim p As Single
        Dim gr As String
        Dim ita As Boolean
        Dim bol As Boolean
        Dim grass As String
        ' Colori del testo selezionato!!!
        Box.Select(0, 1)
        colore = Box.SelectionColor
        gr = colore.ToKnownColor.ToString
        bol = Box.SelectionFont.Bold
        ita = Box.SelectionFont.Italic
        grass = Box.SelectionFont.FontFamily.Name
        g = Box.SelectionFont.Size
        ' ----------------------------------
        strHTML = HTMLHeaderStr
        strHTML = strHTML + "<span style=" + Chr(34) + "font-family: " + grass + "; font-size: " & g & "pt; color: " + gr + Chr(34) + ">"
        If bol Then
            strHTML = strHTML + "<b>"
        End If
        If ita Then
            strHTML = strHTML + "<i>"
        End If
        Dim diri As String
        Dim k As Integer = 0
        Dim estensione1 As String
        ' Each character is selected in turn, because RichTextBox reports formatting only for the
        ' current selection.
        For i = 1 To Box.Text.Length
            Box.Select(i - 1, 1)
            estensione = ""
            If Box.SelectionType = Windows.Forms.RichTextBoxSelectionTypes.Object Then
                ' An object at zero-based position 5 of message "000042" is looked up as
                ' "000042imma5". A file such as 000042imma5.png adds ".png". If no file matches,
                ' the src has no extension.
                estensione = "c:\gea.net\email\img\" & id & "imma" + Trim(i - 1)
                For Each foundFile As String In My.Computer.FileSystem.GetFiles("c:\gea.net\email\img")
                    ' The folder prefix "c:\gea.net\email\img\" is 21 characters long, so Mid from
                    ' 22 keeps just the file name, which is then split on "." into name and
                    ' extension.
                    estensione1 = Mid(foundFile, 22, (Len(foundFile) - 21))
                    formato = Split(estensione1, ".")
                    parte2 = "c:\gea.net\email\img\" & Trim(formato(0))

                    If parte2 = estensione Then
                        estensione = estensione & "." & formato(1)
                        GoTo scrivo
                    End If
                Next
scrivo:
                strHTML = strHTML + "<div style=""font-family:Arial""><img src=" + Chr(34) + estensione + Chr(34) + " alt=" + Chr(34) + Chr(34) + "></div>"
                k = k + 1
            End If
            colore = Box.SelectionColor
            ' A change in any one of colour, font family or size closes the current span and opens
            ' one with the new values.
            If colore.ToKnownColor.ToString <> gr Or Box.SelectionFont.FontFamily.Name <> grass Or Box.SelectionFont.Size <> g Then
                strHTML = strHTML + "</span>"
                strHTML = strHTML + "<span style=" + Chr(34) + "font-family: " + Box.SelectionFont.FontFamily.Name + "; font-size: " & Box.SelectionFont.Size & "pt; color: " + Box.SelectionColor.ToKnownColor.ToString + Chr(34) + ">"
            End If
            If Box.SelectionFont.Bold <> bol Then
                If Box.SelectionFont.Bold = False Then
                    strHTML = strHTML + "</b>"
                Else
                    strHTML = strHTML + "<b>"
                End If
            End If
            If Box.SelectionFont.Italic <> ita Then
                If Box.SelectionFont.Italic = False Then
                    strHTML = strHTML + "</i>"
                Else
                    strHTML = strHTML + "<i>"
                End If
            End If

            ' A space is written as " &nbsp; " so that runs of spaces are not collapsed by the
            ' browser.
            If Box.Text.Substring(i - 1, 1) = " " Then
                strHTML = strHTML + " " + "&nbsp;" + " "
            Else
                strHTML = strHTML + Mid(Box.Text, i, 1)
            End If
            strHTML = strHTML + vbCr

            ' The current character's formatting becomes the "previous" state that the next
            ' character is compared against.
            gr = Box.SelectionColor.ToKnownColor.ToString()
            bol = Box.SelectionFont.Bold
            ita = Box.SelectionFont.Italic
            grass = Box.SelectionFont.FontFamily.Name
            g = Box.SelectionFont.Size
        Next
        If bol Then
            strHTML = strHTML + "</strong>"
        End If
        If ita Then
            strHTML = strHTML + "</i>"
        End If
        strHTML = strHTML + "</span>"
        strHTML = strHTML + HTMLFooterStr
        ' The whole text is selected again before returning, because the loop left a single
        ' character selected.
        Box.Select(lpos, rpos)
        Return strHTML
    End Function

    Private Sub grd_mail_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grd_mail.CellContentClick

    End Sub

    Private Sub btn_elimina_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_elimina.Click
        Dim selectedrow As Integer
        Try
            selectedrow = grd_mail.CurrentCell.RowIndex
        Catch ex As Exception
            MsgBox("Selezionare una mail da cancellare", MsgBoxStyle.Information)
            Exit Sub
        End Try
        Dim rispo As MsgBoxResult

        rispo = MsgBox("Sicuro di cancellare la mail selezionata?" & vbCr & grd_mail("MBOGGETTO", selectedrow).Value, MsgBoxStyle.YesNo)
        If rispo <> MsgBoxResult.Yes Then
            Exit Sub
        End If

        ' RemoveCurrent deletes the bound row in the dataset, and Update then issues the DELETE to
        ' MAILBOX.
        Me.MAILBOXBindingSource.RemoveCurrent()
        Me.MAILBOXTableAdapter.Update(Me.MailboxDS.MAILBOX)
        Me.MailboxDS.AcceptChanges()

        grd_mail.Refresh()

    End Sub
    Private Sub vis_allegati(ByVal allegati As String)
        Dim i As Integer
        Dim msg() As String
        Dim lItem As ListViewItem
        ' Empty or blank entries are skipped. For example, "a.pdf;;b.doc" gives two items, with
        ' the path as both the text and the first subitem.
        msg = Split(allegati, ";")
        For i = 0 To msg.Length - 1
            If Trim(msg(i)) <> "" Then
                lItem = New ListViewItem
                lItem.Text = msg(i)
                lItem.SubItems.Add(msg(i))
                lItem.ImageIndex = 0
                lsvAll.Items.Add(lItem)
            End If
        Next
    End Sub

    Private Sub lsvAll_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lsvAll.SelectedIndexChanged

        ' Only a single selection opens a file. Clearing the selection or selecting several files
        ' does nothing.
        If lsvAll.SelectedItems.Count <> 1 Then
            Exit Sub
        End If

        Dim allegato As String = Trim(lsvAll.SelectedItems.Item(0).SubItems(0).Text)
        ' The path must contain no invalid characters, must be absolute and must exist. A relative
        ' or missing path only shows a message.
        If allegato = "" OrElse allegato.IndexOfAny(Path.GetInvalidPathChars()) >= 0 Then
            Exit Sub
        End If
        If Not Path.IsPathRooted(allegato) OrElse Not File.Exists(allegato) Then
            MsgBox("Allegato non trovato" & vbCr & allegato, MsgBoxStyle.Information)
            Exit Sub
        End If

        Dim psi As New System.Diagnostics.ProcessStartInfo(Path.GetFullPath(allegato))
        ' UseShellExecute opens the file with the program associated with its type, with the
        ' working folder set to the file's own folder.
        psi.UseShellExecute = True
        psi.WorkingDirectory = Path.GetDirectoryName(Path.GetFullPath(allegato))
        System.Diagnostics.Process.Start(psi)

    End Sub

    Private Sub mnu_mail_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles mnu_mail.AfterSelect
        ' Nodes are matched by their exact text, so renaming a node in the tree disables its
        ' action.
        Dim sel As String = mnu_mail.SelectedNode.Text
        If sel = "Posta inviata" Then
            postainviata()
        End If
        If sel = "Posta in arrivo" Then
            MsgBox("Modulo non attivo")
        End If
        If sel = "Cestino" Then
            MsgBox("Modulo non attivo")
        End If
    End Sub

    Private Sub postainviata()
        If Trim(emaillist.Text) = "" Then
            MsgBox("Seleziona account di posta", MsgBoxStyle.OkOnly, "A T T E N Z I O N E")
            Exit Sub
        End If
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        postain()
        lbl_msg.Text = "Posta inviata"
        ' In sent mail the MBDAA column holds the recipient, so its header changes to "A".
        ' postaarrivata sets it back to "Da".
        grd_mail.Columns("MBDAA").HeaderText = "A"
        leggi_mail("INVIATA")
        ' The grid is bound to MailboxDS.MAILBOX, so this fill, and not leggi_mail, is what the
        ' user sees.
        MAILBOXTableAdapter.FillLEGGIMAIL(Me.MailboxDS.MAILBOX, AZI_User, emaillist.Text, "INVIATA")
        grd_mail.Refresh()
        Me.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

    Private Sub postaarrivata()
        If Trim(emaillist.Text) = "" Then
            MsgBox("Seleziona account di posta", MsgBoxStyle.OkOnly, "A T T E N Z I O N E")
            Exit Sub
        End If
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        lbl_msg.Text = "Posta in arrivo"
        grd_mail.Columns("MBDAA").HeaderText = "Da"
        leggi_mail("ARRIVATA")

        ' Constraints are turned off before the fill, so rows that break the dataset's constraints
        ' do not stop the load.
        Me.MailboxDS.EnforceConstraints = False
        MAILBOXTableAdapter.FillLEGGIMAIL(Me.MailboxDS.MAILBOX, AZI_User, emaillist.Text, "ARRIVATA")
        grd_mail.Refresh()

        Me.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

    Function Utf82Hebrew(ByVal Str As String) As String
        Dim srcEnc As System.Text.Encoding = System.Text.Encoding.GetEncoding("windows-1255")
        Dim dstEnc As System.Text.Encoding = System.Text.Encoding.Unicode
        Dim b() As Byte = dstEnc.GetBytes(Str)
        ' The string is converted from UTF-16 to windows-1255 and decoded back. Characters with no
        ' windows-1255 form come back as the encoding's replacement character.
        Dim encA() As Byte = System.Text.Encoding.Convert(dstEnc, srcEnc, b)
        Dim Heb() As Char = New Char(srcEnc.GetCharCount(encA, 0, encA.Length) - 1) {}
        srcEnc.GetChars(encA, 0, encA.Length, Heb, 0)
        Dim Str2 As String = New String(Heb)
        Utf82Hebrew = Str2
    End Function

    ''' <summary>
    ''' QuickClean only removes soft breaks and decodes =0D, =0A, =20 and =3D. The full mode
    ''' replaces every =XX from 01 to FF with Chr of that value.
    ''' </summary>
    Public Shared Function DecodeQuotedPrintable(ByVal Message As String, Optional ByVal QuickClean As Boolean = False) As String
        Dim Clean As New System.Text.StringBuilder(Message.Replace("=" & ControlChars.CrLf, Nothing))
        Dim CharList As String = "X0102030405060708090A0B0C0D0E0F" 'String con le ripettive conversioni hex che mi serviranno.
        If QuickClean = True Then
            Return Clean.Replace("=" & ControlChars.CrLf, Nothing).Replace("=0D", ControlChars.Cr).Replace("=0A", ControlChars.Lf).Replace("=20", " ").Replace("=3D", "=").ToString
        Else
            For i As Integer = 1 To 15 'conversioni con carattere di controllo
                ' i<<1 picks each two-digit pair from CharList. i=1 reads positions 2–3, "01", and
                ' i=15 reads positions 30–31, "0F". So codes below 16 get the leading zero that
                ' Hex alone would drop.
                Clean.Replace("=" & Mid(CharList, i << 1, 2), Chr(i))
            Next
            For i As Integer = 16 To 255 'tutte le altre conversioni para-Utf8
                ' From 16 upward Hex already gives two capital digits. For example, 232 gives
                ' "E8", so "=E8" becomes Chr(232).
                Clean.Replace("=" & Hex(i), Chr(i))
            Next
            Return Clean.ToString
        End If
    End Function

    ''' <summary>
    ''' Builds a sample string with characters outside ASCII and passes it through Converti from
    ''' Unicode to ASCII.
    ''' </summary>
    Private Sub StudioEncoding_Decoding()
        ' Crea la codifica Unicode.
        Dim srcEnc As System.Text.Encoding = System.Text.Encoding.Unicode

        ' Crea la codifica ASCII.
        Dim dstEnc As System.Text.Encoding = System.Text.Encoding.ASCII

        ' Codifica una stringa Unicode.
        Dim unicodeString As String = "Q è - \uc1\u8364? - " & Char.ConvertFromUtf32(&H3A0)
        Dim Stringa As String
        Stringa = Converti(unicodeString, srcEnc, dstEnc)

    End Sub

    Private Function Converti(ByVal testo As String, ByVal srcEnc As System.Text.Encoding, ByVal dstEnc As System.Text.Encoding) As String

        Dim StrBuild As New System.Text.StringBuilder
        ' The text is round-tripped through dstEnc, and characters that dstEnc cannot hold come
        ' back as "?".
        Dim ret As String = dstEnc.GetString(System.Text.Encoding.Convert(srcEnc, dstEnc, srcEnc.GetBytes(testo)))
        Dim ch As Char
        For i As Integer = 0 To ret.Length - 1
            ch = ret(i)
            ' A "?" that was not a "?" in the input marks a lost character. It is replaced by a
            ' spelled form such as "a'" or "(at)". A lost character not listed in the Select Case
            ' is dropped, because there is no Case Else.
            If ch = "?"c And ch <> testo(i) Then
                Select Case testo(i)
                    Case Chr(224) '"à"
                        StrBuild.Append("a'".ToCharArray)
                    Case Chr(232), Chr(233) '"è","é"
                        StrBuild.Append("e'".ToCharArray)
                    Case Chr(236)
                        StrBuild.Append("i'".ToCharArray)
                    Case Chr(242)
                        StrBuild.Append("o'".ToCharArray)
                    Case Chr(249)
                        StrBuild.Append("u'".ToCharArray)
                    Case "@"c
                        StrBuild.Append("(at)".ToCharArray)
                    ' 928 is the code point &H3A0, which the sample in StudioEncoding_Decoding
                    ' ends with, and it is written out as "PI".
                    Case Char.ConvertFromUtf32(928)(0)
                        StrBuild.Append("PI".ToCharArray)
                End Select
            Else
                StrBuild.Append(testo(i))
            End If
        Next
        Return StrBuild.ToString
    End Function

    Private Sub btn_help_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_help.Click
        ' Opens the gs_mail.html topic of the compiled help file, with the parent control as the
        ' owner.
        Help.ShowHelp(Me.Parent, "c:\gea.net\Help\gs_crm.chm", "gs_mail.html")
    End Sub
End Class
