''' <summary>
''' Shows the TB_PROMO table of the CRM Access database in a grid where rows can be edited, and
''' saves them. On load, the form sets G_azi from AZI_codice and calls assegnadir. It then points
''' the table adapter at the database in G_dir and fills the typed dataset behind the binding
''' source. Saving commits the pending grid edit, drops an unnamed trailing row and writes the
''' changes back. Clicking a cell in the PROMTEL, PROMMAIL or PROMPOSTA column flips that Boolean
''' flag, and closing the form closes the adapter's connection.
''' </summary>
Public Class tb_promozioni
    Public AZI_codice As String
    Public AZI_user As String
    Private Sub tb_promozioni_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        TB_PROMOTableAdapter.Connection.Close()
    End Sub
    Private Sub tb_promozioni_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        G_azi = AZI_codice
        assegnadir()
        ' G_dir must already hold the data folder when this runs, because CRMDB.MDB is looked up
        ' there.
        TB_PROMOTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=<DB_PASSWORD>"
        ' Mono's grid loses its rows when its list is refilled while bound: it is unbound meanwhile.
        grd.DataSource = Nothing
        TB_PROMOTableAdapter.Fill(TBpromo_DS.TB_PROMO)
        grd.DataSource = TBPROMOBindingSource
        Utility.riga_nuova.aggancia(grd)
    End Sub
    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs) Handles btn_salva.Click
        Dim conta As Integer
        ' Commits the row being edited so that Count and Update include it.
        TBPROMOBindingSource.EndEdit()

        Try
            conta = TBPROMOBindingSource.Count
        Catch ex As Exception
            conta = -1

        End Try

        ' If Count throws, conta becomes -1 and the save is abandoned with nothing written.
        If conta < 0 Then Exit Sub

        ' With 3 rows, index 2 is checked and removed if it has no PROMNOME. With 0 rows, conta
        ' becomes -1, so no row is removed but Update still runs.
        conta = conta - 1    ' conta l'ultima riga
        'se è vuota la rimuove
        If conta >= 0 AndAlso IsDBNull(grd.Item("PROMNOME", conta).Value) Then
            TBPROMOBindingSource.RemoveAt(conta)
            TBPROMOBindingSource.EndEdit()
        End If

        TB_PROMOTableAdapter.Update(TBpromo_DS)
        ' Marks all rows as unchanged so the next save does not send them again.
        TBpromo_DS.AcceptChanges()


    End Sub
    ''' <summary>
    ''' On any cell click, null flags in that row are first set to False. This keeps the False
    ''' comparisons below from failing on DBNull.
    ''' </summary>
    Private Sub grd_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles grd.CellClick
        Dim colonna, Riga As Integer
        Dim NColonna As String
        Try
            Riga = e.RowIndex
        Catch ex As Exception
            Exit Sub
        End Try
        Try
            colonna = e.ColumnIndex
        Catch ex As Exception
            Exit Sub
        End Try
        Try
            NColonna = grd.Columns(e.ColumnIndex).Name
        Catch ex As Exception
            Exit Sub
        End Try
        ' Header clicks report -1 as the index.
        If Riga < 0 Or colonna < 0 Then
            Exit Sub
        End If
        If IsDBNull(grd.Item("PROMTEL", Riga).Value) Then
            grd.Item("PROMTEL", Riga).Value = False
        End If
        If IsDBNull(grd.Item("PROMMAIL", Riga).Value) Then
            grd.Item("PROMMAIL", Riga).Value = False
        End If
        If IsDBNull(grd.Item("PROMPOSTA", Riga).Value) Then
            grd.Item("PROMPOSTA", Riga).Value = False
        End If
        If NColonna = "PROMTEL" Then
            ' For example, a null PROMTEL becomes False above and is then flipped to True here.
            If grd.Item("PROMTEL", Riga).Value = False Then
                grd.Item("PROMTEL", Riga).Value = True
            Else
                grd.Item("PROMTEL", Riga).Value = False
            End If
            grd.EndEdit()
        End If
        If NColonna = "PROMMAIL" Then
            If grd.Item("PROMMAIL", Riga).Value = False Then
                grd.Item("PROMMAIL", Riga).Value = True
            Else
                grd.Item("PROMMAIL", Riga).Value = False
            End If
            grd.EndEdit()
        End If
        If NColonna = "PROMPOSTA" Then
            If grd.Item("PROMPOSTA", Riga).Value = False Then
                grd.Item("PROMPOSTA", Riga).Value = True
            Else
                grd.Item("PROMPOSTA", Riga).Value = False
            End If
            grd.EndEdit()
        End If
    End Sub
    Private Sub btn_help_Click(sender As Object, e As EventArgs) Handles btn_help.Click
        ' The help file path is fixed, and the promozioni.html topic is opened with the parent as
        ' owner.
        Help.ShowHelp(Me.Parent, "c:\brinebex.net\Help\gs_crm.chm", "promozioni.html")
    End Sub
End Class
