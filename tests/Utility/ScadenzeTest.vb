''' <summary>Utility.Dia_scadcont and Dia_scadnote: the reminders that CRM opens at start and from its menu.</summary>
Public Class ScadenzeTest
    Inherits CrmTest

    ''' <summary>Opens the window as CRM does and returns, for each row of its list, the texts of the given columns.</summary>
    Private Function Listed(ByVal window As Form, ByVal ParamArray columns() As String) As List(Of String)
        ' The window is reached through Object so its AZI_ members are set by name; it gets a
        ' shown MDI container as parent before Show, as CRM opens it.
        Dim w As Object = window
        w.AZI_codice = "01"
        w.AZI_user = "admin"
        w.MdiParent = New Form With {.IsMdiContainer = True}
        w.MdiParent.Show()
        window.Show()
        ' The grid is read straight after Show, so the window must fill its list while it is being
        ' shown.
        Dim g As DataGridView = window.Controls.Find("DataGridView1", True)(0)
        ' Each row becomes the values of the named columns joined by spaces, e.g. a customer name
        ' and a description give "name description".
        Listed = g.Rows.Cast(Of DataGridViewRow).Select(Function(r) String.Join(" ", columns.Select(Function(c) r.Cells(c).Value))).ToList()
        ' Closing the MDI container also closes the child window.
        w.MdiParent.Close()
    End Function

    <Fact>
    Public Sub ContattiInScadenzaListsTheOpenSurveysDueByToday()
        VerificaDb()
        Exec(Crmdb, "INSERT INTO CLIENTI (CODCLI, RAGCLI) VALUES (?, ?)", 4, "Rossi Mario")
        Exec(Crmdb, "INSERT INTO CLIENTI (CODCLI, RAGCLI) VALUES (?, ?)", 5, "Verdi Anna")
        ' Each survey is: customer code, description, due-date offset from today and a closed
        ' flag; only the open surveys due yesterday and today are expected, not tomorrow's or the
        ' closed one.
        For Each s As Object() In {New Object() {4, "ieri", -1, False}, New Object() {5, "oggi", 0, False}, New Object() {4, "domani", 1, False}, New Object() {5, "chiusa", -3, True}}
            Exec(Crmdb, "INSERT INTO INDAGINI (IN_COD, IN_DESC, IN_DATA, IN_SCAD, IN_CLOSE) VALUES (?, ?, ?, ?, ?)", s(0), s(1), Date.Today.AddDays(-10), Date.Today.AddDays(s(2)), s(3))
        Next
        Assert.Equal({"Rossi Mario ieri", "Verdi Anna oggi"}, Listed(New Utility.Dia_scadcont, "RAGCLI", "INDESCDataGridViewTextBoxColumn"))
    End Sub

    <Fact>
    Public Sub NoteInScadenzaListsTheOpenNotesDueByToday()
        VerificaDb()
        ' Each note is: description, due-date offset from today, CO_RICHI and a done flag; notes
        ' with CO_RICHI 0 or -1 are listed when due, while the due row with CO_RICHI 4, the done
        ' note and tomorrow's note are left out.
        For Each n As Object() In {New Object() {"nota di ieri", -1, 0, False}, New Object() {"nota di oggi", 0, -1, False}, New Object() {"nota di domani", 1, 0, False},
                                   New Object() {"nota svolta", -1, 0, True}, New Object() {"appuntamento", -1, 4, False}}
            Exec(Crmdb, "INSERT INTO CONTATTI (CO_DESC, CO_DC, CO_RICHI, CO_SVOLTO) VALUES (?, ?, ?, ?)", n(0), Date.Today.AddDays(n(1)), n(2), n(3))
        Next
        Assert.Equal({"nota di ieri", "nota di oggi"}, Listed(New Utility.Dia_scadnote, "CODESCDataGridViewTextBoxColumn"))
    End Sub
End Class
