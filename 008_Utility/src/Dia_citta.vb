''' <summary>
''' A modal picker that fills a grid with town rows from an Access database, narrows them as the
''' user types a name prefix, and hands the choice back through public fields before hiding. The
''' caller sets AZI_Codice before the form loads and reads P_incomune, P_inprov and P_cap
''' afterwards. Enter in the text box or the OK button copies the current row. If there is no
''' current row, all four fields are set to empty strings. Cancel puts "ANNULLA" in P_incomune.
''' </summary>
Public Class Dia_citta

    Public P_incomune, P_inprov As String
    Public P_cap, P_innazione As String
    Public AZI_User, AZI_Codice As String

    Private Sub Dia_comuni_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' G_azi is set before assegnadir runs, and G_dir is read after it to build the database
        ' path.
        G_azi = AZI_Codice
        assegnadir()
        Me.GEO_COMUNITableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + G_dir + "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"

        ' Load fires only on the first show of a form instance, so showing a hidden instance again
        ' reuses the rows already filled.
        Me.GEO_COMUNITableAdapter.Fill(Me.TABELLEDataSet.GEO_COMUNI)

    End Sub

    Private Sub editCITTA_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editCITTA.Enter
        editCITTA.BackColor = Color.Yellow
    End Sub

    Private Sub editCITTA_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles editCITTA.KeyDown
        If e.KeyCode = Keys.Enter Then
            Dim cur As Integer
            Try
                ' CurrentCell is Nothing when the filter leaves no rows, so reading RowIndex
                ' throws and the Catch returns empty fields.
                cur = grd_citta.CurrentCell.RowIndex
            Catch ex As Exception
                P_incomune = ""
                P_inprov = ""
                P_cap = ""
                P_innazione = ""
                Me.Hide()
                Exit Sub
            End Try

            P_incomune = grd_citta.Item("COMUNE", cur).Value
            P_inprov = grd_citta.Item("PR", cur).Value
            P_cap = grd_citta.Item("CAP2", cur).Value

            Me.Hide()
            grd_citta.Focus()
        End If
    End Sub

    Private Sub editCITTA_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editCITTA.TextChanged
        Dim K As String
        K = editCITTA.Text
        Me.GEOCOMUNIBindingSource.RemoveFilter()
        ' Doubling quotes keeps typed text inside the filter literal, e.g. Sant'Elia becomes
        ' Sant''Elia.
        K = Replace(K, "'", "''")

        ' Prefix filter on town name: typing "Ro" keeps rows whose COMUNE starts with "Ro".
        K = System.Text.RegularExpressions.Regex.Replace(K, "[\[\]\*%]", "[$0]")
        Me.GEOCOMUNIBindingSource.Filter = "(COMUNE LIKE '" & K & "*')"
        grd_citta.Refresh()
    End Sub

    Private Sub btn_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ok.Click
        Dim cur As Integer
        Try
            ' Same no-row handling as the Enter key path.
            cur = grd_citta.CurrentCell.RowIndex
        Catch ex As Exception
            P_incomune = ""
            P_inprov = ""
            P_cap = ""
            P_innazione = ""
            Me.Hide()
            Exit Sub
        End Try

        P_incomune = grd_citta.Item("COMUNE", cur).Value
        P_inprov = grd_citta.Item("PR", cur).Value
        P_cap = grd_citta.Item("CAP2", cur).Value

        Me.Hide()
        grd_citta.Focus()
        Me.Hide()
    End Sub

    Private Sub btn_annulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_annulla.Click
        ' "ANNULLA" lets the caller tell an explicit cancel apart from the empty fields left when
        ' no row was current.
        P_incomune = "ANNULLA"
        P_inprov = ""
        P_cap = ""
        P_innazione = ""
        Me.Hide()
    End Sub

    ''' <summary>
    ''' The dialog hands its pick back with Hide. Windows then ends ShowDialog with Cancel and enables
    ''' the caller's windows again; Mono does the latter only for a dialog closed with a DialogResult.
    ''' </summary>
    Private Sub Dia_citta_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' Only a DialogResult that is still None is overwritten, so a result already set elsewhere
        ' is kept.
        If Not Me.Visible AndAlso Me.Modal AndAlso Me.DialogResult = DialogResult.None Then Me.DialogResult = DialogResult.Cancel
    End Sub
End Class
