Public Class tb_profiloage
    Public AZI_codice As String
    Public AZI_user As String
    Private Sub tb_profiloage_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        G_azi = AZI_codice
        Call assegnadir()

        ' Reads G_dir, so this must stay after assegnadir.
        PROFILOAGTableAdapter.Connection.ConnectionString = _
"Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"

        ' Mono's grid loses its rows when its list is refilled while bound: it is unbound meanwhile.
        grd.DataSource = Nothing
        Me.PROFILOAGTableAdapter.Fill(Me.ProfiloagDS.PROFILOAG)
        grd.DataSource = PROFILOAGBindingSource
        Utility.riga_nuova.aggancia(grd)
    End Sub

    Private Sub ToolStripButton2_Click(sender As System.Object, e As System.EventArgs) Handles btn_salva.Click
        'ultimo record da cancellare
        PROFILOAGBindingSource.EndEdit()
        Dim i As Integer
        ' If Count throws, nothing is saved.
        Try
            i = PROFILOAGBindingSource.Count
        Catch ex As Exception
            i = -1
        End Try
        If i < 0 Then
            Exit Sub
        End If
        ' With no rows i becomes -1; the check is skipped but Update still runs.
        i = i - 1
        ' A last row whose ID is negative is removed before saving when it is the current row: the grid's empty row.
        If i >= 0 AndAlso PROFILOAGBindingSource.Position = i AndAlso grd("ID", i).Value < 0 Then
            PROFILOAGBindingSource.RemoveAt(i)
            PROFILOAGBindingSource.EndEdit()
        End If

        Me.PROFILOAGTableAdapter.Update(Me.ProfiloagDS)
        ProfiloagDS.AcceptChanges()
    End Sub

    Private Sub btn_help_Click(sender As System.Object, e As System.EventArgs) Handles btn_help.Click
        Help.ShowHelp(Parent, "c:\gea.net\Help\gs_crm.chm", "profili-agenti.html")
    End Sub
End Class
