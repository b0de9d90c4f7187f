Imports System.Windows.Forms
Imports System.Data.OleDb



Public Class Dia_nazione
    Public P_nazione As String, AZI_User As String, AZI_Codice As String
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        If DataGrid1.CurrentRow Is Nothing Then Exit Sub
        Dim riga As Integer = DataGrid1.CurrentRow.Index
        'PER sicurezza se $ la prima volta che entro in dia_aziende.vb
        If Not IsNumeric(riga) Then riga = 0
        ' Column 0 is NOME, the first column added to the grid, so moving it changes what is
        ' returned.
        P_nazione = CType(DataGrid1.Item(0, riga).Value, String)
        ' The form is hidden rather than closed so the caller can still read P_nazione.
        Me.Hide()
    End Sub
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' An empty P_nazione tells the caller nothing was chosen.
        P_nazione = ""
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
    Private Sub Dia_comuni_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '---------------------assegna direttorio
        G_azi = AZI_Codice
        Call assegnadir()
        ' The database path comes from G_dir, so G_azi and assegnadir must come first.
        Me.GEO_NAZIONITableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=<db-password>"
        Me.GEO_NAZIONITableAdapter.Fill(Me.NazioniDS.GEO_NAZIONI)
    End Sub
    ''' <summary>
    ''' Reloads the table and shows the countries from CustomerID onward.
    ''' </summary>
    Public Sub SearchNazione(ByVal CustomerID As String)
        Dim sFilter As String

        'Assegna il valore di CustomerID a D_citta
        D_citta = CustomerID
        G_azi = AZI_Codice
        Call assegnadir()
        Me.GEO_NAZIONITableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=<db-password>"
        Me.GEO_NAZIONITableAdapter.Fill(Me.NazioniDS.GEO_NAZIONI)
        'Costruisce il Filtro
        sFilter = "(NOME >='" & Replace(D_citta, "'", "''") & "')"

        'Applica il filtro
        GEONAZIONIBindingSource.Filter = sFilter
        'Visualizza i valori filtrati
        Me.GEO_NAZIONITableAdapter.Fill(Me.NazioniDS.GEO_NAZIONI)
        nazione.Focus()
        DataGrid1.Refresh()
    End Sub

    Private Sub nazione_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nazione.Enter
        nazione.BackColor = Color.Yellow
    End Sub

    Private Sub nazione_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nazione.Leave
        nazione.BackColor = Color.White
    End Sub
    Private Sub nazione_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nazione.TextChanged
        Dim sFilter As String

        With Me
            Me.GEONAZIONIBindingSource.RemoveFilter()
        End With
        ' Keeps the rows whose NOME sorts at or after the typed text, so the list starts at the
        ' typed name rather than showing only names that begin with it. Doubling apostrophes keeps
        ' names containing them valid in the filter expression.
        sFilter = "(NOME >='" & Replace(nazione.Text, "'", "''") & "')"


        'Applica il filtro 
        GEONAZIONIBindingSource.Filter = sFilter
        'Visualizza i valori filtrati
        DataGrid1.Refresh()
    End Sub

    Private Sub DataGrid1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGrid1.CellContentClick

    End Sub

    Private Sub DataGrid1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGrid1.KeyDown

    End Sub

    ''' <summary>
    ''' The dialog hands its pick back with Hide. Windows then ends ShowDialog with Cancel and enables
    ''' the caller's windows again; Mono does the latter only for a dialog closed with a DialogResult.
    ''' </summary>
    Private Sub Dia_nazione_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Me.Visible AndAlso Me.Modal AndAlso Me.DialogResult = DialogResult.None Then Me.DialogResult = DialogResult.Cancel
    End Sub
End Class
