' Copies journal entries whose registration date lies between the text boxes t1 and t2 into two
' staging tables in a DAO database at a fixed path. The entries come from the PN_TESTA, PN_DATI
' and PN_IVA tables of the PRINOTA database under G_dir. ST_MASTRINI receives one row per header
' and ST_MASTDATI one row per line. Each staged header gets a sequence number ind, and each staged
' line carries that number in ST_IND plus its own running number in ST_IN, which is what links the
' two tables. Both staging tables are emptied at the start of every copy and again when the form
' closes. G_mycrt is shared state that is set on load and may be widened by Button1.
Imports VB = Microsoft.VisualBasic
Imports utility.security.user
Imports utility.data

Public Class st_clienti2
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Empties both staging tables so that no staged rows outlive the form. Each table is cleared
    ''' in its own Try, so an error on one does not stop the other from being cleared.
    ''' </summary>
    Private Sub st_clienti2_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim dbst As DAO.Database = UpgradeSupport.DAODBEngine_definst.OpenDatabase("C:\GEA.NET\arc\ST_MASTRINI")
        Dim rsst1 As DAO.Recordset
        Dim rsst2 As DAO.Recordset
        rsst1 = dbst.OpenRecordset("ST_MASTRINI")
        rsst2 = dbst.OpenRecordset("ST_MASTDATI")
        Try
            ' MoveFirst on an empty table raises an error, and the empty Catch absorbs it, so
            ' closing with nothing staged does nothing.
            rsst1.MoveFirst()
            Do Until rsst1.NoMatch Or rsst1.EOF

                ' After Delete there is no current record, so MoveNext is what brings up the next
                ' row. The loop ends when EOF turns true after the last row.
                rsst1.Delete()
                rsst1.MoveNext()
            Loop
        Catch ex As Exception

        End Try
        Try
            rsst2.MoveFirst()
            Do Until rsst2.NoMatch Or rsst2.EOF

                rsst2.Delete()
                rsst2.MoveNext()
            Loop
        Catch ex As Exception

        End Try
        rsst1.Close()
        rsst2.Close()
        dbst.Close()
    End Sub

    ''' <summary>
    ''' Runs assegnadir first, then starts with a criterion that only admits CODCLI values above
    ''' 999999. Panels is zero-based, so the date goes to the second status bar panel.
    ''' </summary>
    Private Sub st_clienti2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call assegnadir()
        G_mycrt = "{CLIENTI.CODCLI} > 999999"
        stb00.Panels(1).Text = Date.Now.Date
    End Sub
    Private Sub t1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles t1.KeyDown
        ' D_ragsoc is reset on every key press in t1, whatever the key.
        D_ragsoc = ""
        If e.KeyCode = Keys.F3 Then

        End If

    End Sub
    Private Sub t1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles t1.TextChanged

    End Sub
    ''' <summary>
    ''' Builds a CLIENTI query whose range field depends on the ticked option. The checks run in
    ''' order, so a later ticked flag overrides an earlier one. When flag_co is ticked and the range
    ''' check passes, the unfiltered query always wins because flag_co is tested last.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim mybind As String = ""

        ' The widening to every positive code happens before the range check, so it sticks even
        ' when the selection below is rejected.
        If flag_co.Checked = True Then
            G_mycrt = "{CLIENTI.CODCLI} > 0"
        End If
        ' This compares the raw strings alphabetically. For example, t1 'ROMA' with t2 'MILANO' is
        ' rejected because R sorts after M.
        If t1.Text > t2.Text Then
            MsgBox("Errore nella selezione")
            Exit Sub
        End If
        If flag_rs.Checked = True Then
            mybind = "SELECT ALL * FROM CLIENTI WHERE  RAGCLI >= '" + t1.Text + "' AND RAGCLI <='" + t2.Text + "'"
        End If
        If flag_ci.Checked = True Then
            mybind = "SELECT ALL * FROM CLIENTI WHERE CITCLI >= '" + t1.Text + "' AND CITCLI <='" + t2.Text + "'"

        End If
        If flag_pr.Checked = True Then
            mybind = "SELECT ALL * FROM CLIENTI WHERE PR >= '" + t1.Text + "' AND PR <='" + t2.Text + "'"
        End If
        If flag_co.Checked = True Then
            mybind = "SELECT ALL * FROM CLIENTI"
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the staging tables from scratch, then walks every PN_TESTA header. Everything sits
    ''' in one Try whose Finally closes each recordset before its database. There is no Catch, so
    ''' any error still reaches the caller after cleanup. The Nothing checks cover objects that were
    ''' never opened because the error came first.
    ''' </summary>
    Private Sub btn_stampa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_stampa.Click
        Dim dbst As DAO.Database
        Dim dbprimaNota As DAO.Database
        Dim gr1 As String = "00"
        Dim co As String = "000"
        Dim sotco As String = "00000"
        Dim orig As Boolean

        Dim cn As Integer = 0
        Dim ind As Integer = 0
        Dim rs1 As DAO.Recordset
        Dim rsd As DAO.Recordset
        Dim rsiva As DAO.Recordset
        Dim rsst1 As DAO.Recordset
        Dim rsst2 As DAO.Recordset
        Dim occorrenza As Boolean = False
        orig = flag_pr.Checked
        Try
        dbst = UpgradeSupport.DAODBEngine_definst.OpenDatabase("C:\GEA.NET\arc\ST_MASTRINI")
        rsst1 = dbst.OpenRecordset("ST_MASTRINI")
        rsst2 = dbst.OpenRecordset("ST_MASTDATI")
        Try
            ' An empty staging table makes MoveFirst throw, and the empty Catch treats that table
            ' as already cleared.
            rsst1.MoveFirst()
            Do Until rsst1.NoMatch Or rsst1.EOF

                rsst1.Delete()
                rsst1.MoveNext()
            Loop
        Catch ex As Exception

        End Try
        Try
            rsst2.MoveFirst()
            Do Until rsst2.NoMatch Or rsst2.EOF

                rsst2.Delete()
                rsst2.MoveNext()
            Loop
        Catch ex As Exception

        End Try

        ' PN_DATI and PN_IVA get named indexes so that Seek can jump straight to the lines keyed
        ' by a header's PNT_IND.
        dbprimaNota = UpgradeSupport.DAODBEngine_definst.OpenDatabase(G_dir + "\PRINOTA")
        rs1 = dbprimaNota.OpenRecordset("PN_TESTA")
        rsd = dbprimaNota.OpenRecordset("PN_DATI")
        rsd.Index = "PN_DATI"
        rsiva = dbprimaNota.OpenRecordset("PN_IVA")
        rsiva.Index = "PI_IND"
        ' If PN_TESTA is empty these moves raise an error, which ends the whole copy through the
        ' Finally.
        rs1.MoveLast(0)
        rs1.MoveFirst()
        ' ind numbers the staged headers and cn the staged lines. Both start at 1, so
        ' ST_MASTDATI.ST_IND points back to ST_MASTRINI.MA_ID.
        ind = 1
        cn = 1
        Do While rs1.EOF = False
            ' Only headers whose PNT_DATAREG lies in the inclusive range t1 to t2 are handled; all
            ' others just advance.
            If rs1.Fields("PNT_DATAREG").Value >= t1.Text And rs1.Fields("PNT_DATAREG").Value <= t2.Text Then

                ' A header with any non-null PNT_CF is copied whatever the value. A null PNT_CF
                ' sends control to the flag_pr branch instead.
                If IsDBNull(rs1.Fields("PNT_CF").Value) = False Then
                    occorrenza = True
                    If rs1.Fields("PNT_CF").Value = "C" Then
                    End If

                    If occorrenza = True Then
                        rsst1.AddNew()
                        rsst1.Fields("MA_ID").Value = ind
                        rsst1.Fields("MA_NUMREG").Value = rs1.Fields("PNT_NUMREG").Value
                        rsst1.Fields("MA_DATAREG").Value = rs1.Fields("PNT_DATAREG").Value
                        rsst1.Fields("MA_CAUCON").Value = rs1.Fields("PNT_CAUCON").Value
                        rsst1.Update(1)
                        ' Seek lands on the first PN_DATI line with this header's PNT_IND. The
                        ' loop then walks forward in index order while PND_IND still matches.
                        rsd.Seek("=", rs1.Fields("PNT_IND").Value)
                        If rsd.NoMatch = False Then
                            Do While rsd.Fields("PND_IND").Value = rs1.Fields("PNT_IND").Value
                                rsst2.AddNew()
                                rsst2.Fields("ST_IN").Value = cn
                                rsst2.Fields("ST_IND").Value = ind
                                rsst2.Fields("ST_GRUPPO").Value = rsd.Fields("PND_DAGR").Value
                                rsst2.Fields("ST_CONTO").Value = rsd.Fields("PND_DACO").Value
                                rsst2.Fields("ST_SOTTOCONTO").Value = rsd.Fields("PND_DASO").Value
                                rsst2.Fields("ST_DESCRIZIONE").Value = rsd.Fields("PND_CONTO").Value
                                ' PND_SEGNO 'A' puts the amount in ST_AVERE and 'D' puts it in
                                ' ST_DARE, zeroing the other field. Any other sign leaves both
                                ' fields unassigned.
                                If rsd.Fields("PND_SEGNO").Value = "A" Then
                                    rsst2.Fields("ST_DARE").Value = 0

                                    rsst2.Fields("ST_AVERE").Value = rsd.Fields("PND_IMPO").Value
                                End If
                                If rsd.Fields("PND_SEGNO").Value = "D" Then

                                    rsst2.Fields("ST_DARE").Value = rsd.Fields("PND_IMPO").Value
                                    rsst2.Fields("ST_AVERE").Value = 0
                                End If
                                rsst2.Fields("ST_DESCAGG").Value = rsd.Fields("PND_DESC").Value
                                rsst2.Update(1)
                                cn = cn + 1
                                rsd.MoveNext()
                                ' Leaving at EOF before the While test re-reads PND_IND avoids
                                ' reading fields when there is no current record after the last
                                ' line.
                                If rsd.NoMatch Or rsd.EOF Then Exit Do
                            Loop

                            ' VAT lines are looked up only inside the branch where at least one
                            ' PN_DATI line matched. A header with no journal lines therefore gets
                            ' no PN_IVA lines either.
                            rsiva.Seek("=", rs1.Fields("PNT_IND").Value)
                            If rsiva.NoMatch = False Then
                                Do While rsiva.Fields("PI_IND").Value = rs1.Fields("PNT_IND").Value
                                    rsst2.AddNew()
                                    rsst2.Fields("ST_IN").Value = cn
                                    rsst2.Fields("ST_IND").Value = ind
                                    ' PN_CONTO packs the account as 2+3+5 characters. For example,
                                    ' '0102300001' becomes group '01', conto '023' and sottoconto
                                    ' '00001'.
                                    rsst2.Fields("ST_GRUPPO").Value = Mid(rsiva.Fields("PN_CONTO").Value, 1, 2)
                                    rsst2.Fields("ST_CONTO").Value = Mid(rsiva.Fields("PN_CONTO").Value, 3, 3)
                                    rsst2.Fields("ST_SOTTOCONTO").Value = Mid(rsiva.Fields("PN_CONTO").Value, 6, 5)
                                    rsst2.Fields("ST_DESCRIZIONE").Value = rsiva.Fields("PN_DESC").Value
                                    If rsiva.Fields("PN_SEGNO").Value = "A" Then
                                        rsst2.Fields("ST_DARE").Value = 0
                                        rsst2.Fields("ST_AVERE").Value = rsiva.Fields("PN_IMPOSTA").Value
                                    End If
                                    If rsiva.Fields("PN_SEGNO").Value = "D" Then
                                        rsst2.Fields("ST_DARE").Value = rsiva.Fields("PN_IMPOSTA").Value
                                        rsst2.Fields("ST_AVERE").Value = 0
                                    End If
                                    rsst2.Update(1)
                                    rsiva.MoveNext()
                                    cn = cn + 1
                                    If rsiva.NoMatch Or rsiva.EOF Then Exit Do
                                Loop

                            End If

                        End If
                        ' ind advances only after a header is written, which keeps MA_ID values
                        ' consecutive in this branch.
                        ind = ind + 1
                    End If
                Else

                    ' This branch runs for a header with a null PNT_CF when flag_pr is ticked. It
                    ' rescans all of PN_TESTA from the start, ignores the date range and restarts
                    ' both counters at 1. Only lines posted to account gr1/co/sotco, that is
                    ' 00/000/00000, are staged.
                    If flag_pr.Checked = True Then
                        occorrenza = False
                        ind = 1
                        cn = 1
                        rs1.MoveFirst()
                        Do Until rs1.NoMatch Or rs1.EOF
                            rsd.Seek("=", rs1.Fields("PNT_IND").Value)
                            If rsd.NoMatch = False Then
                                Do While rsd.Fields("PND_IND").Value = rs1.Fields("PNT_IND").Value
                                    If rsd.Fields("PND_DAGR").Value = gr1 And _
                                        rsd.Fields("PND_DACO").Value = co And _
                                        rsd.Fields("PND_DASO").Value = sotco Then
                                        ' The header row is written on its first matching line, so
                                        ' headers with no line on that account are never staged.
                                        If occorrenza = False Then
                                            occorrenza = True
                                            rsst1.AddNew()
                                            rsst1.Fields("MA_ID").Value = ind
                                            rsst1.Fields("MA_NUMREG").Value = rs1.Fields("PNT_NUMREG").Value
                                            rsst1.Fields("MA_DATAREG").Value = rs1.Fields("PNT_DATAREG").Value
                                            rsst1.Fields("MA_CAUCON").Value = rs1.Fields("PNT_CAUCON").Value
                                            rsst1.Update(1)

                                        End If
                                        rsst2.AddNew()
                                        rsst2.Fields("ST_IN").Value = cn
                                        rsst2.Fields("ST_IND").Value = ind
                                        rsst2.Fields("ST_GRUPPO").Value = rsd.Fields("PND_DAGR").Value
                                        rsst2.Fields("ST_CONTO").Value = rsd.Fields("PND_DACO").Value
                                        rsst2.Fields("ST_SOTTOCONTO").Value = rsd.Fields("PND_DASO").Value
                                        rsst2.Fields("ST_DESCRIZIONE").Value = rsd.Fields("PND_CONTO").Value
                                        If rsd.Fields("PND_SEGNO").Value = "A" Then
                                            rsst2.Fields("ST_DARE").Value = 0
                                            rsst2.Fields("ST_AVERE").Value = rsd.Fields("PND_IMPO").Value
                                        End If
                                        If rsd.Fields("PND_SEGNO").Value = "D" Then
                                            rsst2.Fields("ST_DARE").Value = rsd.Fields("PND_IMPO").Value
                                            rsst2.Fields("ST_AVERE").Value = 0
                                        End If
                                        rsst2.Fields("ST_DESCAGG").Value = rsd.Fields("PND_DESC").Value
                                        rsst2.Update(1)
                                        cn = cn + 1
                                    End If
                                    rsd.MoveNext()
                                    If rsd.NoMatch Or rsd.EOF Then Exit Do
                                Loop

                                ' ind grows for every header whose seek found any lines, even when
                                ' none were on the filtered account, so MA_ID values here can skip
                                ' numbers.
                                ind = ind + 1
                            End If
                            rs1.MoveNext()
                            ' Resetting the flag per header gives the next header its own
                            ' ST_MASTRINI row.
                            occorrenza = False

                        Loop

                    End If

                End If
            End If
            ' After the rescan rs1 sits at EOF, so this check ends the outer loop before MoveNext
            ' would fail with no current record.
            If rs1.NoMatch Or rs1.EOF Then Exit Do
            rs1.MoveNext()

            occorrenza = False

        Loop


        Finally
        If Not rsst2 Is Nothing Then rsst2.Close()
        If Not rsst1 Is Nothing Then rsst1.Close()
        If Not dbst Is Nothing Then dbst.Close()
        If Not rs1 Is Nothing Then rs1.Close()
        If Not rsiva Is Nothing Then rsiva.Close()
        If Not rsd Is Nothing Then rsd.Close()
        If Not dbprimaNota Is Nothing Then dbprimaNota.Close()
        End Try
    End Sub


End Class
