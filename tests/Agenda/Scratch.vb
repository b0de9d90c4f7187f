Imports System.Reflection
Public Class ScratchAgenda
    Inherits CrmTest

    Private Sub Dump(ByVal db As String, ByVal sql As String)
        Console.WriteLine("-- " & sql)
        For Each r As DataRow In Rows(db, sql).Rows
            Console.WriteLine(String.Join("|", r.ItemArray))
        Next
    End Sub
    Private Shared Sub Evento(ByVal c As Control, ByVal nome As String, ByVal e As EventArgs)
        GetType(Control).GetMethod("On" & nome, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {e})
    End Sub
    Private Shared Function Campo(ByVal f As Object, ByVal nome As String) As Object
        Return f.GetType().GetProperty(nome, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).GetValue(f, Nothing)
    End Function

    Private Sub Riccli(ByVal d As Form)
        Console.WriteLine("riccli got " & d.GetType().Name & " " & d.Name & " " & String.Join(",", d.Controls.Cast(Of Control)().Select(Function(c) c.Name)))
        CType(Campo(d, "editRAGCLI"), TextBox).Text = "Rossi"
        CType(Campo(d, "btn_cerca"), Object).PerformClick()
        Dim g = CType(Campo(d, "grd_clienti"), DataGridView)
        Console.WriteLine("riccli rows " & g.Rows.Count)
        g.CurrentCell = g.Rows(0).Cells.Cast(Of DataGridViewCell)().First(Function(c) c.Visible)
        Evento(g, "DoubleClick", EventArgs.Empty)
    End Sub
    Private Sub Primo(ByVal d As Form)
        Dim g As DataGridView = Nothing
        g = Griglia(d)
        Console.WriteLine(d.Name & " rows " & g.Rows.Count)
        g.CurrentCell = g.Rows(0).Cells.Cast(Of DataGridViewCell)().First(Function(c) c.Visible)
        Evento(g, "DoubleClick", EventArgs.Empty)
    End Sub
    Private Shared Function Griglia(ByVal c As Control) As DataGridView
        For Each x As Control In c.Controls
            Dim g As DataGridView = If(TypeOf x Is DataGridView, CType(x, DataGridView), Griglia(x))
            If g IsNot Nothing Then Return g
        Next
        Return Nothing
    End Function

    <Fact>
    Public Sub Prova()
        VerificaDb()
        Exec(Crmdb, "INSERT INTO PROFILOAG (PROFILO) VALUES ('Mario')")
        Exec(Crmdb, "INSERT INTO AGENTI (AG_CODICE, AG_COGNOME, AG_NOME) VALUES (7, 'Verdi', 'Luca')")
        Exec(Crmdb, "INSERT INTO TB_FONTE (FONTEDES) VALUES ('Fiera')")
        Exec(Crmdb, "INSERT INTO CLIENTI (CODCLI, RAGCLI, CITCLI, AGENTE, TELCASA) VALUES (5, 'Rossi Srl', 'ROMA', 7, '06123')")
        Dim mdi As New Form With {.IsMdiContainer = True, .Width = 1200, .Height = 900}
        mdi.Show()
        Dim f As New mnu_agenda.agenda
        f.AZI_codice = "01" : f.AZI_user = "admin" : f.MdiParent = mdi
        f.Show()
        Application.DoEvents()
        f.dt1.SetDate(New Date(2024, 2, 5))
        f.editPROFILO.Text = "Mario"
        f.grd_plan.CurrentCell = f.grd_plan(0, 6)
        Dim t = Ui.Run(Sub() f.Mnu_nuovoapp.PerformClick(), onDialog:=Sub(d)
                Console.WriteLine("dialog " & d.GetType().Name & " " & d.Text)
                If TypeOf d Is mnu_agenda.appuntamenti Then
                    Dim a = CType(d, mnu_agenda.appuntamenti)
                    Console.WriteLine("ric=" & a.editCO_RIC.Text & " ini2=" & a.editCO_INI2.Text & " prof=" & a.profilo.Text & "/" & a.editCO_PROFILO.Text)
                    Ui.Run(Sub() Evento(a.editCO_RICHI, "KeyDown", New KeyEventArgs(Keys.F3)), onDialog:=AddressOf Riccli)
                    Console.WriteLine("richi=" & a.editCO_RICHI.Text & " desric=" & a.desric.Text & " age=" & a.editCOAGENTE.Text)
                    Ui.Run(Sub() Evento(a.editCO_AGENTE, "KeyDown", New KeyEventArgs(Keys.F3)), onDialog:=AddressOf Primo)
                    Ui.Run(Sub() Evento(a.editCO_FONTE, "KeyDown", New KeyEventArgs(Keys.F3)), onDialog:=AddressOf Primo)
                    a.editCO_FIN2.Text = "10:30"
                    a.editCO_DESC.Text = "Visita"
                    Console.WriteLine("agente=" & a.editCO_AGENTE.Text & " fonte=" & a.editCO_FONTE.Text & " dc=[" & a.editCO_DC.Text & "] mask=" & a.editCO_DC.Mask & " today=" & CStr(Date.Today))
                    For Each b As Binding In a.editCO_DC.DataBindings
                        Try
                            b.WriteValue()
                            Console.WriteLine("dc binding " & b.PropertyName & "->" & b.BindingMemberInfo.BindingField & " fmt=" & b.FormattingEnabled & " row=" & CType(b.BindingManagerBase.Current, DataRowView)("CO_DC").ToString() & " ric=" & CType(b.BindingManagerBase.Current, DataRowView)("CO_RIC").ToString() & " same=" & (b.BindingManagerBase Is a.CONTATTIBindingSource.CurrencyManager) & " pos=" & b.BindingManagerBase.Position & "/" & b.BindingManagerBase.Count & " isbinding=" & b.IsBinding & " ctl=" & b.Control.Text)
                        Catch ex As Exception
                            Console.WriteLine("dc exc " & ex.Message)
                        End Try
                    Next
                    Try
                    Console.WriteLine("save msgs: " & String.Join(";", Ui.Run(Sub() a.btn_salva.PerformClick())))
                    Catch ex As Exception
                    Console.WriteLine("EXC " & ex.Message & " coid=" & a.coid.Text & " coid bindings=" & a.coid.DataBindings.Count)
                    Dim bb = a.coid.DataBindings(0) : Console.WriteLine("isbinding=" & bb.IsBinding & " bmb=" & (bb.BindingManagerBase Is a.CONTATTIBindingSource.CurrencyManager) & " bmbpos=" & bb.BindingManagerBase.Position & " bmbcount=" & bb.BindingManagerBase.Count & " co_id=" & a.editCO_ID.Text & " desc=" & a.editCO_DESC.Text)
                    a.CONTATTIBindingSource.ResetBindings(False) : Console.WriteLine("after reset coid=" & a.coid.Text & " editCO_ID bindings=" & a.editCO_ID.DataBindings.Count & " parsed " & bb.FormattingEnabled & " " & bb.DataSourceUpdateMode & " cupd=" & bb.ControlUpdateMode)
                    Console.WriteLine("rows=" & a.ContattiDS.CONTATTI.Rows.Count & " bs=" & a.CONTATTIBindingSource.Count & " pos=" & a.CONTATTIBindingSource.Position & " filter=" & a.CONTATTIBindingSource.Filter & " id=" & If(a.ContattiDS.CONTATTI.Rows.Count > 0, a.ContattiDS.CONTATTI.Rows(0)("id").ToString(), "-"))
                    Dump(Crmdb, "SELECT * FROM CONTATTI")
                    End Try
                    Console.WriteLine("after save visible=" & a.Visible)
                ElseIf d.GetType().Name = "Dia_riccli" Then
                    CType(Campo(d, "editRAGCLI"), TextBox).Text = "Rossi"
                    CType(Campo(d, "btn_cerca"), Object).PerformClick()
                    Dim g = CType(Campo(d, "grd_clienti"), DataGridView)
                    Console.WriteLine("riccli rows " & g.Rows.Count)
                    g.CurrentCell = g.Rows(0).Cells.Cast(Of DataGridViewCell)().First(Function(c) c.Visible)
                    Evento(g, "DoubleClick", EventArgs.Empty)
                Else
                    Dim g = CType(d.Controls.Find("grd_agenti", True).Concat(d.Controls.Find("grd_fonte", True)).FirstOrDefault(), DataGridView)
                End If
            End Sub)
        Console.WriteLine("msgs: " & String.Join(";", t))
        For i = 0 To f.grd_plan.RowCount - 1
            If CStr(f.grd_plan(0, i).Value) <> "" Then Console.WriteLine(f.grd_plan.Rows(i).HeaderCell.Value & " => " & f.grd_plan(0, i).Value)
        Next
        Dump(Crmdb, "SELECT * FROM CONTATTI")
        Dump(Crmdb, "SELECT * FROM PLAN")
    End Sub
End Class
