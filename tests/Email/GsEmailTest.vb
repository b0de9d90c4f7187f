Imports System.Net.Mail
Imports System.Reflection

''' <summary>gs_mail_file ("GS_Email" of the CRM menu GS_mail): sending, receiving, reading and deleting mail.</summary>
Public Class GsEmailTest
    Inherits EmailTest

    ''' <summary>The server runs, the seed user has one account on it, and GS_Email opens as CRM opens it.</summary>
    Private Function Open(Optional ByVal porta As Integer = 0) As mnu_email.gs_mail_file
        StartServer()
        VerificaDb()
        Account(Indirizzo, "Io", porta)
        Dim f As mnu_email.gs_mail_file = Apri(Of mnu_email.gs_mail_file)()
        Assert.Equal(Indirizzo, Ctl(f, "emaillist").Text)
        Return f
    End Function

    ''' <summary>The user clicks the grid's first row; returns the message boxes shown.</summary>
    Private Function Click(ByVal f As mnu_email.gs_mail_file) As List(Of String)
        Dim grid As DataGridView = Ctl(f, "grd_mail")
        grid.CurrentCell = grid("MBOGGETTO", 0)
        Return Ui.Run(Sub() Raise(f, "grd_mail_CellClick", New DataGridViewCellEventArgs(grid.CurrentCell.ColumnIndex, 0)))
    End Function

    ''' <summary>
    ''' The file dialog that a form has open: the file is chosen and Apri pressed, once the dialog has drawn the
    ''' thumbnails of the folder's pictures (Mono's dialog hangs if it closes while it draws one).
    ''' </summary>
    Private Shared Sub Choose(ByVal dialog As FileDialog, ByVal file As String)
        Dim drawn As Date = Now.AddSeconds(0.5)
        Do While Now < drawn : Application.DoEvents() : Loop
        dialog.FileName = file
        CType(GetType(FileDialog).GetField("form", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dialog), Form).DialogResult = DialogResult.OK
    End Sub

    <Fact>
    Public Sub SendsWithAnAttachmentAndAPictureAndListsItAsSent()
        Dim f As mnu_email.gs_mail_file = Open()
        File.WriteAllText("offerta.txt", "listino")
        Call New Drawing.Bitmap(8, 8).Save("foto.png", Drawing.Imaging.ImageFormat.Png)
        Call New Drawing.Bitmap(8, 8).Save("LOGO.JPEG", Drawing.Imaging.ImageFormat.Jpeg)
        Call New Drawing.Bitmap(16, 16).Save("mappa.png", Drawing.Imaging.ImageFormat.Png)
        Dim sent As List(Of String) = Nothing
        Dim texts As List(Of String) = Ui.Run(Sub() Premi(f, "btn_nuovo"), DialogResult.OK,
            Sub(d As Form)
                Ctl(d, "edit_A").Text = "tu@example.com"
                Ctl(d, "edit_Oggetto").Text = "Offerta"
                Ctl(d, "editBody").Text = "Ecco il listino"
                Dim allega As OpenFileDialog = Componente(d, "dlgApri")
                allega.FileName = Path.Combine(Root, "offerta.txt")
                GetType(FileDialog).GetMethod("OnFileOk", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(allega, New Object() {New ComponentModel.CancelEventArgs()})
                ' Three pictures at the same caret position, each with its own file.
                For Each img As String In {"foto.png", "LOGO.JPEG", "mappa.png"}
                    Ui.Run(Sub() Componente(d, "mnu_insimg").PerformClick(), DialogResult.OK, Sub(x) Choose(Componente(d, "apri_img"), Path.Combine(Root, img)))
                Next
                sent = Ui.Run(Sub() Premi(d, "btn_Invia"))
            End Sub)
        Assert.Empty(texts)
        Assert.Equal({"Messaggio inviato con successo!"}, sent)

        ' The server holds the message, with the file attached and the picture inline.
        Dim mail As String = File.ReadAllText(Held("tu@example.com").Single())
        Assert.Contains("Subject: Offerta", mail)
        Assert.Contains("From: ""Io"" <io@example.com>", mail)
        Assert.Contains("filename=offerta.txt", mail)
        Assert.Equal(3, Text.RegularExpressions.Regex.Matches(mail, "content-disposition: inline").Count)
        Assert.Equal(3, Text.RegularExpressions.Regex.Matches(mail, "content-id: <[^>]*>", Text.RegularExpressions.RegexOptions.IgnoreCase).Cast(Of Text.RegularExpressions.Match)().Select(Function(m) m.Value).Distinct().Count())
        Dim t As DataTable = Rows(Crmdb, "SELECT MB_UTENTE, MB_ACCOUNT, MB_DAA, MB_OGGETTO, MB_CC, MB_ALLEGATI, EM_TIPO FROM MAILBOX")
        Assert.Equal(New Object() {"admin", Indirizzo, Indirizzo, "Offerta", "tu@example.com", "c:\brinebex.net\email\allegati\offerta.txt;", "INVIATA"}, t.Rows(0).ItemArray)
        ' The pictures are kept under the message's id, in the folder img.
        Assert.Equal(3, Directory.GetFiles(Root).Count(Function(n) Path.GetFileName(n).StartsWith("c:\brinebex.net\email\img\000001imma")))

        ' Posta inviata lists it; a click shows it, its text read back from the file the sending saved.
        ' A row saved without a CCN (null) shows an empty one.
        Exec(Crmdb, "UPDATE MAILBOX SET MB_CCN = NULL")
        Dim tree As TreeView = Ctl(f, "mnu_mail")
        tree.SelectedNode = tree.Nodes(0).Nodes(1)
        Assert.Equal(1, CType(Ctl(f, "grd_mail"), DataGridView).RowCount)
        Assert.Empty(Click(f))
        Assert.Equal(New String() {"Io", Indirizzo, "Offerta", "", "c:\brinebex.net\email\allegati\offerta.txt"},
                     {Ctl(f, "lbl_MItt").Text, Ctl(f, "lbl_Mitmail").Text, Ctl(f, "txtOg").Text, Ctl(f, "txtDest").Text, CType(Ctl(f, "lsvAll"), ListView).Items(0).Text})
    End Sub

    <Fact>
    Public Sub AMailThatCannotBeRecordedLeavesTheTextOfThePreviousOneAlone()
        Dim f As mnu_email.gs_mail_file = Open()
        For Each testo As String In {"Primo", "Secondo"}
            Using cn As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Crmdb)
                ' While the second mail is recorded another station holds the database for writing.
                If testo = "Secondo" Then cn.Open() : cn.BeginTransaction()
                Ui.Run(Sub() Premi(f, "btn_nuovo"), DialogResult.OK,
                    Sub(d As Form)
                        Ctl(d, "edit_A").Text = "tu@example.com"
                        Ctl(d, "editBody").Text = testo
                        Ui.Run(Sub() Premi(d, "btn_Invia"))
                    End Sub)
            End Using
        Next
        Assert.Equal(2, Held("tu@example.com").Length)
        Assert.Equal(1, Rows(Crmdb, "SELECT * FROM MAILBOX").Rows.Count)
        Assert.Contains("Primo", File.ReadAllText("C:\brinebex.net\email\testo\000001.rtf"))
    End Sub

    <Fact>
    Public Sub ReceivesTwoMessagesThenShowsAndDeletesOne()
        Dim f As mnu_email.gs_mail_file = Open()
        Dim smtp As New SmtpClient("127.0.0.1", SmtpPort)
        smtp.Send(New MailMessage(New MailAddress("mario@example.com", "Mario Rossi"), New MailAddress(Indirizzo)) With {
                  .Subject = "Preventivo", .Body = "<html><body>Buongiorno</body></html>", .IsBodyHtml = True})
        smtp.Send(New MailMessage("bianchi@example.com", Indirizzo, "Però grazie", "A presto"))

        Assert.Empty(Ui.Run(Sub() Premi(f, "btn_ricevi")))
        Assert.Equal("N° messaggi: 2", CType(Componente(f, "slblMess"), StatusBarPanel).Text)
        Dim t As DataTable = Rows(Crmdb, "SELECT TRIM(MB_NOME), MB_DAA, MB_OGGETTO, MB_DATA, MB_BODY FROM MAILBOX WHERE EM_TIPO = 'ARRIVATA' AND MB_ACCOUNT = ? ORDER BY MB_OGGETTO", Indirizzo)
        Assert.Equal(2, t.Rows.Count)
        Assert.Equal(New Object() {"bianchi@example.com", "", "Però grazie", Today, "A presto"}, t.Rows(0).ItemArray)
        Assert.Equal(New Object() {"Mario Rossi", "mario@example.com", "Preventivo", Today, "<html><body>Buongiorno</body></html>"}, t.Rows(1).ItemArray)

        ' A click shows the sender and the subject (a received message has no text file to show).
        Dim grid As DataGridView = Ctl(f, "grd_mail")
        Assert.Equal(2, grid.RowCount)
        Assert.Equal({"Testo email cancellato"}, Click(f))
        Assert.Equal(New String() {"Mario Rossi ", "mario@example.com", "Preventivo"}, {Ctl(f, "lbl_MItt").Text, Ctl(f, "lbl_Mitmail").Text, Ctl(f, "txtOg").Text})

        ' visMess shows a message of the server by its number.
        Assert.Empty(Ui.Run(Sub() f.visMess(2)))
        Assert.Equal(New String() {"bianchi@example.com", "Però grazie", Indirizzo}, {Ctl(f, "lbl_MItt").Text, Ctl(f, "txtOg").Text, Ctl(f, "txtDest").Text})

        Dim id As Integer = grid("MBID", 0).Value
        Assert.Equal({"Sicuro di cancellare la mail selezionata?" & vbCr & "Preventivo"}, Ui.Run(Sub() Premi(f, "btn_elimina"), DialogResult.Yes))
        Assert.Equal(1, grid.RowCount)
        Assert.Equal(0, Rows(Crmdb, "SELECT * FROM MAILBOX WHERE MB_ID = ?", id).Rows.Count)
    End Sub

    <Fact>
    Public Sub ShowsTheErrorWhenNothingListensOnThePop3Port()
        Dim f As mnu_email.gs_mail_file = Open(FreePort())
        Dim texts As List(Of String) = Ui.Run(Sub() Premi(f, "btn_ricevi"))
        Assert.Equal(2, texts.Count)
        Assert.StartsWith("Connessione in corso...Errore: ", texts(0))
        Assert.Equal("Nessun messaggio in arrivo", texts(1))
        Assert.Equal(0, Rows(Crmdb, "SELECT * FROM MAILBOX").Rows.Count)
    End Sub
End Class
