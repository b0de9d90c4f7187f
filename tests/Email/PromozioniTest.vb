''' <summary>The e-mail dialogs that 002's promozioni opens: sel_mail (the sender) and frmVisMes (a sent message).</summary>
Public Class PromozioniTest
    Inherits EmailTest

    ''' <summary>
    ''' Two accounts for admin, with the second chosen and confirmed: sel_mail's properties then
    ''' hold that account's address, password, server, port and display name.
    ''' </summary>
    <Fact>
    Public Sub SelMailReturnsTheChosenAccount()
        VerificaDb()
        ' Set before the accounts are written, because the last assertion expects the chosen
        ' account's port to equal it.
        SmtpPort = 587
        Account("a@example.com", "Anna")
        Account("b@example.com", "Bruno")
        Dim sel As New mnu_email.sel_mail With {.AZI_Codice = "01", .AZI_User = "admin"}
        Dim listed As Object() = Nothing
        Ui.Run(Sub() sel.ShowDialog(), DialogResult.OK,
               Sub(d As Form)
                   Dim list As ComboBox = Ctl(d, "emaillist")
                   listed = list.Items.Cast(Of Object)().ToArray()
                   list.Focus()
                   list.SelectedIndex = 1
                   CType(Ctl(d, "btnsalva2"), Button).PerformClick()
               End Sub)
        Assert.Equal(New Object() {"a@example.com", "b@example.com"}, listed)
        Assert.Equal(New Object() {"b@example.com", "pw", "127.0.0.1", SmtpPort, "Bruno"}, New Object() {sel.P_account, sel.P_password, sel.P_Smtp, sel.P_PSmtp, sel.P_nomevis})
    End Sub

    ''' <summary>
    ''' With no account, Salva shows the port message and the form stays open; Show rather than
    ''' ShowDialog lets the test check Visible and close it itself.
    ''' </summary>
    <Fact>
    Public Sub SelMailStaysOpenWhenConfirmedWithoutAnAccount()
        VerificaDb()
        Dim sel As New mnu_email.sel_mail With {.AZI_Codice = "01", .AZI_User = "admin"}
        sel.Show()
        Assert.Equal({"Porta SMTP non valida"}, Ui.Run(Sub() CType(Ctl(sel, "btnsalva2"), Button).PerformClick()))
        Assert.True(sel.Visible)
        sel.Close()
    End Sub

    <Fact>
    Public Sub VisMesShowsASentMessage()
        VerificaDb()
        Account(Indirizzo, "Io")
        ' A message as frmNMess registers it: quotes in the body stored as Chr(244) and Chr(245).
        Exec(Crmdb, "INSERT INTO MAILBOX (MB_UTENTE, MB_ACCOUNT, MB_DAA, MB_NOME, MB_DATA, MB_ORA, MB_OGGETTO, MB_CC, MB_CCN, MB_ALLEGATI, MB_PRIORITA, MB_BODY, EM_TIPO) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)",
             "admin", Indirizzo, Indirizzo, "Io", Today, "10:00:00", "Promozione: estate", "", "c1@example.com;c2@example.com;",
             "c:\brinebex.net\email\allegati\listino.pdf;", "N", "<html><body>Sconto " & Chr(244) & "estate" & Chr(244) & "</body></html>", "INVIATA")
        ' As promozioni reads the row and the account for the viewer.
        Dim m As DataRow = Rows(Crmdb, "SELECT * FROM MAILBOX WHERE MB_ID = 1").Rows(0)
        ' The viewer takes the row's own values. The CCN keeps its trailing semicolon in edit_CCN,
        ' while the attachment list shows the path without it.
        Dim vis As New mnu_email.frmVisMes With {.P_account = m("MB_ACCOUNT"), .P_DA = m("MB_DAA"), .P_CCN = m("MB_CCN"), .P_oggetto = m("MB_OGGETTO"),
            .P_allegati = m("MB_ALLEGATI"), .P_body = m("MB_BODY"), .P_annulla = False, .AZI_codice = "01", .AZI_User = "admin", .P_pwdserver = False}
        Dim shown As String() = Nothing
        Ui.Run(Sub() vis.ShowDialog(), DialogResult.OK,
               Sub(d As Form) shown = {Ctl(d, "edit_Da").Text, Ctl(d, "edit_Oggetto").Text, Ctl(d, "edit_CCN").Text, CType(Ctl(d, "lsvAll"), ListView).Items(0).Text})
        Assert.Equal(New String() {Indirizzo, "Promozione: estate", "c1@example.com;c2@example.com;", "c:\brinebex.net\email\allegati\listino.pdf"}, shown)
    End Sub
End Class
