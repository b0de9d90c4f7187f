' A Windows Forms screen for the INDAGINI records: it loads them from a password-protected Jet
' database into IndaginiDS, shows them in grd_cont2 through INDAGINIBindingSource, and writes
' edits back when Salva is pressed. Search, description and client-name boxes set a filter on the
' binding source. While a filter is on, fl_filtro is checked and grid edits are refused. Printing
' copies the visible grid rows into a table of a second database and hands a report name to
' st_documento. The menu items open client and appointment dialogs, passing them AZI_codice and
' AZI_User, which the caller must set before the form loads.
Imports DAO
Imports Utility

Public Class contatti
    ''' <summary>
    ''' Shown in the status bar, written to LOG by agg_log and passed to every dialog opened from
    ''' the menus.
    ''' </summary>
    Public AZI_User As String
    ''' <summary>
    ''' Copied into the global G_azi on Load and passed on to the dialogs.
    ''' </summary>
    Public AZI_codice As String


    Private Sub indagini_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.INDAGINITableAdapter.Connection.Close()
    End Sub
    Private Sub indagini_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' G_azi is set before assegnadir runs, and the connection string is built from G_dir only
        ' after it.
        G_azi = AZI_codice
        assegnadir()
        'PUBBLICO
        Me.INDAGINITableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=<db_password>"
        ' With constraints off, Fill and later edits do not throw on rows that break a key or
        ' relation in the typed dataset.
        Me.IndaginiDS.EnforceConstraints = False

        grd_cont2.DataSource = Nothing ' Mono's grid loses its rows when its list is filled while bound
        Me.INDAGINITableAdapter.Fill(Me.IndaginiDS.INDAGINI)
        grd_cont2.DataSource = INDAGINIBindingSource
        stb00.Panels.Item("stb01").Text = "Utente : " & AZI_User
        stb00.Panels.Item("stb02").Text = Date.Now.Date
        riga_nuova.aggancia(grd_cont2)
    End Sub

    Private Sub dt1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub dt1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub btn_cerca_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_cerca.Click
        Dim str01 As String = ""
        ' Any earlier description or client filter is dropped first, so the date range is the only
        ' filter left.
        Me.INDAGINIBindingSource.RemoveFilter()
        ' Both bounds are inclusive and are taken from the pickers' text, quoted as string
        ' literals in the filter expression.
        str01 = "(IN_DATA >='" & dt01.Text & "' AND IN_DATA <='" & dt02.Text & "')"
        Me.INDAGINIBindingSource.Filter = "(" & str01 & ")"
        grd_cont2.Refresh()
        Me.fl_filtro.Enabled = True
        ' A checked fl_filtro makes CellBeginEdit cancel edits until the filter is cleared.
        Me.fl_filtro.Checked = True
    End Sub

    Private Sub btn_azz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_azz.Click
        grd_cont2.DataSource = Nothing ' Mono's grid loses its rows when its list is refilled while bound
        INDAGINITableAdapter.Fill(Me.IndaginiDS.INDAGINI)
        grd_cont2.DataSource = INDAGINIBindingSource
        Me.INDAGINIBindingSource.RemoveFilter()
        grd_cont2.Refresh()
        ' Emptying the two boxes fires their TextChanged handlers, which with empty text only call
        ' RemoveFilter again.
        Me.editDESCRI.Text = ""
        Me.editRS.Text = ""
        Me.fl_filtro.Enabled = False
        Me.fl_filtro.Checked = False
    End Sub

    Private Sub btn_salva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_salva.Click
        ' Commits any pending edit. MoveLast makes the last row Current, so the new-row check
        ' below looks at that row.
        Me.INDAGINIBindingSource.EndEdit()
        Me.INDAGINIBindingSource.MoveLast()
        Dim x As Integer
        Dim p_val As String
        Try
            x = Me.INDAGINIBindingSource.Count()
        Catch ex As Exception
            x = -1
        End Try
        If x < 0 Then
            Exit Sub
        End If
        ' Turns the count into the last grid index: with 5 rows x becomes 4. With 0 rows it
        ' becomes -1, the cell read fails and p_val stays empty.
        x = x - 1
        p_val = ""
        Try
            ' If the cell cannot be read, the Catch leaves p_val empty and the row is treated as
            ' having no description.
            p_val = grd_cont2.Item("INDESC", x).Value
        Catch ex As Exception
            p_val = ""
        End Try
        ' A new last row with no description is dropped before Update, so it is never written.
        If p_val = "" AndAlso TypeOf Me.INDAGINIBindingSource.Current Is System.Data.DataRowView AndAlso DirectCast(Me.INDAGINIBindingSource.Current, System.Data.DataRowView).Row.RowState = System.Data.DataRowState.Added Then
            Me.INDAGINIBindingSource.RemoveCurrent()
            Me.INDAGINIBindingSource.EndEdit()
        End If
        ' Sends every added, changed and deleted row to the database. AcceptChanges then marks
        ' them all unchanged.
        INDAGINITableAdapter.Update(Me.IndaginiDS.INDAGINI)
        IndaginiDS.AcceptChanges()
        ' Clear and Fill reload the grid so it shows what the database now holds.
        ' Mono's grid loses its rows when its list is refilled while bound: it is unbound meanwhile.
        grd_cont2.DataSource = Nothing
        ' Emptying the dataset before Fill ensures no row survives that the database no longer
        ' holds.
        IndaginiDS.Clear()
        INDAGINITableAdapter.Fill(Me.IndaginiDS.INDAGINI)
        grd_cont2.DataSource = INDAGINIBindingSource
        grd_cont2.Refresh()
    End Sub

    Private Sub btn_stampa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_stampa.Click
        Dim dbs As Database
        Dim recs As Recordset
        Dim documento As st_documento
        Dim i As Integer
        Dim p_nome As String
        Dim x As Integer
        Try
            x = Me.grd_cont2.RowCount - 1 ' the grid's empty new-record row is not printed
        Catch ex As Exception
            x = -1
        End Try
        ' A grid holding only its new-record row has RowCount 1, so x is 0 and nothing is printed.
        If x <= 0 Then
            MsgBox("Nulla da stampare")
            Exit Sub
        End If
        Cursor = System.Windows.Forms.Cursors.WaitCursor
        ' The print table lives in a separate database at a fixed path, not in G_dir.
        dbs = DAODBEngine_definst.OpenDatabase("C:\BRINEBEX.NET\ARC\STFATTURE.MDB")
        recs = dbs.OpenRecordset("ST_INDAGINI")
        'azzero recordset
        If recs.NoMatch Or recs.EOF Then
            'ok
        Else
            recs.MoveFirst()
            While recs.EOF = False
                recs.Delete()
                recs.MoveNext()
            End While
        End If
        'aggiorno i dati da mandare in stampa
        For i = 0 To x - 1
            recs.AddNew()
            ' ID is the 0-based grid index of the row.
            recs.Fields("ID").Value = i
            ' Null dates and descriptions leave the field unset rather than failing the
            ' conversion.
            If IsDBNull(grd_cont2.Item("INDATA", i).Value) = False Then
                recs.Fields("ST_DATCON").Value = CDate(grd_cont2.Item("INDATA", i).Value)
            End If
            If IsDBNull(grd_cont2.Item("INDESC", i).Value) = False Then
                recs.Fields("ST_DESC").Value = grd_cont2.Item("INDESC", i).Value
            End If
            ' The name is the surname, a space, then the first name. A part that cannot be read is
            ' skipped.
            p_nome = ""
            Try
                p_nome = (grd_cont2.Item("COGNOME", i).Value)
            Catch ex As Exception
                'niente
            End Try
            Try
                p_nome = p_nome & " " & grd_cont2.Item("NOME", i).Value
            Catch ex As Exception
                'niente
            End Try
            recs.Fields("ST_NOME").Value = p_nome
            recs.Update(UpdateTypeEnum.dbUpdateRegular, False)
        Next
        recs.Close()
        dbs.Close()
        Cursor = System.Windows.Forms.Cursors.Default
        documento = New st_documento
        documento = New st_documento
        documento.P_titrep = "Stampa ELENCO INDAGINI"
        documento.P_nomerep = "st_indagini.rpt"
        documento.ShowDialog()
    End Sub

    ''' <summary>
    ''' Every cell edit is cancelled while fl_filtro is checked, typing in the new-record row
    ''' included.
    ''' </summary>
    Private Sub grd_cont2_CellBeginEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles grd_cont2.CellBeginEdit
        If Me.fl_filtro.Checked = True Then
            MsgBox("Annullare filtro prima di inserire nuovi dati.", , "A T T E N Z I O N E!")
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Handling DataError at all stops the grid from showing its default error dialog for values it
    ''' cannot convert.
    ''' </summary>
    Private Sub grd_cont2_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles grd_cont2.DataError
    End Sub

    Private Sub dt01_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dt01.ValueChanged

    End Sub

    Private Sub grd_cont2_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grd_cont2.CellContentClick
    End Sub

    Private Sub grd_cont2_CellEndEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grd_cont2.CellEndEdit
        Dim p_rowindx As Integer
        Try
            p_rowindx = grd_cont2.CurrentCell.RowIndex
        Catch ex As Exception
            p_rowindx = -1
        End Try
        If p_rowindx < 0 Then
            Exit Sub
        End If

    End Sub
    ''' <summary>
    ''' Appends one row to the LOG table of CRMDB, opening and closing its own connection on each
    ''' call.
    ''' </summary>
    Public Sub agg_log(ByVal descri As String)
        Dim dbs As Database
        Dim rec As Recordset
        'PUBBLICO
        dbs = DAODBEngine_definst.OpenDatabase(G_dir & "\CRMDB.MDB", False, False, ";PWD=<db_password>")
        'AGGIORNO TABELLA LOG
        rec = dbs.OpenRecordset("LOG")
        rec.AddNew()
        rec.Fields("LOG_UTENTE").Value = AZI_User
        ' Date and time are stored as short formatted strings in the current culture.
        rec.Fields("LOG_DATA").Value = FormatDateTime(Date.Today, DateFormat.ShortDate)
        rec.Fields("LOG_ORA").Value = FormatDateTime(TimeOfDay, DateFormat.ShortTime)
        ' Only the first 50 characters are kept: a 70-character text keeps characters 1 to 50.
        rec.Fields("LOG_DES").Value = Mid(descri, 1, 50)
        rec.Update(UpdateTypeEnum.dbUpdateRegular, False)
        rec.Close()
        dbs.Close()
        'FINE PUBBLICO
    End Sub

    ''' <summary>
    ''' Each click in the INCLOSE column flips that row's value. EndEdit then commits the change to
    ''' the bound row.
    ''' </summary>
    Private Sub grd_cont2_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grd_cont2.CellClick
        Dim idx As Integer
        Dim x As Integer
        Dim str01 As String

        Try
            idx = e.RowIndex
        Catch ex As Exception
            Exit Sub
        End Try
        Try
            x = e.ColumnIndex
        Catch ex As Exception
            Exit Sub
        End Try
        Try
            ' A click on a row header has ColumnIndex -1, so this lookup throws and the handler
            ' exits.
            str01 = grd_cont2.Columns(e.ColumnIndex).Name
        Catch ex As Exception
            Exit Sub
        End Try
        ' Header-row clicks have RowIndex -1 and are ignored here.
        If idx < 0 Or x < 0 Then
        Else
            If str01 = "INCLOSE" Then
                If grd_cont2.Item("INCLOSE", idx).Value = False Then
                    grd_cont2.Item("INCLOSE", idx).Value = True
                Else
                    grd_cont2.Item("INCLOSE", idx).Value = False
                End If
                grd_cont2.EndEdit()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Each keystroke replaces the whole filter, dropping any date or client filter. Emptying the
    ''' box removes the filter but leaves fl_filtro unchanged.
    ''' </summary>
    Private Sub editDESCRI_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editDESCRI.TextChanged
        If Trim(Me.editDESCRI.Text) <> "" Then
            Me.INDAGINIBindingSource.RemoveFilter()
            Me.INDAGINIBindingSource.Filter = "(IN_DESC like '%" & escLike(Trim(Me.editDESCRI.Text)) & "%')"
            Me.fl_filtro.Enabled = True
            Me.fl_filtro.Checked = True
        Else
            Me.INDAGINIBindingSource.RemoveFilter()
        End If
    End Sub

    Private Sub editRS_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editRS.TextChanged
        If Trim(Me.editRS.Text) <> "" Then
            Me.INDAGINIBindingSource.RemoveFilter()
            Me.INDAGINIBindingSource.Filter = "(RAGCLI like '%" & escLike(Trim(Me.editRS.Text)) & "%')"
            Me.fl_filtro.Enabled = True
            Me.fl_filtro.Checked = True
        Else
            Me.INDAGINIBindingSource.RemoveFilter()
        End If
    End Sub

    ''' <summary>
    ''' Wraps [, ], * and % in brackets so the DataView LIKE treats them literally, then doubles
    ''' single quotes for the string literal. For example, 50%'s becomes 50[%]''s.
    ''' </summary>
    Private Function escLike(ByVal s As String) As String
        Return Replace(System.Text.RegularExpressions.Regex.Replace(s, "[\[\]\*%]", "[$0]"), "'", "''")
    End Function

    Private Sub mnu_prospect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_prospect.Click
        Dim dia_cli As Ins_cli
        Dim x As Integer
        Try
            ' The row index is read before the dialog opens, so the values are written to the row
            ' that was current when the menu was used.
            x = grd_cont2.CurrentCell.RowIndex
        Catch ex As Exception
            MsgBox("Selezionare riga valida")
            Exit Sub
        End Try
        dia_cli = New Ins_cli
        dia_cli = New Ins_cli
        dia_cli.AZI_codice = Me.AZI_codice
        dia_cli.AZI_user = Me.AZI_User
        dia_cli.ShowDialog()
        ' Only the grid row changes here. Nothing is stored until Salva. A cancelled dialog
        ' leaves the row's prospect as it was.
        If dia_cli.P_codcli = 0 Then
            Exit Sub
        End If
        grd_cont2.Item("INCOD", x).Value = dia_cli.P_codcli
        grd_cont2.Item("RAGCLI", x).Value = dia_cli.P_ragsoc
    End Sub

    Private Sub mnu_ricpro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_ricpro.Click
        Dim dia_cli As Dia_riccli
        Dim x As Integer
        Try
            x = grd_cont2.CurrentCell.RowIndex
        Catch ex As Exception
            MsgBox("Selezionare riga valida")
            Exit Sub
        End Try
        dia_cli = New Dia_riccli
        dia_cli = New Dia_riccli
        ' P_codcli is preset to 0, so closing the dialog without a choice leaves it 0.
        dia_cli.P_codcli = 0
        dia_cli.AZI_codice = Me.AZI_codice
        dia_cli.AZI_user = Me.AZI_User
        dia_cli.ShowDialog()
        ' The globals D_ragsoc and D_codcli receive the dialog's values even when no client was
        ' chosen.
        D_ragsoc = dia_cli.P_ragsoc
        D_codcli = dia_cli.P_codcli
        If dia_cli.P_codcli = 0 Then
            Exit Sub
        End If
        Me.grd_cont2.Item("INCOD", x).Value = dia_cli.P_codcli
        Me.grd_cont2.Item("RAGCLI", x).Value = dia_cli.P_ragsoc
    End Sub

    Private Sub mnu_app_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_app.Click
        Dim dia_app As appuntamenti
        Dim x As Integer
        Dim codprospect As Integer
        Try
            x = grd_cont2.CurrentCell.RowIndex
        Catch ex As Exception
            MsgBox("Selezionare riga valida")
            Exit Sub
        End Try
        Try
            ' A null or unreadable INCOD falls into the Catch and becomes 0, which the next check
            ' rejects.
            codprospect = Me.grd_cont2.Item("INCOD", x).Value
        Catch ex As Exception
            codprospect = 0
        End Try
        If codprospect = 0 Then
            MsgBox("Inserire prospect prima di fissare appuntamento", , "A T T E N Z I O N E")
            Exit Sub
        End If


        dia_app = New appuntamenti
        dia_app = New appuntamenti
        dia_app.P_giorno = Date.Today
        dia_app.P_stato = "NUOVO"
        ' The appointment dialog gets today's date, the state NUOVO and the row's prospect code.
        dia_app.P_richi = grd_cont2.Item("INCOD", x).Value
        dia_app.AZI_codice = AZI_codice
        dia_app.Azi_user = AZI_User
        dia_app.ShowDialog()
    End Sub

    Private Sub mnu_VISPRO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_VISPRO.Click
        Dim frm_cli As Dia_cli
        Dim x As Integer
        Try
            x = grd_cont2.CurrentCell.RowIndex
        Catch ex As Exception
            MsgBox("Riga non valida")
            Exit Sub
        End Try
        frm_cli = New Dia_cli
        frm_cli = New Dia_cli
        Try
            ' A null INCOD fails the conversion and stops here. A zero code still opens the
            ' dialog.
            frm_cli.P_codcli = grd_cont2.Item("INCOD", x).Value
        Catch ex As Exception
            MsgBox("Anagrafica prospect non inserita")
            Exit Sub
        End Try
        frm_cli.AZI_codice = AZI_codice
        frm_cli.AZI_user = AZI_User
        frm_cli.ShowDialog()
    End Sub

    Private Sub fl_filtro_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fl_filtro.CheckedChanged
        ' Unchecking also disables the box. Only btn_cerca and the two filter boxes enable and
        ' check it again, so it cannot be re-checked by hand.
        If Me.fl_filtro.Checked = False Then
            Me.fl_filtro.Enabled = False
            Me.fl_filtro.Checked = False
        End If
    End Sub

    Private Sub grd_cont2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles grd_cont2.MouseLeave
        ' Commits a pending cell edit when the pointer leaves the grid, so toolbar and menu
        ' actions see the value. Mono raises it also when a cell's editing box opens under the pointer.
        If Not grd_cont2.ClientRectangle.Contains(grd_cont2.PointToClient(MousePosition)) Then Me.grd_cont2.EndEdit()
    End Sub

    Private Sub btn_help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_help.Click
        ' Opens the contatti.html topic of the help file at a fixed path, with the parent control
        ' as owner.
        Help.ShowHelp(Me.Parent, "c:\brinebex.net\Help\gs_crm.chm", "contatti.html")
    End Sub
End Class
