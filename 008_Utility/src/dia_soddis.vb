''' <summary>
''' Lets the user pick one row of the TB_SODDIS table and returns it through public fields. The
''' caller sets AZI_codice before showing the form. Load then fills the grid from the Access
''' database in G_dir. The OK button or a double-click copies the current row's ID and trimmed
''' SODESC into P_codsod and P_soddis, then closes the form. Cancelling leaves "ANNULLA" in
''' P_soddis.
''' </summary>
Public Class Dia_soddis
    ''' <summary>
    ''' Only assigned when a row is picked, so after a cancel it keeps its earlier value, which is 0
    ''' on a new form.
    ''' </summary>
    Public P_codsod As Integer
    ''' <summary>
    ''' "ANNULLA" is the cancel marker the caller checks; it stays unless a row is picked (a null
    ''' description gives "").
    ''' </summary>
    Public P_soddis As String = "ANNULLA"
    ''' <summary>
    ''' Load copies this into G_azi before calling assegnadir.
    ''' </summary>
    Public AZI_codice As String
    Public AZI_user As String

    Private Sub Dia_soddis_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Runs on every close path, including OK, double-click and cancel.
        TB_SODDISTableAdapter.Connection.Close()
    End Sub

    Private Sub Dia_soddis_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        G_azi = AZI_codice
        assegnadir()
        TB_SODDISTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=DB_PASSWORD"
        TB_SODDISTableAdapter.Fill(Me.TBsoddisf_DS.TB_SODDIS)

        P_soddis = "ANNULLA"

    End Sub

    Private Sub btn_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ok.Click
        Dim i As Integer
        Try
            ' CurrentCell is Nothing when the grid has no rows, so reading RowIndex throws and i
            ' becomes -1.
            i = grd_agenti.CurrentCell.RowIndex
        Catch ex As Exception
            i = -1
        End Try
        If i < 0 Then
            MsgBox("Riga non selezionate")
            Exit Sub
        End If
        P_codsod = grd_agenti.Item("ID", i).Value
        ' Cleared first, so a null description gives "" rather than the cancel marker.
        P_soddis = ""
        If Not IsDBNull(grd_agenti.Item("SODESC", i).Value) Then
            P_soddis = Trim(grd_agenti.Item("SODESC", i).Value)
        End If
        Me.Close()
    End Sub


    Private Sub grd_agenti_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grd_agenti.CellContentClick

    End Sub

    ''' <summary>
    ''' Mirrors btn_ok_Click, so keep both in step when changing either.
    ''' </summary>
    Private Sub grd_agenti_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grd_agenti.DoubleClick
        Dim i As Integer
        Try
            i = grd_agenti.CurrentCell.RowIndex
        Catch ex As Exception
            i = -1
        End Try
        If i < 0 Then
            MsgBox("Riga non selezionate")
            Exit Sub
        End If
        P_codsod = grd_agenti.Item("ID", i).Value
        P_soddis = ""
        If Not IsDBNull(grd_agenti.Item("SODESC", i).Value) Then
            P_soddis = Trim(grd_agenti.Item("SODESC", i).Value)
        End If
        Me.Close()

    End Sub


    Private Sub btn_annulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_annulla.Click
        Me.P_soddis = "ANNULLA"
        Me.Close()
    End Sub
End Class
