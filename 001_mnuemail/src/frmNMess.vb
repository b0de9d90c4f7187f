' Composes an HTML email in a rich-text editor, sends it over SMTP, then archives it in a database
' and on disk. Each inserted picture is saved to a temporary folder, and its path is kept in
' G_immagini column 1 in the same order as the embedded objects in editBody. ConvertToHTML2 pairs
' the nth object in the text with the nth path and writes an "@@path@@" placeholder for it.
' btn_Invia_Click attaches each file inline and swaps its placeholder for a cid reference, then
' regmail stores the record and copies the body and images. Every insert or delete of a picture
' must therefore keep G_immagini and G_indimg in step with editBody.
Imports System.Net.Mail
Imports System.Net
Imports System.Data.OleDb
Imports System.IO
Imports Utility

Public Class frmNMess
    ''' <summary>
    ''' Shared loop counter used by dlgApri_FileOk and lsvAll_KeyDown, which declare no local
    ''' counter of their own.
    ''' </summary>
    Dim i As Integer
    Public P_account As String ' Indirizzo di posta elettronica del mittente
    Public P_password As String ' Password mail

    ''' <summary>
    ''' SMTP host and port passed straight to the SmtpClient constructor in btn_Invia_Click.
    ''' </summary>
    Public P_Smtp As String
    Public P_PSmtp As Integer
    ''' <summary>
    ''' Display name put on the From address and stored as the sender name in the archive row.
    ''' </summary>
    Public P_nomevis As String
    ''' <summary>
    ''' When True the send uses SSL. Credentials are set either way.
    ''' </summary>
    Public P_pwdserver As Boolean

    ''' <summary>
    ''' AZI_User is stored as MB_UTENTE and handed to the address lookup dialog. AZI_codice is
    ''' copied into G_azi when the form loads.
    ''' </summary>
    Public AZI_User As String
    Public AZI_codice As String


    ''' <summary>
    ''' Starts True and is set to False only after a message has been sent and the archive step has
    ''' returned.
    ''' </summary>
    Public P_annulla As Boolean = True
    Public P_oggetto As String 'oggetto
    Public P_CCN As String 'ccn
    Public P_DA As String 'mail mittente
    Public P_allegati As String 'path allegati
    Public P_body As String 'messaggio
    ''' <summary>
    ''' Set by regmail to the highest MB_ID read back after the insert, or 0 if that read fails. It
    ''' names the saved RTF and image copies.
    ''' </summary>
    Public P_idmail As Integer 'ID mailbox
    ''' <summary>
    ''' User and password given to the SMTP client.
    ''' </summary>
    Public P_utenete2 As String
    Public P_password2 As String
    Public P_Utmail As String 'ID utente che ha inviato

    ''' <summary>
    ''' Column 1 holds temporary image paths, with slot 0 matching the first object in the text.
    ''' Column 0 gets the caret position of each insert but is not moved when paths shift. The send
    ''' loop stops at the first empty column 1 slot, so the list must stay packed from 0.
    ''' </summary>
    Dim G_immagini(100, 100) As Object 'riga 0 posizione immagine nel testo
    ''' <summary>
    ''' Number of live entries in G_immagini. It is both the count and the next free slot.
    ''' </summary>
    Dim G_indimg As Integer
    Dim G_imgcount As Integer 'il numero delle immagini inserite: dà a ciascuna un file temporaneo suo
    ''' <summary>
    ''' Last known caret position, refreshed by key and mouse events. It is the insert point for new
    ''' pictures and the target for picture deletion.
    ''' </summary>
    Dim posiz As Integer

    Private Sub frmNMess_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

    End Sub

    Private Sub frmNMess_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' G_azi is set before assegnadir runs. regmail later builds its database path from G_dir.
        G_azi = AZI_codice
        assegnadir()
        'Font systeminstallati
        Dim fonts As New System.Drawing.Text.InstalledFontCollection()
        Dim selFont As FontFamily
        ' Fills the font box with every installed font family name.
        For Each selFont In fonts.Families
            cboFont.Items.Add(selFont.Name)
        Next
        ' Paste starts enabled only when the clipboard already holds text.
        If Clipboard.ContainsText = True Then btn_Incolla.Enabled = True
        edit_Da.Text = P_account
        edit_Oggetto.Text = P_oggetto
        edit_CCN.Text = P_CCN
        G_indimg = 0
        G_imgcount = 0
        ' Turns off the editor's built-in keyboard shortcuts. Content then enters through the
        ' toolbar paste, which accepts only text, or through mnu_insimg, which records each
        ' picture it adds.
        editBody.ShortcutsEnabled = False
    End Sub
    ''' <summary>
    ''' Builds a style from the three toggles, starting from Regular (0), and applies it with the
    ''' chosen family and size to the selection. For example, bold and underline checked give Bold
    ''' Or Underline.
    ''' </summary>
    Sub fontReg()
        ' If cboDim does not hold a number, Single.Parse throws and the selection font is left
        ' unchanged.
        On Error Resume Next
        Dim fStyle As FontStyle
        If tbGrass1.Checked = True Then fStyle = FontStyle.Bold
        If tbCors1.Checked = True Then fStyle = fStyle Or FontStyle.Italic
        If tbSott1.Checked = True Then fStyle = fStyle Or FontStyle.Underline
        editBody.SelectionFont = New Font(cboFont.Text, Single.Parse(cboDim.Text), fStyle)
    End Sub
    Private Sub editBody_KeyDown(sender As Object, e As KeyEventArgs) Handles editBody.KeyDown
        Dim i As Integer
        ' When Delete is pressed on an embedded object, counts the objects from position 0 through
        ' posiz to get its 1-based ordinal, then lets cancimg drop that path. For example, with
        ' pictures at 3 and 10, deleting the one at 10 gives pos2 = 2, so slot 1 is removed.
        If e.KeyCode = Keys.Delete Then 'Immagini
            posiz = editBody.SelectionStart
            If editBody.SelectionType <> RichTextBoxSelectionTypes.Object Then Exit Sub
            Dim pos2 As Integer = 0
            For i = 0 To posiz
                ' Each Select moves the editor's selection, so the selection is changed by the
                ' time cancimg runs.
                editBody.Select(i, 1)
                If editBody.SelectionType = RichTextBoxSelectionTypes.Object Then pos2 = pos2 + 1
            Next
            cancimg(pos2)
        End If
    End Sub
    Private Sub editBody_KeyUp(sender As Object, e As KeyEventArgs) Handles editBody.KeyUp
        ' posiz is refreshed on key up and on mouse click and mouse up, so it follows both typing
        ' and clicking.
        posiz = editBody.SelectionStart
    End Sub
    Private Sub editBody_MouseClick(sender As Object, e As MouseEventArgs) Handles editBody.MouseClick
        posiz = editBody.SelectionStart
    End Sub

    Private Sub editBody_MouseUp(sender As Object, e As MouseEventArgs) Handles editBody.MouseUp
        posiz = editBody.SelectionStart
    End Sub

    Private Sub editBody_SelectionChanged(sender As Object, e As EventArgs) Handles editBody.SelectionChanged
        ' SelectionFont is Nothing when the selection mixes fonts. Each line that reads it then
        ' fails and is skipped, while the Copy and Cut enabling below still runs.
        On Error Resume Next
        cboFont.Text = editBody.SelectionFont.Name
        cboDim.Text = Math.Round(editBody.SelectionFont.Size)
        tbGrass1.Checked = editBody.SelectionFont.Bold
        tbCors1.Checked = editBody.SelectionFont.Italic
        tbSott1.Checked = editBody.SelectionFont.Underline
        If editBody.SelectedText.Length > 0 Then
            btn_Copia.Enabled = True
            btn_Taglia.Enabled = True
        Else
            btn_Copia.Enabled = False
            btn_Taglia.Enabled = False
        End If
    End Sub

    Private Sub btn_Taglia_Click(sender As Object, e As EventArgs) Handles btn_Taglia.Click
        'taglia
        editBody.Cut()
        ' Cut and copy put text on the clipboard, so Paste becomes usable.
        btn_Incolla.Enabled = True
    End Sub

    Private Sub btn_Copia_Click(sender As Object, e As EventArgs) Handles btn_Copia.Click
        'copia
        editBody.Copy()
        btn_Incolla.Enabled = True
    End Sub

    Private Sub btn_Incolla_Click(sender As Object, e As EventArgs) Handles btn_Incolla.Click
        'incolla
        If Clipboard.ContainsText Then editBody.Paste()
    End Sub

    ''' <summary>
    ''' Unchecks every priority item except the clicked one, so at most one priority stays checked.
    ''' </summary>
    Private Sub btn_Prior_DropDownItemClicked(sender As Object, e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles btn_Prior.DropDownItemClicked
        For Each tsi As ToolStripMenuItem In btn_Prior.DropDownItems
            If tsi.Equals(e.ClickedItem) = False Then
                tsi.Checked = False
            End If
        Next
    End Sub

    Private Sub cboFont_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboFont.SelectedIndexChanged
        ' cambia stile font
        If cboFont.Focused = True Then fontReg()
    End Sub

    Private Sub cboDim_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboDim.SelectedIndexChanged
        ' cambia dimensione font
        If cboDim.Focused = True Then fontReg()
    End Sub

    Private Sub tbGrass1_Click(sender As Object, e As EventArgs) Handles tbGrass1.Click
        ' Grassetto
        fontReg()
    End Sub

    Private Sub tbCors1_Click(sender As Object, e As EventArgs) Handles tbCors1.Click
        ' Corsivo
        fontReg()
    End Sub

    Private Sub tbSott1_Click(sender As Object, e As EventArgs) Handles tbSott1.Click
        ' Sottolineato
        fontReg()
    End Sub
    Private Sub tsbAllega_Click(sender As Object, e As EventArgs) Handles btn_Allega.Click
        ' Chosen files are added to the list in dlgApri_FileOk, which runs when the dialog is
        ' confirmed.
        dlgApri.ShowDialog()
    End Sub
    Private Sub dlgApri_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles dlgApri.FileOk
        Dim itmX As ListViewItem
        ' Each file becomes a row whose text is the bare name and whose first sub-item is the full
        ' path. btn_Invia_Click reads that path for attaching and archiving.
        For i = 0 To dlgApri.FileNames.Count - 1
            itmX = New ListViewItem
            itmX.Text = IO.Path.GetFileName(dlgApri.FileNames(i))
            itmX.SubItems.Add(dlgApri.FileNames(i))
            itmX.ImageIndex = 0
            lsvAll.Items.Add(itmX)
        Next
    End Sub

    ''' <summary>
    ''' Validates recipients, builds the message with attachments, BCC, HTML body and inline
    ''' pictures, and sets credentials and priority. After the send it copies the attachments to the
    ''' archive folder and calls regmail. Errors other than an SMTP failure reach the outer Catch,
    ''' which resets the cursor and progress bar.
    ''' </summary>
    Private Sub btn_Invia_Click(sender As Object, e As EventArgs) Handles btn_Invia.Click
        Dim Parole() As String
        Dim i As Integer
        ' The client is created before the Try, so a bad host or port value is not handled by it.
        Dim SMTPclient As New SmtpClient(P_Smtp, P_PSmtp)
        Try

            ' At least one of To or BCC must be filled in. A message with only BCC is allowed.
            If Trim(edit_A.Text) = "" And Trim(edit_CCN.Text) = "" Then
                MsgBox("Manca almeno un destinatario", MsgBoxStyle.OkOnly, "")
                Exit Sub
            End If
            Me.Cursor = Cursors.WaitCursor 'Ora
            Dim mail As MailMessage
            ' The (from, to) constructor needs a non-empty To, so a BCC-only message uses the
            ' empty constructor.
            If Trim(edit_A.Text) = "" Then
                mail = New MailMessage()
            Else
                mail = New MailMessage(edit_Da.Text, edit_A.Text)
            End If
            ' Replaces the From set by the constructor so that it carries the display name.
            mail.From = New MailAddress(edit_Da.Text, P_nomevis) ' Indirizzo mittente
            pbarStatoI.Visible = True
            pbarStatoI.Value = 25
            mail.Subject = edit_Oggetto.Text
            If lsvAll.Items.Count > 0 Then
                For i = 0 To lsvAll.Items.Count - 1
                    mail.Attachments.Add(New Attachment(lsvAll.Items(i).SubItems(1).Text))
                Next
            End If
            pbarStatoI.Value = 40
            If edit_CCN.Text <> "" Then
                Dim Out As String
                Parole = Split(edit_CCN.Text, ";")
                ' Out holds the upper bound as a string, which the For converts back to a number.
                Out = Parole.Length - 1
                For i = 0 To Out
                    If Trim(Parole(i)) <> "" Then
                        mail.Bcc.Add(New MailAddress(Parole(i)))
                    End If
                Next i
            End If

            mail.IsBodyHtml = True ' [Opzionale] Abilita le formattazioni, tabelle, immagini...
            ' The HTML still contains one "@@path@@" placeholder per picture. The loop below
            ' replaces each one.
            mail.Body = ConvertToHTML2(editBody)
            Dim percor As String = ""
            For i = 0 To 99
                ' An unset slot is Nothing, and Trim gives "" for it, so the loop ends at the
                ' first free slot.
                If Trim(G_immagini(i, 1)) = "" Then Exit For 'se il campo percorso = "" esci dal for
                percor = G_immagini(i, 1)
                ' The Content-ID is the file name with its dots removed, for example "imma12_3.jpg"
                ' becomes "imma12_3jpg". The placeholder replaced below must point to the same id.
                Dim idnome As String = Path.GetFileName(percor).Replace(".", "")
                Dim attach As New Attachment(percor)
                attach.ContentDisposition.Inline = True
                attach.ContentDisposition.DispositionType = "inline" 'indica a a client che deve essere visualizzato 
                attach.ContentId = idnome 'assegnazione Id
                ' Every inline picture is labelled image/jpeg, whatever format its file was saved
                ' in.
                attach.ContentType.MediaType = "image/jpeg"
                attach.ContentType.Name = Path.GetFileName(percor) 'nome immag allegata
                mail.Attachments.Add(attach)
                Dim pathimg As String = "@@" & G_immagini(i, 1) & "@@" 'id del punto del html dove voglio caricare l'immagine lato Comm
                mail.Body = mail.Body.Replace(pathimg, "cid:" & idnome)
            Next
            pbarStatoI.Value = 50
            ' 500000 ms is 500 seconds.
            SMTPclient.Timeout = 500000 'Tempo massimo,in millesimi di secondo, di attesa della ricezione dell'SmtpServer
            ' Both branches set the same credentials. Only SSL differs.
            If P_pwdserver = True Then
                SMTPclient.EnableSsl = True
                SMTPclient.Credentials = New System.Net.NetworkCredential(P_utenete2, P_password2)
            Else
                SMTPclient.Credentials = New System.Net.NetworkCredential(P_utenete2, P_password2)
            End If
            Dim Priorita As String = "N"
            ' The first checked item in the order High, Normal, Low wins. If none is checked, the
            ' message keeps its default priority and the archive code stays "N".
            Select Case True
                Case AltaToolStripMenuItem.Checked = True
                    mail.Priority = MailPriority.High ' Alta:dell'attributo Priority è una proprietà di MailMessage e può assumere 3 valori; Normal, High, Low
                    Priorita = "A"
                Case NormaleToolStripMenuItem.Checked = True
                    mail.Priority = MailPriority.Normal ' Normale
                    Priorita = "N"
                Case BassaToolStripMenuItem.Checked = True
                    mail.Priority = MailPriority.Low ' Bassa
                    Priorita = "B"
            End Select
            pbarStatoI.Value = 75
            Try
                SMTPclient.Send(mail)
            Catch exc5 As SmtpException
                MsgBox("Errore di invio:" & Chr(13) & exc5.Message)
                pbarStatoI.Value = 0
                Me.Cursor = Cursors.Default
                Exit Sub
            End Try
            pbarStatoI.Value = 100
            Me.Cursor = Cursors.Default
            MsgBox("Messaggio inviato con successo!", vbInformation, "Esito positivo")
            pbarStatoI.Visible = False
            '---------------------------------------------------
            'REGISTRO IN ARCHIVIO DELL'AVVENUTO INVIO DEL MESSAGGIO
            '---------------------------------------------------
            Dim dtDay, dtTime, oggetto, allegati, testo As String
            dtDay = FormatDateTime(Date.Today.Date, DateFormat.GeneralDate)
            dtTime = TimeString
            testo = mail.Body.ToString()
            ' Quotes in the body are swapped for Chr(244) and Chr(245). regmail applies the same
            ' swap again.
            testo = Replace(testo, "'", Chr(244))
            testo = Replace(testo, Chr(34), Chr(245))
            allegati = ""
            For i = 0 To lsvAll.Items.Count - 1
                Parole = Split(lsvAll.Items(i).SubItems(1).Text, "\")
                oggetto = IO.Path.GetFileName(lsvAll.Items(i).SubItems(1).Text)
                ' Each attachment is copied into the archive folder under its bare name. If a file
                ' of that name exists, the copy throws, a message is shown, and the path is still
                ' recorded.
                oggetto = "c:\brinebex.net\email\allegati\" & Trim(oggetto)
                Try
                    My.Computer.FileSystem.CopyFile(lsvAll.Items(i).SubItems(1).Text, oggetto)
                Catch ex As Exception
                    MsgBox(" File:" & oggetto & " esistnte nella cartella allegati")
                End Try
                ' The list is ";"-terminated, for example "...\a.pdf;...\b.doc;".
                allegati = allegati & oggetto & ";"
            Next
            ' The To field is passed as mb_cc, so it lands in MB_CC. BCC lands in MB_CCN.
            regmail(P_nomevis, edit_Da.Text, dtDay, dtTime, edit_Oggetto.Text, edit_A.Text, edit_CCN.Text, allegati, Priorita, testo, "INVIATA")
            P_annulla = False
        Catch ex As Exception
            pbarStatoI.Visible = False
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Errore")
        End Try
    End Sub

    ''' <summary>
    ''' Opens the Jet database CRMDB.MDB in G_dir, inserts one MAILBOX row, and reads back the
    ''' highest MB_ID into P_idmail. It then saves the editor as RTF and copies each temporary
    ''' picture under names built from that id. The temporary files are deleted last.
    ''' </summary>
    Private Sub regmail(mb_nome As String, mb_da As String, mb_giorno As String, mb_ora As String, mb_oggetto As String, mb_cc As String, mb_ccn As String,
                        mb_allegati As String, mb_prio As String, mb_corpo As String, mb_tipo As String)

        Dim i As Integer
        Dim DBcnn As New OleDbConnection
        DBcnn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
        Dim DBcmd As OleDbCommand
        Dim tb1 As String = ""
        ' Open is outside any local Try, so a failure here reaches btn_Invia_Click's outer Catch.
        DBcnn.Open()
        Try
            DBcnn.InitializeLifetimeService()
        Catch
            MsgBox(">>> " & Err.Description)
        End Try
        DBcmd = New OleDbCommand(tb1, DBcnn)
        Dim rec_casse As New ArrayList
        Dim rec_email As New ArrayList
        Dim strSQL, oggetto As String
        strSQL = ""
        Try
            strSQL = "INSERT INTO MAILBOX(MB_UTENTE, MB_ACCOUNT, MB_DAA, MB_NOME, MB_DATA, MB_ORA, MB_OGGETTO,"
            strSQL = strSQL + "MB_CC, MB_CCN, MB_ALLEGATI, MB_PRIORITA, MB_BODY, EM_TIPO) VALUES "
            ' OleDb binds "?" markers by position. The AddWithValue calls must follow the column
            ' order, and their names are ignored.
            strSQL += "(?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
            DBcmd.Parameters.AddWithValue("@MB_UTENTE", Trim(AZI_User))
            DBcmd.Parameters.AddWithValue("@MB_ACCOUNT", Trim(edit_Da.Text))
            DBcmd.Parameters.AddWithValue("@MB_DAA", Trim(mb_da))
            DBcmd.Parameters.AddWithValue("@MB_NOME", Trim(mb_nome))
            DBcmd.Parameters.AddWithValue("@MB_DATA", Trim(mb_giorno))
            DBcmd.Parameters.AddWithValue("@MB_ORA", Trim(mb_ora))
            oggetto = Trim(mb_oggetto)
            DBcmd.Parameters.AddWithValue("@MB_OGGETTO", Trim(oggetto))
            DBcmd.Parameters.AddWithValue("@MB_CC", Trim(mb_cc))
            DBcmd.Parameters.AddWithValue("@MB_CCN", Trim(mb_ccn))
            DBcmd.Parameters.AddWithValue("@MB_ALLEGATI", Trim(mb_allegati))
            DBcmd.Parameters.AddWithValue("@MB_PRIORITA", Trim(mb_prio))
            oggetto = mb_corpo
            oggetto = Replace(oggetto, "'", Chr(244))
            oggetto = Replace(oggetto, Chr(34), Chr(245))
            ' If() turns a Nothing body into an empty string.
            DBcmd.Parameters.AddWithValue("@MB_BODY", If(oggetto, ""))
            DBcmd.Parameters.AddWithValue("@EM_TIPO", Trim(mb_tipo))
            DBcmd.CommandText = strSQL
            DBcmd.ExecuteNonQuery()
            Threading.Thread.Sleep(100)
            System.Windows.Forms.Application.DoEvents()
        Catch ex As Exception
            ' On insert failure the connection is closed and nothing is saved to disk. P_idmail
            ' keeps its previous value.
            MessageBox.Show("Errore: " & Chr(13) & Err.Description)
            MsgBox(strSQL)
            DBcnn.Close()
            Exit Sub
        End Try
        '--------------------------------------------------

        DBcmd.Parameters.Clear()
        ' The first row of a descending sort has the highest MB_ID, which is taken as the id of
        ' the row just inserted.
        tb1 = "select ALL * from mailbox  ORDER BY MB_ID desc"
        DBcmd.CommandText = tb1

        Dim DBread As OleDbDataReader
        DBread = DBcmd.ExecuteReader
        Try
            While DBread.Read
                P_idmail = DBread("MB_ID")
                Exit While
            End While
        Catch ex As Exception
            ' A read failure leaves P_idmail at 0, so the files below are named with id 0.
            P_idmail = 0
        End Try
        DBcmd.Dispose()
        DBread.Close()
        DBread.Dispose()
        '----------------------------------------------chiude DATABASE
        DBcnn.Close()
        oggetto = "000000" & P_idmail.ToString
        ' Keeps the last six characters. For id 42, "0000000042" gives "000042.rtf".
        oggetto = Mid(oggetto, Len(oggetto) - 6 + 1, 6) & ".rtf"
        editBody.SaveFile("C:\brinebex.net\email\testo\" & oggetto, RichTextBoxStreamType.RichText)
        'salvataggio immagini
        Dim est As String
        ' For id 42, "I0000042" trimmed to its last six gives "000042". Adding the temporary name,
        ' such as "imma12_3.jpg", gives "000042imma12_3.jpg" in the img folder.
        For i = 0 To G_indimg - 1
            oggetto = "I00000" & P_idmail.ToString
            oggetto = Mid(oggetto, Len(oggetto) - 6 + 1, 6)
            est = G_immagini(i, 1)
            ' The folder "C:\brinebex.net\email\tmp\" is 26 characters, so the file name starts at 27.
            est = Mid(est, 27, Len(est) - 26)
            oggetto = oggetto & est
            My.Computer.FileSystem.CopyFile(G_immagini(i, 1), "c:\brinebex.net\email\img\" & oggetto)
        Next i
        ' Temporary pictures are deleted only after all of them have been copied. Delete errors
        ' are ignored, and G_immagini itself is not cleared.
        For i = 0 To G_indimg - 1
            Try
                My.Computer.FileSystem.DeleteFile(G_immagini(i, 1))
            Catch Exdel As Exception

            End Try
        Next i

    End Sub
    ''' <summary>
    ''' Delete removes every selected attachment row.
    ''' </summary>
    Private Sub lsvAll_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lsvAll.KeyDown
        'cancella allegato premendo CANC sulla riga del relativo allegato
        If lsvAll.SelectedItems.Count > 0 And e.KeyCode = Keys.Delete Then
            ' Works from the last selected item back to the first, because each Remove shrinks
            ' SelectedItems and would shift later indexes.
            i = lsvAll.SelectedItems.Count - 1 'annullo tutti gli items selezionati nel caso sia possibile avere più allegati da cancellare
            Do While i >= 0
                lsvAll.SelectedItems(i).Remove()
                i = i - 1
            Loop
        End If
    End Sub

    Private Sub edit_A_Enter(sender As Object, e As EventArgs) Handles edit_A.Enter
        ' Shows the F3 hint while the To field has focus. Leaving the field puts the current date
        ' back.
        stb00.Panels.Item(1).Text = "F3 - Ricerca"
    End Sub

    ''' <summary>
    ''' F3 opens the contact lookup. Its main address replaces the To field, and each non-blank
    ''' extra address P_email1 to P_email3 is appended to BCC, with ";" added only when BCC already
    ''' has text.
    ''' </summary>
    Private Sub edit_A_KeyDown(sender As Object, e As KeyEventArgs) Handles edit_A.KeyDown
        If e.KeyCode = Keys.F3 Then
            Dim Address As New Utility.Dia_ricprosp
            Address = New Utility.Dia_ricprosp
            Address.P_codcli = 0
            Address.AZI_codice = AZI_codice
            Address.AZI_user = AZI_User
            Address.ShowDialog()
            edit_A.Text = Address.P_email
            If Trim(Address.P_email1) <> "" Then
                If Trim(edit_CCN.Text) = "" Then
                    edit_CCN.Text = Address.P_email1
                Else
                    edit_CCN.Text = edit_CCN.Text & ";" & Address.P_email1
                End If

            End If
            If Trim(Address.P_email2) <> "" Then
                If Trim(edit_CCN.Text) = "" Then
                    edit_CCN.Text = Address.P_email2
                Else
                    edit_CCN.Text = edit_CCN.Text & ";" & Address.P_email2
                End If

            End If
            If Trim(Address.P_email3) <> "" Then
                If Trim(edit_CCN.Text) = "" Then
                    edit_CCN.Text = Address.P_email3
                Else
                    edit_CCN.Text = edit_CCN.Text & ";" & Address.P_email3
                End If

            End If
        End If
    End Sub

    Private Sub edit_A_Leave(sender As Object, e As EventArgs) Handles edit_A.Leave
        stb00.Panels.Item(1).Text = Now.Date
    End Sub

    Private Sub edit_A_TextChanged(sender As Object, e As EventArgs) Handles edit_A.TextChanged

    End Sub

    Private Sub lsvAll_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lsvAll.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Same lookup as for To, except that the main address is appended to BCC too. A blank P_email
    ''' adds an empty piece, which btn_Invia_Click skips.
    ''' </summary>
    Private Sub edit_CCN_KeyDown(sender As Object, e As KeyEventArgs) Handles edit_CCN.KeyDown
        If e.KeyCode = Keys.F3 Then
            Dim Address As New Utility.Dia_ricprosp
            Address = New Utility.Dia_ricprosp
            Address.P_codcli = 0
            Address.AZI_codice = AZI_codice
            Address.AZI_user = AZI_User
            Address.ShowDialog()

            If Trim(edit_CCN.Text) = "" Then
                edit_CCN.Text = Address.P_email
            Else
                edit_CCN.Text = edit_CCN.Text & ";" & Address.P_email
            End If

            If Trim(Address.P_email1) <> "" Then
                If Trim(edit_CCN.Text) = "" Then
                    edit_CCN.Text = Address.P_email1
                Else
                    edit_CCN.Text = edit_CCN.Text & ";" & Address.P_email1
                End If

            End If
            If Trim(Address.P_email2) <> "" Then
                If Trim(edit_CCN.Text) = "" Then
                    edit_CCN.Text = Address.P_email2
                Else
                    edit_CCN.Text = edit_CCN.Text & ";" & Address.P_email2
                End If

            End If
            If Trim(Address.P_email3) <> "" Then
                If Trim(edit_CCN.Text) = "" Then
                    edit_CCN.Text = Address.P_email3
                Else
                    edit_CCN.Text = edit_CCN.Text & ";" & Address.P_email3
                End If

            End If
        End If
    End Sub

    ''' <summary>
    ''' Loads a picture file and pastes it at the caret through the clipboard. It saves a copy under
    ''' a generated name in the temporary folder, then inserts that path into G_immagini at the
    ''' picture's ordinal place among the objects in the text.
    ''' </summary>
    Private Sub mnu_insimg_Click(sender As Object, e As EventArgs) Handles mnu_insimg.Click
        Dim i As Integer
        Dim img As Bitmap
        Dim posizimm As Integer = 0
        Dim esten As String 'variabile x esten img
        Dim formato As System.Drawing.Imaging.ImageFormat
        Dim strapp, nomeimg As String

        apri_img.FileName = ""
        apri_img.ShowDialog()
        If apri_img.FileName = "" Then Exit Sub
        Try
            img = New Bitmap(apri_img.FileName)
        Catch
            MsgBox("File non valido", MsgBoxStyle.OkOnly, "")
            Exit Sub
        End Try
        ' The clipboard's previous content is replaced by the picture and is not restored.
        Clipboard.Clear()
        Clipboard.SetDataObject(img)
        editBody.Paste()
        Dim pw As New PictureBox
        'add miniatura
        With pw
            ' Column 0 is written at the next free slot before the paths are shifted, so it does
            ' not move with them.
            G_immagini(G_indimg, 0) = posiz
            nomeimg = apri_img.SafeFileName
            ' The temporary name is "imma" plus the caret position, "_", the number of pictures
            ' inserted so far and the last four characters of the file name. For example
            ' "foto.jpg" at position 12, as the third picture, gives "imma12_3.jpg".
            nomeimg = Mid(nomeimg, Len(nomeimg) - 3, 4)
            strapp = posiz.ToString
            strapp = Trim(strapp)
            ' G_imgcount only grows, so two pictures inserted at the same caret position still get
            ' different names.
            G_imgcount = G_imgcount + 1
            nomeimg = "imma" & strapp & "_" & G_imgcount & nomeimg
            .Image = img ' the picture put on the clipboard: Mono's clipboard holds none
            esten = apri_img.SafeFileName
            ' esten is the file name's extension in lower case. For example "FOTO.JPEG" gives
            ' "jpeg". If no branch matches, nothing is saved.
            esten = LCase(Mid(esten, InStrRev(esten, ".") + 1))
            Try
                ' formato is set here, but the save below picks the format again from esten.
                If esten = "jpg" Or esten = "jpeg" Then formato = Imaging.ImageFormat.Jpeg
                If esten = "png" Then formato = Imaging.ImageFormat.Png
                If esten = "bmp" Then formato = Imaging.ImageFormat.Bmp
                If esten = "emf" Then formato = Imaging.ImageFormat.Emf
                If esten = "exif" Then formato = Imaging.ImageFormat.Exif
                If esten = "gif" Then formato = Imaging.ImageFormat.Gif
                If esten = "icon" Or esten = "ico" Then formato = Imaging.ImageFormat.Icon
                If esten = "tiff" Then formato = Imaging.ImageFormat.Tiff
                If esten = "wmf" Then formato = Imaging.ImageFormat.Wmf
            Catch
                MsgBox("File non supportato", MsgBoxStyle.OkOnly, "")
                Exit Sub
            End Try
            Try
                If esten = "jpg" Or esten = "jpeg" Then .Image.Save("C:\brinebex.net\email\tmp\" & nomeimg, Imaging.ImageFormat.Jpeg)
                If esten = "png" Then .Image.Save("C:\brinebex.net\email\tmp\" & nomeimg, Imaging.ImageFormat.Png)
                If esten = "bmp" Then .Image.Save("C:\brinebex.net\email\tmp\" & nomeimg, Imaging.ImageFormat.Bmp)
                If esten = "emf" Then .Image.Save("C:\brinebex.net\email\tmp\" & nomeimg, Imaging.ImageFormat.Emf)
                If esten = "exif" Then .Image.Save("C:\brinebex.net\email\tmp\" & nomeimg, Imaging.ImageFormat.Exif)
                If esten = "gif" Then .Image.Save("C:\brinebex.net\email\tmp\" & nomeimg, Imaging.ImageFormat.Gif)
                If esten = "icon" Or esten = "ico" Then .Image.Save("C:\brinebex.net\email\tmp\" & nomeimg, Imaging.ImageFormat.Icon)
                If esten = "tiff" Then .Image.Save("C:\brinebex.net\email\tmp\" & nomeimg, Imaging.ImageFormat.Tiff)
                If esten = "wmf" Then .Image.Save("C:\brinebex.net\email\tmp\" & nomeimg, Imaging.ImageFormat.Wmf)
            Catch
                ' If the save fails, any existing file of that name is deleted and the save is
                ' tried once more. A second failure is not caught here.
                My.Computer.FileSystem.DeleteFile("C:\brinebex.net\email\tmp\" & nomeimg)
                If esten = "jpg" Or esten = "jpeg" Then .Image.Save("C:\brinebex.net\email\tmp\" & nomeimg, Imaging.ImageFormat.Jpeg)
                If esten = "png" Then .Image.Save("C:\brinebex.net\email\tmp\" & nomeimg, Imaging.ImageFormat.Png)
                If esten = "bmp" Then .Image.Save("C:\brinebex.net\email\tmp\" & nomeimg, Imaging.ImageFormat.Bmp)
                If esten = "emf" Then .Image.Save("C:\brinebex.net\email\tmp\" & nomeimg, Imaging.ImageFormat.Emf)
                If esten = "exif" Then .Image.Save("C:\brinebex.net\email\tmp\" & nomeimg, Imaging.ImageFormat.Exif)
                If esten = "gif" Then .Image.Save("C:\brinebex.net\email\tmp\" & nomeimg, Imaging.ImageFormat.Gif)
                If esten = "icon" Or esten = "ico" Then .Image.Save("C:\brinebex.net\email\tmp\" & nomeimg, Imaging.ImageFormat.Icon)
                If esten = "tiff" Then .Image.Save("C:\brinebex.net\email\tmp\" & nomeimg, Imaging.ImageFormat.Tiff)
                If esten = "wmf" Then .Image.Save("C:\brinebex.net\email\tmp\" & nomeimg, Imaging.ImageFormat.Wmf)
            End Try

        End With
        pw.Dispose()
        posizimm = 0
        Dim appoggio As String = "C:\brinebex.net\email\tmp\" & nomeimg
        Dim appoggio2 As Object
        ' At the start, the new path goes to slot 0 and each existing path rotates up one through
        ' appoggio. For example, [A,B] with new N becomes [N,A,B].
        If posiz = 0 Then 'All'inizio 
            For i = 0 To G_indimg - 1
                appoggio2 = G_immagini(i, 1)
                G_immagini(i, 1) = appoggio
                appoggio = appoggio2
            Next i
            G_indimg = G_indimg + 1
            G_immagini(G_indimg - 1, 1) = appoggio
            Exit Sub
        End If
        ' At the last position, the path is simply appended.
        If posiz = editBody.TextLength - 1 Then 'alla fine
            G_immagini(G_indimg, 1) = appoggio
            G_indimg = G_indimg + 1
            Exit Sub
        End If
        posizimm = 0
        ' Counts the objects before the caret. The pasted picture now sits at posiz, so the count
        ' is its 0-based slot.
        For i = 1 To posiz 'quante img prime posizim
            editBody.Select(i - 1, 1)
            If editBody.SelectionType = RichTextBoxSelectionTypes.Object Then posizimm = posizimm + 1
        Next i
        If posizimm = 0 Then 'inserisci all'inizio
            For i = 0 To G_indimg - 1
                appoggio2 = G_immagini(i, 1)
                G_immagini(i, 1) = appoggio
                appoggio = appoggio2
            Next i
            G_indimg = G_indimg + 1
            G_immagini(G_indimg - 1, 1) = appoggio
            Exit Sub
        End If
        ' Shifts from that slot upward. For example, [A,B,C] with posizimm = 1 becomes [A,N,B,C].
        If posizimm > 0 And posizimm < G_indimg Then 'in mezzo
            For i = posizimm To G_indimg - 1 'mettere dopo posiz (01) fino fine img 
                appoggio2 = G_immagini(i, 1)
                G_immagini(i, 1) = appoggio
                appoggio = appoggio2
            Next i
            G_indimg = G_indimg + 1
            G_immagini(G_indimg - 1, 1) = appoggio
        End If
        ' If every existing picture comes before the caret, the path is appended.
        If posizimm = G_indimg Then 'alla fine
            G_indimg = G_indimg + 1
            G_immagini(G_indimg - 1, 1) = appoggio
        End If

    End Sub

    Function ConvertToHTML2(Box As RichTextBox) As String
        Dim i As Integer
        Dim cc As Color
        Dim bld, corz As Boolean
        Dim fnt As String
        Dim sz As Short

        ' Empty text gives an empty body, with no HTML wrapper at all.
        If Box.Text.Length = 0 Then Return ""

        Dim htmlTxt As String
        Dim iniz1 As Long = 0
        Dim fine1 As Long

        fine1 = Box.TextLength
        Box.Select(0, 1)
        cc = Box.SelectionColor
        ' Colours are written by their known-colour name. For example, Color.Red gives "Red", and
        ' a colour with no known name gives "0".
        Dim ccHtml As String = cc.ToKnownColor().ToString
        bld = Box.SelectionFont.Bold
        corz = Box.SelectionFont.Italic
        fnt = Box.SelectionFont.FontFamily.Name
        ' sz is a Short, so a fractional size is rounded when stored.
        sz = Box.SelectionFont.Size
        htmlTxt = ""
        htmlTxt = htmlTxt + "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.0 Transitional//EN """"http://www.w3.org/TR/xhtml1/DTD/xhtml1-transitional.dtd""> "
        htmlTxt = htmlTxt + Chr(13)
        htmlTxt = htmlTxt + "<html xmlns=""http://www.w3.org/1999/xhtml"" >"
        htmlTxt = htmlTxt + Chr(13)
        htmlTxt = htmlTxt + "<body>"
        htmlTxt = htmlTxt + Chr(13)
        htmlTxt = htmlTxt + "<span style=""font-family: " & fnt & "; font-size: " & sz & "pt; color: " & ccHtml & """>"

        If bld = True Then htmlTxt = htmlTxt + "<b>"
        If corz = True Then htmlTxt = htmlTxt + "<i>"
        Dim p1 As Integer = 0
        For i = 1 To Box.Text.Length
            Dim colvecchio As Color
            Dim strimg As String
            Box.Select(i - 1, 1)  'carattere
            ' A line feed writes "<br/>", and the character itself is still appended below.
            If Box.Text.Substring(i - 1, 1) = Convert.ToChar(10) Then
                htmlTxt = htmlTxt + "<br/>"
            End If
            strimg = ""
            If Box.SelectionType = RichTextBoxSelectionTypes.Object Then
                strimg = G_immagini(p1, 1)
                MsgBox(">>> " & G_immagini(p1, 1) & Chr(13) & strimg)
                htmlTxt = htmlTxt + "<img src=""@@" & strimg & "@@"" alt="""">"
                p1 = p1 + 1
            End If

            colvecchio = Box.SelectionColor
            If Not (colvecchio.ToKnownColor().ToString = ccHtml) Or Not (Box.SelectionFont.FontFamily.Name = fnt) Or Not (Box.SelectionFont.Size = sz) Then 'se cambia qualcosa nel tag scrivi rigaspan iniziale
                strimg = ""
                strimg = strimg + "</span><span style=""font-family: " & Box.SelectionFont.FontFamily.Name & "; font-size: " & Box.SelectionFont.Size & "pt; color: " & colvecchio.ToKnownColor().ToString & """>"
                ' Commas become dots, so a size such as "10,5pt" under a comma-decimal culture is
                ' written "10.5pt".
                strimg = Replace(strimg, ",", ".")
                htmlTxt = htmlTxt + strimg
            End If
            If Box.SelectionFont.Bold <> bld Then
                If Box.SelectionFont.Bold = False Then htmlTxt = htmlTxt + "</b>" Else htmlTxt = htmlTxt + "<b>"
            End If
            If Box.SelectionFont.Italic <> corz Then
                If Box.SelectionFont.Italic = False Then htmlTxt = htmlTxt + "</i>" Else htmlTxt = htmlTxt + "<i>"
            End If
            ' Each space becomes " &nbsp; " so that runs of spaces survive HTML whitespace
            ' collapsing.
            If Box.Text.Substring(i - 1, 1) = " " Then
                htmlTxt = htmlTxt + " &nbsp; "
            Else
                htmlTxt = htmlTxt + Mid(Box.Text, i, 1)
            End If
            cc = Box.SelectionColor
            ccHtml = cc.ToKnownColor().ToString
            bld = Box.SelectionFont.Bold
            corz = Box.SelectionFont.Italic
            fnt = Box.SelectionFont.FontFamily.Name
            sz = Box.SelectionFont.Size
        Next
        If bld = True Then htmlTxt = htmlTxt + ""
        If corz = True Then htmlTxt = htmlTxt + ""
        htmlTxt = htmlTxt + "</span>"
        htmlTxt = htmlTxt + "<br/>"
        htmlTxt = htmlTxt + Chr(13)
        htmlTxt = htmlTxt + "</body>"
        htmlTxt = htmlTxt + Chr(13)
        htmlTxt = htmlTxt + "</html>"
        ' Selects the whole text from position 0, so the caller sees everything selected
        ' afterwards.
        Box.Select(iniz1, fine1)

        Return (htmlTxt)
    End Function
    '
    Private Sub mnu_cancimg_Click(sender As Object, e As EventArgs) Handles mnu_cancimg.Click
        ' Removes the selected picture. At the last position it drops the last path. In the middle
        ' it counts the objects before posiz to find the slot and shifts later paths down. At
        ' position 0 it shifts from slot 0. Each case cuts the object and clears the clipboard.
        Dim pos2 As Integer
        Dim index, i As Integer

        If editBody.SelectionLength <= 0 Then Exit Sub
        If editBody.SelectionType <> RichTextBoxSelectionTypes.Object Then Exit Sub
        pos2 = posiz 'posiz è il punto in cui è stato cliccato l'oggetto oppure in cui è posizionato il cursore
        index = 0
        ' Caret on the last character, and not at the start, means the last path in the list is
        ' removed.
        If pos2 + 1 = editBody.TextLength And pos2 <> 0 Then
            'CASO 1 : LA CANCELLO L'ULTIMA DELLA LISTA
            G_immagini(G_indimg - 1, 1) = "" 'svuoto l'elemento che verrà tagliato
            G_indimg = G_indimg - 1

            editBody.Select(posiz, 1)
            editBody.Cut()
            Clipboard.Clear()
            editBody.DeselectAll()
            Exit Sub
        End If
        If pos2 > 0 And pos2 <= editBody.TextLength - 1 Then
            'CASO 2 : ANCHE VERSO LA FINE MA CHE NON PUO' ESSERE L'ULTIMA img
            For i = 0 To pos2 - 1
                editBody.Select(i, 1)
                If editBody.SelectionType = RichTextBoxSelectionTypes.Object Then
                    index = index + 1
                End If
            Next
            G_immagini(index, 1) = ""
            For pos2 = index To G_indimg
                G_immagini(pos2, 1) = G_immagini(pos2 + 1, 1)
            Next pos2
            G_indimg = G_indimg - 1
            editBody.Select(posiz, 1)
            editBody.Cut()
            Clipboard.Clear()
            editBody.DeselectAll()
            Exit Sub
        End If
        If posiz = 0 Then
            index = 0
            G_immagini(index, 1) = ""
            For pos2 = index To G_indimg
                G_immagini(pos2, 1) = G_immagini(pos2 + 1, 1)
            Next pos2
            G_indimg = G_indimg - 1
            editBody.Select(posiz, 1)
            editBody.Cut()
            Clipboard.Clear()
            editBody.DeselectAll()
            Exit Sub
        End If
        editBody.Select(posiz, 1)
        editBody.Cut()
        Clipboard.Clear()
        editBody.DeselectAll() 'deseleziona tutto nel componente editBody
    End Sub
    ''' <summary>
    ''' ni is a 1-based ordinal. The paths from slot ni-1 on move down one, the count drops, and
    ''' every slot from the new count to 99 is blanked. For example, [A,B,C] with ni = 2 becomes
    ''' [A,C] with G_indimg = 2.
    ''' </summary>
    Private Sub cancimg(ni As Integer)
        Dim i As Integer
        For i = ni - 1 To G_indimg - 1
            G_immagini(i, 1) = G_immagini(i + 1, 1)
        Next i
        G_indimg = G_indimg - 1
        For i = G_indimg To 99
            G_immagini(i, 1) = ""
        Next
    End Sub

    Private Sub btn_help_Click(sender As Object, e As EventArgs) Handles btn_help.Click
        ' Opens the compiled help file on drive C at the email topic.
        Help.ShowHelp(Parent, "c:\brinebex.net\Help\gs_crm.chm", "gs_email.html")
    End Sub

End Class
