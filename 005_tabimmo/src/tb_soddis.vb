Imports System.Data.OleDb
Imports System.Data.SqlTypes
Imports System.Object
Imports System.Windows
Imports System
Imports System.Math
Imports Microsoft.VisualBasic
Imports System.Data.dataview
Public Class tb_soddis

    Public AZI_codice As String
    Public AZI_user As String
    Private Sub tb_soddis_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        G_azi = AZI_codice
        ' Must run before the connection string below is built, because it reads G_dir.
        assegnadir()
        Me.TB_SODDISTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + G_dir + "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER"
        ' Mono's grid loses its rows when its list is refilled while bound: it is unbound meanwhile.
        grd.DataSource = Nothing
        Me.TB_SODDISTableAdapter.Fill(Me.TB_soddis_DS.TB_SODDIS)
        grd.DataSource = TBSODDISBindingSource
        Utility.riga_nuova.aggancia(grd)
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_salva.Click
        ' Commits the cell still being edited, so Update sees its value.
        TBSODDISBindingSource.EndEdit()
        Dim max As Integer
        Try
            max = TBSODDISBindingSource.Count
        Catch ex As Exception
            max = -1
        End Try
        If max < 0 Then
            Exit Sub
        End If
        max = max - 1
        ' A negative ID marks a row the database has not numbered yet. Only the last grid row is
        ' checked, and removed when it is the current row: the grid's empty row.
        If max >= 0 AndAlso TBSODDISBindingSource.Position = max AndAlso grd.Item("ID", max).Value < 0 Then
            TBSODDISBindingSource.RemoveAt(max)
            TBSODDISBindingSource.EndEdit()
        End If
        Me.TB_SODDISTableAdapter.Update(Me.TB_soddis_DS)
        ' Marks all rows unchanged, so the next save does not send them again.
        Me.TB_soddis_DS.AcceptChanges()

    End Sub

    Private Sub btn_help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_help.Click
        Help.ShowHelp(Parent, "c:\brinebex.net\Help\gs_crm.chm", "soddisfazione.html")
    End Sub
End Class
