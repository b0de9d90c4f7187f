''' <summary>frmAccount ("Account" of the CRM menu GS_mail): the user's mail accounts in AccountUt.</summary>
Public Class AccountTest
    Inherits EmailTest

    ''' <summary>
    ''' Each test opens frmAccount on freshly built databases, with user admin.
    ''' </summary>
    Private Function Open() As mnu_email.frmAccount
        VerificaDb()
        Return Apri(Of mnu_email.frmAccount)()
    End Function

    ''' <summary>Nuovo, the fields typed in, Salva; returns the message boxes shown.</summary>
    Private Function Add(ByVal f As mnu_email.frmAccount, ByVal ParamArray values() As String) As List(Of String)
        ' Premi clicks Nuovo on the form's tool bar, throwing ArgumentException if no tool bar
        ' holds that item.
        Premi(f, "btn_nuovo")
        Dim names() As String = {"txtEmail", "txtPass", "txtNomeVis", "txtsmtp", "txtPsmtp", "txtPOP3", "txtPpop3"}
        ' Values fill the fields in the order of names; fewer values leave the rest as Nuovo left
        ' them, and more than seven would run past the array.
        For i As Integer = 0 To values.Length - 1
            Ctl(f, names(i)).Text = values(i)
        Next
        Return Ui.Run(Sub() Premi(f, "btn_salva"))
    End Function

    <Fact>
    Public Sub AddsBrowsesChangesAndDeletesAccounts()
        Dim f As mnu_email.frmAccount = Open()
        Assert.Equal({"Account aggiornato!"}, Add(f, "a@example.com", "pa", "Anna", "smtp.a", "25", "pop.a", "110"))
        Assert.Equal({"Account aggiornato!"}, Add(f, "b@example.com", "pb", "Bruno", "smtp.b", "587", "pop.b", "995"))
        Dim t As DataTable = Rows(Crmdb, "SELECT AccountC, Password1, NomeVis, SMTP1, Psmtp, Pop3, Ppop3, Utente FROM AccountUt ORDER BY AccountC")
        ' Ports come back as Short (25S) because AccountUt keeps them as 16-bit integers, so
        ' Integer values would not compare equal; Utente is the user Apri set.
        Assert.Equal(New Object() {"a@example.com", "pa", "Anna", "smtp.a", 25S, "pop.a", 110S, "admin"}, t.Rows(0).ItemArray)
        Assert.Equal(New Object() {"b@example.com", "pb", "Bruno", "smtp.b", 587S, "pop.b", 995S, "admin"}, t.Rows(1).ItemArray)

        ' Visualizza shows the first account; the navigation buttons move through them.
        Premi(f, "btn_visualizza")
        ' The first of the two saved accounts is shown.
        Assert.Equal("1 di 2", Ctl(f, "lblNavLocation").Text)
        CType(Ctl(f, "btnNavNext"), Button).PerformClick()
        Assert.Equal("2 di 2", Ctl(f, "lblNavLocation").Text)
        Assert.Equal("Bruno", Ctl(f, "txtNomeVis").Text)
        CType(Ctl(f, "btnNavFirst"), Button).PerformClick()
        Assert.Equal("a@example.com", Ctl(f, "txtEmail").Text)

        ' The shown account is changed and saved, then deleted.
        Ctl(f, "txtNomeVis").Text = "Anna Bianchi"
        Ctl(f, "txtsmtp").Text = "smtp.nuovo"
        Assert.Equal({"Account aggiornato!"}, Ui.Run(Sub() Premi(f, "btn_salva")))
        Assert.Equal(New Object() {"Anna Bianchi", "smtp.nuovo"}, Rows(Crmdb, "SELECT NomeVis, SMTP1 FROM AccountUt WHERE AccountC = ?", "a@example.com").Rows(0).ItemArray)
        ' The confirmation question is the only message; Yes deletes the shown account.
        Assert.Equal({"Eliminare l'account corrente?"}, Ui.Run(Sub() Premi(f, "btn_elimina"), DialogResult.Yes))
        t = Rows(Crmdb, "SELECT AccountC FROM AccountUt")
        Assert.Equal(1, t.Rows.Count)
        Assert.Equal("b@example.com", t.Rows(0)(0))
    End Sub

    <Fact>
    Public Sub RefusesAnAccountWithoutSmtpServer()
        Dim f As mnu_email.frmAccount = Open()
        ' Only five values: with SMTP blank the save is refused and nothing is written.
        Assert.Equal({"L'e-mail, il server SMTP e la porta SMTP sono obbligatori!"}, Add(f, "a@example.com", "pa", "Anna", "", "25"))
        Assert.Equal(0, Rows(Crmdb, "SELECT * FROM AccountUt").Rows.Count)
    End Sub

    ''' <summary>A refused new account keeps what was typed; Salva and Elimina act only on an account shown by Nuovo or Visualizza.</summary>
    <Fact>
    Public Sub KeepsARefusedAccountAndActsOnlyOnTheOneShown()
        Dim f As mnu_email.frmAccount = Open()
        Assert.Equal({"L'e-mail, il server SMTP e la porta SMTP sono obbligatori!"}, Add(f, "a@example.com", "pa", "Anna", "", "25", "pop.a", "110"))
        ' The refused fields are still filled; typing only the server makes the same Salva
        ' succeed.
        Ctl(f, "txtsmtp").Text = "smtp.a"
        Assert.Equal({"Account aggiornato!"}, Ui.Run(Sub() Premi(f, "btn_salva")))
        Assert.Equal(New Object() {"a@example.com", "Anna", "smtp.a"}, Rows(Crmdb, "SELECT AccountC, NomeVis, SMTP1 FROM AccountUt").Rows(0).ItemArray)
        f.Close()

        ' A fresh form, with neither Nuovo nor Visualizza done.
        f = Open()
        ' Elimina with nothing shown asks nothing and deletes nothing.
        Assert.Empty(Ui.Run(Sub() Premi(f, "btn_elimina"), DialogResult.Yes))
        Ctl(f, "txtEmail").Text = "b@example.com"
        Ctl(f, "txtsmtp").Text = "smtp.b"
        Ctl(f, "txtPsmtp").Text = "25"
        ' Salva with fields typed but no Nuovo or Visualizza is refused, so only account a
        ' remains.
        Assert.Equal({"Fare Nuovo o Visualizza prima di salvare"}, Ui.Run(Sub() Premi(f, "btn_salva")))
        Assert.Equal({"a@example.com"}, Rows(Crmdb, "SELECT AccountC FROM AccountUt").Rows.Cast(Of DataRow).Select(Function(r) r(0)))
    End Sub
End Class
