Public Class tb_fonte
    Public AZI_codice As String
    Public AZI_user As String

    Private Sub tb_fonte_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        G_azi = AZI_codice
        Call assegnadir()

        ' Reads G_dir, so keep this after assegnadir.
        TB_FONTETableAdapter.Connection.ConnectionString = _
"Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"

        ' Mono's grid loses its rows when its list is refilled while bound: it is unbound meanwhile.
        grd.DataSource = Nothing
        Me.TB_FONTETableAdapter.Fill(Me.TBfonte_DS.TB_FONTE)
        grd.DataSource = TBFONTEBindingSource
        Utility.riga_nuova.aggancia(grd)
    End Sub

    Private Sub ToolStripButton2_Click(sender As System.Object, e As System.EventArgs) Handles btn_salva.Click
        'ultimo record da cancellare
        TBFONTEBindingSource.EndEdit()
        Dim i As Integer
        ' If Count throws, nothing is saved.
        Try
            i = TBFONTEBindingSource.Count
        Catch ex As Exception
            i = -1
        End Try
        If i < 0 Then
            Exit Sub
        End If
        ' With no rows i becomes -1; the check is skipped but Update still runs.
        i = i - 1
        ' A last row with a negative ID is removed before saving when it is the current row: the grid's empty row.
        If i >= 0 AndAlso TBFONTEBindingSource.Position = i AndAlso grd("ID", i).Value < 0 Then
            TBFONTEBindingSource.RemoveAt(i)
            TBFONTEBindingSource.EndEdit()
        End If

        Me.TB_FONTETableAdapter.Update(Me.TBfonte_DS)
        TBfonte_DS.AcceptChanges()
    End Sub

    Private Sub btn_help_Click(sender As System.Object, e As System.EventArgs) Handles btn_help.Click
        Help.ShowHelp(Parent, "c:\gea.net\Help\gs_crm.chm", "fonte.html")
    End Sub
End Class
