' Modal dialog that lists the contacts matching the id in P_COID and returns the user's pick
' through the public fields. Load uses P_COID as the filter and then clears both result fields.
' Double-click or OK stores the row's id and CORICHI, while Cancel stores "" and 0. Every path
' hides the form instead of closing it.
Imports System.Data.OleDb

Public Class Dia_giorno
    Public P_COID As String
    Public P_CODCLI As Integer
    Public AZI_codice As String
    Public AZI_user As String
    Private Sub Dia_giorno_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Closing the form also closes the adapter's connection to the database file.
        Me.CONTATTITableAdapter.Connection.Close()

    End Sub

    Private Sub Dia_giorno_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' G_azi is set before assegnadir is called, and G_dir is read after it to build the path
        ' to CRMDB.MDB.
        G_azi = AZI_codice
        assegnadir()

        Me.CONTATTITableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
        Me.CONTATTITableAdapter.FillCOID(Me.ContattiDS.CONTATTI, P_COID)
        ' The fields are reset after the fill, so if no row is chosen they keep "" and 0, the same
        ' as Cancel.
        P_COID = ""
        P_CODCLI = 0
    End Sub

    Private Sub grd_cont_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grd_cont.CellContentClick

    End Sub

    Private Sub grd_cont_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grd_cont.DoubleClick
        Dim r As Integer
        Try
            ' With no current cell, CurrentCell is Nothing and reading RowIndex throws, which is
            ' caught below.
            r = grd_cont.CurrentCell.RowIndex
        Catch ex As Exception
            MsgBox("Riga non selezionata")
            Exit Sub
        End Try
        P_COID = grd_cont.Item("id", r).Value
        ' A null CORICHI becomes -1, so the caller can tell it apart from 0, which means
        ' cancelled.
        If IsDBNull(grd_cont.Item("CORICHI", r).Value) Then
            P_CODCLI = -1
        Else
            P_CODCLI = grd_cont.Item("CORICHI", r).Value
        End If

        ' Hide keeps the instance alive, so the caller can still read P_COID and P_CODCLI.
        Me.Hide()
    End Sub

    Private Sub btn_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_OK.Click
        Dim r As Integer
        Try
            r = grd_cont.CurrentCell.RowIndex
        Catch ex As Exception
            MsgBox("Riga non selezionata")
            Exit Sub
        End Try
        P_COID = grd_cont.Item("id", r).Value
        If IsDBNull(grd_cont.Item("CORICHI", r).Value) Then
            P_CODCLI = -1
        Else
            P_CODCLI = grd_cont.Item("CORICHI", r).Value
        End If
        Me.Hide()
    End Sub

    Private Sub btn_ANN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ANN.Click
        P_COID = ""
        P_CODCLI = 0
        Me.Hide()
    End Sub

    ''' <summary>
    ''' The dialog hands its result back with Hide. Windows then ends ShowDialog with Cancel and enables
    ''' the caller's windows again; Mono does the latter only for a dialog closed with a DialogResult.
    ''' </summary>
    Private Sub Dia_giorno_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Me.Visible AndAlso Me.Modal AndAlso Me.DialogResult = DialogResult.None Then Me.DialogResult = DialogResult.Cancel
    End Sub
End Class
