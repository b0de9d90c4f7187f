''' <summary>
''' The grid's empty last row under Mono, whose own code adds two blank rows and drops what is typed
''' there. A form's Load attaches it to a grid (riga_nuova.aggancia(grd)); the grid's list then gets
''' one row when the user enters the empty row, kept if something was typed into it when the user
''' leaves it, dropped if not or on Escape. It does nothing outside Mono.
''' </summary>
Public Class riga_nuova
    Private WithEvents grd As DataGridView
    Private WithEvents testo As Control
    Private WithEvents lista As BindingSource
    Private WithEvents tabella As DataTable
    Private riga As DataRowView
    Private scritta, occupata, entra, tolta As Boolean
    Private colonna As Integer
    Private tasto As Keys

    Public Shared Sub aggancia(ByVal grd As DataGridView)
        If Type.GetType("Mono.Runtime") IsNot Nothing Then
            Dim r As New riga_nuova
            r.grd = grd
            r.lista = grd.DataSource
            r.tabella = CType(r.lista.List, DataView).Table
        End If
    End Sub

    Private Function cm() As CurrencyManager
        If grd.DataSource Is Nothing Then Return Nothing
        Return grd.BindingContext(grd.DataSource, grd.DataMember)
    End Function

    Private Function indice() As Integer
        If riga Is Nothing OrElse cm() Is Nothing Then Return -1
        Return cm().List.IndexOf(riga)
    End Function

    ''' <summary>The user leaves the row: the list keeps it if something was typed, else drops it.</summary>
    Private Sub lascia()
        occupata = True
        Try
            If riga.IsNew Then
                If scritta Then
                    cm().EndCurrentEdit()
                Else
                    grd.AllowUserToAddRows = False
                    cm().CancelCurrentEdit()
                End If
            ElseIf Not scritta AndAlso riga.Row.RowState = DataRowState.Added Then
                ' A change of position has already added it to the list.
                riga.Row.Delete()
            End If
        Catch ex As Exception
            grd.AllowUserToAddRows = False
            MsgBox(ex.Message)
            cm().CancelCurrentEdit()
        Finally
            occupata = False
            riga = Nothing
        End Try
        grd.BeginInvoke(New MethodInvoker(AddressOf ripristina))
    End Sub

    ''' <summary>Shows the empty last row again.</summary>
    Private Sub ripristina()
        If riga IsNot Nothing OrElse cm() Is Nothing Then Return
        Dim c As Point = grd.CurrentCellAddress
        occupata = True
        grd.AllowUserToAddRows = True
        cm().Refresh()
        If c.X >= 0 AndAlso c.Y >= 0 AndAlso c.Y < cm().Count AndAlso c <> grd.CurrentCellAddress Then grd.CurrentCell = grd(c.X, c.Y)
        occupata = False
    End Sub

    Private Sub grd_RowEnter(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles grd.RowEnter
        If occupata OrElse cm() Is Nothing Then Return
        If riga IsNot Nothing Then
            If e.RowIndex = indice() Then Return
            lascia()
        End If
        If grd.AllowUserToAddRows AndAlso e.RowIndex >= cm().Count Then
            entra = True
            colonna = e.ColumnIndex
        End If
    End Sub

    ''' <summary>
    ''' The last event before Mono's own code for the empty row: the row is added here instead, unless a row
    ''' removed from the list (the Delete key, the form's code) has moved the cursor here.
    ''' </summary>
    Private Sub grd_CurrentCellChanged(ByVal sender As Object, ByVal e As EventArgs) Handles grd.CurrentCellChanged
        tasto = Keys.None
        If Not entra Then Return
        entra = False
        occupata = True
        grd.AllowUserToAddRows = False
        If tolta Then
            grd.BeginInvoke(New MethodInvoker(AddressOf ripristina))
        Else
            cm().AddNew()
            riga = cm().Current
            scritta = False
            cm().Refresh()
            If colonna >= 0 AndAlso cm().Position >= 0 AndAlso cm().Position < grd.RowCount Then grd.CurrentCell = grd(colonna, cm().Position)
        End If
        occupata = False
    End Sub

    Private Sub tabella_RowDeleting(ByVal sender As Object, ByVal e As DataRowChangeEventArgs) Handles tabella.RowDeleting
        tolta = True
    End Sub

    Private Sub tabella_RowDeleted(ByVal sender As Object, ByVal e As DataRowChangeEventArgs) Handles tabella.RowDeleted
        tolta = False
    End Sub

    ''' <summary>The form's own code has added the row to the list (EndEdit): Mono's grid shows it twice till it is redrawn.</summary>
    Private Sub lista_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles lista.ListChanged
        If riga IsNot Nothing AndAlso Not occupata AndAlso e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded Then grd.BeginInvoke(New MethodInvoker(AddressOf aggiunta))
    End Sub

    Private Sub aggiunta()
        If riga Is Nothing OrElse riga.IsNew Then Return
        riga = Nothing
        ripristina()
    End Sub

    ''' <summary>Mono begins editing the current cell on a right click too: what the context menu then writes there would be lost.</summary>
    Private Sub grd_CellBeginEdit(ByVal sender As Object, ByVal e As DataGridViewCellCancelEventArgs) Handles grd.CellBeginEdit
        If Control.MouseButtons = MouseButtons.Right Then e.Cancel = True
    End Sub

    Private Sub grd_CellValueChanged(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles grd.CellValueChanged
        If riga Is Nothing OrElse occupata Then Return
        scritta = True
        testo_TextChanged(sender, e)
    End Sub

    Private Sub grd_EditingControlShowing(ByVal sender As Object, ByVal e As DataGridViewEditingControlShowingEventArgs) Handles grd.EditingControlShowing
        testo = e.Control
    End Sub

    ''' <summary>Something typed into the row: the empty last row shows below it.</summary>
    Private Sub testo_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles testo.TextChanged
        If riga IsNot Nothing AndAlso Not grd.AllowUserToAddRows Then grd.BeginInvoke(New MethodInvoker(Sub() If riga IsNot Nothing Then occupata = True : grd.AllowUserToAddRows = True : occupata = False))
    End Sub

    ''' <summary>Escape drops the row unless it only ends the editing of a cell of a row that holds other values.</summary>
    Private Sub grd_PreviewKeyDown(ByVal sender As Object, ByVal e As PreviewKeyDownEventArgs) Handles grd.PreviewKeyDown, testo.PreviewKeyDown
        tasto = e.KeyCode
        If e.KeyCode = Keys.Escape AndAlso riga IsNot Nothing AndAlso Not (scritta AndAlso grd.IsCurrentCellInEditMode) Then grd.BeginInvoke(New MethodInvoker(AddressOf annulla))
    End Sub

    ''' <summary>
    ''' Leaving the row for another by the mouse or by a key that changes the row (Mono raises RowLeave for each
    ''' cell): decided before the list's position moves, which would add the row as it stands.
    ''' </summary>
    Private Sub grd_RowLeave(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles grd.RowLeave
        If occupata OrElse riga Is Nothing Then Return
        Dim p As Point = grd.PointToClient(Control.MousePosition)
        Dim k As Keys = tasto
        If Control.MouseButtons = MouseButtons.None Then
            If k = Keys.Up OrElse k = Keys.Down OrElse k = Keys.PageUp OrElse k = Keys.PageDown OrElse k = Keys.Enter OrElse
               ((k = Keys.Home OrElse k = Keys.End) AndAlso Control.ModifierKeys = Keys.Control) Then lascia()
        ElseIf grd.HitTest(p.X, p.Y).RowIndex >= 0 AndAlso grd.HitTest(p.X, p.Y).RowIndex <> indice() Then
            lascia()
        End If
    End Sub

    Private Sub annulla()
        If riga Is Nothing Then Return
        scritta = False
        lascia()
    End Sub

    Private Sub grd_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles grd.Leave
        If riga IsNot Nothing AndAlso Not scritta Then lascia()
    End Sub
End Class
