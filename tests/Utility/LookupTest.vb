''' <summary>Utility's lookup dialogs, opened as their callers open them: the picked row comes back in the P_ fields, a cancel in the value that the callers test.</summary>
Public Class LookupTest
    Inherits CrmTest

    ''' <summary>
    ''' Builds one INSERT per row with as many ? placeholders as the row has values, e.g. a
    ''' three-value row gives "VALUES (?,?,?)"; columns must list the same count in the same order,
    ''' and the row array is passed as the parameter values.
    ''' </summary>
    Private Sub Seed(ByVal table As String, ByVal columns As String, ByVal ParamArray rows As Object()())
        For Each r As Object() In rows
            Exec(Crmdb, "INSERT INTO " & table & " (" & columns & ") VALUES (" & String.Join(",", Enumerable.Repeat("?", r.Length)) & ")", r)
        Next
    End Sub

    ''' <summary>Shows the dialog as a caller does; once it is up, types text into the field named typed (if any), selects row of grid (none when row is -1) and clicks button.</summary>
    Private Function Pick(ByVal dialog As Form, ByVal grid As String, ByVal row As Integer, ByVal button As String, Optional ByVal typed As String = Nothing, Optional ByVal text As String = "") As Object
        ' The dialog is reached through Object so that AZI_codice and AZI_user are set by name at
        ' run time; any dialog passed in must have both members, or this line throws.
        Dim d As Object = dialog
        d.AZI_codice = "01"
        d.AZI_user = "admin"
        ' A shown form plays the window that opens the dialog: ShowDialog disables the
        ' application's other windows while it runs, and the check after it closes requires this
        ' one to be enabled again.
        Dim caller As New Form
        caller.Show()
        ' The lambda runs only after the dialog is shown and its Load has finished; it types,
        ' selects and clicks, and if that click does not close the dialog, Ui.Run closes it.
        Ui.Run(Sub() dialog.ShowDialog(), , Sub(f)
                                                If typed IsNot Nothing Then f.Controls.Find(typed, True)(0).Text = text
                                                Dim g As DataGridView = f.Controls.Find(grid, True)(0)
                                                ' CurrentCell is set to the first visible cell of
                                                ' the row, because a DataGridView refuses a hidden
                                                ' cell as current cell; with row -1 the selection is
                                                ' left as the dialog set it.
                                                If row >= 0 Then g.CurrentCell = g.Rows(row).Cells.Cast(Of DataGridViewCell).First(Function(c) c.Visible)
                                                CType(f.Controls.Find(button, True)(0), Button).PerformClick()
                                            End Sub)
        Assert.True(caller.Enabled, dialog.Name & " leaves the window that opened it disabled")
        caller.Close()
        ' The dialog itself is returned, so the caller can read its P_ members after it has
        ' closed.
        Return d
    End Function

    <Fact>
    Public Sub TheTableLookupsReturnThePickedRowOrTheirCancelValue()
        VerificaDb()
        ' Every table gets two rows, and the tests pick row 1, the second one; where no code is
        ' seeded, the expected code 2 needs the table to start empty and number from 1.
        Seed("AGENTI", "AG_CODICE, AG_COGNOME, AG_NOME", {7, "Rossi", "Mario"}, {9, "Verdi", "Luigi"})
        Seed("TB_FASCIA", "TI_DESC", {"Bassa"}, {"Alta"})
        Seed("TB_FONTE", "FONTEDES", {"Fiera"}, {"Web"})
        Seed("PROFILOAG", "PROFILO", {"Base"}, {"Completo"})
        Seed("TB_SERVIZI", "TS_SERVIZIO, TS_DESCRI", {"Sito", "Sito web"}, {"Mail", "Posta elettronica"})
        Seed("TB_SETTORE", "SI_DESC", {"Edilizia"}, {"Commercio"})
        Seed("TB_SODDIS", "SO_DESC", {"Poco"}, {"Molto"})
        Seed("TB_TIPOCLI", "TC_DESC", {"Privato"}, {"Azienda"})
        Seed("TB_PROMO", "PROM_NOME, PROM_DESCRI, PROM_TEL, PROM_MAIL, PROM_POSTA, PROM_FB, PROM_TW, PROM_IDMAIL", {"Estate", "Sconti", True, False, False, False, False, 0}, {"Natale", "Regali", False, True, True, True, False, 4})

        ' Row 1 is the agent with code 9; the returned name joins surname and first name with a
        ' space.
        Dim a As Object = Pick(New Utility.Dia_agenti, "grd_agenti", 1, "btn_ok")
        Assert.Equal(9, a.P_codage)
        Assert.Equal("Verdi Luigi", a.P_agente)
        ' The cancel button leaves "ANNULLA" in the name member instead of a row's value.
        Assert.Equal("ANNULLA", Pick(New Utility.Dia_agenti, "grd_agenti", 0, "btn_annulla").P_agente)

        ' Fascia, fonte, profilo, settore and soddis use a grid with the same name as the agent
        ' dialog, so the same grid name is passed for each of them.
        Dim f As Object = Pick(New Utility.Dia_fascia, "grd_agenti", 1, "btn_ok")
        Assert.Equal({2, "Alta"}, {f.P_codfas, f.P_fascia})
        Assert.Equal("ANNULLA", Pick(New Utility.Dia_fascia, "grd_agenti", 0, "btn_annulla").P_fascia)
        Dim fo As Object = Pick(New Utility.Dia_fonte, "grd_agenti", 1, "btn_ok")
        Assert.Equal({2, "Web"}, {fo.P_codfon, fo.P_fonte})
        Assert.Equal("ANNULLA", Pick(New Utility.Dia_fonte, "grd_agenti", 0, "btn_annulla").P_fonte)
        Dim p As Object = Pick(New Utility.Dia_profilo, "grd_agenti", 1, "btn_ok")
        Assert.Equal({2, "Completo"}, {p.P_codset, p.P_settore})
        Assert.Equal("ANNULLA", Pick(New Utility.Dia_profilo, "grd_agenti", 0, "btn_annulla").P_settore)
        Dim s As Object = Pick(New Utility.Dia_servizi, "grd_servizi", 1, "btn_ok")
        Assert.Equal({2, "Mail", "Posta elettronica"}, {s.P_codid, s.P_tsservizi, s.P_tsdescri})
        Assert.Equal("ANNULLA", Pick(New Utility.Dia_servizi, "grd_servizi", 0, "btn_annulla").P_tsservizi)
        Assert.Equal("Commercio", Pick(New Utility.Dia_settore, "grd_agenti", 1, "btn_ok").P_settore)
        Assert.Equal("ANNULLA", Pick(New Utility.Dia_settore, "grd_agenti", 0, "btn_annulla").P_settore)
        Assert.Equal("Molto", Pick(New Utility.Dia_soddis, "grd_agenti", 1, "btn_ok").P_soddis)
        Assert.Equal("ANNULLA", Pick(New Utility.Dia_soddis, "grd_agenti", 0, "btn_annulla").P_soddis)
        ' Dia_tipocli2 returns its pick in G_tipocli, and its cancel button (Button2) leaves an
        ' empty string, not "ANNULLA".
        Assert.Equal("Azienda", Pick(New Utility.Dia_tipocli2, "DataGrid1", 1, "btn_ok").G_tipocli)
        Assert.Equal("", Pick(New Utility.Dia_tipocli2, "DataGrid1", 0, "Button2").G_tipocli)

        Dim pr As Object = Pick(New Utility.Dia_promozioni, "grd_promo", 1, "btn_ok")
        ' The flags and the mail id of the second promotion come back in the order they were
        ' seeded, ending with the id 4.
        Assert.Equal({2, "Natale", "Regali", False, True, True, True, False, 4}, {pr.P_codid, pr.P_nome, pr.P_descri, pr.P_tel, pr.P_mail, pr.P_posta, pr.P_facebook, pr.P_twitter, pr.P_promidmail})
        Assert.Equal("ANNULLA", Pick(New Utility.Dia_promozioni, "grd_promo", 0, "btn_annulla").P_nome)
    End Sub

    <Fact>
    Public Sub TheTownAndCountryLookupsReturnTheRowFoundByTheTypedName()
        VerificaDb()
        ' "Ro" starts both Roma and Rozzano, "Mi" only Milano; the searches below rely on these
        ' overlaps.
        Seed("GEO_COMUNI", "COMUNE, CAP, SIGLA", {"Roma", "00100", "RM"}, {"Milano", "20100", "MI"}, {"Rozzano", "20089", "MI"})
        Seed("GEO_COMUNI_CF", "COMUNE, PROV, CODICEFIS", {"Roma", "RM", "H501"}, {"Milano", "MI", "F205"}, {"Rozzano", "MI", "H623"})
        Seed("GEO_NAZIONI", "NOME, CODICE, SIGLA", {"Francia", "F", "FR"}, {"Italia", "I", "IT"})

        ' Row -1 selects nothing: the OK button must take the row the typed text finds, here the
        ' only town starting with "Mi", together with its province and CAP.
        Dim c As Object = Pick(New Utility.Dia_citta, "grd_citta", -1, "btn_ok", "editCITTA", "Mi")
        Assert.Equal({"Milano", "MI", "20100"}, {c.P_incomune, c.P_inprov, c.P_cap})
        Assert.Equal("ANNULLA", Pick(New Utility.Dia_citta, "grd_citta", 0, "btn_annulla").P_incomune)
        ' A name that goes on with z after the typed text is found too.
        Assert.Equal("Rozzano", Pick(New Utility.Dia_citta, "grd_citta", -1, "btn_ok", "editCITTA", "Roz").P_incomune)
        Assert.Equal("Rozzano", Pick(New Utility.Dia_citta3, "grd_citta", -1, "OK_Button", "editCITTA", "Roz").P_incomune)
        ' Dia_citta3 also returns the fiscal code from GEO_COMUNI_CF and the country "ITALIA",
        ' which none of the seeded rows contains.
        Dim c3 As Object = Pick(New Utility.Dia_citta3, "grd_citta", -1, "OK_Button", "editCITTA", "Mi")
        Assert.Equal({"Milano", "MI", "F205", "ITALIA"}, {c3.P_incomune, c3.P_inprov, c3.P_CF, c3.P_innazione})
        Assert.Equal("ANNULLA", Pick(New Utility.Dia_citta3, "grd_citta", 0, "Cancel_Button").P_incomune)
        ' The country dialog searches on its own box "nazione"; "It" reaches only Italia.
        Assert.Equal("Italia", Pick(New Utility.Dia_nazione, "DataGrid1", -1, "OK_Button", "nazione", "It").P_nazione)
        ' Cancel in this dialog leaves an empty string rather than "ANNULLA".
        Assert.Equal("", Pick(New Utility.Dia_nazione, "DataGrid1", 0, "Cancel_Button").P_nazione)
        ' OK with a name that no country reaches: nothing is chosen, and the dialog stays until closed.
        Assert.Null(Pick(New Utility.Dia_nazione, "DataGrid1", -1, "OK_Button", "nazione", "Zz").P_nazione)
    End Sub
End Class
