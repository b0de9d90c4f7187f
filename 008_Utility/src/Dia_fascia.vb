''' <summary>
''' A dialog that lists the rows of TB_FASCIA from CRMDB.MDB in a grid and returns the chosen row to
''' its caller through P_codfas and P_fascia. On load, G_azi takes AZI_codice and assegnadir runs
''' before the connection string is built from G_dir. P_fascia holds "ANNULLA" until a row is
''' confirmed with the OK button or a double-click, so any other way of closing reads as a cancel.
''' The table adapter's connection is closed whenever the form closes.
''' </summary>
Public Class Dia_fascia
    Public P_codfas As Integer
    Public P_fascia As String = "ANNULLA"
    Public AZI_user As String
    Public AZI_codice As String

    Private Sub Dia_fascia_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        TB_FASCIATableAdapter.Connection.Close()
    End Sub

    Private Sub Dia_fascia_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        G_azi = AZI_codice
        assegnadir()

        TB_FASCIATableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=<db-password>"
        Me.TB_FASCIATableAdapter.Fill(Me.TB_fascia_DS.TB_FASCIA)
        ' Resetting the marker here means closing the window without confirming still reports a
        ' cancel.
        P_fascia = "ANNULLA"
    End Sub

    Private Sub btn_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ok.Click
        Dim riga As Integer
        Try
            ' With no current cell, CurrentCell is Nothing and reading RowIndex throws, so the
            ' catch turns that into -1 and the message below.
            riga = grd_agenti.CurrentCell.RowIndex
        Catch ex As Exception
            riga = -1
        End Try
        If riga < 0 Then
            MsgBox("Riga non selezionate")
            Exit Sub
        End If
        P_codfas = grd_agenti.Item("ID", riga).Value
        ' A null description sets P_fascia to an empty string, so the confirmed row is not
        ' mistaken for the cancel marker, while P_codfas still takes the row's ID.
        If Not IsDBNull(grd_agenti.Item("TIDESC", riga).Value) Then
            P_fascia = Trim(grd_agenti.Item("TIDESC", riga).Value)
        Else
            P_fascia = ""
        End If
        Me.Close()
    End Sub

    Private Sub grd_agenti_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grd_agenti.CellContentClick

    End Sub

    ''' <summary>
    ''' This repeats the OK handler step for step, so any change to the selection logic must be made
    ''' in both.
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
        P_codfas = grd_agenti.Item("ID", riga).Value
        If Not IsDBNull(grd_agenti.Item("TIDESC", riga).Value) Then
            P_fascia = Trim(grd_agenti.Item("TIDESC", riga).Value)
        Else
            P_fascia = ""
        End If
        Me.Close()
    End Sub

    Private Sub btn_annulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_annulla.Click
        P_fascia = "ANNULLA"
        Me.Close()
    End Sub
End Class
