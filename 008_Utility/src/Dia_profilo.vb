' A dialog that loads profile rows from an Access database into a grid and lets the user pick one,
' and the caller reads the choice from the public fields after the form closes. On load it sets
' the shared company code, resolves the data directory, fills the dataset and sets P_settore to
' "ANNULLA". OK or a double-click copies the selected row's ID and trimmed PROFILO into P_codset
' and P_settore. Any other way of closing leaves "ANNULLA" as the cancel marker.
Imports System.Data.SqlClient
Imports System.Data.Common
Imports System.Data.OleDb
Public Class Dia_profilo
    Public AZI_user As String
    Public AZI_codice As String
    Public P_codset As Integer
    Public P_settore As String = "ANNULLA"
    ''' <summary>
    ''' Runs on every exit path (OK, double-click, cancel or the window's close box), so the
    ''' connection is closed in each case.
    ''' </summary>
    Private Sub Dia_profilo_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        PROFILOAGTableAdapter.Connection.Close()
    End Sub
    Private Sub Dia_agenti_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' G_azi is assigned before assegnadir() runs, and G_dir is read only after it returns.
        G_azi = AZI_codice
        assegnadir()
        PROFILOAGTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=<DB_PASSWORD>"
        PROFILOAGTableAdapter.Fill(ProfiloDS.PROFILOAG)
        ' Resetting here makes a reused dialog start out as cancelled.
        P_settore = "ANNULLA"
    End Sub

    Private Sub btn_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ok.Click
        Dim riga As Integer
        Try
            ' With no current cell the exception maps to -1, so one check covers both cases.
            riga = grd_agenti.CurrentCell.RowIndex
        Catch ex As Exception
            riga = -1
        End Try
        If riga < 0 Then
            MsgBox("Riga non selezionate")
            Exit Sub
        End If

        P_codset = grd_agenti.Item("ID", riga).Value
        ' A null PROFILO gives an empty P_settore, not the cancel marker.
        P_settore = ""
        If Not IsDBNull(grd_agenti.Item("PROFILO", riga).Value) Then
            P_settore = Trim(grd_agenti.Item("PROFILO", riga).Value)
        End If

        Close()

    End Sub

    Private Sub grd_agenti_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grd_agenti.CellContentClick

    End Sub


    ''' <summary>
    ''' Repeats btn_ok_Click's selection logic, so keep the two in step.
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
        P_codset = grd_agenti.Item("ID", riga).Value
        P_settore = ""
        If Not IsDBNull(grd_agenti.Item("PROFILO", riga).Value) Then
            P_settore = Trim(grd_agenti.Item("PROFILO", riga).Value)
        End If
        Close()
    End Sub

    Private Sub btn_annulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_annulla.Click
        ' Callers tell this marker apart from the "" that a null PROFILO gives.
        P_settore = "ANNULLA"
        Close()
    End Sub
End Class
