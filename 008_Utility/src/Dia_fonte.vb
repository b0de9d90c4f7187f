''' <summary>
''' Loads the TB_FONTE table from CRMDB.MDB into a grid and lets the user pick one row. On load,
''' G_azi is set and assegnadir is called before G_dir is read to build the database path. OK or a
''' double-click stores the row's ID in P_codfon and its trimmed description in P_fonte, then closes
''' the form. Cancel sets P_fonte to "ANNULLA", and every close shuts the adapter's connection.
''' </summary>
Public Class Dia_fonte
    Public AZI_user As String
    Public AZI_codice As String
    Public P_codfon As Integer
    ''' <summary>
    ''' P_fonte holds "ANNULLA" until a row is chosen (a null description gives ""), so callers read
    ''' that value as cancel.
    ''' </summary>
    Public P_fonte As String = "ANNULLA"

    Private Sub Dia_fonte_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        TB_FONTETableAdapter.Connection.Close()
    End Sub

    Private Sub Dia_fascia_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        G_azi = AZI_codice
        assegnadir()
        Me.TB_FONTETableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
        Me.TB_FONTETableAdapter.Fill(Me.TBfonte_DS.TB_FONTE)
        ' Reset on each load so a reused instance does not keep an earlier choice.
        P_fonte = "ANNULLA"
    End Sub

    Private Sub btn_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ok.Click
        Dim riga As Integer
        Try
            ' CurrentCell is Nothing when there is no row or selection, so the exception becomes
            ' -1 and the user gets a message instead.
            riga = grd_agenti.CurrentCell.RowIndex
        Catch ex As Exception
            riga = -1
        End Try
        If riga < 0 Then
            MsgBox("Riga non selezionate")
            Exit Sub
        End If
        ' On cancel P_codfon keeps its old value, so callers should test P_fonte first.
        P_codfon = grd_agenti.Item("ID", riga).Value
        P_fonte = ""
        If Not IsDBNull(grd_agenti.Item("FONTEDES", riga).Value) Then
            P_fonte = Trim(grd_agenti.Item("FONTEDES", riga).Value)
        End If
        Me.Close()

    End Sub

    Private Sub grd_agenti_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grd_agenti.CellContentClick

    End Sub

    ''' <summary>
    ''' Repeats the selection steps of btn_ok_Click, so a change to one must be made to both.
    ''' </summary>
    Private Sub grd_agenti_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grd_agenti.DoubleClick
        Dim riga As Integer
        Try
            riga = grd_agenti.CurrentCell.RowIndex
        Catch ex As Exception
            riga = -1
        End Try
        If riga < 0 Then
            MsgBox("Riga non selezionate")
            Exit Sub
        End If
        P_codfon = grd_agenti.Item("ID", riga).Value
        P_fonte = ""
        If Not IsDBNull(grd_agenti.Item("FONTEDES", riga).Value) Then
            P_fonte = Trim(grd_agenti.Item("FONTEDES", riga).Value)
        End If
        Me.Close()


    End Sub

    Private Sub btn_annulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_annulla.Click
        P_fonte = "ANNULLA"
        Me.Close()
    End Sub
End Class
