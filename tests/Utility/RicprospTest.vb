Imports System.Reflection

''' <summary>Utility.Dia_ricprosp: the search that the new-message form opens on F3 for the addresses of a customer.</summary>
Public Class RicprospTest
    Inherits CrmTest

    <Fact>
    Public Sub FindsCustomersByNameAndReturnsTheirAddresses()
        VerificaDb()
        ' Four customers: two names start with "R" but only one with "Ross", one name has an
        ' apostrophe, and only the first customer has more than one address.
        For Each c As Object() In {New Object() {4, "Rossi Mario", "mario@rossi.it", "ufficio@rossi.it", "", "casa@rossi.it"}, New Object() {5, "Rosa Bianca", "bianca@rosa.it", "", "", ""}, New Object() {6, "Verdi", "verdi@verdi.it", "", "", ""}, New Object() {7, "D'Amico", "info@damico.it", "", "", ""}}
            Exec(Crmdb, "INSERT INTO CLIENTI (CODCLI, RAGCLI, EMAIL, EMAIL1, EMAIL2, EMAIL3) VALUES (?,?,?,?,?,?)", c)
        Next
        Dim caller As New Form
        caller.Show()
        Dim d As New Utility.Dia_ricprosp With {.AZI_codice = "01", .AZI_user = "admin"}
        Ui.Run(Sub() d.ShowDialog(), , Sub(f)
                                           Dim name As Control = f.Controls.Find("editRAGCLI", True)(0)
                                           Dim g As DataGridView = f.Controls.Find("grd_clienti", True)(0)
                                           ' Inside the modal dialog, typing filters the grid at
                                           ' once, matching from the start of the name: "R" leaves
                                           ' two rows, "Ross" one.
                                           name.Text = "R"
                                           Assert.Equal(2, g.Rows.Count)
                                           name.Text = "Ross"
                                           Assert.Equal(1, g.Rows.Count)
                                           ' Double-clicking the grid takes the single remaining
                                           ' row and closes the dialog, which then holds that
                                           ' customer's four addresses, including the empty one.
                                           GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(g, {EventArgs.Empty})
                                       End Sub)
        Assert.Equal({"mario@rossi.it", "ufficio@rossi.it", "", "casa@rossi.it"}, {d.P_email, d.P_email1, d.P_email2, d.P_email3})
        Assert.True(caller.Enabled)

        Dim web As New Utility.Dia_ricprosp With {.AZI_codice = "01", .AZI_user = "admin"}
        web.Show()
        ' With fl_WEB checked, "ss" starts no name yet finds the one that contains it, so this
        ' mode matches text anywhere in the name, and an apostrophe in the typed text still
        ' matches.
        CType(web.Controls.Find("fl_WEB", True)(0), RadioButton).Checked = True
        web.Controls.Find("editRAGCLI", True)(0).Text = "ss"
        Assert.Equal({"Rossi Mario"}, CType(web.Controls.Find("grd_clienti", True)(0), DataGridView).Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("RAGCLI").Value))
        web.Controls.Find("editRAGCLI", True)(0).Text = "D'A"
        Assert.Equal({"D'Amico"}, CType(web.Controls.Find("grd_clienti", True)(0), DataGridView).Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("RAGCLI").Value))
        web.Close()

        Dim cancelled As New Utility.Dia_ricprosp With {.AZI_codice = "01", .AZI_user = "admin"}
        ' Closed by Ui.Run without any pick, the dialog leaves P_email empty.
        Ui.Run(Sub() cancelled.ShowDialog())
        Assert.Equal("", cancelled.P_email)
        caller.Close()
    End Sub
End Class
