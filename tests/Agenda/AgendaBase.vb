''' <summary>Helpers of the 002 mnu_agenda tests: forms opened as CRM opens them, dialogs answered as a user would.</summary>
Public MustInherit Class AgendaBase
    Inherits EmailTest
    Implements IDisposable

    Protected Const Stampe As String = "c:\brinebex.net\arc\STFATTURE.MDB"
    ''' <summary>Reports that st_documento was opened with (P_nomerep).</summary>
    Protected ReadOnly Report As New List(Of String)

    Protected Sub New()
        VerificaDb()
        Exec(Crmdb, "INSERT INTO PROFILOAG (PROFILO) VALUES ('Mario')")
        Exec(Crmdb, "INSERT INTO AGENTI (AG_CODICE, AG_COGNOME, AG_NOME) VALUES (7, 'Verdi', 'Luca')")
        Exec(Crmdb, "INSERT INTO CLIENTI (CODCLI, RAGCLI, CITCLI, AGENTE, TELCASA, EMAIL, TIPO) VALUES (5, 'Rossi Srl', 'ROMA', 7, '06123', 'rossi@example.org', 'Azienda')")
        Exec(Crmdb, "INSERT INTO CLIENTI (CODCLI, RAGCLI, CITCLI, AGENTE, TELCASA, EMAIL, TIPO) VALUES (6, 'Bianchi Spa', 'MILANO', 7, '02456', 'bianchi@example.org', 'Privato')")
    End Sub

    ''' <summary>The windows a test leaves are disposed: on Mono a form finalized at the end of the run can fail and end it.</summary>
    Public Shadows Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            ' CRM, disposed, ends the program (MDIForm_Terminate_Renamed).
            If f.GetType().Name <> "CRM" Then f.Dispose()
        Next
        MyBase.Dispose()
    End Sub

    ''' <summary>Shows f as CRM does: AZI_codice "01", the user admin, an MDI child of a main window.</summary>
    Protected Overloads Function Apri(Of T As Form)(ByVal f As T) As T
        Dim mdi As New Form With {.IsMdiContainer = True, .Width = 1200, .Height = 900}
        mdi.Show()
        CallByName(f, "AZI_codice", CallType.Let, "01")
        CallByName(f, "AZI_user", CallType.Let, "admin")
        f.MdiParent = mdi
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>F3 on a field; the lookup that opens is answered by scelta (Nothing: closed, a cancelled pick).</summary>
    Protected Shared Function F3(ByVal c As Control, ByVal scelta As Action(Of Form)) As List(Of String)
        Return Ui.Run(Sub() Evento(c, "KeyDown", New KeyEventArgs(Keys.F3)), onDialog:=scelta)
    End Function

    ''' <summary>Picks (OK or a double-click) the row of the lookup's list with a cell that starts with testo (the first row if Nothing).</summary>
    Protected Shared Function Riga(Optional ByVal testo As String = Nothing, Optional ByVal cerca As Boolean = False) As Action(Of Form)
        Return Sub(d)
                   If cerca Then
                       CType(Componente(d, "editRAGCLI"), TextBox).Text = testo
                       CType(Componente(d, "btn_cerca"), ToolStripButton).PerformClick()
                   End If
                   Dim g As DataGridView = Griglia(d)
                   Dim r As DataGridViewRow = g.Rows.Cast(Of DataGridViewRow)().First(Function(x) testo Is Nothing OrElse x.Cells.Cast(Of DataGridViewCell)().Any(Function(c) CStr(If(TypeOf c.Value Is DBNull, "", c.Value)).StartsWith(testo)))
                   g.CurrentCell = r.Cells.Cast(Of DataGridViewCell)().First(Function(c) c.Visible)
                   Dim ok As Control() = d.Controls.Find("btn_ok", True)
                   If ok.Length > 0 Then CType(ok(0), Button).PerformClick() Else Evento(g, "DoubleClick", EventArgs.Empty)
               End Sub
    End Function

    Protected Shared Function Griglia(ByVal c As Control) As DataGridView
        For Each x As Control In c.Controls
            Dim g As DataGridView = If(TypeOf x Is DataGridView, CType(x, DataGridView), Griglia(x))
            If g IsNot Nothing Then Return g
        Next
        Return Nothing
    End Function

    ''' <summary>Runs a print: message boxes answered, st_documento's report recorded in Report and closed.</summary>
    Protected Function Stampa(ByVal azione As Action) As List(Of String)
        Return Ui.Run(azione, onDialog:=Sub(d) If d.GetType().Name = "st_documento" Then Report.Add(CStr(CallByName(d, "P_nomerep", CallType.Get))))
    End Function

    ''' <summary>The values of every row that sql reads, row after row.</summary>
    Protected Function Valori(ByVal db As String, ByVal sql As String, ByVal ParamArray args() As Object) As Object()
        Return Rows(db, sql, args).Rows.Cast(Of DataRow)().SelectMany(Function(r) r.ItemArray).ToArray()
    End Function

    ''' <summary>Two bookings of PLAN/CONTATTI at 09:30 of 05/02/2024 (Rossi and Bianchi) and one at 11:00 of the next day, then altre (id, CO_ID, CO_RICHI, PL_ID1, PL_BOOK2, CO_DESC).</summary>
    Protected Sub Prenotazioni(ByVal ParamArray altre()() As Object)
        For Each p As Object() In {New Object() {1, "202403609:30", 5, "2024020509:30", "2024020510:00", "Visita"},
                                   New Object() {2, "202403609:30", 6, "2024020509:30", "2024020510:30", "Corso"},
                                   New Object() {3, "202403711:00", 6, "2024020611:00", "2024020612:00", "Demo"}}.Concat(altre)
            Exec(Crmdb, "INSERT INTO CONTATTI (id, CO_ID, CO_RICHI, CO_RIC, CO_INI2, CO_FIN2, CO_DESC, CO_PROFILO, CO_TIPOAPP) VALUES (?, ?, ?, ?, ?, ?, ?, 1, 'App. Vendita')",
                 p(0), p(1), p(2), New Date(2024, 2, CInt(Mid(CStr(p(3)), 7, 2))), Mid(CStr(p(3)), 9), Mid(CStr(p(4)), 9), p(5))
            Exec(Crmdb, "INSERT INTO PLAN (PL_ID, PL_ID1, PL_ID2, PL_BOOK1, PL_BOOK2) VALUES (?, ?, ?, ?, ?)", CStr(p(0)), p(3), p(1), p(3), p(4))
        Next
    End Sub
End Class
