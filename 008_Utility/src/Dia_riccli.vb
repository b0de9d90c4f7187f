''' <summary>
''' Client search dialog over the CLIENTI table of CRMDB.MDB. On load it fills a typed dataset
''' through a Jet OLE DB table adapter and hides the rows behind a CODCLI=0 filter. cercacli turns
''' whatever is typed in the search boxes into one ANDed row filter on the binding source; the
''' search button, any key in the code box and each change of the name box run it. F3 on the town or
''' type box opens a lookup dialog that fills those boxes, and leaving the VAT box checks it against
''' the database with DAO and verifies its check digit. Double-clicking a grid row copies that
''' client into the public P_ fields and hides the form, which ends ShowDialog for the caller; a
''' close without a pick leaves P_ragsoc at ANNULLA.
''' </summary>
Public Class Dia_riccli


    ''' <summary>
    ''' The P_ fields are the result the caller reads after ShowDialog; Load resets most of them and
    ''' the grid double-click fills them from the chosen row.
    ''' </summary>
    Public P_codcli As Integer = 0
    Public P_ragsoc As String = ""
    ''' <summary>
    ''' It has no As clause, so it is an Object field; the code only stores strings in it.
    ''' </summary>
    Public P_ragsoc2 = ""
    Public P_tel As String = ""
    Public P_citta As String = ""
    ''' <summary>
    ''' P_codage and P_tipo are not reset in Load, and the double-click writes them only from
    ''' non-null cells, so otherwise they keep whatever they held before.
    ''' </summary>
    Public P_codage As String = ""
    Public P_indir As String = ""
    Public P_tipo As String = ""
    ''' <summary>
    ''' The caller sets these before showing the form: AZI_codice becomes G_azi on load, and both
    ''' are passed on to the town and type lookups.
    ''' </summary>
    Public AZI_user As String
    Public AZI_codice As String
    Private Sub Dia_riccli_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' G_azi is set before assegnadir runs, and G_dir is read only after it, to build the
        ' database path used here and by the VAT check.
        G_azi = AZI_codice
        assegnadir()
        ' Points the adapter at CRMDB.MDB in the G_dir folder through the Jet 4.0 OLE DB provider.
        CLIENTITableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER"
        ' This is off so that Fill does not throw when loaded rows break the dataset's schema
        ' constraints, such as nulls or duplicate keys.
        RiccliDS.EnforceConstraints = False
        Me.CLIENTITableAdapter.Fill(Me.RiccliDS.CLIENTI)
        Try
            ' The grid shows only rows whose CODCLI is 0 until cercacli replaces this filter.
            CLIENTIBindingSource.Filter = "(CODCLI=0)"
        Catch ex As Exception
            MsgBox(">>> " & Err.Description)
        End Try
        P_codcli = 0
        ' ANNULLA is what a caller sees when the dialog is closed without a double-click, the same
        ' marker the town lookup returns in P_incomune.
        P_ragsoc = "ANNULLA"
        P_ragsoc2 = ""
        P_citta = ""
        P_tel = ""
        P_indir = ""
        ' Focus starts in the name box, whose TextChanged drives the live search.
        editRAGCLI.Focus()
    End Sub

    Private Sub editCITCLI_Enter(sender As Object, e As EventArgs) Handles editCITCLI.Enter
        editCITCLI.BackColor = Color.Yellow
        ' Panel 1 is the status bar's second panel; it shows the F3 hint while a box with a lookup
        ' or search has focus, and today's date once focus leaves.
        stb00.Panels(1).Text = "F3 -  Ricerca"
    End Sub

    Private Sub editCITCLI_Leave(sender As Object, e As EventArgs) Handles editCITCLI.Leave
        editCITCLI.BackColor = Color.Gainsboro
        ' Date.Now.Date has midnight as its time, so VB's date-to-string conversion prints only
        ' the date.
        stb00.Panels(1).Text = Date.Now.Date
    End Sub

    Private Sub editCODCLI_Enter(sender As Object, e As EventArgs) Handles editCODCLI.Enter
        editCODCLI.BackColor = Color.Yellow
        stb00.Panels(1).Text = "F3 - Ricerca"
    End Sub

    Private Sub editCODCLI_KeyDown(sender As Object, e As KeyEventArgs) Handles editCODCLI.KeyDown
        ' Any key, not only Enter or F3, re-runs the search; KeyDown fires before the key's
        ' character reaches Text, so the filter uses the code as it stood.
        cercacli()
    End Sub

    Private Sub editCODCLI_Leave(sender As Object, e As EventArgs) Handles editCODCLI.Leave
        editCODCLI.BackColor = Color.Gainsboro
        stb00.Panels(1).Text = Date.Now.Date
    End Sub

    Private Sub editCODFIS_Enter(sender As Object, e As EventArgs) Handles editCODFIS.Enter
        editCODFIS.BackColor = Color.Yellow
    End Sub

    Private Sub editCODFIS_Leave(sender As Object, e As EventArgs) Handles editCODFIS.Leave
        editCODFIS.BackColor = Color.Gainsboro
    End Sub

    Private Sub editINDCLI_Enter(sender As Object, e As EventArgs) Handles editINDCLI.Enter
        editINDCLI.BackColor = Color.Yellow
    End Sub

    Private Sub editINDCLI_Leave(sender As Object, e As EventArgs) Handles editINDCLI.Leave
        editINDCLI.BackColor = Color.Gainsboro
    End Sub

    Private Sub editPIVA_Enter(sender As Object, e As EventArgs) Handles editPIVA.Enter
        editPIVA.BackColor = Color.Yellow
    End Sub


    ''' <summary>
    ''' Leaving the VAT box first warns if another client already has this PIVA, then checks the
    ''' length and the check digit; each problem only shows a message, and focus still moves on.
    ''' </summary>
    Private Sub editPIVA_Leave(sender As Object, e As EventArgs) Handles editPIVA.Leave
        editPIVA.BackColor = Color.Gainsboro

        Dim N1, N2, P10, sumdisp As Integer
        Dim DB1 As DAO.Database
        Dim RS As DAO.Recordset
        Dim CND1 As String
        ' The VAT lookup opens the database file with DAO, straight from disk rather than through
        ' the loaded dataset.
        DB1 = DAODBEngine_definst.OpenDatabase(G_dir & "\" & "CRMDB.MDB", False, False, ";PWD=DB_PASSWORD_PLACEHOLDER")
        ' Quotes in the typed value are doubled so it stays inside the SQL literal.
        CND1 = "SELECT ALL * " & _
               "FROM CLIENTI WHERE PIVA='" & Replace(editPIVA.Text, "'", "''") & "'"
        RS = DB1.OpenRecordset(CND1)

        ' A non-empty result whose CODCLI differs from the code box is reported, so the client's
        ' own row is not; a blank code box gives Val 0.
        If Not (RS.NoMatch Or RS.EOF) Then
            If RS.Fields("CODCLI").Value <> Val(editCODCLI.Text) Then
                MsgBox("Partita IVA già inserita con codice cliente n.:" & RS.Fields("CODCLI").Value)
            End If
        End If
        RS.Close()
        DB1.Close()

        ' The duplicate check above runs for any length, including empty text; only the digit
        ' check needs exactly 11 characters.
        If Len(editPIVA.Text) <> 11 Then
            MsgBox("Caratteri insufficienti")
            Exit Sub
        End If

        P10 = 0
        N2 = 0
        sumdisp = 0
        N1 = 0

        ' Odd positions 1 to 9 are added as they are; Val of a non-digit gives 0.
        P10 = Val(Mid(editPIVA.Text, 1, 1))
        P10 = P10 + Val(Mid(editPIVA.Text, 3, 1))
        P10 = P10 + Val(Mid(editPIVA.Text, 5, 1))
        P10 = P10 + Val(Mid(editPIVA.Text, 7, 1))
        P10 = P10 + Val(Mid(editPIVA.Text, 9, 1))

        ' Even positions 2 to 10 are doubled and reduced by 9 when above 9, so a 7 gives 14 and
        ' then 5.
        sumdisp = Val(Mid(editPIVA.Text, 2, 1)) * 2
        If sumdisp > 9 Then
            N2 = N2 + (sumdisp - 9)
        Else
            N2 = N2 + sumdisp
        End If
        sumdisp = Val(Mid(editPIVA.Text, 4, 1)) * 2
        If sumdisp > 9 Then
            N2 = N2 + (sumdisp - 9)
        Else
            N2 = N2 + sumdisp
        End If
        sumdisp = Val(Mid(editPIVA.Text, 6, 1)) * 2
        If sumdisp > 9 Then
            N2 = N2 + (sumdisp - 9)
        Else
            N2 = N2 + sumdisp
        End If
        sumdisp = Val(Mid(editPIVA.Text, 8, 1)) * 2
        If sumdisp > 9 Then
            N2 = N2 + (sumdisp - 9)
        Else
            N2 = N2 + sumdisp
        End If
        sumdisp = Val(Mid(editPIVA.Text, 10, 1)) * 2
        If sumdisp > 9 Then
            N2 = N2 + (sumdisp - 9)
        Else
            N2 = N2 + sumdisp
        End If

        ' The check digit is 10 minus the total mod 10, or 0 when that is 0. For 12345678903, the
        ' odd digits give 1+3+5+7+9=25 and the even digits 2,4,6,8,0 give 4+8+3+7+0=22. The total
        ' is 47, 47 mod 10 is 7 and the check is 3, which matches the last digit.
        N1 = (P10 + N2) Mod 10
        If N1 <> 0 Then
            N1 = 10 - N1
        End If
        If Val(Mid(editPIVA.Text, 11, 1)) <> N1 Then
            MsgBox("Partita iva errata")
        End If

    End Sub


    Private Sub editPR_Enter(sender As Object, e As EventArgs) Handles editPR.Enter
        editPR.BackColor = Color.Yellow

    End Sub

    Private Sub editPR_Leave(sender As Object, e As EventArgs) Handles editPR.Leave
        editPR.BackColor = Color.Gainsboro
    End Sub

    Private Sub editRAGCLI_Enter(sender As Object, e As EventArgs) Handles editRAGCLI.Enter
        editRAGCLI.BackColor = Color.Yellow
        stb00.Panels(1).Text = "F3 - Ricerca"
    End Sub

    Private Sub editRAGCLI_Leave(sender As Object, e As EventArgs) Handles editRAGCLI.Leave
        editRAGCLI.BackColor = Color.Gainsboro
        stb00.Panels(1).Text = Date.Now.Date
    End Sub

    Private Sub edit_CAP_Enter(sender As Object, e As EventArgs) Handles editCAP.Enter
        editCAP.BackColor = Color.Yellow
    End Sub

    Private Sub edit_CAP_Leave(sender As Object, e As EventArgs) Handles editCAP.Leave
        editCAP.BackColor = Color.Gainsboro
    End Sub

    Private Sub edit_CAP_KeyDown(sender As Object, e As KeyEventArgs) Handles editCAP.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' e.KeyCode = Keys.Enter is True inside this branch, so GetNextControl moves forward
            ' in tab order and Enter acts like Tab.
            Me.GetNextControl(ActiveControl, e.KeyCode = Keys.Enter).Focus()
        End If
    End Sub

    Private Sub editCITCLI_KeyDown(sender As Object, e As KeyEventArgs) Handles editCITCLI.KeyDown
        If e.KeyCode = Keys.Enter Then
            Me.GetNextControl(ActiveControl, e.KeyCode = Keys.Enter).Focus()
        End If
        ' F3 picks a town from Dia_citta and copies it, with its CAP and province, through D_citta,
        ' D_cap and D_prov into the fields. A cancel leaves the fields as they are.
        If e.KeyCode = Keys.F3 Then
            'f3
            D_citta = Trim(editCITCLI.Text)
            Dim sc As New Dia_citta
            sc.AZI_Codice = AZI_codice
            sc.AZI_User = AZI_user
            sc.ShowDialog()
            If sc.P_incomune = "ANNULLA" Then Exit Sub
            D_citta = sc.P_incomune
            D_cap = sc.P_cap
            D_prov = sc.P_inprov
            editCITCLI.Text = D_citta
            editCAP.Text = D_cap
            editPR.Text = D_prov
        End If

    End Sub

    Private Sub editCODFIS_KeyDown(sender As Object, e As KeyEventArgs) Handles editCODFIS.KeyDown
        If e.KeyCode = Keys.Enter Then
            Me.GetNextControl(ActiveControl, e.KeyCode = Keys.Enter).Focus()
        End If
    End Sub

    Private Sub editINDCLI_KeyDown(sender As Object, e As KeyEventArgs) Handles editINDCLI.KeyDown
        If e.KeyCode = Keys.Enter Then
            Me.GetNextControl(ActiveControl, e.KeyCode = Keys.Enter).Focus()
        End If
    End Sub

    Private Sub editPIVA_KeyDown(sender As Object, e As KeyEventArgs) Handles editPIVA.KeyDown
        If e.KeyCode = Keys.Enter Then
            Me.GetNextControl(ActiveControl, e.KeyCode = Keys.Enter).Focus()
        End If
    End Sub

    Private Sub editPR_KeyDown(sender As Object, e As KeyEventArgs) Handles editPR.KeyDown
        If e.KeyCode = Keys.Enter Then
            Me.GetNextControl(ActiveControl, e.KeyCode = Keys.Enter).Focus()
        End If
    End Sub

    Private Sub editTELCLI_KeyDown(sender As Object, e As KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            Me.GetNextControl(ActiveControl, e.KeyCode = Keys.Enter).Focus()
        End If

    End Sub

    Private Sub editCL_TIPO_Enter(sender As Object, e As EventArgs) Handles editCL_TIPO.Enter
        editCL_TIPO.BackColor = Color.Yellow
    End Sub

    Private Sub editCL_TIPO_KeyDown(sender As Object, e As KeyEventArgs) Handles editCL_TIPO.KeyDown
        If e.KeyCode = Keys.F3 Then
            ' F3 replaces the type with the one picked in Dia_tipocli2, through D_des.
            Dim tc As New Dia_tipocli2
            tc.AZI_codice = AZI_codice
            tc.AZI_user = AZI_user
            tc.ShowDialog()
            ' No cancel value is tested: whatever G_tipocli holds when the dialog closes replaces
            ' the box text.
            D_des = tc.G_tipocli
            editCL_TIPO.Text = D_des
        End If
    End Sub

    Private Sub editCL_TIPO_Leave(sender As Object, e As EventArgs) Handles editCL_TIPO.Leave
        editCL_TIPO.BackColor = Color.Gainsboro
    End Sub

    Private Sub editCL_TIPO_TextChanged(sender As Object, e As EventArgs) Handles editCL_TIPO.TextChanged
    End Sub

    ''' <summary>
    ''' Only these seven boxes are cleared; the town, type, email, phone and fax boxes keep their
    ''' text.
    ''' </summary>
    Private Sub azzeracampi()
        editCODCLI.Text = ""
        editRAGCLI.Text = ""
        editINDCLI.Text = ""
        editCAP.Text = ""
        editPR.Text = ""
        editPIVA.Text = ""
        editCODFIS.Text = ""
    End Sub

    Private Sub btn_cerca_Click(sender As Object, e As EventArgs) Handles btn_cerca.Click
        cercacli()
    End Sub

    ''' <summary>
    ''' Each non-empty box adds one parenthesised clause, joined with AND, to a DataView row filter;
    ''' with no box filled the filter is empty and every loaded client shows. Name SRL and province
    ''' MI give (RAGCLI like '%SRL%') AND (PR ='MI').
    ''' </summary>
    Private Sub cercacli()
        Dim vw1 As String = ""
        If Trim(editCL_TIPO.Text) <> "" Then
            vw1 = "(TIPO ='" & Replace(Trim(editCL_TIPO.Text), "'", "''") & "')"
        End If
        If Trim(editRAGCLI.Text) <> "" Then
            Dim rgc As String
            rgc = editRAGCLI.Text
            rgc = Replace(rgc, "'", "''")
            If Trim(vw1) = "" Then
                vw1 = "(RAGCLI like '%" & Trim(rgc) & "%')"
            Else
                vw1 = vw1 & " AND (RAGCLI like '%" & Trim(rgc) & "%')"
            End If
        End If
        Dim fcl As Integer
        Try
            ' The text is converted implicitly; anything that does not convert, such as 12a or
            ' empty text, throws and leaves 0, and 0 or less adds no clause.
            fcl = editCODCLI.Text
        Catch ex As Exception
            fcl = 0
        End Try
        If fcl > 0 Then
            If Trim(vw1) = "" Then
                vw1 = "(CODCLI =" & fcl & ")"
            Else
                vw1 = vw1 & " AND (CODCLI =" & fcl & ")"
            End If
        End If
        If Trim(editINDCLI.Text) <> "" Then
            ' Quotes are doubled and LIKE's wildcards bracketed, so "Via dell'Orso" is searched as typed.
            Dim ind As String = System.Text.RegularExpressions.Regex.Replace(Replace(Trim(editINDCLI.Text), "'", "''"), "[\[\]\*%]", "[$0]")
            If Trim(vw1) = "" Then
                vw1 = "(INDCLI LIKE '%" & ind & "%')"
            Else
                vw1 = vw1 & " AND (INDCLI LIKE '%" & ind & "%')"
            End If
        End If
        If Trim(editCITCLI.Text) <> "" Then
            ' Quotes are doubled, so a town such as Sant'Angelo stays inside the literal.
            Dim cit As String = Replace(Trim(editCITCLI.Text), "'", "''")
            If Trim(vw1) = "" Then
                ' The town is a prefix match: Rom gives CITCLI >='Rom' AND CITCLI <='Romzzz',
                ' which takes Roma and Rometta.
                vw1 = "(CITCLI >='" & cit & "' AND CITCLI <='" & cit & "zzz')"
            Else
                vw1 = vw1 & " AND (CITCLI >='" & cit & "' AND CITCLI <='" & cit & "zzz')"
            End If
        End If
        ' CAP, PR and PIVA match exactly; the boxes after them match anywhere in the column
        ' through LIKE with % on both sides.
        If Trim(editCAP.Text) <> "" Then
            If Trim(vw1) = "" Then
                vw1 = "(CAP ='" & Trim(editCAP.Text) & "')"
            Else
                vw1 = vw1 & " AND (CAP ='" & Trim(editCAP.Text) & "')"
            End If
        End If
        If Trim(editPR.Text) <> "" Then
            If Trim(vw1) = "" Then
                vw1 = "(PR ='" & Trim(editPR.Text) & "')"
            Else
                vw1 = vw1 & " AND (PR ='" & Trim(editPR.Text) & "')"
            End If
        End If
        If Trim(editPIVA.Text) <> "" Then
            If Trim(vw1) = "" Then
                vw1 = "(PIVA ='" & Trim(editPIVA.Text) & "')"
            Else
                vw1 = vw1 & " AND (PIVA ='" & Trim(editPIVA.Text) & "')"
            End If
        End If
        If Trim(editCODFIS.Text) <> "" Then
            If Trim(vw1) = "" Then
                vw1 = "(CODFIS LIKE '%" & Trim(editCODFIS.Text) & "%')"
            Else
                vw1 = vw1 & " AND (CODFIS LIKE '%" & Trim(editCODFIS.Text) & "%')"
            End If
        End If
        If Trim(editEMAIL.Text) <> "" Then
            If Trim(vw1) = "" Then
                vw1 = "(EMAIL LIKE '%" & Trim(editEMAIL.Text) & "%')"
            Else
                vw1 = vw1 & " AND (EMAIL LIKE '%" & Trim(editEMAIL.Text) & "%')"
            End If
        End If
        If Trim(editTELUFF.Text) <> "" Then
            If Trim(vw1) = "" Then
                vw1 = "(TELUFF LIKE '%" & Trim(editTELUFF.Text) & "%')"
            Else
                vw1 = vw1 & " AND (TELUFF LIKE '%" & Trim(editTELUFF.Text) & "%')"
            End If
        End If
        If Trim(editCELL.Text) <> "" Then
            If Trim(vw1) = "" Then
                vw1 = "(CELL LIKE '%" & Trim(editCELL.Text) & "%')"
            Else
                vw1 = vw1 & " AND (CELL LIKE '%" & Trim(editCELL.Text) & "%')"
            End If
        End If
        If Trim(editCELLUFF.Text) <> "" Then
            If Trim(vw1) = "" Then
                vw1 = "(CELLUFF LIKE '%" & Trim(editCELLUFF.Text) & "%')"
            Else
                vw1 = vw1 & " AND (CELLUFF LIKE '%" & Trim(editCELLUFF.Text) & "%')"
            End If
        End If
        If Trim(editFAX.Text) <> "" Then
            If Trim(vw1) = "" Then
                vw1 = "(FAX LIKE '%" & Trim(editFAX.Text) & "%')"
            Else
                vw1 = vw1 & " AND (FAX LIKE '%" & Trim(editFAX.Text) & "%')"
            End If
        End If

        ' The old filter is removed before the new one is set; an empty vw1 leaves the grid
        ' showing all loaded rows.
        CLIENTIBindingSource.RemoveFilter()
        CLIENTIBindingSource.Filter = vw1
        grd_clienti.Refresh()
    End Sub

    Private Sub editEMAIL_Enter(sender As Object, e As EventArgs) Handles editEMAIL.Enter
        editEMAIL.BackColor = Color.Yellow
    End Sub

    Private Sub editEMAIL_Leave(sender As Object, e As EventArgs) Handles editEMAIL.Leave
        editEMAIL.BackColor = Color.Gainsboro
    End Sub

    Private Sub editEMAIL_TextChanged(sender As Object, e As EventArgs) Handles editEMAIL.TextChanged

    End Sub

    Private Sub editTELUFF_Enter(sender As Object, e As EventArgs) Handles editTELUFF.Enter
        editTELUFF.BackColor = Color.Yellow
    End Sub

    Private Sub editTELUFF_Leave(sender As Object, e As EventArgs) Handles editTELUFF.Leave
        editTELUFF.BackColor = Color.Gainsboro
    End Sub

    Private Sub editTELUFF_TextChanged(sender As Object, e As EventArgs) Handles editTELUFF.TextChanged

    End Sub

    Private Sub editCELL_Enter(sender As Object, e As EventArgs) Handles editCELL.Enter
        editCELL.BackColor = Color.Yellow
    End Sub

    Private Sub editCELL_Leave(sender As Object, e As EventArgs) Handles editCELL.Leave
        editCELL.BackColor = Color.Gainsboro
    End Sub

    Private Sub editCELL_TextChanged(sender As Object, e As EventArgs) Handles editCELL.TextChanged

    End Sub

    Private Sub editCELLUFF_Enter(sender As Object, e As EventArgs) Handles editCELLUFF.Enter
        editCELLUFF.BackColor = Color.Yellow
    End Sub

    Private Sub editCELLUFF_Leave(sender As Object, e As EventArgs) Handles editCELLUFF.Leave
        editCELLUFF.BackColor = Color.Gainsboro
    End Sub

    Private Sub editCELLUFF_TextChanged(sender As Object, e As EventArgs) Handles editCELLUFF.TextChanged

    End Sub

    Private Sub editFAX_Enter(sender As Object, e As EventArgs) Handles editFAX.Enter
        editFAX.BackColor = Color.Yellow
    End Sub

    Private Sub editFAX_Leave(sender As Object, e As EventArgs) Handles editFAX.Leave
        editFAX.BackColor = Color.Gainsboro
    End Sub

    Private Sub editFAX_TextChanged(sender As Object, e As EventArgs) Handles editFAX.TextChanged

    End Sub

    Private Sub grd_clienti_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles grd_clienti.CellContentClick

    End Sub

    ''' <summary>
    ''' The current row is copied into the P_ fields, with null cells turned into empty text or 0,
    ''' and then the form hides, which returns control to the caller's ShowDialog.
    ''' </summary>
    Private Sub grd_clienti_DoubleClick(sender As Object, e As EventArgs) Handles grd_clienti.DoubleClick
        Dim ir As Integer
        Try
            ' CurrentCell is Nothing when no cell is selected; the exception then gives -1 and the
            ' click is ignored.
            ir = grd_clienti.CurrentCell.RowIndex
        Catch ex As Exception
            ir = -1
        End Try
        If ir < 0 Then Exit Sub
        If IsDBNull(grd_clienti.Item("CODCLI", ir).Value) Then
            P_codcli = 0
        Else
            P_codcli = grd_clienti.Item("CODCLI", ir).Value
        End If
        If IsDBNull(grd_clienti.Item("RAGCLI", ir).Value) Then
            P_ragsoc = ""
        Else
            P_ragsoc = grd_clienti.Item("RAGCLI", ir).Value
        End If
        If IsDBNull(grd_clienti.Item("RAGCLI2", ir).Value) Then
            P_ragsoc2 = ""
        Else
            P_ragsoc2 = grd_clienti.Item("RAGCLI2", ir).Value
        End If
        If IsDBNull(grd_clienti.Item("CITCLI", ir).Value) Then
            P_citta = ""
        Else
            P_citta = grd_clienti.Item("CITCLI", ir).Value
        End If
        ' TELCASA starts the phone text, and TELUFF, CELL and CELLUFF are each appended after a
        ' space: TELCASA null, TELUFF 02 and CELL 333 give " 02 333" with a leading space.
        If IsDBNull(grd_clienti.Item("TELCASA", ir).Value) Then
            P_tel = ""
        Else
            P_tel = grd_clienti.Item("TELCASA", ir).Value
        End If
        If Not IsDBNull(grd_clienti.Item("TELUFF", ir).Value) Then
            P_tel = P_tel & " " & grd_clienti.Item("TELUFF", ir).Value
        End If
        If Not IsDBNull(grd_clienti.Item("CELL", ir).Value) Then
            P_tel = P_tel & " " & grd_clienti.Item("CELL", ir).Value
        End If
        If Not IsDBNull(grd_clienti.Item("CELLUFF", ir).Value) Then
            P_tel = P_tel & " " & grd_clienti.Item("CELLUFF", ir).Value
        End If
        If Not IsDBNull(grd_clienti.Item("AGENTE", ir).Value) Then
            P_codage = grd_clienti.Item("AGENTE", ir).Value
        End If
        If Not IsDBNull(grd_clienti.Item("INDCLI", ir).Value) Then
            P_indir = grd_clienti.Item("INDCLI", ir).Value
        End If

        If Not IsDBNull(grd_clienti.Item("TIPO", ir).Value) Then
            P_tipo = grd_clienti.Item("TIPO", ir).Value
        End If


        ' Hide, not Close, keeps the form and its P_ fields for the caller to read; VisibleChanged
        ' then sets the dialog result.
        Me.Hide()

    End Sub

    Private Sub editRAGCLI_TextChanged(sender As Object, e As EventArgs) Handles editRAGCLI.TextChanged
        ' Every change in the name box refilters the grid, so the list narrows as the name is
        ' typed.
        cercacli()
    End Sub

    Private Sub editCODCLI_TextChanged(sender As Object, e As EventArgs) Handles editCODCLI.TextChanged

    End Sub

    ''' <summary>
    ''' The dialog hands its pick back with Hide. Windows then ends ShowDialog with Cancel and enables
    ''' the caller's windows again; Mono does the latter only for a dialog closed with a DialogResult.
    ''' </summary>
    Private Sub Dia_riccli_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' A result already set elsewhere is kept; only an unset one becomes Cancel.
        If Not Me.Visible AndAlso Me.Modal AndAlso Me.DialogResult = DialogResult.None Then Me.DialogResult = DialogResult.Cancel
    End Sub
End Class
