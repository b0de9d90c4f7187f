Imports System.Data.OleDb

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Base of every test: a fresh folder stands for drive C: (CRM_DRIVE_C), so the databases are created
''' from db/*.sql as a new install ships them.
''' </summary>
Public MustInherit Class CrmTest
    Implements IDisposable

    Protected ReadOnly Root As String
    Private ReadOnly _cwd As String = Directory.GetCurrentDirectory()
    Private _mdi As Form
    Protected Const Crmdb As String = "c:\gea.net\arc\01\CRMDB.MDB"
    Protected Const Stfatture As String = "c:\gea.net\arc\STFATTURE.MDB"

    Protected Sub New()
        Root = Path.Combine(Path.GetTempPath(), "crm-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Root)
        Environment.SetEnvironmentVariable("CRM_DRIVE_C", Root)
        ' Paths that the code names without the database engine (attachments, backups) land here too.
        Directory.SetCurrentDirectory(Root)
    End Sub

    ''' <summary>What the program runs at start before any form: the database check of company 01.</summary>
    Protected Sub VerificaDb()
        Dim m As New Utility.mod_db
        m.Azi_cod = "01"
        m.Azi_dir = "c:\gea.net\arc\01"
        m.Azi_percorso = "c:\gea.net\arc"
        m.verifica_db()
    End Sub

    ''' <summary>Opens a form as CRM opens it: company 01, the user (admin, the seed's), MDI child, Show.</summary>
    Protected Function Apri(Of T As {Form, New})(Optional ByVal utente As String = "admin") As T
        If _mdi Is Nothing Then
            _mdi = New Form With {.IsMdiContainer = True}
            _mdi.Show()
        End If
        Dim f As Object = New T
        f.AZI_codice = "01"
        f.AZI_user = utente
        f.MdiParent = _mdi
        f.Show()
        Return f
    End Function
    ''' <summary>
    ''' Types rows into the grid's empty last row as a user does: a click (not on a check box) puts the current cell
    ''' into that row, each value is typed into its cell's editing box (a check box is set), and the next row starts in
    ''' the empty row below; the cursor stays in the last row.
    ''' </summary>
    Protected Shared Sub Aggiungi(ByVal grd As DataGridView, ByVal ParamArray righe()() As Object)
        For Each riga In righe
            Application.DoEvents()
            Clic(grd, grd.RowCount - 1, grd.Columns.Cast(Of DataGridViewColumn)().First(Function(x) x.Visible AndAlso TypeOf x IsNot DataGridViewCheckBoxColumn).Name)
            For i As Integer = 0 To riga.Length - 1 Step 2
                Dim c As DataGridViewCell = grd.CurrentRow.Cells.Cast(Of DataGridViewCell)().First(Function(x) x.OwningColumn.DataPropertyName = riga(i))
                If TypeOf c Is DataGridViewCheckBoxCell Then
                    c.Value = riga(i + 1)
                Else
                    Cambia(grd, c.RowIndex, c.OwningColumn.Name, riga(i + 1))
                End If
            Next
        Next
        Application.DoEvents()
    End Sub

    ''' <summary>Types a value over a cell of a row of the grid, as a user does.</summary>
    Protected Shared Sub Cambia(ByVal grd As DataGridView, ByVal riga As Integer, ByVal colonna As String, ByVal valore As String)
        grd.CurrentCell = grd.Rows(riga).Cells(colonna)
        grd.BeginEdit(True)
        grd.EditingControl.Text = valore
        grd.EndEdit()
    End Sub

    ''' <summary>Raises a control's event as the user's keys and mouse do (OnKeyDown, OnDoubleClick...).</summary>
    Protected Shared Sub Evento(ByVal c As Control, ByVal nome As String, ByVal e As EventArgs)
        c.GetType().GetMethod("On" & nome, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, New Object() {e})
    End Sub

    ''' <summary>A key pressed in a control: the events that the key raises before the control acts on it.</summary>
    Protected Shared Sub Tasto(ByVal c As Control, ByVal k As Keys)
        Evento(c, "PreviewKeyDown", New PreviewKeyDownEventArgs(k))
        Evento(c, "KeyDown", New KeyEventArgs(k))
    End Sub

    ''' <summary>Deletes a row of the grid as a user does: the row selected, the Delete key.</summary>
    Protected Shared Sub Elimina(ByVal grd As DataGridView, ByVal riga As Integer)
        grd.CurrentCell = grd.Rows(riga).Cells(grd.CurrentCell.ColumnIndex)
        grd.Rows(riga).Selected = True
        Tasto(grd, Keys.Delete)
    End Sub

    ''' <summary>A click on a cell as the mouse gives it: the left button pressed and released over the cell.</summary>
    Protected Shared Sub Clic(ByVal grd As DataGridView, ByVal riga As Integer, ByVal colonna As String)
        Dim r As Drawing.Rectangle = grd.GetCellDisplayRectangle(grd.Columns(colonna).Index, riga, False)
        For Each m As Integer In {&H201, &H202}
            Dim msg As Message = Message.Create(grd.Handle, m, New IntPtr(1), New IntPtr((r.Y + r.Height \ 2) << 16 Or (r.X + r.Width \ 2)))
            GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grd, {msg})
        Next
    End Sub

    ''' <summary>A control of a form by its designer name.</summary>
    Protected Shared Function Ctl(ByVal f As Control, ByVal nome As String) As Control
        Return f.Controls.Find(nome, True)(0)
    End Function

    ''' <summary>Clicks a button of a form's tool bar by its designer name.</summary>
    Protected Shared Sub Premi(ByVal f As Form, ByVal nome As String)
        For Each c As Control In f.Controls
            If TypeOf c Is ToolStrip AndAlso CType(c, ToolStrip).Items.ContainsKey(nome) Then CType(c, ToolStrip).Items(nome).PerformClick() : Return
        Next
        Throw New ArgumentException(nome)
    End Sub

    Private Shared Function Griglia(ByVal c As Control) As DataGridView
        If TypeOf c Is DataGridView Then Return c
        For Each k As Control In c.Controls
            If Griglia(k) IsNot Nothing Then Return Griglia(k)
        Next
        Return Nothing
    End Function

    ''' <summary>What the first grid of a form shows in the column bound to the field (one line per row).</summary>
    Protected Shared Function Elenco(ByVal f As Control, ByVal campo As String) As List(Of String)
        Dim grd As DataGridView = Griglia(f)
        Dim l As New List(Of String)
        For Each col As DataGridViewColumn In grd.Columns
            If col.DataPropertyName <> campo Then Continue For
            For Each r As DataGridViewRow In grd.Rows
                If Not r.IsNewRow Then l.Add(CStr(r.Cells(col.Index).FormattedValue))
            Next
            Exit For
        Next
        Return l
    End Function

    Protected Function Rows(ByVal db As String, ByVal sql As String, ByVal ParamArray args() As Object) As DataTable
        Using cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & db)
            Dim da As New OleDbDataAdapter(sql, cn)
            For Each a As Object In args
                da.SelectCommand.Parameters.AddWithValue("p", a)
            Next
            Dim t As New DataTable
            da.Fill(t)
            Return t
        End Using
    End Function

    Protected Function Exec(ByVal db As String, ByVal sql As String, ByVal ParamArray args() As Object) As Integer
        Using cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & db)
            cn.Open()
            Dim cmd As New OleDbCommand(sql, cn)
            For Each a As Object In args
                cmd.Parameters.AddWithValue("p", a)
            Next
            Return cmd.ExecuteNonQuery()
        End Using
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If _mdi IsNot Nothing Then _mdi.Dispose()
        Directory.SetCurrentDirectory(_cwd)
        Try
            Directory.Delete(Root, True)
        Catch ex As IOException
        End Try
    End Sub
End Class
