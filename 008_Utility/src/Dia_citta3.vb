''' <summary>
''' A city-picker dialog that loads the GEO_COMUNI_CF table from an Access database, narrows the
''' grid by name prefix as the user types, and returns the chosen row through its public fields.
''' Enter in the search box, the OK button and a grid double-click each copy the current row's
''' COMUNE, PROV and CODICEFIS into P_incomune, P_inprov and P_CF, set P_innazione to "ITALIA", and
''' hide the form. With no current row, all four fields become empty strings. Cancel instead puts
''' "ANNULLA" in P_incomune, so a cancel differs from an empty pick.
''' </summary>
Public Class Dia_citta3

    Public P_incomune As String
    Public P_inprov As String
    Public P_CF As String
    Public P_innazione As String
    Public AZI_User As String
    ''' <summary>
    ''' Must be set before the form is first shown, because Load copies it into G_azi.
    ''' </summary>
    Public AZI_Codice As String


    ''' <summary>
    ''' Activated fires again each time the hidden dialog is reshown, so the search box regains
    ''' focus on every reuse.
    ''' </summary>
    Private Sub Dia_citta2_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        editCITTA.Focus()

    End Sub

    Private Sub Dia_citta2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        G_azi = AZI_Codice
        assegnadir()
        ' The connection string must be set before Fill, or the adapter opens whatever connection
        ' it already had.
        GEO_COMUNI_CFTableAdapter.Connection.ConnectionString = _
                "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"

        Me.GEO_COMUNI_CFTableAdapter.Fill(Me.ComuniDS.GEO_COMUNI_CF)
        editCITTA.Focus()

    End Sub

    Private Sub editCITTA_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editCITTA.Enter

        editCITTA.BackColor = Color.Yellow

    End Sub

    ''' <summary>
    ''' Return acts like OK, but afterwards it also moves focus to the grid.
    ''' </summary>
    Private Sub editCITTA_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles editCITTA.KeyDown

        If e.KeyCode = Keys.Return Then
            Dim i As Integer
            Try
                ' CurrentCell is Nothing when the grid shows no rows, for example when the filter
                ' matches nothing. Reading RowIndex then throws, and the catch turns that into an
                ' empty result.
                i = grd_citta.CurrentCell.RowIndex
            Catch ex As Exception
                P_incomune = ""
                P_inprov = ""
                P_CF = ""
                P_innazione = ""
                Me.Hide()
                Exit Sub
            End Try
            P_incomune = grd_citta.Rows(i).Cells("COMUNE").Value
            P_inprov = grd_citta.Rows(i).Cells("PROV").Value
            P_CF = grd_citta.Rows(i).Cells("CODICEFIS").Value
            P_innazione = "ITALIA"
            Me.Hide()
            grd_citta.Focus()
        End If

    End Sub


    ''' <summary>
    ''' Only the highlight is undone when the text is blank. With text present, the grid is also
    ''' repainted.
    ''' </summary>
    Private Sub editCITTA_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editCITTA.Leave

        editCITTA.BackColor = Color.White
        If Trim(editCITTA.Text) = "" Then Exit Sub
        grd_citta.Refresh()


    End Sub

    Private Sub OK_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Dim i As Integer
        Try
            i = grd_citta.CurrentCell.RowIndex
        Catch ex As Exception
            P_incomune = ""
            P_inprov = ""
            P_CF = ""
            P_innazione = ""
            Me.Hide()
            Exit Sub
        End Try
        P_incomune = grd_citta.Rows(i).Cells("COMUNE").Value
        P_inprov = grd_citta.Rows(i).Cells("PROV").Value
        P_CF = grd_citta.Rows(i).Cells("CODICEFIS").Value
        P_innazione = "ITALIA"
        Me.Hide()

    End Sub

    ''' <summary>
    ''' "ANNULLA" in P_incomune is the only way this dialog marks a cancel. The other exits leave
    ''' either a real name or an empty string.
    ''' </summary>
    Private Sub Cancel_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        P_incomune = "ANNULLA"
        P_CF = ""
        P_inprov = ""
        P_innazione = ""
        Me.Hide()

    End Sub
    ''' <summary>
    ''' Reloads the table outside Load, so it can run before the dialog is shown. The message box
    ''' reports how many rows the binding source holds after the fill.
    ''' </summary>
    Public Sub SearchCitta(ByVal CustomerID As String)

        assegnadir()
        GEO_COMUNI_CFTableAdapter.Connection.ConnectionString = _
              "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
        Me.GEO_COMUNI_CFTableAdapter.Fill(Me.ComuniDS.GEO_COMUNI_CF)
        MsgBox(">>> " & GEOCOMUNICFBindingSource.Count)
        D_citta = CustomerID
        grd_citta.Refresh()
    End Sub


    Private Sub editCITTA_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editCITTA.TextChanged
        Dim P_citta As String
        P_citta = editCITTA.Text
        ' The filter is rebuilt from scratch on each keystroke. The old one is dropped first, so
        ' filters never stack.
        GEOCOMUNICFBindingSource.RemoveFilter()
        ' Doubling single quotes keeps a name such as "Sant'Angelo" from closing the string
        ' literal inside the filter expression.
        P_citta = Replace(P_citta, "'", "''")
        ' Prefix match. Typing "ROMA" keeps every name that starts with "ROMA", so
        ' "ROMANO" is listed. Empty text keeps every name.
        GEOCOMUNICFBindingSource.Filter = "(COMUNE LIKE '" & System.Text.RegularExpressions.Regex.Replace(P_citta, "[\[\]\*%]", "[$0]") & "*')"
        grd_citta.Refresh()


    End Sub


    ''' <summary>
    ''' Same result as OK, read from whichever row the double-click made current.
    ''' </summary>
    Private Sub grd_citta_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grd_citta.DoubleClick

        Dim i As Integer
        Try
            i = grd_citta.CurrentCell.RowIndex
        Catch ex As Exception
            P_incomune = ""
            P_inprov = ""
            P_CF = ""
            P_innazione = ""
            Me.Hide()
            Exit Sub
        End Try
        P_incomune = grd_citta.Rows(i).Cells("COMUNE").Value
        P_inprov = grd_citta.Rows(i).Cells("PROV").Value
        P_CF = grd_citta.Rows(i).Cells("CODICEFIS").Value
        P_innazione = "ITALIA"
        Me.Hide()

    End Sub

    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    Private Sub grd_citta_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grd_citta.CellContentClick

    End Sub

    ''' <summary>
    ''' The dialog hands its pick back with Hide. Windows then ends ShowDialog with Cancel and enables
    ''' the caller's windows again; Mono does the latter only for a dialog closed with a DialogResult.
    ''' </summary>
    Private Sub Dia_citta3_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' A DialogResult that OK or Cancel has already set is left unchanged. Only a bare Hide
        ' gets Cancel.
        If Not Me.Visible AndAlso Me.Modal AndAlso Me.DialogResult = DialogResult.None Then Me.DialogResult = DialogResult.Cancel
    End Sub
End Class
