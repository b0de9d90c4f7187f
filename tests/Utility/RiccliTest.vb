Imports System.Reflection

''' <summary>Utility.Dia_riccli: the customer search that the agenda, contact and customer forms open.</summary>
Public Class RiccliTest
    Inherits CrmTest

    ''' <summary>What a key press or a double-click raises on a control.</summary>
    Private Shared Sub Raise(ByVal c As Control, ByVal method As String, ByVal e As EventArgs)
        ' Calls Control's protected On… method by reflection, e.g. OnKeyDown or OnDoubleClick,
        ' which raises the event and so runs the form's own handlers as real input would.
        GetType(Control).GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {e})
    End Sub

    Private Sub AddCustomer(ByVal code As Integer, ByVal name As String, ByVal town As String, ByVal cap As String, ByVal pr As String, ByVal piva As String)
        ' The remaining fields follow from the code: for code 4 the address is "Via Po 4", the
        ' phones "064" and "3334", and the agent 14 (code + 10); the expected P_tel joins the two
        ' phones with a space.
        Exec(Crmdb, "INSERT INTO CLIENTI (CODCLI, RAGCLI, CITCLI, CAP, PR, PIVA, INDCLI, TELCASA, TELUFF, AGENTE, TIPO) VALUES (?,?,?,?,?,?,?,?,?,?,?)",
             code, name, town, cap, pr, piva, "Via Po " & code, "06" & code, "333" & code, code + 10, "Privato")
    End Sub

    <Fact>
    Public Sub SearchesTheCustomersAndReturnsThePickedOne()
        VerificaDb()
        AddCustomer(4, "Rossi Mario", "Roma", "00100", "RM", "")
        AddCustomer(5, "Rossi Anna", "Roma", "00199", "RM", "")
        AddCustomer(6, "Bianchi", "Roma", "00100", "RM", "")
        Exec(Crmdb, "INSERT INTO GEO_COMUNI (COMUNE, CAP, SIGLA) VALUES (?, ?, ?)", "Roma", "00100", "RM")
        Exec(Crmdb, "INSERT INTO TB_TIPOCLI (TC_DESC) VALUES (?)", "Privato")
        ' Opened from CRM's menu, as a window of its own.
        Dim d As New Utility.Dia_riccli With {.AZI_codice = "01", .AZI_user = "admin"}
        ' Show, not ShowDialog, keeps the window modeless, so the test drives its controls
        ' directly, without Ui.Run.
        d.Show()
        Dim field = Function(n As String) d.Controls.Find(n, True)(0)
        Dim g As DataGridView = field("grd_clienti")
        Dim pickFirst = Sub(f As Form) CType(f.Controls.Find("btn_ok", True)(0), Button).PerformClick()
        ' Typing into the name box filters the grid at once; lower-case "rossi" still finds both
        ' customers whose names start with it.
        field("editRAGCLI").Text = "rossi"
        Assert.Equal(2, g.Rows.Count)
        ' F3 in the town field picks the town, its CAP and province from the town list; in the type field, the type.
        Ui.Run(Sub() Raise(field("editCITCLI"), "OnKeyDown", New KeyEventArgs(Keys.F3)), , pickFirst)
        Ui.Run(Sub() Raise(field("editCL_TIPO"), "OnKeyDown", New KeyEventArgs(Keys.F3)), , pickFirst)
        Assert.Equal({"Roma", "00100", "RM", "Privato"}, {"editCITCLI", "editCAP", "editPR", "editCL_TIPO"}.Select(Function(n) field(n).Text))
        ' The search applies every field together: CAP 00100 excludes code 5 and the name excludes
        ' code 6, leaving one row.
        CType(field("ToolStrip1"), ToolStrip).Items("btn_cerca").PerformClick()
        Assert.Equal(1, g.Rows.Count)
        ' Double-clicking the grid takes the current row and hides the window.
        Raise(g, "OnDoubleClick", EventArgs.Empty)
        Assert.False(d.Visible)
        Assert.Equal({4, "Rossi Mario", "Roma", "064 3334", "14", "Via Po 4", "Privato"}, {d.P_codcli, d.P_ragsoc, d.P_citta, d.P_tel, d.P_codage, d.P_indir, d.P_tipo})

        ' Opened by a form that reads the pick back; once without a pick.
        Dim caller As New Form
        caller.Show()
        Dim picked As New Utility.Dia_riccli With {.AZI_codice = "01", .AZI_user = "admin"}
        ' Opened modally, the double-click inside the lambda both picks the customer and closes
        ' the dialog, so Ui.Run has nothing left to close.
        Ui.Run(Sub() picked.ShowDialog(), , Sub(f)
                                                f.Controls.Find("editRAGCLI", True)(0).Text = "bianchi"
                                                Raise(f.Controls.Find("grd_clienti", True)(0), "OnDoubleClick", EventArgs.Empty)
                                            End Sub)
        Assert.Equal({6, "Bianchi"}, {picked.P_codcli, picked.P_ragsoc})
        Assert.True(caller.Enabled)
        Dim cancelled As New Utility.Dia_riccli With {.AZI_codice = "01", .AZI_user = "admin"}
        ' Without a lambda, Ui.Run closes the dialog as soon as it shows; the cancel values are
        ' then code 0 and "ANNULLA".
        Ui.Run(Sub() cancelled.ShowDialog())
        Assert.Equal({0, "ANNULLA"}, {cancelled.P_codcli, cancelled.P_ragsoc})
        caller.Close()
    End Sub

    ''' <summary>An apostrophe in the address, the town or the type searched is text to find.</summary>
    <Fact>
    Public Sub SearchesTextWithAnApostrophe()
        VerificaDb()
        AddCustomer(4, "Rossi Mario", "Roma", "00100", "RM", "")
        ' The apostrophes go in through query parameters, so they are stored as plain text in the
        ' address, town and type.
        Exec(Crmdb, "INSERT INTO CLIENTI (CODCLI, RAGCLI, CITCLI, INDCLI, TIPO) VALUES (?,?,?,?,?)", 5, "Bianchi", "Sant'Angelo", "Via dell'Orso 1", "Ente d'ambito")
        Dim d As New Utility.Dia_riccli With {.AZI_codice = "01", .AZI_user = "admin"}
        d.Show()
        Dim field = Function(n As String) d.Controls.Find(n, True)(0)
        Dim g As DataGridView = field("grd_clienti")
        ' Searching on part of the address alone, apostrophe included, must return only the row
        ' that holds it.
        field("editINDCLI").Text = "dell'Orso"
        CType(field("ToolStrip1"), ToolStrip).Items("btn_cerca").PerformClick()
        Assert.Equal({"Bianchi"}, g.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells("RAGCLI").Value)))
        ' A town given only by its start and a full type, both with an apostrophe, must still
        ' match the same single row.
        field("editCITCLI").Text = "Sant'A"
        field("editCL_TIPO").Text = "Ente d'ambito"
        CType(field("ToolStrip1"), ToolStrip).Items("btn_cerca").PerformClick()
        Assert.Equal({"Bianchi"}, g.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells("RAGCLI").Value)))
        d.Close()
    End Sub

    <Fact>
    Public Sub ChecksTheVatNumberWhenItsFieldIsLeft()
        VerificaDb()
        AddCustomer(4, "Rossi Mario", "Roma", "00100", "RM", "01234567897")
        Dim d As New Utility.Dia_riccli With {.AZI_codice = "01", .AZI_user = "admin"}
        d.Show()
        Dim piva As Control = d.Controls.Find("editPIVA", True)(0)
        ' leave focuses the VAT box, types into it and moves the focus to the name box, so the
        ' box's leave handling runs; Ui.Run returns the texts of the message boxes it raised.
        Dim leave = Function(text As String) Ui.Run(Sub()
                                                        piva.Focus()
                                                        piva.Text = text
                                                        d.Controls.Find("editRAGCLI", True)(0).Focus()
                                                    End Sub)
        ' A number already stored names the customer that holds it, a number that differs from it
        ' only in the last digit is rejected, four characters are too few, and the last number
        ' raises no message at all.
        Assert.Equal({"Partita IVA già inserita con codice cliente n.:4"}, leave("01234567897"))
        Assert.Equal({"Partita iva errata"}, leave("01234567890"))
        Assert.Equal({"Caratteri insufficienti"}, leave("0123"))
        Assert.Empty(leave("12345678903"))
        d.Close()
    End Sub
End Class
