' Maintains, for one client chosen by search, the list of requested services stored in the TABACQ
' table and shown in grd_propos. F3 on the name field opens a client search, which loads that
' client's rows. The menu items add a service row or change the selected one, using a
' service-picker dialog. Saving writes TABACQ through the table adapter and then copies each grid
' row into SERPRO with its own OleDb connection. Deleting removes every TABACQ row for the client
' code.
Imports System
Imports System.Data.OleDb
Public Class prospcli
    ''' <summary>
    ''' Both fields are passed on to every dialog this form opens; AZI_codice is read in Load, so
    ''' the caller must set it before the form is shown.
    ''' </summary>
    Public AZI_user As String
    Public AZI_codice As String
    Private Sub prospcli_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The table adapter's connection is closed here when the form closes.
        Me.TABACQTableAdapter.Connection.Close()
    End Sub

    Private Sub prospcli_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' G_azi is set and assegnadir runs before G_dir is read just below, so the database path
        ' in the connection string depends on this order.
        G_azi = AZI_codice
        assegnadir()

        Me.TABACQTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=<DB_PASSWORD>"
    End Sub

    Private Sub editRAGCLI_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editRAGCLI.Enter
        editRAGCLI.BackColor = Color.Yellow
        ' The status bar hint tells the user that F3 opens the search while this field has focus;
        ' Leave puts the current date back.
        stb00.Panels(1).Text = "F3 - Ricerca"
    End Sub

    Private Sub editRAGCLI_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editRAGCLI.Leave
        editRAGCLI.BackColor = Color.Gainsboro
        stb00.Panels(1).Text = Date.Now.Date
    End Sub

    Private Sub editRAGCLI_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles editRAGCLI.KeyDown
        Dim kor As String = ""

        Dim cli As Utility.Dia_riccli
        If e.KeyCode = Keys.F3 Then

            cli = New Utility.Dia_riccli()
            cli = New Utility.Dia_riccli()
            cli.P_codcli = 0
            cli.AZI_codice = AZI_codice
            cli.AZI_user = AZI_user
            cli.ShowDialog()
            ' The search dialog signals cancellation through P_ragsoc = "ANNULLA"; the fields and
            ' grid then stay as they were.
            If cli.P_ragsoc = "ANNULLA" Then
                Exit Sub
            End If
            editRAGCLI.Text = cli.P_ragsoc
            editTIPO.Text = cli.P_tipo
            editCODCLI.Text = cli.P_codcli
            grd_propos.DataSource = Nothing ' Mono's grid loses its rows when its list is refilled while bound
            ' This reloads the grid with the TABACQ rows whose client code matches the one just
            ' picked, so the grid always shows a single client's services.
            Me.TABACQTableAdapter.FillCODCLI(Me.TabacqDS.TABACQ, CInt(editCODCLI.Text))
            grd_propos.DataSource = TABACQBindingSource
        End If
    End Sub

    Private Sub editCL_TIPO_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editTIPO.Enter
        editTIPO.BackColor = Color.Yellow
        stb00.Panels(1).Text = "F3 -  Ricerca"
    End Sub
    Private Sub editCL_TIPO_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles editTIPO.KeyDown
        If e.KeyCode = Keys.F3 Then
            Dim cu As Utility.Dia_tipocli2
            cu = New Utility.Dia_tipocli2()
            cu = New Utility.Dia_tipocli2()
            cu.AZI_codice = AZI_codice
            cu.AZI_user = AZI_user
            cu.ShowDialog()
            ' No cancel check is made here, so whatever G_tipocli holds after the dialog closes
            ' replaces the field text.
            editTIPO.Text = cu.G_tipocli
        End If
        ' Enter moves focus back to the client name field.
        If e.KeyCode = Keys.Enter Then
            editRAGCLI.Focus()
        End If
    End Sub
    Private Sub editCL_TIPO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editTIPO.Leave
        editTIPO.BackColor = Color.Gainsboro
        stb00.Panels(1).Text = Date.Now.Date
    End Sub
    Private Sub editRAGCLI_TextChanged(sender As System.Object, e As System.EventArgs) Handles editRAGCLI.TextChanged

    End Sub

    Private Sub mnu_inspro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_inspro.Click
        Dim cup As Integer
        Dim dial_serv As Utility.Dia_servizi
        Try
            ' A non-numeric client code falls back to 0 here.
            cup = CInt(editCODCLI.Text)
        Catch ex As Exception
            cup = 0
        End Try

        dial_serv = New Utility.Dia_servizi()
        dial_serv = New Utility.Dia_servizi()
        dial_serv.AZI_codice = AZI_codice
        dial_serv.AZI_user = AZI_user
        dial_serv.ShowDialog()

        ' "ANNULLA" in P_tsservizi means the picker was cancelled; a blank P_codid means it closed
        ' with no service chosen.
        If dial_serv.P_tsservizi = "ANNULLA" Then
            Exit Sub
        End If

        If Trim(dial_serv.P_codid) = "" Then
            MsgBox("Servizio non selezionato")
            Exit Sub
        End If

        Try
            cup = Me.grd_propos.CurrentCell.RowIndex()
        Catch ex As Exception
            cup = -1
        End Try
        grd_propos.AllowUserToAddRows = False ' Mono's grid fails when its list grows under its new-record row
        TabacqDS.TABACQ.Rows.Add() ' as AddNew, which Mono's grid can't follow
        grd_propos.AllowUserToAddRows = True
        ' With the new-record row switched back on, RowCount counts it as the last row, so cup - 1
        ' is the row just added. For example, 3 saved rows plus the added one plus the new-record
        ' row give RowCount 5, cup 4, and the values go to row index 3.
        cup = CInt(Me.grd_propos.RowCount() - 1)
        Me.grd_propos.Item("ACQCODCLI", cup - 1).Value = Me.editCODCLI.Text
        Me.grd_propos.Item("ACQSERCOD", cup - 1).Value = dial_serv.P_codid
        Me.grd_propos.Item("ACQSERDES", cup - 1).Value = dial_serv.P_tsdescri
        ' The row takes the client code, the chosen service and the date picker's text. EndEdit
        ' then commits them to the underlying table as an added row, which is written only when
        ' the user saves.
        Me.grd_propos.Item("ACQDATA", cup - 1).Value = Me.dt1.Text.ToString
        TABACQBindingSource.EndEdit()
    End Sub

    Private Sub mnu_modpro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_modpro.Click
        Dim cup As Integer
        Dim dial_serv As Utility.Dia_servizi
        Try
            cup = CInt(editCODCLI.Text)
        Catch ex As Exception
            cup = 0
        End Try

        ' A client must be loaded first. Empty or non-numeric text also ends here, because the
        ' Catch above turns it into 0.
        If cup = 0 Then
            MsgBox("Selezionare prospect")
            Exit Sub
        End If

        Try
            cup = Me.grd_propos.CurrentCell.RowIndex()
        Catch ex As Exception
            MsgBox("Selezionare riga valida")
            Exit Sub
        End Try
        ' The grid's blank new-record row has no data row behind it, so it can't be edited this
        ' way.
        If Me.grd_propos.Rows(cup).IsNewRow Then
            MsgBox("Selezionare riga valida")
            Exit Sub
        End If


        dial_serv = New Utility.Dia_servizi()
        dial_serv = New Utility.Dia_servizi()
        dial_serv.AZI_codice = AZI_codice
        dial_serv.AZI_user = AZI_user
        dial_serv.ShowDialog()

        If dial_serv.P_tsservizi = "ANNULLA" Then
            Exit Sub
        End If

        ' The service id must be numeric and greater than zero. Only the service code and
        ' description of the selected row change; its client code and date are kept.
        If IsNumeric(dial_serv.P_codid) = False OrElse dial_serv.P_codid <= 0 Then
            MsgBox("Servizio non selezionato")
            Exit Sub
        End If
        Me.grd_propos.Item("ACQSERCOD", cup).Value = dial_serv.P_codid
        Me.grd_propos.Item("ACQSERDES", cup).Value = dial_serv.P_tsdescri

    End Sub
    
    
    Private Sub btn_salva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_salva.Click

        ' EndEdit pushes any pending grid edit into the DataTable before Update. Update needs the
        ' row states to decide whether to insert, update or delete each row, so AcceptChanges,
        ' which resets those states, must come after it.
        TABACQBindingSource.EndEdit()
        TABACQTableAdapter.Update(Me.TabacqDS.TABACQ)
        TabacqDS.AcceptChanges()
        aggserpro()
        Exit Sub

    End Sub

    ''' <summary>
    ''' Runs after a save. For each data row of the grid, it looks for a SERPRO record with the same
    ''' service code and client code. If there is none, it inserts one with the service name,
    ''' description and contact date. If there is one whose DATACON is null, it sets that date.
    ''' Otherwise it leaves the record alone.
    ''' </summary>
    Private Sub aggserpro()
        '*********************************************************************
        '** Cerca memorizzati servizi richiesti e prezzo associato
        '*********************************************************************
        Dim dbc As System.Data.OleDb.OleDbConnection = New System.Data.OleDb.OleDbConnection()
        Dim sqlc As System.Data.OleDb.OleDbCommand = New System.Data.OleDb.OleDbCommand
        Dim i As Integer
        Dim str1 As String
        Dim rs As System.Data.OleDb.OleDbDataReader
        Dim lstid As New System.Collections.ArrayList
        Dim lstidd As New System.Collections.ArrayList

        Dim codciv As Integer

        Dim presente As Boolean

        dbc.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=<DB_PASSWORD>"
        dbc.Open()
        Try
            dbc.InitializeLifetimeService()
        Catch ex As Exception
            MsgBox(">>> " & Err.Description)
            dbc.Close()
            Exit Sub
        End Try
        sqlc.Connection = dbc
        Try
        ' The last grid row is the new-record row, so the loop stops one short of it. For example,
        ' RowCount 4 gives codciv 3 and rows 0 to 2.
        codciv = grd_propos.RowCount - 1
        For i = 0 To codciv - 1
            str1 = ""
            str1 = "SELECT ALL * FROM SERPRO WHERE SPCOD=? AND SPCLI=?"
            sqlc.CommandText = str1
            sqlc.Parameters.Clear()
            sqlc.Parameters.AddWithValue("@SPCOD", CInt(grd_propos.Item("ACQSERCOD", i).Value))
            sqlc.Parameters.AddWithValue("@SPCLI", CInt(editCODCLI.Text))
            sqlc.ExecuteNonQuery()
            rs = sqlc.ExecuteReader
            rs.Read()
            ' Reading one row is enough here: HasRows only tells whether the pair already exists.
            presente = rs.HasRows
            If presente = False Then
                ' The reader is closed before the command is reused, because the same connection
                ' is needed for the insert or update.
                rs.Close()
                str1 = "INSERT INTO SERPRO (SPCOD, SPCLI, SPSER, SPDES, DATACON) VALUES "
                str1 = str1 & "(?, ?, ?, ?, ?)"
                sqlc.CommandText = str1
                sqlc.Parameters.Clear()
                sqlc.Parameters.AddWithValue("@SPCOD", CInt(grd_propos.Item("ACQSERCOD", i).Value))
                sqlc.Parameters.AddWithValue("@SPCLI", CInt(editCODCLI.Text))
                ' servizio opens a second connection of its own to look up the service name while
                ' this one stays open.
                sqlc.Parameters.AddWithValue("@SPSER", servizio(CInt(grd_propos.Item("ACQSERCOD", i).Value)))
                sqlc.Parameters.AddWithValue("@SPDES", grd_propos.Item("ACQSERDES", i).Value & "")
                ' New records take the date picker's date, with the time part dropped.
                sqlc.Parameters.AddWithValue("@DATACON", dt1.Value.Date)
                sqlc.ExecuteNonQuery()
                Application.DoEvents()
            Else
                If IsDBNull(rs("DATACON")) = True Then
                    rs.Close()
                    str1 = "UPDATE SERPRO SET DATACON=?"
                    str1 = str1 & " WHERE (SPCOD=? AND SPCLI=?)"
                    Try
                        sqlc.CommandText = str1
                        sqlc.Parameters.Clear()
                        sqlc.Parameters.AddWithValue("@DATACON", dt1.Value.Date)
                        sqlc.Parameters.AddWithValue("@SPCOD", CInt(grd_propos.Item("ACQSERCOD", i).Value))
                        sqlc.Parameters.AddWithValue("@SPCLI", CInt(editCODCLI.Text))
                        sqlc.ExecuteNonQuery()
                    Catch ex As Exception
                        MsgBox(ex.Message)
                    End Try
                    Application.DoEvents()
                Else
                    rs.Close()
                End If
            End If


        Next
        Finally
            ' The connection is closed even if a conversion or query in the loop throws.
            dbc.Close()
        End Try
        Exit Sub
    End Sub
    ''' <summary>
    ''' Returns the TS_SERVIZIO text of the TB_SERVIZI row whose ID equals codice, or an empty
    ''' string when no such row exists. The integer is put straight into the SQL text, so the clause
    ''' always holds a plain number.
    ''' </summary>
    Private Function servizio(ByVal codice As Integer) As String
        '*********************************************************************
        '** Cerca memorizzati servizi richiesti dal cliente per cui prenotare prezzi
        '*********************************************************************
        Dim dbc As System.Data.OleDb.OleDbConnection = New System.Data.OleDb.OleDbConnection()
        Dim sqlc As System.Data.OleDb.OleDbCommand = New System.Data.OleDb.OleDbCommand
        Dim rs As System.Data.OleDb.OleDbDataReader
        Dim nome As String = ""

        sqlc.Connection = dbc
        dbc.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=<DB_PASSWORD>"
        dbc.Open()
        Try
            dbc.InitializeLifetimeService()
        Catch ex As Exception
            MsgBox(">>> " & Err.Description)
            dbc.Close()
            Return ""
        End Try
        nome = ""
        nome = "SELECT ALL * FROM TB_SERVIZI WHERE ID=" & codice
        sqlc.CommandText = nome
        rs = sqlc.ExecuteReader
        rs.Read()
        If rs.HasRows = False Then
            nome = ""
        Else
            nome = rs("TS_SERVIZIO")
        End If
        sqlc.Dispose()
        rs.Close()
        rs.Dispose()
        dbc.Close()
        Return nome
    End Function

    Private Sub grd_propos_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grd_propos.CellContentClick

    End Sub

    Private Sub btn_elimina_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_elimina.Click
        Dim dd As MsgBoxResult

        ' Nothing is deleted unless the user answers Yes.
        dd = MsgBox("Sicuro di cancellare?", MsgBoxStyle.YesNo, "A T T E N Z I O N E")
        If dd <> MsgBoxResult.Yes Then
            Exit Sub
        End If

        ' DeleteCODCLI removes every TABACQ row of the current client in the database. The local
        ' dataset and the client fields are then cleared, so the form is left with no client
        ' loaded.
        TABACQTableAdapter.DeleteCODCLI(CInt(editCODCLI.Text))
        Me.TabacqDS.Clear()
        editCODCLI.Text = ""
        editRAGCLI.Text = ""
        editTIPO.Text = ""

    End Sub


    Private Sub btn_help_Click(sender As System.Object, e As System.EventArgs) Handles btn_help.Click
        ' This opens the compiled help file at the topic for this screen.
        Help.ShowHelp(Parent, "c:\brinebex.net\Help\gs_crm.chm", "acqusisci-cliente.html")
    End Sub
End Class
