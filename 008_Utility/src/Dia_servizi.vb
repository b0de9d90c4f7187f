Public Class Dia_servizi
    ''' <summary>
    ''' Public fields carry the chosen row out of the form; P_tsservizi stays "ANNULLA", meaning no
    ''' row was taken, unless OK or a double-click finds a selected row.
    ''' </summary>
    Public P_codid As Integer
    Public P_tsservizi As String = "ANNULLA"
    Public P_tsdescri As String
    ''' <summary>
    ''' Load copies AZI_codice into G_azi, so it must be set before the form is shown.
    ''' </summary>
    Public AZI_codice As String
    Public AZI_user As String

    Private Sub Dia_servizi_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Runs on every way out: OK, cancel, double-click or the window's close box, which leaves
        ' P_tsservizi at "ANNULLA".
        Me.TB_SERVIZITableAdapter.Connection.Close()
    End Sub

    Private Sub Dia_servizi_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        G_azi = AZI_codice
        assegnadir()
        ' G_azi is set and assegnadir runs before this line reads G_dir to locate CRMDB.MDB for
        ' the Jet OLE DB provider.
        Me.TB_SERVIZITableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\" & "CRMDB.MDB" & _
                ";Persist Security Info=True;Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER"
        Me.TB_SERVIZITableAdapter.Fill(Me.TBservizi_DS.TB_SERVIZI)
        ' Reset on every load, so a reused form closed without a choice still reports cancel.
        P_tsservizi = "ANNULLA"
    End Sub
   

    Private Sub btn_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ok.Click
        Dim riga As Integer
        Try
            ' With no current cell, CurrentCell is Nothing and reading RowIndex throws, which is
            ' turned into -1 for the check below.
            riga = grd_servizi.CurrentCell.RowIndex
        Catch ex As Exception
            riga = -1
        End Try
        If riga < 0 Then
            MsgBox("Riga non selezionate")
            Exit Sub
        End If
        ' The ID cell's value is converted implicitly to Integer.
        P_codid = grd_servizi.Item("ID", riga).Value
        
        ' A null description leaves P_tsdescri's earlier value; a null name gives "", not "ANNULLA".
        P_tsservizi = ""
        If Not IsDBNull(grd_servizi.Item("TSSERVIZIO", riga).Value) Then
            P_tsservizi = Trim(grd_servizi.Item("TSSERVIZIO", riga).Value)
        End If
        If Not IsDBNull(grd_servizi.Item("TSDESCRI", riga).Value) Then
            P_tsdescri = Trim(grd_servizi.Item("TSDESCRI", riga).Value)
        End If
        Me.Close()


    End Sub

    Private Sub grd_agenti_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grd_servizi.CellContentClick

    End Sub

    ''' <summary>
    ''' Repeats btn_ok_Click step for step, so a change to one must be made to the other.
    ''' </summary>
    Private Sub grd_agenti_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grd_servizi.DoubleClick
        Dim riga As Integer
        Try
            riga = grd_servizi.CurrentCell.RowIndex
        Catch ex As Exception
            riga = -1
        End Try
        If riga < 0 Then
            MsgBox("Riga non selezionate")
            Exit Sub
        End If
        P_codid = grd_servizi.Item("ID", riga).Value

        P_tsservizi = ""
        If Not IsDBNull(grd_servizi.Item("TSSERVIZIO", riga).Value) Then
            P_tsservizi = Trim(grd_servizi.Item("TSSERVIZIO", riga).Value)
        End If
        If Not IsDBNull(grd_servizi.Item("TSDESCRI", riga).Value) Then
            P_tsdescri = Trim(grd_servizi.Item("TSDESCRI", riga).Value)
        End If
        Me.Close()

    End Sub

    Private Sub btn_annulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_annulla.Click
        P_tsservizi = "ANNULLA"
        Me.Close()
    End Sub
End Class
