''' <summary>
''' A search dialog for prospect records that lets the user look them up by name and hands the
''' chosen row's four e-mail addresses back through public fields. On load it points the table
''' adapter at CRMDB.MDB under G_dir, fills the CLIENTI table, shows only rows whose CODCLI is 0,
''' and resets the public fields. Each keystroke in editRAGCLI runs cercacli. In alphabetic mode it
''' filters by name range, and in web mode it queries for a substring. Double-clicking a row copies
''' its e-mails and hides the form, which the caller takes as the selection.
''' </summary>
Public Class Dia_ricprosp

    Public P_codcli As Integer = 0
    Public P_ragsoc As String = ""
    Public P_ragsoc2 = ""
    Public P_tel As String = ""
    Public P_citta As String = ""
    Public P_codage As String = ""
    Public P_indir As String = ""

    Public P_email As String = ""
    Public P_email1 As String = ""
    Public P_email2 As String = ""
    Public P_email3 As String = ""

    Public AZI_user As String
    Public AZI_codice As String

    Private Sub Dia_riccli_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        'File INI
        G_azi = AZI_codice
        ' G_azi must be set before assegnadir, because the database path below is built from
        ' G_dir.
        assegnadir()

        PROSPECTTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
        Me.ProspectDS.EnforceConstraints = False
        Me.PROSPECTTableAdapter.Fill(Me.ProspectDS.CLIENTI)
        Try
            ' An invalid filter is caught here and its message is shown, and loading goes on.
            Me.PROSPECTBindingSource.Filter = "(CODCLI=0)"
        Catch ex As Exception
            MsgBox(">>> " & Err.Description)
        End Try

        P_codcli = 0
        ' These are the values the caller sees if no row is picked. A double-click sets only the
        ' e-mail fields, so these keep the values set here.
        P_ragsoc = "ANNULLA"
        P_ragsoc2 = ""
        P_citta = ""
        P_tel = ""
        P_indir = ""

        editRAGCLI.Focus()

    End Sub

    Private Sub editRAGCLI_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editRAGCLI.Enter
        editRAGCLI.BackColor = Color.Yellow
    End Sub
    Private Sub editRAGCLI_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editRAGCLI.Leave
        editRAGCLI.BackColor = Color.Gainsboro
    End Sub

    Private Sub azzeracampi()

        editRAGCLI.Text = ""

    End Sub

    Private Sub cercacli()

        Dim stringa As String = Replace(editRAGCLI.Text, "'", "''")

        ' An empty box drops the filter, so every row loaded so far is shown.
        If Trim(editRAGCLI.Text) = "" Then
            PROSPECTBindingSource.RemoveFilter()
        End If

        'STANDARD
        If fl_ALFA.Checked = True Then

            ProspectDS.EnforceConstraints = False

            If Not Trim(editRAGCLI.Text) = "" Then

                ' Only the first character triggers a query, for rows starting with it. Longer
                ' text just narrows that set with the filter. For example, "R" loads "R%" and
                ' filters from 'R' to 'Rzzz', and "Ro" then filters from 'Ro' to 'Rozzz' with no
                ' new query.
                If Len(Trim(editRAGCLI.Text)) = 1 Then
                    PROSPECTTableAdapter.ClearBeforeFill = True
                    PROSPECTTableAdapter.FillRICWEB(Me.ProspectDS.CLIENTI, Trim(editRAGCLI.Text & "%"))
                End If

                ' Doubling each quote keeps a name such as D'Angelo inside the quoted filter
                ' literal.
                stringa = Replace(editRAGCLI.Text, "'", "''")

                PROSPECTBindingSource.Filter = "RAGCLI >='" + stringa + "' AND RAGCLI <='" + stringa + "zzz'"

                grd_clienti.Refresh()

            End If

        End If

        'WEB
        If fl_WEB.Checked = True Then

            ProspectDS.EnforceConstraints = False

            If Not Trim(editRAGCLI.Text) = "" Then

                stringa = Replace(editRAGCLI.Text, "'", "''")

                PROSPECTTableAdapter.ClearBeforeFill = True
                ' Wrapping the text in % on both sides matches the typed text anywhere in the
                ' searched field, and each keystroke runs a new query.
                PROSPECTTableAdapter.FillRICWEB(Me.ProspectDS.CLIENTI, "%" & Trim(editRAGCLI.Text) & "%")
                ' The rows that the query found are the list: the filter of Load or of an alphabetic search goes.
                PROSPECTBindingSource.RemoveFilter()
                grd_clienti.Refresh()

            End If

        End If

        editRAGCLI.Focus()

    End Sub

    Private Sub grd_clienti_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grd_clienti.CellContentClick

    End Sub

    Private Sub grd_clienti_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grd_clienti.DoubleClick

        Dim i As Integer = Nothing
        Try
            ' CurrentCell is Nothing when the grid has no current cell. The exception then gives
            ' -1, and the form stays open.
            i = grd_clienti.CurrentCell.RowIndex
        Catch ex As Exception
            i = -1
        End Try

        If i < 0 Then Exit Sub

        ' DBNull cells become empty strings, so the caller always gets a string.
        If IsDBNull(grd_clienti.Item("EMAIL", i).Value) = True Then
            P_email = ""
        Else
            P_email = grd_clienti.Item("EMAIL", i).Value
        End If

        If IsDBNull(grd_clienti.Item("EMAIL1", i).Value) = True Then
            P_email1 = ""
        Else
            P_email1 = grd_clienti.Item("EMAIL1", i).Value
        End If

        If IsDBNull(grd_clienti.Item("EMAIL2", i).Value) = True Then
            P_email2 = ""
        Else
            P_email2 = grd_clienti.Item("EMAIL2", i).Value
        End If

        If IsDBNull(grd_clienti.Item("EMAIL3", i).Value) = True Then
            P_email3 = ""
        Else
            P_email3 = grd_clienti.Item("EMAIL3", i).Value
        End If

        ' Hide rather than Close, so the caller can still read the public fields afterwards.
        Me.Hide()

    End Sub

    Private Sub editRAGCLI_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editRAGCLI.TextChanged
        cercacli()
    End Sub

    ''' <summary>
    ''' The dialog hands its pick back with Hide. Windows then ends ShowDialog with Cancel and enables
    ''' the caller's windows again; Mono does the latter only for a dialog closed with a DialogResult.
    ''' </summary>
    Private Sub Dia_ricprosp_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' A result that is already set is kept, and only the default None becomes Cancel.
        If Not Me.Visible AndAlso Me.Modal AndAlso Me.DialogResult = DialogResult.None Then Me.DialogResult = DialogResult.Cancel
    End Sub
End Class
