''' <summary>
''' Backup of the company's databases (admin menu "Backup"): copies CRMDB.MDB of the company and the
''' shared AZIENDE.MDB and STFATTURE.MDB into the chosen folder, laid out as in c:\gea.net\arc
''' (the company's database in a folder named by its code). Copies already there are replaced.
''' </summary>
Public Class backup

    Public AZI_User As String
    Public AZI_Codice As String

    Private Sub backup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        G_azi = AZI_Codice
        assegnadir()
    End Sub

    Private Sub btn_sfoglia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_sfoglia.Click
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then editDIR.Text = FolderBrowserDialog1.SelectedPath
    End Sub

    Private Sub btn_backup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_backup.Click
        Dim cartella As String = Trim(editDIR.Text)
        If cartella = "" Then
            MsgBox("Scegliere la cartella di destinazione")
            Exit Sub
        End If
        Dim copie(,) As String = {{G_dir & "\CRMDB.MDB", IO.Path.Combine(cartella, G_azi, "CRMDB.MDB")},
                                  {Percorso & "\AZIENDE.MDB", IO.Path.Combine(cartella, "AZIENDE.MDB")},
                                  {Percorso & "\STFATTURE.MDB", IO.Path.Combine(cartella, "STFATTURE.MDB")}}
        Cursor.Current = Cursors.WaitCursor
        Try
            For i As Integer = 0 To copie.GetUpperBound(0)
                If IO.File.Exists(copie(i, 1)) Then IO.File.Delete(copie(i, 1))
                ' CompactDatabase writes a copy of the closed database at the new path.
                DAODBEngine_definst.CompactDatabase(copie(i, 0), copie(i, 1))
            Next
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            MsgBox("Backup non riuscito: " & ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        End Try
        Cursor.Current = Cursors.Default
        MsgBox("Backup eseguito in " & cartella)
    End Sub

    Private Sub btn_chiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_chiudi.Click
        Me.Close()
    End Sub
End Class
