' A dialog that lists sector rows from the company's Access database and returns the one the user
' picks. The caller sets AZI_codice before showing it. Load builds the connection from the company
' directory and fills the grid. OK or a double-click writes the row's ID and trimmed description
' into P_codset and P_settore. "ANNULLA" in P_settore means no choice was made.
Option Explicit On
Imports System.Data.OleDb

Public Class Dia_settore

    Public P_codset As Integer
    ''' <summary>
    ''' Cancel marker: it stays unless OK or a double-click picks a row.
    ''' </summary>
    Public P_settore As String = "ANNULLA"
    Public AZI_codice As String
    Public AZI_user As String

    Private Sub Dia_settore_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Runs on every close path, including the X button, so the adapter's connection is
        ' released.
        Me.TB_SETTORETableAdapter.Connection.Close()

    End Sub

    Private Sub Dia_agenti_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        G_azi = AZI_codice
        ' G_azi must be set first, and the connection string reads G_dir only after assegnadir, so
        ' keep this order.
        assegnadir()
        Me.TB_SETTORETableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + G_dir + "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=DB_PASSWORD"

        Me.TB_SETTORETableAdapter.Fill(Me.TB_settore_DS.TB_SETTORE)
        P_settore = "ANNULLA"
    End Sub

    Private Sub btn_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ok.Click
        Dim riga As Integer
        Try
            ' CurrentCell is Nothing when nothing is selected; the exception becomes -1 and shows
            ' the message.
            riga = Me.grd_agenti.CurrentCell.RowIndex
        Catch ex As Exception
            riga = -1
        End Try
        If riga < 0 Then
            MsgBox("Riga non selezionate")
            Exit Sub
        End If
        '
        P_codset = Me.grd_agenti.Item("ID", riga).Value
        ' A null description gives an empty P_settore, so the caller does not read it as a cancel.
        P_settore = ""
        If IsDBNull(Me.grd_agenti.Item("SIDESC", riga).Value) = False Then
            P_settore = Trim(Me.grd_agenti.Item("SIDESC", riga).Value)
        End If

        Me.Close()
    End Sub

    Private Sub grd_agenti_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grd_agenti.CellContentClick

    End Sub


    ''' <summary>
    ''' Same as OK: the row under the cursor is returned at once.
    ''' </summary>
    Private Sub grd_agenti_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grd_agenti.DoubleClick
        Dim riga As Integer
        Try
            riga = Me.grd_agenti.CurrentCell.RowIndex
        Catch ex As Exception
            riga = -1
        End Try
        If riga < 0 Then
            MsgBox("Riga non selezionate")
            Exit Sub
        End If
        '
        P_codset = Me.grd_agenti.Item("ID", riga).Value
        P_settore = ""
        If IsDBNull(Me.grd_agenti.Item("SIDESC", riga).Value) = False Then
            P_settore = Trim(Me.grd_agenti.Item("SIDESC", riga).Value)
        End If

        Me.Close()


    End Sub

    
    Private Sub btn_annulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_annulla.Click
        P_settore = "ANNULLA"
        Me.Close()
    End Sub
End Class
