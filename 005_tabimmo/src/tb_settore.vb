''' <summary>
''' Edits TB_SETTORE in CRMDB.MDB the same way as the services form: the load fills the grid, and
''' saving commits, removes a current trailing row with negative ID, then writes back. Unlike that
''' form, the grid is not refilled after saving.
''' </summary>
Public Class tb_settore
    Public AZI_codice As String
    Public AZI_user As String

    Private Sub tb_settore_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        G_azi = AZI_codice
        assegnadir()
        Me.TB_SETTORETableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER"
        ' Mono's grid loses its rows when its list is refilled while bound: it is unbound meanwhile.
        grd.DataSource = Nothing
        Me.TB_SETTORETableAdapter.Fill(Me.Settore_DS.TB_SETTORE)
        grd.DataSource = TBSETTOREBindingSource
        Utility.riga_nuova.aggancia(grd)
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_salva.Click
        Me.TBSETTOREBindingSource.EndEdit()
        Dim k As Integer
        Try
            ' If reading Count throws, k is -1 and the save is abandoned without calling Update.
            k = Me.TBSETTOREBindingSource.Count
        Catch ex As Exception
            k = -1
            Exit Try
        End Try
        If k < 0 Then
            Exit Sub
        Else
            k = k - 1
        End If
        ' Removing the row before Update keeps that negative-ID row out of the written changes.
        If k >= 0 AndAlso Me.TBSETTOREBindingSource.Position = k AndAlso grd.Item("ID", k).Value < 0 Then
            Me.TBSETTOREBindingSource.RemoveCurrent()
            Me.TBSETTOREBindingSource.EndEdit()
        End If
        Me.TB_SETTORETableAdapter.Update(Me.Settore_DS)
        ' After AcceptChanges the rows count as unchanged, so a second save with no new edits
        ' writes nothing.
        Me.Settore_DS.AcceptChanges()

    End Sub

    Private Sub btn_help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_help.Click
        Help.ShowHelp(Parent, "c:\brinebex.net\Help\gs_crm.chm", "settore.html")
    End Sub
End Class
