' Fills two tables in a Jet file with the shown customer's data for the prospect report, deletes
' that customer, and handles lookups and field highlighting on the customer form. stampa empties
' ST_PROSP and STTEMP when they hold rows. It then copies rows from four grids into ST_PROSP,
' tagging each with ST_TIPO 1 to 4, and writes the customer header as one STTEMP row;
' btn_stampa_Click then opens the report dialog. Printing and deleting both depend on the shared
' flag G_clivis, which a deletion clears. Pressing F3 on several fields opens a picker dialog
' whose "ANNULLA" result is handled as a cancel.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports Utility
Partial Public Class clienti2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' stampa fills the temporary tables before the report opens. When no customer is shown it only
    ''' warns and returns, and the report is not opened.
    ''' </summary>
    Private Sub btn_stampa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_stampa.Click
        stampa()
        ' stampa returns nothing, so its guard is repeated here; without it the report dialog
        ' would open even though stampa left ST_PROSP and STTEMP untouched.
        If G_clivis = False Or IsNumeric(editCODCLI.Text) = False Then Exit Sub
        Dim DOC = New st_documento
        DOC.P_titrep = "Stampa Prospect"
        DOC.P_nomerep = "st_prosp.rpt"
        DOC.ShowDialog()

    End Sub
    Private Sub stampa()
        ' IsNumeric rejects an empty string, so a blank customer code also counts as nothing to
        ' print.
        If G_clivis = False Or IsNumeric(editCODCLI.Text) = False Then
            MsgBox("Nulla da stampare", , "A T T E N Z I O N E")
            Exit Sub
        End If

        Dim CONN = New OleDbConnection
        Dim CMD As OleDbCommand
        CMD = New OleDbCommand
        Dim arrst As New ArrayList
        Dim arrsp As New ArrayList
        CONN.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + "C:\GEA.NET\arc\STFATTURE.mdb;" + "Persist Security Info=True;"
        CONN.Open()
        Try
            CONN.InitializeLifetimeService()
        Catch ex As Exception
            MsgBox(">>> " & Err.Description)
            CONN.Close()
            Exit Sub
        End Try
        ' The wait cursor is set back to the default only by the last line of the method.
        Me.Cursor = Cursors.WaitCursor
        Dim SQLLOC As String

        Dim NR As Integer
        Dim T As String

        SQLLOC = ""
        NR = 0
        SQLLOC = "SELECT ALL * FROM  ST_PROSP"
        CMD.Connection = CONN
        CMD.CommandText = SQLLOC
        CMD.ExecuteNonQuery()
        Dim RDR As OleDbDataReader = CMD.ExecuteReader()
        Dim X As Integer
        RDR.Read()
        ' HasRows is Boolean; stored in an Integer, True becomes -1 and False 0, so X < 0 means
        ' the table held rows, and only then is it emptied.
        X = RDR.HasRows
        If X < 0 Then
            RDR.Close()
            SQLLOC = "DELETE FROM ST_PROSP"
            CMD.CommandText = SQLLOC
            CMD.ExecuteNonQuery()
            RDR = CMD.ExecuteReader()
            RDR.Close()
        Else
            RDR.Close()
        End If

        Try
            ' The Catch sets -1, which fails the NR > 0 test, so a grid that cannot be read adds
            ' no rows.
            NR = grd_uso.RowCount - 1
        Catch ex As Exception
            NR = -1
        End Try
        If NR > 0 Then
            ' The loop covers rows 0 to RowCount-2, so the last grid row is never written:
            ' RowCount 4 gives NR 3 and rows 0, 1, 2. A grid with only one row writes nothing.
            For I As Integer = 0 To NR - 1
                Try
                    SQLLOC = "INSERT INTO ST_PROSP (ST_TIPO,ST_SERVIZIO,ST_DESCRIZIONE) VALUES "

                    ' ST_TIPO 1 tags rows taken from grd_uso; the later blocks use 2 for
                    ' grd_propos, 3 for grd_cont and 4 for grd_app.
                    SQLLOC = SQLLOC & "(" & CStr(1) & ", "
                    Try
                        T = grd_uso.Item("SER", I).Value
                    Catch ex As Exception
                        T = ""
                    End Try
                    ' Each single quote is doubled because a lone quote would end the SQL string
                    ' literal: "l'ufficio" becomes "l''ufficio".
                    T = Replace(T, "'", "''")
                    SQLLOC = SQLLOC & "'" & T & "',"
                    Try
                        T = grd_uso.Item("SERDES", I).Value
                    Catch ex As Exception
                        T = ""
                    End Try
                    T = Replace(T, "'", "''")
                    SQLLOC = SQLLOC & "'" & T & "'"

                    SQLLOC = SQLLOC & ") "
                    CMD.CommandText = SQLLOC
                    CMD.ExecuteNonQuery()
                    Application.DoEvents()
                Catch ex As Exception
                    MessageBox.Show("Errore: " + Err.Description)
                End Try
            Next
        End If

        Try
            NR = Me.grd_propos.RowCount - 1
        Catch ex As Exception
            NR = -1
        End Try
        If NR > 0 Then
            For I As Integer = 0 To NR - 1
                Try
                    SQLLOC = "INSERT INTO ST_PROSP (ST_TIPO,ST_SERVIZIO,ST_DESCRIZIONE,ST_NOTEDATA,ST_05,ST_06) VALUES "

                    SQLLOC = SQLLOC & "(" & CStr(2) & ", "
                    Try
                        T = Me.grd_propos.Item("SPSER", I).Value
                    Catch ex As Exception
                        T = ""
                    End Try
                    T = Replace(T, "'", "''")
                    SQLLOC = SQLLOC & "'" & T & "',"
                    Try
                        T = Me.grd_propos.Item("SPDES", I).Value
                    Catch ex As Exception
                        T = ""
                    End Try
                    T = Replace(T, "'", "''")
                    SQLLOC = SQLLOC & "'" & T & "',"
                    Try
                        ' Date cells are put in quotes in their string form; if reading the cell
                        ' fails, an empty literal '' takes its place, which keeps the column count
                        ' matching the column list.
                        SQLLOC = SQLLOC & "'" & Me.grd_propos.Item("DATAPRO", I).Value & "',"
                    Catch ex As Exception
                        SQLLOC = SQLLOC & "'',"
                    End Try
                    Try
                        SQLLOC = SQLLOC & "'" & Me.grd_propos.Item("DATACON", I).Value & "',"
                    Catch ex As Exception
                        SQLLOC = SQLLOC & "'',"
                    End Try
                    Try
                        SQLLOC = SQLLOC & "'" & Me.grd_propos.Item("DATASCA", I).Value & "'"
                    Catch ex As Exception
                        SQLLOC = SQLLOC & "''"
                    End Try
                    SQLLOC = SQLLOC & ") "
                    CMD.CommandText = SQLLOC
                    CMD.ExecuteNonQuery()
                    Application.DoEvents()
                Catch ex As Exception
                    MessageBox.Show("Errore: " + Err.Description)
                End Try
            Next
        End If

        grd_cont.DataSource = Nothing
        ' grd_cont is reloaded from the table adapter for the current code before it is read, so
        ' the printout uses the stored records for editCODCLI. CInt here relies on the IsNumeric
        ' guard at the top.
        Me.INDAGINITableAdapter.FillCODCLI(Me.IndaginiDS.INDAGINI, CInt(Me.editCODCLI.Text))
        grd_cont.DataSource = INDAGINIBindingSource
        Me.grd_cont.Refresh()
        Try
            NR = Me.grd_cont.RowCount - 1
        Catch ex As Exception
            NR = -1
        End Try
        If NR > 0 Then
            For I As Integer = 0 To NR - 1
                Try
                    SQLLOC = "INSERT INTO ST_PROSP (ST_TIPO,ST_SERVIZIO,ST_DESCRIZIONE,ST_NOTEDATA,ST_FLAG01) VALUES "

                    SQLLOC = SQLLOC & "(" & CStr(3) & ", "

                    Try
                        SQLLOC = SQLLOC & "'" & Me.grd_cont.Item("INDATA", I).Value & "',"
                    Catch ex As Exception
                        SQLLOC = SQLLOC & "'',"
                    End Try
                    Try
                        T = Me.grd_cont.Item("INDESC", I).Value
                    Catch ex As Exception
                        T = ""
                    End Try
                    T = Replace(T, "'", "''")
                    SQLLOC = SQLLOC & "'" & T & "',"
                    Try
                        SQLLOC = SQLLOC & "'" & Me.grd_cont.Item("INSCAD", I).Value & "',"
                    Catch ex As Exception
                        SQLLOC = SQLLOC & "'',"
                    End Try
                    ' CStr(True) yields the text True, which Jet SQL reads as a Boolean literal
                    ' for ST_FLAG01.
                    If Me.grd_cont.Item("INCLOSE", I).Value = True Then
                        SQLLOC = SQLLOC & CStr(True)
                    Else
                        SQLLOC = SQLLOC & CStr(False)
                    End If
                    SQLLOC = SQLLOC & ") "
                    CMD.CommandText = SQLLOC
                    CMD.ExecuteNonQuery()
                    Application.DoEvents()
                Catch ex As Exception
                    MessageBox.Show("Errore: " + Err.Description)
                End Try
            Next
        End If

        grd_app.DataSource = Nothing
        Me.ContattiDS.Clear()
        ' Constraint checks are turned off before FillCORICHI so that the fill can load the rows
        ' without them. The dataset is cleared first so that only this customer's contacts are in
        ' the grid.
        Me.ContattiDS.EnforceConstraints = False
        Me.CONTATTITableAdapter.FillCORICHI(Me.ContattiDS.CONTATTI, CInt(Me.editCODCLI.Text))
        grd_app.DataSource = CONTATTIBindingSource
        Me.grd_app.Refresh()
        Try
            NR = Me.grd_app.RowCount - 1
        Catch ex As Exception
            NR = -1
        End Try
        If NR > 0 Then
            For I As Integer = 0 To NR - 1
                Try
                    SQLLOC = "INSERT INTO ST_PROSP (ST_TIPO,ST_SERVIZIO,ST_DESCRIZIONE,ST_NOTEDATA,ST_FLAG01,ST_FLAG02) VALUES "

                    SQLLOC = SQLLOC & "(" & CStr(4) & ", "

                    Try
                        T = Me.grd_app.Item("CO_PERSONA", I).Value
                    Catch ex As Exception
                        T = ""
                    End Try
                    T = Replace(T, "'", "''")
                    SQLLOC = SQLLOC & "'" & T & "',"
                    Try
                        T = Me.grd_app.Item("CODESC", I).Value
                    Catch ex As Exception
                        T = ""
                    End Try
                    T = Replace(T, "'", "''")
                    SQLLOC = SQLLOC & "'" & T & "',"
                    ' CO_RIC is read without its own Try, so a failure on this cell drops the
                    ' whole row through the outer Catch.
                    SQLLOC = SQLLOC & "'" & Me.grd_app.Item("CO_RIC", I).Value & "',"

                    If Me.grd_app.Item("COCONFAPP", I).Value = True Then
                        SQLLOC = SQLLOC & CStr(True) & ","
                    Else
                        SQLLOC = SQLLOC & CStr(False) & ","
                    End If
                    If Me.grd_app.Item("COSVOLTO", I).Value = True Then
                        SQLLOC = SQLLOC & CStr(True)
                    Else
                        SQLLOC = SQLLOC & CStr(False)
                    End If
                    SQLLOC = SQLLOC & ") "
                    CMD.CommandText = SQLLOC
                    CMD.ExecuteNonQuery()
                    Application.DoEvents()
                Catch ex As Exception
                    MessageBox.Show("Errore: " + Err.Description)
                End Try
            Next
        End If

        ' leggicli runs before the header row is built, so the values read below, G_fascia and
        ' G_dip among them, are taken after that call.
        leggicli()
        SQLLOC = "SELECT ALL * FROM  STTEMP"
        CMD.Connection = CONN
        CMD.CommandText = SQLLOC
        CMD.ExecuteNonQuery()
        RDR = CMD.ExecuteReader()
        RDR.Read()
        X = RDR.HasRows
        ' Same rule as for ST_PROSP: STTEMP is emptied only when the -1 from HasRows shows it held
        ' rows.
        If X < 0 Then
            RDR.Close()
            SQLLOC = "DELETE FROM STTEMP"
            CMD.CommandText = SQLLOC
            CMD.ExecuteNonQuery()
            RDR = CMD.ExecuteReader()
            RDR.Close()
        Else
            RDR.Close()
        End If
        Try
            ' Exactly one header row is written: RIGA01 to RIGA07 take the name, city, office
            ' phone, G_fascia, G_dip, email and notes, in that order.
            SQLLOC = "INSERT INTO STTEMP (RIGA01,RIGA02,RIGA03,RIGA04,RIGA05,RIGA06,RIGA07) VALUES "
            SQLLOC = SQLLOC & "("

            Try
                T = Me.editRAGCLI.Text
            Catch ex As Exception
                T = ""
            End Try
            T = Replace(T, "'", "''")
            SQLLOC = SQLLOC & "'" & T & "',"
            Try
                T = Me.editCITCLI.Text
            Catch ex As Exception
                T = ""
            End Try
            T = Replace(T, "'", "''")
            SQLLOC = SQLLOC & "'" & T & "',"
            Try
                SQLLOC = SQLLOC & "'" & Replace(Me.editTELUFF.Text, "'", "''") & "',"
            Catch ex As Exception
                SQLLOC = SQLLOC & "'',"
            End Try
            Try
                T = G_fascia
            Catch ex As Exception
                T = ""
            End Try
            T = Replace(T, "'", "''")
            SQLLOC = SQLLOC & "'" & T & "',"
            Try
                ' G_dip goes in through ToString, and unlike the text fields it gets no quote
                ' doubling.
                T = G_dip.ToString
            Catch ex As Exception
                T = ""
            End Try
            SQLLOC = SQLLOC & "'" & T & "',"
            Try
                T = Me.editEMAIL.Text
            Catch ex As Exception
                T = ""
            End Try
            T = Replace(T, "'", "''")
            SQLLOC = SQLLOC & "'" & T & "',"
            Try
                T = Me.editNOTE.Text
            Catch ex As Exception
                T = ""
            End Try
            T = Replace(T, "'", "''")
            SQLLOC = SQLLOC & "'" & T & "'"
            SQLLOC = SQLLOC & ") "
            CMD.CommandText = SQLLOC
            CMD.ExecuteNonQuery()
            Application.DoEvents()
        Catch ex As Exception
            MessageBox.Show("Errore: " + Err.Description)
        End Try

        ' Command and connection are released only after the STTEMP insert, because every block
        ' above shares this one open connection.
        CMD.Dispose()
        CONN.Close()

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btn_elimina_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_elimina.Click
        ' Nothing is deleted unless a customer is currently shown.
        If G_clivis = False Then
            Exit Sub
        End If

        Dim a1 As String
        Dim ris As String


        ris = MessageBox.Show("A T T E N Z I O N E!!" & Chr(13) & "Stai per canellare un cliente dll'anagrafica." & Chr(13) & "Confermi?", "Cancellazione Cliente", MessageBoxButtons.YesNo)

        ' MessageBox.Show returns a DialogResult. Assigned to a String, it becomes its number, and
        ' Yes is 6, so only the Yes button deletes.
        If ris = "6" Then
            ' Name and code are saved before RemoveCurrent because the bound fields change once
            ' the record is gone, and the log line needs them.
            a1 = Me.editRAGCLI.Text
            Dim c1 As String = Me.editCODCLI.Text
            ' The record is removed from the binding source and the position moves on. EndEdit and
            ' Update then write the deletion to the CLIENTI table before AcceptChanges marks the
            ' dataset as unchanged.
            CLIENTIBindingSource.RemoveCurrent()
            CLIENTIBindingSource.MoveNext()
            numrec()
            Me.CLIENTIBindingSource.EndEdit()
            Me.CLIENTITableAdapter.Update(Me.Clienti2DS.CLIENTI)
            Me.Clienti2DS.AcceptChanges()
            Me.Clienti2DS.Clear()
            ' The log keeps at most the first 39 characters of the name: a 50-character name is
            ' cut to 39, then a space and the code are added.
            agg_log("Canc.Cli.:" + Mid(a1, 1, 39) + " " + c1)

            ' Clearing G_clinuo and G_clivis makes print, delete and service insert exit at once
            ' until another customer is loaded.
            G_clinuo = False
            G_clivis = False
            Me.btn_load.Text = "Visualizza"
            libera_campi()
            Me.Clienti2DS.Clear()
            Me.AG_nome.Text = ""
            Me.btnNavFirst.Enabled = False
            Me.btnNavNext.Enabled = False
            Me.btnLast.Enabled = False
            Me.btnNavPrev.Enabled = False
            Me.btnCancel.Enabled = False
            Me.lblNavLocation.Text = ""
            azzeracampi()
            Me.lblNavLocation.Text = ""

        End If
    End Sub

    Private Sub editSTR_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles editSTR.KeyDown
        ' Enter moves focus to the next field instead of leaving it in the current one.
        If e.KeyCode = Keys.Enter Then
            editINDCLI.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Each Enter/Leave pair paints the field yellow while it has focus and Gainsboro after it
    ''' loses focus.
    ''' </summary>
    Private Sub editEMAIL_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editEMAIL.Enter
        editEMAIL.BackColor = Color.Yellow
    End Sub
    Private Sub editEMAIL_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles editEMAIL.KeyDown
        If e.KeyCode = Keys.Enter Then
            editTELCASA.Focus()
        End If
    End Sub
    Private Sub editEMAIL_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editEMAIL.Leave
        editEMAIL.BackColor = Color.Gainsboro
    End Sub
    Private Sub editLIBERO1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editLIBERO1.Enter
        editLIBERO1.BackColor = Color.Yellow
    End Sub
    Private Sub editLIBERO1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editLIBERO1.Leave
        editLIBERO1.BackColor = Color.Gainsboro
    End Sub
    Private Sub editLIBERO2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editLIBERO2.Enter
        editLIBERO2.BackColor = Color.Yellow
    End Sub
    Private Sub editLIBERO2_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editLIBERO2.Leave
        editLIBERO2.BackColor = Color.Gainsboro
    End Sub

    Private Sub editAGENTE_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editAGENTE.TextChanged

    End Sub

    Private Sub btn_cercont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_searchapp.Click
        ' The grid and dataset are cleared before the code is checked, so an invalid code leaves
        ' the contacts grid empty.
        grd_app.DataSource = Nothing
        Me.ContattiDS.Clear()
        Me.ContattiDS.EnforceConstraints = False
        Dim codcli As Integer
        ' TryParse rejects blank or non-integer text such as "12a", which shows the message
        ' instead of running the fill.
        If Not Integer.TryParse(editCODCLI.Text, codcli) Then
            MsgBox("Selezione codice errata")
            Exit Sub
        End If
        Me.CONTATTITableAdapter.FillCORICHI(Me.ContattiDS.CONTATTI, codcli)
        grd_app.DataSource = CONTATTIBindingSource
        Me.grd_app.Refresh()
    End Sub

    Private Sub Tage_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tage.TextChanged

    End Sub

    Private Sub editTIPO_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editTIPO.TextChanged

    End Sub
    Private Sub destipo_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles destipo.Enter
        destipo.BackColor = Color.Yellow
    End Sub
    Private Sub destipo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles destipo.KeyDown
        ' F3 opens the customer-type picker with the company code and user; its G_tipocli value is
        ' written into the field as text.
        If e.KeyCode = Keys.F3 Then
            Dim dgr As New Dia_tipocli2

            Dim DIAG1 As New Dia_tipocli2
            DIAG1.AZI_codice = AZI_codice
            DIAG1.AZI_user = AZI_user
            DIAG1.ShowDialog()
            destipo.Text = CStr(DIAG1.G_tipocli)


        End If
    End Sub

    Private Sub editSETTORE_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editSETTORE.Enter
        editSETTORE.BackColor = Color.Yellow
    End Sub
    Private Sub editSETTORE_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles editSETTORE.KeyDown
        If e.KeyCode = Keys.F3 Then
            Dim dgr As New Dia_settore
            Dim DIA As New Dia_settore
            DIA.AZI_codice = AZI_codice
            DIA.AZI_user = AZI_user
            DIA.ShowDialog()

            ' The dialog returns "ANNULLA" on cancel; the field is then cleared rather than left
            ' with its old value.
            If DIA.P_settore <> "ANNULLA" Then
                editSETTORE.Text = DIA.P_settore
            Else
                editSETTORE.Text = ""
            End If
        End If
    End Sub
    Private Sub editSETTORE_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editSETTORE.Leave
        editSETTORE.BackColor = Color.Gainsboro
    End Sub
    Private Sub editSETTORE_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editSETTORE.TextChanged

    End Sub

    Private Sub editSODDISF_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editSODDISF.Enter
        editSODDISF.BackColor = Color.Yellow
    End Sub
    Private Sub editSODDISF_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles editSODDISF.KeyDown
        If e.KeyCode = Keys.F3 Then

            Dim DIA As New Dia_soddis
            DIA = New Dia_soddis
            DIA.AZI_codice = AZI_codice
            DIA.AZI_user = AZI_user
            DIA.ShowDialog()

            ' Same cancel rule as the sector picker: "ANNULLA" clears the field and any other
            ' value is copied in.
            If DIA.P_soddis = "ANNULLA" Then
                editSODDISF.Text = ""
            Else
                editSODDISF.Text = DIA.P_soddis
            End If

        End If
    End Sub
    Private Sub editSODDISF_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editSODDISF.Leave
        editSODDISF.BackColor = Color.Gainsboro
    End Sub
    Private Sub editSODDISF_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editSODDISF.TextChanged

    End Sub

    Private Sub mnu_insser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_insser.Click
        ' The method exits only when the customer is neither new nor shown, so a customer still
        ' being created can receive services.
        If G_clinuo = False And G_clivis = False Then
            Exit Sub
        End If
        Dim ri As Integer
        Try
            ' With no current cell, CurrentCell is Nothing and reading RowIndex throws, so the
            ' user is asked to select a row first.
            ri = Me.grd_uso.CurrentCell.RowIndex
        Catch ex As Exception
            MsgBox("Selezionare l'ultima riga della griglia per inserire nuovo elemento")
            Exit Sub
        End Try


        Dim servdi As New Dia_servizi
        Dim TSDIAG As Dia_servizi = New Dia_servizi
        TSDIAG.AZI_codice = AZI_codice
        TSDIAG.AZI_user = AZI_user
        TSDIAG.ShowDialog()
        ' Both a cancelled dialog and an empty service code stop the method before any grid row is
        ' touched.
        If TSDIAG.P_tsservizi = "ANNULLA" Then
            Exit Sub
        End If
        If Trim(TSDIAG.P_codid) = "" Then
            MsgBox("Servizio non selezionato")
            Exit Sub

        End If
        ' In both branches, ri ends up on the last grid row, whatever row was selected: RowCount 5
        ' gives ri 4.
        If ri < 0 Then
            ri = Me.grd_uso.RowCount - 1
            SERVIZIBindingSource.AddNew()

        Else
            ri = Me.grd_uso.RowCount - 1
            ' Made current, the new-row line gets the SERVIZIBindingSource row that the values go to.
            If ri = Me.grd_uso.NewRowIndex Then Me.grd_uso.CurrentCell = Me.grd_uso("SER", ri)
        End If

        ' A customer still being created gets SERCLI "0" instead of the text of the code field.
        If G_clinuo = True Then
            Me.grd_uso.Item("SERCLI", ri).Value = "0"
        Else
            Me.grd_uso.Item("SERCLI", ri).Value = Me.editCODCLI.Text
        End If

        Me.grd_uso.Item("SERCOD", ri).Value = TSDIAG.P_codid
        Me.grd_uso.Item("SER", ri).Value = TSDIAG.P_tsservizi
        Me.grd_uso.Item("SERDES", ri).Value = TSDIAG.P_tsdescri
        ' EndEdit commits the values typed into the row to SERVIZIBindingSource. Without it, the
        ' new service would stay as a pending edit.
        SERVIZIBindingSource.EndEdit()

    End Sub

End Class
