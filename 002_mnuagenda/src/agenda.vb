Imports System.Data.OleDb
Imports System.Collections.ArrayList
Imports DAO
Imports System.Object
Imports System.Drawing
Imports System.Drawing.Font
Imports System.DateTime
Imports System.Threading.Thread
Imports System.Net.WebRequestMethods
Imports System.Windows.Forms

Public Class agenda
    ''' <summary>
    ''' Profile table filled in agenda_Load from PROFILOAG: row n holds the profile ID in column 1
    ''' and the PROFILO name in column 2, starting at row 1. Only columns 1 and 2 are written, and
    ''' the lookups in this class scan rows 1 to 99, matching by name to get the ID or by ID to get
    ''' the name.
    ''' </summary>
    Dim G_codpro(100, 3) As String
    ''' <summary>
    ''' Company code handed on to every dialog this form opens; agenda_Load copies it into G_azi, so
    ''' it has to be set before the form loads.
    ''' </summary>
    Public AZI_codice As String
    ''' <summary>
    ''' User name handed on to the dialogs and written as LOG_UTENTE by agg_log.
    ''' </summary>
    Public AZI_user As String

    ''' <summary>
    ''' Reads MdiParent, so the form must be shown as an MDI child; each activation moves it to the
    ''' top-left corner and resizes it to the parent's size less 200 pixels in width and 100 in
    ''' height, replacing any size the user gave it.
    ''' </summary>
    Private Sub agenda_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Me.Location = New Point(0, 0)
        Me.Width = MdiParent.Width - 200
        Me.Height = MdiParent.Height - 100
    End Sub
    Private Sub agenda_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Closes the connections of the two table adapters when the form closes.
        Me.PLANTableAdapter.Connection.Close()
        Me.CONTATTITableAdapter.Connection.Close()
    End Sub
    ''' <summary>
    ''' Sets up the data connections, loads the profile list and then draws the first view with
    ''' vis_plan; the order matters because vis_plan and the profile lookups need G_dir, the
    ''' connection strings and G_codpro to be ready.
    ''' </summary>
    Private Sub agenda_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' G_azi is assigned before assegnadir() runs, and G_dir is read right after it to build
        ' every connection string below.
        G_azi = AZI_codice
        assegnadir()
        ' Both adapters point at CRMDB.MDB in the G_dir folder through the Jet OLE DB provider.
        Me.PLANTableAdapter.Connection.ConnectionString = _
 "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"

        Me.CONTATTITableAdapter.Connection.ConnectionString = _
 "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"

        ' Loads all contacts once; later code refills this table for one appointment at a time
        ' with FillCOID or FillID.
        Me.CONTATTITableAdapter.Fill(Me.ContattiDS.CONTATTI)

        ' Column reordering is turned off because the views address cells by fixed column index,
        ' one column per weekday or the single day column.
        grd_plan.AllowUserToOrderColumns = False
        ' These shared values are reset each time the form loads.
        G_taglia = False
        G_ini = 0
        G_fin = 0
        G_row = 0


        ' Same placement as agenda_Activated, applied once before the first activation.
        Me.Location = New Point(0, 0)
        Me.Width = MdiParent.Width - 200
        Me.Height = MdiParent.Height - 100

        '--------------------

        Dim conn As OleDbConnection
        Dim cmd As OleDbCommand
        Dim com_clifor As String
        Dim lst_pf As ArrayList
        Dim lst_reg As ArrayList
        Dim reader As OleDbDataReader
        Dim codclifor As String
        Dim x As Integer
        Dim prg As Integer

        Dim sql As String
        Dim pf_cod1 As String
        Dim pf_cod2 As String
        Dim pf_des As String
        Dim nomefile As String

        ' A separate connection for the profile query, built from the same G_dir path as the
        ' adapters.
        conn = New OleDbConnection
        conn.ConnectionString = _
  "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"

        ' Profiles are read sorted by name, so the combo box and G_codpro list them in that order.
        sql = "select ALL * from PROFILOAG ORDER BY PROFILO"

        conn.Open()

        Try
            conn.InitializeLifetimeService()

        Catch ex As Exception

            MsgBox(">>> " & Err.Description)
        End Try

        ' x is the next free row of G_codpro; row 0 stays empty, which suits the lookups that
        ' start at 1.
        x = 1
        cmd = New OleDbCommand(sql, conn)
        lst_pf = New ArrayList
        lst_reg = New ArrayList
        reader = cmd.ExecuteReader
        Try
            While reader.Read = True
                ' Rows with a null PROFILO are skipped and take no G_codpro row.
                If (Not IsDBNull(reader("PROFILO"))) Then
                    editPROFILO.Items.Add(reader("PROFILO"))
                    G_codpro(x, 1) = reader("ID")
                    G_codpro(x, 2) = reader("PROFILO")
                    x = x + 1
                End If
                ' Each row waits 100 ms and pumps the message loop, so 20 profiles add about 2
                ' seconds to loading; any exception inside the loop, including running past
                ' G_codpro's last row 100, ends reading and is reported by the Catch below.
                System.Threading.Thread.Sleep(100)
                Application.DoEvents()

            End While
        Catch ex As Exception
            ' The detail text comes from Err.Description, which holds the message of the caught
            ' exception.
            MessageBox.Show("Errore: " & e.ToString & " " & Chr(13) & Err.Description)
        End Try
        ' The reader is closed after the loop whether it ended normally or through the Catch, and
        ' then vis_plan draws the first view.
        cmd.Dispose()
        reader.Close()
        reader.Dispose()
        vis_plan()
    End Sub

    ''' <summary>
    ''' Rebuilds grd_plan from scratch for the view whose flag is checked: fl_giorno gives 51
    ''' quarter-hour rows for one day and returns early after leggi_day, while fl_settimana and
    ''' fl_mese each give seven columns and twelve rows covering 42 consecutive days. All
    ''' appointment lookups use a PLAN key made of the four-digit year, the three-digit day of the
    ''' year and a time, querying a whole day from time 00:00 to 99:99.
    ''' </summary>
    Private Sub vis_plan()
        Dim cind As String
        Dim a, b As String
        Dim w, i, j As Integer
        Dim data1 As Date
        Dim toIns, fromIns, precIns As String


        ' Without a data folder nothing is drawn and the grid keeps its previous contents.
        If Trim(G_dir) = "" Then
            Exit Sub
        End If

        menu_bar.Focus()
        Dim G_desc As String = ""
        Dim G_dom As Integer
        Dim mese(7) As String
        Dim data As DateTime
        mese(0) = "Lunedì"
        mese(1) = "Martedì"
        mese(2) = "Mercoledì"
        mese(3) = "Giovedì"
        mese(4) = "Venerdì"
        mese(5) = "Sabato"
        mese(6) = "Domenica"
        Me.Cursor = Cursors.WaitCursor

        ' Clearing the columns also empties the rows, so each view adds its rows afresh.
        grd_plan.Columns.Clear()
        grd_plan.DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopLeft


        ' Day view: one wide column for the selected date and one row per quarter hour from 08:00
        ' to 20:30.
        If fl_giorno.Checked Then
            ' The day view reads only the start of the calendar selection.
            data = dt1.SelectionRange.Start
            G_dom = data.Day
            ' DayOfWeek counts Sunday as 0 and Saturday as 6, which is why Case 0 gives the Sunday
            ' label.
            Select Case data.DayOfWeek
                Case 1
                    G_desc = "Lun"
                Case 2
                    G_desc = "Mar"
                Case 3
                    G_desc = "Mer"
                Case 4
                    G_desc = "Gio"
                Case 5
                    G_desc = "Ven"
                Case 6
                    G_desc = "Sabato"
                Case 0
                    G_desc = "DOMENICA"
            End Select

            ' The column key is Str(0), which is " 0" with a leading space, and the header is the
            ' day number plus the label, e.g. day 5 on a Monday gives "5 Lun".
            grd_plan.Columns.Add(Str(0), data.Day & " " & G_desc)
            grd_plan.Columns(Str(0)).Width = grd_plan.Width - 100
            grd_plan.Columns(Str(0)).SortMode = DataGridViewColumnSortMode.NotSortable

            grd_plan.DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopLeft

            ' Row r is labelled 08:00 plus r × 15 minutes, so row 6 is 09:30 and row 50 is 20:30;
            ' leggi_day maps times back to these same indexes, and the menu actions read the label
            ' back as the slot time.
            grd_plan.Rows.Add()
            grd_plan.Rows(0).HeaderCell.Value = "08:00"
            grd_plan.Rows(0).Height = 50
            grd_plan.Rows.Add()
            grd_plan.Rows(1).HeaderCell.Value = "08:15"
            grd_plan.Rows(1).Height = 50
            grd_plan.Rows.Add()
            grd_plan.Rows(2).HeaderCell.Value = "08:30"
            grd_plan.Rows(2).Height = 50
            grd_plan.Rows.Add()
            grd_plan.Rows(3).HeaderCell.Value = "08:45"
            grd_plan.Rows(3).Height = 50
            grd_plan.Rows.Add()
            grd_plan.Rows(4).HeaderCell.Value = "09:00"
            grd_plan.Rows(4).Height = 50
            grd_plan.Rows.Add()
            grd_plan.Rows(5).HeaderCell.Value = "09:15"
            grd_plan.Rows(5).Height = 50
            grd_plan.Rows.Add()
            grd_plan.Rows(6).HeaderCell.Value = "09:30"
            grd_plan.Rows(6).Height = 50
            grd_plan.Rows.Add()
            grd_plan.Rows(7).HeaderCell.Value = "09:45"
            grd_plan.Rows(7).Height = 50
            grd_plan.Rows.Add()
            grd_plan.Rows(8).HeaderCell.Value = "10:00"
            grd_plan.Rows(8).Height = 50
            grd_plan.Rows.Add()
            grd_plan.Rows(9).HeaderCell.Value = "10:15"
            grd_plan.Rows(9).Height = 50
            grd_plan.Rows.Add()
            grd_plan.Rows(10).HeaderCell.Value = "10:30"
            grd_plan.Rows(10).Height = 50
            grd_plan.Rows.Add()
            grd_plan.Rows(11).HeaderCell.Value = "10:45"
            grd_plan.Rows(11).Height = 50
            grd_plan.Rows.Add()
            grd_plan.Rows(12).HeaderCell.Value = "11:00"
            grd_plan.Rows(12).Height = 50
            grd_plan.Rows.Add()
            grd_plan.Rows(13).HeaderCell.Value = "11:15"
            grd_plan.Rows(13).Height = 50
            grd_plan.Rows.Add()
            grd_plan.Rows(14).HeaderCell.Value = "11:30"
            grd_plan.Rows(14).Height = 50
            grd_plan.Rows.Add()
            grd_plan.Rows(15).HeaderCell.Value = "11:45"
            grd_plan.Rows(15).Height = 50
            grd_plan.Rows.Add()
            grd_plan.Rows(16).HeaderCell.Value = "12:00"
            grd_plan.Rows(16).Height = 50
            grd_plan.Rows.Add()
            grd_plan.Rows(17).HeaderCell.Value = "12:15"
            grd_plan.Rows(17).Height = 50
            grd_plan.Rows.Add()
            grd_plan.Rows(18).HeaderCell.Value = "12:30"
            grd_plan.Rows(18).Height = 50
            grd_plan.Rows.Add()
            grd_plan.Rows(19).HeaderCell.Value = "12:45"
            grd_plan.Rows(19).Height = 50
            grd_plan.Rows.Add()
            grd_plan.Rows(20).HeaderCell.Value = "13:00"
            grd_plan.Rows(20).Height = 50
            grd_plan.Rows.Add()
            grd_plan.Rows(21).HeaderCell.Value = "13:15"
            grd_plan.Rows(21).Height = 50
            grd_plan.Rows.Add()
            grd_plan.Rows(22).HeaderCell.Value = "13:30"
            grd_plan.Rows(22).Height = 50
            grd_plan.Rows.Add()
            grd_plan.Rows(23).HeaderCell.Value = "13:45"
            grd_plan.Rows(23).Height = 50
            grd_plan.Rows.Add()
            grd_plan.Rows(24).HeaderCell.Value = "14:00"
            grd_plan.Rows(24).Height = 50
            grd_plan.Rows.Add()
            grd_plan.Rows(25).HeaderCell.Value = "14:15"
            grd_plan.Rows(25).Height = 50
            grd_plan.Rows.Add()
            grd_plan.Rows(26).HeaderCell.Value = "14:30"
            grd_plan.Rows(26).Height = 50
            grd_plan.Rows.Add()
            grd_plan.Rows(27).HeaderCell.Value = "14:45"
            grd_plan.Rows(27).Height = 50
            grd_plan.Rows.Add()
            grd_plan.Rows(28).HeaderCell.Value = "15:00"
            grd_plan.Rows(28).Height = 50
            grd_plan.Rows.Add()
            grd_plan.Rows(29).HeaderCell.Value = "15:15"
            grd_plan.Rows(29).Height = 50
            grd_plan.Rows.Add()
            grd_plan.Rows(30).HeaderCell.Value = "15:30"
            grd_plan.Rows(30).Height = 50
            grd_plan.Rows.Add()
            grd_plan.Rows(31).HeaderCell.Value = "15:45"
            grd_plan.Rows(31).Height = 50
            grd_plan.Rows.Add()
            grd_plan.Rows(32).HeaderCell.Value = "16:00"
            grd_plan.Rows(32).Height = 50
            grd_plan.Rows.Add()
            grd_plan.Rows(33).HeaderCell.Value = "16:15"
            grd_plan.Rows(33).Height = 50
            grd_plan.Rows.Add()
            grd_plan.Rows(34).HeaderCell.Value = "16:30"
            grd_plan.Rows(34).Height = 50
            grd_plan.Rows.Add()
            grd_plan.Rows(35).HeaderCell.Value = "16:45"
            grd_plan.Rows(35).Height = 50
            grd_plan.Rows.Add()
            grd_plan.Rows(36).HeaderCell.Value = "17:00"
            grd_plan.Rows(36).Height = 50
            grd_plan.Rows.Add()
            grd_plan.Rows(37).HeaderCell.Value = "17:15"
            grd_plan.Rows(37).Height = 50
            grd_plan.Rows.Add()
            grd_plan.Rows(38).HeaderCell.Value = "17:30"
            grd_plan.Rows(38).Height = 50
            grd_plan.Rows.Add()
            grd_plan.Rows(39).HeaderCell.Value = "17:45"
            grd_plan.Rows(39).Height = 50
            grd_plan.Rows.Add()
            grd_plan.Rows(40).HeaderCell.Value = "18:00"
            grd_plan.Rows(40).Height = 50
            grd_plan.Rows.Add()
            grd_plan.Rows(41).HeaderCell.Value = "18:15"
            grd_plan.Rows(41).Height = 50
            grd_plan.Rows.Add()
            grd_plan.Rows(42).HeaderCell.Value = "18:30"
            grd_plan.Rows(42).Height = 50
            grd_plan.Rows.Add()
            grd_plan.Rows(43).HeaderCell.Value = "18:45"
            grd_plan.Rows(43).Height = 50
            grd_plan.Rows.Add()
            grd_plan.Rows(44).HeaderCell.Value = "19:00"
            grd_plan.Rows(44).Height = 50
            grd_plan.Rows.Add()
            grd_plan.Rows(45).HeaderCell.Value = "19:15"
            grd_plan.Rows(45).Height = 50
            grd_plan.Rows.Add()
            grd_plan.Rows(46).HeaderCell.Value = "19:30"
            grd_plan.Rows(46).Height = 50
            grd_plan.Rows.Add()
            grd_plan.Rows(47).HeaderCell.Value = "19:45"
            grd_plan.Rows(47).Height = 50
            grd_plan.Rows.Add()
            grd_plan.Rows(48).HeaderCell.Value = "20:00"
            grd_plan.Rows(48).Height = 50
            grd_plan.Rows.Add()
            grd_plan.Rows(49).HeaderCell.Value = "20:15"
            grd_plan.Rows(49).Height = 50
            grd_plan.Rows.Add()
            grd_plan.Rows(50).HeaderCell.Value = "20:30"
            grd_plan.Rows(50).Height = 50
            ' Row headers are 100 pixels wide, the same margin taken off the grid width for the
            ' day column.
            grd_plan.RowHeadersWidth = 100

            ' The cursor is restored here because this branch leaves with Exit Sub before the
            ' common reset at the end.
            Me.Cursor = Cursors.Default

            ' Wrapping lets the multi-line text written by leggi_desc show inside the 50-pixel
            ' rows.
            grd_plan.DefaultCellStyle.WrapMode = DataGridViewTriState.True
            ' Fills the slot rows with the appointments of the selected date.
            leggi_day()
            Exit Sub


        End If
        'giorno
        If fl_settimana.Checked Then

            ' Week view: seven day columns and six pairs of rows, each pair being a 20-pixel row
            ' of day labels followed by a taller row of appointment text, so the grid covers 42
            ' days starting at the selected date.
            Dim ctr_giorno As DateTime
            Dim x, y As Integer
            Dim nmese As Integer
            grd_plan.Columns.Clear()
            nmese = dt1.SelectionStart.Month

            ' data walks forward for the labels and data1 separately for the appointment lookups;
            ' both start at the selected date.
            data = dt1.SelectionRange.Start

            data1 = dt1.SelectionRange.Start
            G_dom = data.DayOfWeek

            grd_plan.RowHeadersWidth = 100

            ' Column width is one seventh of the grid width after the 100-pixel header, less one.
            ' Row height y is one twelfth of the remaining height less one, then doubled minus 20
            ' to make room for the 20-pixel label rows: a 700-pixel grid gives 49, then 49 + 29 =
            ' 78.
            x = Int((grd_plan.Width - 100) / 7) - 1
            y = Int((grd_plan.Height - 100) / 12) - 1
            y = y + (y - 20)

            For w = 0 To 6

                ' Column keys run from Str(0) to Str(6); headers stay empty because each day's
                ' label is written into the cells.
                grd_plan.Columns.Add(Str(w), "")
                grd_plan.Columns(Str(w)).Width = x
                grd_plan.Columns(Str(w)).SortMode = DataGridViewColumnSortMode.NotSortable
            Next


            grd_plan.DefaultCellStyle.WrapMode = DataGridViewTriState.True


            grd_plan.Rows.Add()
            grd_plan.Rows(0).HeaderCell.Value = ""
            grd_plan.Rows(0).Height = 20
            grd_plan.Rows.Add()
            grd_plan.Rows(1).HeaderCell.Value = ""
            grd_plan.Rows(1).Height = y
            grd_plan.Rows.Add()
            grd_plan.Rows(2).HeaderCell.Value = ""
            grd_plan.Rows(2).Height = 20
            grd_plan.Rows.Add()
            grd_plan.Rows(3).HeaderCell.Value = ""
            grd_plan.Rows(3).Height = y

            grd_plan.Rows.Add()
            grd_plan.Rows(4).HeaderCell.Value = ""
            grd_plan.Rows(4).Height = 20
            grd_plan.Rows.Add()
            grd_plan.Rows(5).HeaderCell.Value = ""
            grd_plan.Rows(5).Height = y
            grd_plan.Rows.Add()
            grd_plan.Rows(6).HeaderCell.Value = ""
            grd_plan.Rows(6).Height = 20
            grd_plan.Rows.Add()
            grd_plan.Rows(7).HeaderCell.Value = ""
            grd_plan.Rows(7).Height = y
            grd_plan.Rows.Add()
            grd_plan.Rows(8).HeaderCell.Value = ""
            grd_plan.Rows(8).Height = 20
            grd_plan.Rows.Add()
            grd_plan.Rows(9).HeaderCell.Value = ""
            grd_plan.Rows(9).Height = y
            grd_plan.Rows.Add()
            grd_plan.Rows(10).HeaderCell.Value = ""
            grd_plan.Rows(10).Height = 20
            grd_plan.Rows.Add()
            grd_plan.Rows(11).HeaderCell.Value = ""
            grd_plan.Rows(11).Height = y

            ' x steps over the label rows 0, 2, …, 10, and the appointments for the same seven
            ' days go in row x + 1. The indexer grd_plan(y, x) takes the column first, so y is the
            ' day column here.
            For x = 0 To 11 Step 2


                a = ""
                b = ""
                For y = 0 To 6

                    ' a and b keep the two-digit day numbers of the first and last day of this row
                    ' pair; "00" & day keeps the last two characters, so day 7 becomes "07" and
                    ' day 23 stays "23".
                    If y = 0 Then
                        a = Str(data.Day)
                        a = "00" & Trim(a)
                        a = Mid(a, Len(a) - 1, 2)
                    End If
                    If y = 6 Then
                        b = Str(data.Day)
                        b = "00" & Trim(b)
                        b = Mid(b, Len(b) - 1, 2)
                    End If

                    Select Case data.DayOfWeek
                        Case 1
                            G_desc = "Lun"
                        Case 2
                            G_desc = "Mar"
                        Case 3
                            G_desc = "Mer"
                        Case 4
                            G_desc = "Gio"
                        Case 5
                            G_desc = "Ven"
                        Case 6
                            G_desc = "SAB"
                        Case 0
                            G_desc = "DOM"

                    End Select

                    ' Sunday labels are red and the other days silver; every label row is made
                    ' read-only.
                    grd_plan(y, x).Value = data.Day & " " & G_desc
                    If G_desc = "DOM" Then
                        grd_plan(y, x).Style.BackColor = Color.Red
                        grd_plan.Rows(x).ReadOnly = True
                    Else
                        grd_plan(y, x).Style.BackColor = Color.Silver
                        grd_plan.Rows(x).ReadOnly = True
                    End If

                    data = data.AddDays(1)
                Next

                ' The row header shows the day range of the pair, e.g. "07 - 13"; across a month
                ' end the second number is smaller, as in "28 - 04" for a 30-day month.
                grd_plan.Rows(x).HeaderCell.Value = a & " - " & b

                ' Second pass over the same seven days, now with data1, to write each day's
                ' appointments into the cell below its label.
                For y = 0 To 6
                    G_desc = "000"
                    ctr_giorno = data1.Date
                    ' Builds the day-of-year part as "000" plus the number, then keeps the last
                    ' three characters, so day 36 gives "036" and day 245 gives "245".
                    cind = G_desc & Trim(Str(ctr_giorno.DayOfYear))

                    cind = Mid(cind, Len(cind) - 2, 3)
                    ' Mid(data1, 7, 4) takes characters 7–10 of the date as text, which is the
                    ' year when the date is rendered as dd/mm/yyyy; a..b then spans every key of
                    ' that day, e.g. yyyy036 followed by 00:00 up to 99:99.
                    a = Mid(data1, 7, 4) & cind & "00:00"
                    b = Mid(data1, 7, 4) & cind & "99:99"
                    PLANBindingSource.RemoveFilter()

                    ' Replaces PlanDS.PLAN with that day's records; the filter is removed first so
                    ' the binding source counts all of them.
                    PLANTableAdapter.FillPLID2(Me.PlanDS.PLAN, a, b)
                    ' Days without records leave the appointment cell empty.
                    If PLANBindingSource.Count > 0 Then

                        toIns = ""
                        ' Reset for each day, as in the month view.
                        precIns = ""
                        ' A record whose PL_BOOK1 equals the previous handled one is skipped, so
                        ' consecutive records of one booking add its contacts only once.
                        For j = 1 To PLANBindingSource.Count
                            fromIns = editPL_BOOK1.Text
                            If fromIns <> precIns Then
                                ' The booking's contacts are loaded by PL_ID2.
                                CONTATTITableAdapter.FillCOID(Me.ContattiDS.CONTATTI, editPL_ID2.Text)
                                If CONTATTIBindingSource.Count >= 1 Then


                                    For i = 1 To CONTATTIBindingSource.Count

                                        ' Each contact adds a line made of characters 9–13 of
                                        ' PL_ID1, the HH:MM after its eight-digit date, plus
                                        ' CO_DESC; the cell grows by one line per contact and is
                                        ' rewritten after each addition.
                                        toIns = toIns & (Mid(editPL_ID1.Text, 9, 5)) & " " & editCO_DESC.Text & Chr(13)

                                        grd_plan(y, x + 1).Value = toIns & Chr(13)

                                        CONTATTIBindingSource.MoveNext()
                                    Next
                                    precIns = fromIns
                                End If

                            End If
                            PLANBindingSource.MoveNext()

                        Next
                    End If

                    data1 = data1.AddDays(1)

                Next
            Next
        End If
        ' Month view: the same seven-column, twelve-row layout as the week view, but starting from
        ' the first day of the selected month.
        If fl_mese.Checked Then

            Dim ctr_giorno As Date
            Dim k As Integer
            grd_plan.Columns.Clear()
            'mese 
            data = dt1.SelectionRange.Start
            G_dom = data.Month

            ' The first of the month is built as the text "01/m/yyyy" and turned into a Date by
            ' implicit conversion, which reads it as day/month/year only under a culture with that
            ' order.
            toIns = "01" & "/" & data.Month & "/" & data.Year
            data = toIns

            data1 = data


            grd_plan.RowHeadersWidth = 100
            ' Same sizing as the week view, with i as the column width and k as the appointment
            ' row height.
            i = Int((grd_plan.Width - 100) / 7) - 1
            k = Int((grd_plan.Height - 100) / 12) - 1
            k = k + (k - 20)

            For w = 0 To 6

                grd_plan.Columns.Add(Str(w), "")
                grd_plan.Columns(Str(w)).Width = i
                grd_plan.Columns(Str(w)).SortMode = DataGridViewColumnSortMode.NotSortable
            Next

            ' These row labels are fixed day ranges and are not recomputed from the dates placed
            ' in the cells, which run for 42 days from the first of the month and so continue into
            ' the next month.
            grd_plan.Rows.Add()
            grd_plan.Rows(0).HeaderCell.Value = "01 - 06"
            grd_plan.Rows(0).Height = 20

            grd_plan.Rows.Add()
            grd_plan.Rows(1).HeaderCell.Value = ""
            grd_plan.Rows(1).Height = k
            grd_plan.Rows.Add()
            grd_plan.Rows(2).HeaderCell.Value = "07 - 12"
            grd_plan.Rows(2).Height = 20
            grd_plan.Rows.Add()
            grd_plan.Rows(3).HeaderCell.Value = ""
            grd_plan.Rows(3).Height = k

            grd_plan.Rows.Add()
            grd_plan.Rows(4).HeaderCell.Value = "13 - 18"
            grd_plan.Rows(4).Height = 20
            grd_plan.Rows.Add()
            grd_plan.Rows(5).HeaderCell.Value = ""
            grd_plan.Rows(5).Height = k
            grd_plan.Rows.Add()
            grd_plan.Rows(6).HeaderCell.Value = "19 - 24"
            grd_plan.Rows(6).Height = 20
            grd_plan.Rows.Add()
            grd_plan.Rows(7).HeaderCell.Value = ""
            grd_plan.Rows(7).Height = k
            grd_plan.Rows.Add()
            grd_plan.Rows(8).HeaderCell.Value = "25 - 30"
            grd_plan.Rows(8).Height = 20
            grd_plan.Rows.Add()
            grd_plan.Rows(9).HeaderCell.Value = ""
            grd_plan.Rows(9).Height = k
            grd_plan.Rows.Add()
            grd_plan.Rows(10).HeaderCell.Value = "31"
            grd_plan.Rows(10).Height = 20
            grd_plan.Rows.Add()
            grd_plan.Rows(11).HeaderCell.Value = ""
            grd_plan.Rows(11).Height = k


            grd_plan.DefaultCellStyle.WrapMode = DataGridViewTriState.True

            ' w steps over the label rows and k over the day columns, as x and y do in the week
            ' view.
            For w = 0 To 11 Step 2

                For k = 0 To 6
                    Select Case data.DayOfWeek
                        Case 1
                            G_desc = "Lun"
                        Case 2
                            G_desc = "Mar"
                        Case 3
                            G_desc = "Mer"
                        Case 4
                            G_desc = "Gio"
                        Case 5
                            G_desc = "Ven"
                        Case 6
                            G_desc = "Sab"

                        Case 0
                            G_desc = "Dom"

                    End Select
                    ' Labels as in the week view but with "Sab" and "Dom"; the red colour follows
                    ' the "Dom" label.
                    grd_plan(k, w).Value = data.Day & " " & G_desc
                    If G_desc = "Dom" Then
                        grd_plan(k, w).Style.BackColor = Color.Red
                        grd_plan.Rows(w).ReadOnly = True
                    Else
                        grd_plan(k, w).Style.BackColor = Color.Silver
                        grd_plan.Rows(w).ReadOnly = True
                    End If
                    data = data.AddDays(1)
                Next

                For k = 0 To 6
                    G_desc = "000"
                    ctr_giorno = data1.Date
                    cind = G_desc & Trim(Str(ctr_giorno.DayOfYear))

                    cind = Mid(cind, Len(cind) - 2, 3)
                    a = Mid(data1, 7, 4) & cind & "00:00"
                    b = Mid(data1, 7, 4) & cind & "99:99"
                    PLANBindingSource.RemoveFilter()

                    PLANTableAdapter.FillPLID2(Me.PlanDS.PLAN, a, b)
                    If PLANBindingSource.Count > 0 Then
                        ' Same per-day lookup as the week view, except that fromIns is also
                        ' cleared for each day.
                        toIns = ""
                        fromIns = ""
                        precIns = ""

                        For j = 1 To PLANBindingSource.Count
                            If Not IsDBNull(editPL_BOOK1.Text) Then

                                fromIns = editPL_BOOK1.Text

                                If fromIns <> precIns Then
                                    CONTATTITableAdapter.FillCOID(Me.ContattiDS.CONTATTI, editPL_ID2.Text)
                                    If CONTATTIBindingSource.Count >= 1 Then


                                        For i = 1 To CONTATTIBindingSource.Count

                                            toIns = toIns & (Mid(editPL_ID1.Text, 9, 5)) & " " & editCO_DESC.Text & Chr(13)


                                            grd_plan(k, w + 1).Value = toIns & Chr(13)

                                            CONTATTIBindingSource.MoveNext()
                                        Next
                                        precIns = fromIns
                                    End If
                                End If
                            End If
                            PLANBindingSource.MoveNext()


                        Next
                    End If


                    data1 = data1.AddDays(1)
                Next

            Next
        End If


        ' Restores the cursor for the week and month views; the day view does this before its
        ' early exit.
        Me.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Looks for PLAN records on each day strictly between d1 and d2 for the code prod; if any
    ''' exists it shows a warning and sets G_struttura to "ANNULLA". The key for each day is the
    ''' year, the three-digit day of the year and the trimmed prod, e.g. yyyy plus "036" plus prod.
    ''' </summary>
    Private Sub controlla(ByVal d1 As DateTime, ByVal d2 As DateTime, ByVal prod As String)
        Dim db As DAO.Database
        ' Opens the database through DAO rather than the OleDb connections used elsewhere; it is
        ' closed after the day loop.
        db = DAODBEngine_definst.OpenDatabase(G_dir & "\CRMDB.MDB", _
False, False, ";PWD=YOUR_DB_PASSWORD")

        Dim conn As OleDbConnection
        Dim pre As String
        Dim ctacli As String
        Dim testo As String
        Dim cind As String
        Dim codcli As Integer
        Dim ins As String
        Dim rec As DAO.Recordset
        Dim ctr_giorno As DateTime
        Dim FlAppuntamento As Boolean = False
        ' The walk begins the day after d1, and the loop stops only when ctr_giorno equals d2
        ' exactly, time of day included, so d2 needs to lie at least one whole day after d1 with
        ' the same time; d2 itself is never checked, and with d2 one day after d1 no day is
        ' examined.
        ctr_giorno = d1
        ctr_giorno = ctr_giorno.AddDays(1)
        'giorni da esaminare
        While (DateTime.Compare(ctr_giorno, d2)) <> 0
            pre = "000" & Trim(Str(ctr_giorno.Date.DayOfYear))
            pre = Mid(ctr_giorno, 7, 4) & Mid(pre, Len(pre) - 2, 3)

            cind = pre & Trim(prod)
            ' Single quotes in the key are doubled before it is placed in the SQL text.
            rec = db.OpenRecordset("SELECT ALL * FROM PLAN WHERE PL_ID='" & Replace(cind, "'", "''") & "'")
            ' One match on any day is enough; the flag stays set for the rest of the walk.
            If Not (rec.NoMatch = True Or rec.EOF = True) Then
                FlAppuntamento = True
            End If
            ctr_giorno = ctr_giorno.AddDays(1)
            rec.Close()
        End While

        db.Close()
        If FlAppuntamento = True Then
            MsgBox("Perido occupato. Aggiornare planning")
            G_struttura = "ANNULLA"
        End If
    End Sub

    ''' <summary>
    ''' Opens the appointment dialog for a new booking in the selected day-view slot and profile,
    ''' then redraws the plan unless the dialog comes back with P_stato "ANNULLA".
    ''' </summary>
    Private Sub Mnu_nuovoapp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mnu_nuovoapp.Click
        Dim appuntamento As appuntamenti
        Dim w As Integer
        Dim criga As Integer
        Dim cicol As Integer
        Dim ctr_giorno As DateTime
        Dim data1 As Date
        Dim g_data As String

        ' Only the day view has time-slot rows, and the slot time is taken from the row label.
        If fl_giorno.Checked = False Then
            MsgBox("Passare alla visualizzazione giornaliera", , "")
            Exit Sub
        End If

        If Trim(editPROFILO.Text) = "" Then
            MsgBox("Selezionare profilo", , "")
            Exit Sub
        End If

        'verifica che sia stata selezionata 1 sola riga
        w = grd_plan.SelectedCells.Count
        ' All selected cells must share one row, since a single slot time is passed on.
        criga = grd_plan.SelectedCells(0).RowIndex
        For w = 0 To grd_plan.SelectedCells.Count - 1
            If criga <> grd_plan.SelectedCells(w).RowIndex Then
                MsgBox("Selezionato più righe, rieffettuare selezione")
                Exit Sub
            End If
        Next
        Try
            ' The current cell's row takes over from the selected row; if reading it throws, the
            ' first selected row less one is used.
            criga = grd_plan.CurrentCell.RowIndex

        Catch ex As Exception
            criga = criga - 1

        End Try

        If criga < 0 Then
            MsgBox("Selezionare riga valida")
        End If
        appuntamento = New appuntamenti

        appuntamento = New appuntamenti
        ' Finds the selected profile by name in G_codpro to pass its ID and name; if the name is
        ' not in rows 1–99 both stay unset.
        For w = 1 To 99
            If editPROFILO.Text = G_codpro(w, 2) Then
                appuntamento.P_codprofilo = G_codpro(w, 1)
                appuntamento.P_desprofilo = G_codpro(w, 2)
                Exit For
            End If
        Next
        ' P_giorno gets the selected date and P_ora the row label, such as "09:30".
        appuntamento.P_giorno = (dt1.SelectionStart)
        appuntamento.P_stato = "NUOVO"
        appuntamento.P_ora = grd_plan.Rows(criga).HeaderCell.Value

        appuntamento.AZI_codice = AZI_codice
        appuntamento.Azi_user = AZI_user
        appuntamento.ShowDialog()


        If appuntamento.P_stato = "ANNULLA" Then
            Exit Sub
        End If

        vis_plan()
    End Sub

    Private Sub colora(ByVal col As Integer, ByVal riga As Integer)
        Dim data1 As Date
        Dim ctr_giorno As DateTime
        Dim i As Integer

    End Sub

    ''' <summary>
    ''' Writes the contacts of the current PLAN record into day-view row riga: it refills CONTATTI
    ''' by PL_ID2 and, for each contact, adds a line "profile name: CO_DESC" to the cell, taking the
    ''' name from the contact's profile ID in G_codpro. Text already in the cell is kept and new
    ''' lines follow a carriage return.
    ''' </summary>
    Private Sub leggi_desc(ByVal riga As Integer)
        Dim i As Integer
        Dim j As Integer
        Dim desri As String
        Dim desrf As String
        Dim des As String
        Dim prof As String
        Dim sw As Boolean


        If Not IsDBNull(editPL_BOOK1.Text) Then
            CONTATTITableAdapter.FillCOID(Me.ContattiDS.CONTATTI, editPL_ID2.Text)
            If CONTATTIBindingSource.Count >= 1 Then
                Dim w As Integer
                w = CONTATTIBindingSource.Count
                ' Starts from the first contact so the loop visits each of the w contacts once,
                ' moving on with MoveNext.
                CONTATTIBindingSource.MoveFirst()

                For j = 1 To w


                    desri = (Mid(editPL_BOOK1.Text, 9, 5))
                    desrf = (Mid(editPL_BOOK2.Text, 9, 5))

                    des = ""
                    ' des stays empty when no G_codpro row from 1 to 99 holds this profile ID, so
                    ' the line then starts with ": ".
                    For i = 1 To 99
                        If G_codpro(i, 1) = editCO_PROFILO.Text Then
                            des = G_codpro(i, 2)
                            Exit For
                        End If
                    Next

                    grd_plan(0, riga).Style.ForeColor = Color.Black
                    ' A new cell holds Nothing, which Trim turns into "", so the first contact
                    ' sets the text and later ones append.
                    If Trim(grd_plan(0, riga).Value) = "" Then
                        grd_plan(0, riga).Value = (des & ": " & editCO_DESC.Text)
                    Else
                        grd_plan(0, riga).Value = grd_plan(0, riga).Value & Chr(13) & des & ": " & editCO_DESC.Text

                    End If

                    CONTATTIBindingSource.MoveNext()
                Next

            End If
        End If

    End Sub
    ''' <summary>
    ''' Loads the selected day's PLAN records and, for each record whose slot time differs from the
    ''' previous record's, calls leggi_desc with the row for that time. The time is characters 8–12
    ''' of PL_ID2, right after the year and the day of the year, and row = (hour − 8) × 4 + minutes
    ''' ÷ 15, so "09:30" goes to row 6 and "20:30" to row 50; times outside 08:00–20:30 or off the
    ''' quarter hour match no row and are not shown.
    ''' </summary>
    Private Sub leggi_day()
        Dim cind As String
        Dim G_desc As String
        Dim riga As Integer
        Dim col As Integer
        Dim fromIns As String
        Dim data1 As Date
        Dim pl_ini, pl_fin As String
        Dim toIns As String
        Dim j As Integer
        Dim i As Integer
        Dim sq As Boolean


        If G_dir = "" Then
            Exit Sub
        End If

        riga = grd_plan.RowCount
        col = grd_plan.ColumnCount


        data1 = dt1.SelectionStart
        G_desc = "000"
        cind = G_desc & Trim(Str(data1.Date.DayOfYear))

        cind = Mid(cind, Len(cind) - 2, 3)
        ' Same day range as the week and month views: year, three-digit day of the year, then
        ' 00:00 up to 99:99.
        pl_ini = Mid(data1, 7, 4) & cind & "00:00"
        pl_fin = Mid(data1, 7, 4) & cind & "99:99"
        PLANBindingSource.RemoveFilter()
        ' A failing fill leaves the slots empty without any message.
        Try
            PLANTableAdapter.FillPLID2(Me.PlanDS.PLAN, pl_ini, pl_fin)
        Catch ex As Exception
            Exit Sub
        End Try


        If PLANBindingSource.Count <= 0 Then

            Exit Sub
        End If
        toIns = ""

        G_desc = ""
        For j = 1 To PLANBindingSource.Count

            fromIns = editPL_ID2.Text

            fromIns = Mid(fromIns, 8, 5)


            ' toIns holds the last time handled, so a run of records with the same time fills its
            ' row only once.
            If toIns <> fromIns Then
                If fromIns = "08:00" Then
                    leggi_desc(0)

                End If
                If fromIns = "08:15" Then
                    leggi_desc(1)

                End If
                If fromIns = "08:30" Then
                    leggi_desc(2)

                End If
                If fromIns = "08:45" Then
                    leggi_desc(3)

                End If
                If fromIns = "09:00" Then
                    leggi_desc(4)
                End If
                If fromIns = "09:15" Then
                    leggi_desc(5)
                End If
                If fromIns = "09:30" Then
                    leggi_desc(6)
                End If
                If fromIns = "09:45" Then
                    leggi_desc(7)
                End If
                If fromIns = "10:00" Then
                    leggi_desc(8)
                End If
                If fromIns = "10:15" Then
                    leggi_desc(9)
                End If
                If fromIns = "10:30" Then
                    leggi_desc(10)
                End If
                If fromIns = "10:45" Then
                    leggi_desc(11)
                End If
                If fromIns = "11:00" Then
                    leggi_desc(12)
                End If
                If fromIns = "11:15" Then
                    leggi_desc(13)
                End If
                If fromIns = "11:30" Then
                    leggi_desc(14)
                End If
                If fromIns = "11:45" Then
                    leggi_desc(15)
                End If
                If fromIns = "12:00" Then
                    leggi_desc(16)
                End If
                If fromIns = "12:15" Then
                    leggi_desc(17)
                End If
                If fromIns = "12:30" Then
                    leggi_desc(18)
                End If
                If fromIns = "12:45" Then
                    leggi_desc(19)
                End If
                If fromIns = "13:00" Then
                    leggi_desc(20)
                End If
                If fromIns = "13:15" Then
                    leggi_desc(21)
                End If
                If fromIns = "13:30" Then
                    leggi_desc(22)
                End If
                If fromIns = "13:45" Then
                    leggi_desc(23)
                End If
                If fromIns = "14:00" Then
                    leggi_desc(24)
                End If
                If fromIns = "14:15" Then
                    leggi_desc(25)
                End If
                If fromIns = "14:30" Then
                    leggi_desc(26)
                End If
                If fromIns = "14:45" Then
                    leggi_desc(27)
                End If
                If fromIns = "15:00" Then
                    leggi_desc(28)
                End If
                If fromIns = "15:15" Then
                    leggi_desc(29)
                End If
                If fromIns = "15:30" Then
                    leggi_desc(30)
                End If
                If fromIns = "15:45" Then
                    leggi_desc(31)
                End If
                If fromIns = "16:00" Then
                    leggi_desc(32)
                End If
                If fromIns = "16:15" Then
                    leggi_desc(33)
                End If
                If fromIns = "16:30" Then
                    leggi_desc(34)
                End If
                If fromIns = "16:45" Then
                    leggi_desc(35)
                End If
                If fromIns = "17:00" Then
                    leggi_desc(36)
                End If
                If fromIns = "17:15" Then
                    leggi_desc(37)
                End If
                If fromIns = "17:30" Then
                    leggi_desc(38)
                End If
                If fromIns = "17:45" Then
                    leggi_desc(39)
                End If
                If fromIns = "18:00" Then
                    leggi_desc(40)
                End If
                If fromIns = "18:15" Then
                    leggi_desc(41)
                End If
                If fromIns = "18:30" Then
                    leggi_desc(42)
                End If
                If fromIns = "18:45" Then
                    leggi_desc(43)
                End If
                If fromIns = "19:00" Then
                    leggi_desc(44)
                End If
                If fromIns = "19:15" Then
                    leggi_desc(45)
                End If
                If fromIns = "19:30" Then
                    leggi_desc(46)
                End If
                If fromIns = "19:45" Then
                    leggi_desc(47)
                End If
                If fromIns = "20:00" Then
                    leggi_desc(48)
                End If
                If fromIns = "20:15" Then
                    leggi_desc(49)
                End If
                If fromIns = "20:30" Then
                    leggi_desc(50)
                End If
                toIns = fromIns

            End If
            PLANBindingSource.MoveNext()

        Next

    End Sub

    Private Sub grd_plan_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grd_plan.CellClick
    End Sub

    ''' <summary>
    ''' Opens the booking behind the current day-view slot: one PLAN record is opened directly,
    ''' several first go through the Dia_giorno chooser. A client code of 1 or more opens the
    ''' appointment dialog, otherwise the note dialog.
    ''' </summary>
    Private Sub grd_plan_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grd_plan.DoubleClick
        Dim criga, cicol As Integer

        Dim appuntamento As appuntamenti
        Dim ctr_giorno As DateTime
        Dim data1 As Date
        Dim cicli As Integer
        Dim cind As String
        Dim lCODCLI As Integer
        Dim COID As String



        If fl_giorno.Checked = False Then
            MsgBox("Passare alla visualizzazione giornaliera", , "")
            Exit Sub
        End If
        ' A missing current cell throws here and ends the handler without a message.
        Try
            cicol = grd_plan.CurrentCell.ColumnIndex()

        Catch ex As Exception
            cicol = -1

        End Try
        If cicol = -1 Then
            Exit Sub
        End If
        Try
            criga = grd_plan.CurrentCell.RowIndex()
        Catch ex As Exception
            criga = -1
        End Try
        If criga = -1 Then
            Exit Sub
        End If


        appuntamento = New appuntamenti
        appuntamento = New appuntamenti

        appuntamento.AZI_codice = AZI_codice
        appuntamento.Azi_user = AZI_user
        appuntamento.P_giorno = ""
        appuntamento.P_stato = "VISUALPLAN"
        appuntamento.P_ora = ""

        ' cind becomes the slot's PL_ID1 form, yyyymmdd plus the row time such as "09:30", taking
        ' year, month and day from characters 7–10, 4–5 and 1–2 of the date as dd/mm/yyyy text.
        cind = dt1.SelectionRange.Start
        cind = Mid(cind, 7, 4) & Mid(cind, 4, 2) & Mid(cind, 1, 2) & grd_plan.Rows(criga).HeaderCell.Value

        PLANBindingSource.RemoveFilter()
        PLANBindingSource.MoveFirst() ' on Mono the filter below keeps the old position
        ' The filter works on the PLAN rows already loaded by the last vis_plan, so it sees only
        ' the date last drawn.
        PLANBindingSource.Filter = "(PL_ID1 = '" & cind & "')"

        ' A slot without any record ends here with a message.
        If PLANBindingSource.Count < 1 Then
            MsgBox("Appuntamento già iniziato")
            Exit Sub
        End If

        If PLANBindingSource.Count >= 2 Then

            ' With several records, PL_ID1's eight-digit date is turned into day-of-year form:
            ' yyyymmdd becomes dd/mm/yyyy text, then a Date, then the three-digit day, giving year
            ' + ddd + HH:MM, e.g. yyyy plus "036" plus "09:30", which goes to Dia_giorno as
            ' P_COID.
            COID = Mid(editPL_ID1.Text, 1, 8)

            COID = Mid(COID, 7, 2) & "/" & Mid(COID, 5, 2) & "/" & Mid(COID, 1, 4)
            ctr_giorno = COID
            COID = "000" & Trim(Str(ctr_giorno.Date.DayOfYear))
            COID = Mid(COID, Len(COID) - 2, 3)
            COID = Mid(editPL_ID1.Text, 1, 4) & COID & Mid(editPL_ID1.Text, 9, 5)

            Dim lg As New Dia_giorno
            lg = New Dia_giorno
            lg.AZI_codice = AZI_codice
            lg.AZI_user = AZI_user

            lg.P_COID = COID  'riga conprende anche il codclo per cui bisogna togliere 4 caratteri per avere il codcli
            lg.ShowDialog()
            ' The chooser returns the chosen contact ID and client code; an empty ID stops the
            ' handler further down.
            COID = lg.P_COID
            lCODCLI = lg.P_CODCLI

        Else

            ' With one record, PL_ID is the contact ID and its CO_RICHI decides the dialog; a
            ' value that is not a number, or is 0 or less, becomes -1.
            COID = editPL_ID.Text
            '  controlla se è un cliente oppure prospect
            CONTATTITableAdapter.FillID(Me.ContattiDS.CONTATTI, COID)
            Try
                lCODCLI = editCO_RICHI.Text

                If lCODCLI <= 0 Then
                    lCODCLI = -1
                End If
            Catch ex As Exception
                lCODCLI = -1
            End Try
        End If

        If Trim(COID) = "" Then
            Exit Sub
        End If
        'se un solo appuntamento lo visualizza senza chiedere quale visualizzare
        'controllo chi il codice inserito sia cliente o prospect
        If lCODCLI >= 1 Then
            ' Client code 1 or more: the appointment dialog opens on that contact and client.
            appuntamento.P_COID = COID
            appuntamento.P_richi = lCODCLI
            appuntamento.AZI_codice = AZI_codice
            appuntamento.Azi_user = AZI_user
            appuntamento.ShowDialog()
            If appuntamento.P_stato = "ANNULLA" Then
                Exit Sub
            End If
        Else
            ' Otherwise the contact is shown in the note dialog.
            Dim app As New nota

            app = New nota
            app.P_giorno = ""
            app.P_stato = "VISUALPLAN"
            app.P_ora = ""
            app.P_COID = COID
            app.AZI_codice = AZI_codice
            app.Azi_user = AZI_user
            app.ShowDialog()

            If app.P_stato = "ANNULLA" Then
                Exit Sub
            End If
        End If

    End Sub

    Private Sub btn_agg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_agg.Click
        vis_plan()
    End Sub

    ''' <summary>
    ''' Appends one LOG row with the user, today's short date, the current short time and the first
    ''' 50 characters of descri; the database is opened and closed on every call.
    ''' </summary>
    Public Sub agg_log(ByVal descri As String)
        Dim db As DAO.Database
        Dim rs As DAO.Recordset
        db = DAODBEngine_definst.OpenDatabase(G_dir & "\CRMDB.MDB", _
        False, False, ";PWD=YOUR_DB_PASSWORD")
        rs = db.OpenRecordset("LOG")
        rs.AddNew()
        rs.Fields("LOG_UTENTE").Value = AZI_user
        rs.Fields("LOG_DATA").Value = FormatDateTime(Today, vbShortDate)
        rs.Fields("LOG_ORA").Value = FormatDateTime(DateAndTime.TimeOfDay, vbShortTime)
        rs.Fields("LOG_DES").Value = Mid(descri, 1, 50)
        rs.Update()
        rs.Close()       'Close the recordset.
        db.Close()       'Close the database.

    End Sub

    Private Sub grd_plan_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grd_plan.CellContentClick

    End Sub

    Private Sub fl_mese_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fl_mese.CheckedChanged
        ' Each of these handlers rebuilds grd_plan from the database for the current view and
        ' date.
        vis_plan()
    End Sub

    Private Sub MonthCalendar1_DateChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles dt1.DateChanged
        vis_plan()
    End Sub

    Private Sub grd_plan_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles grd_plan.Resize
        ' Column widths and row heights come from the grid size in vis_plan, so a resize redraws
        ' everything and reruns all its database queries.
        vis_plan()
    End Sub

    Private Sub fl_giorno_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles fl_giorno.CheckedChanged
        vis_plan()
    End Sub


    Private Sub fl_settimana_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles fl_settimana.CheckedChanged
        vis_plan()
    End Sub

    ''' <summary>
    ''' Fills the staging table for the current view first, so ST_CONTATTI holds the rows before the
    ''' report dialog opens with the matching report file; with the month view checked neither
    ''' branch runs and nothing is printed.
    ''' </summary>
    Private Sub btn_stampa_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_stampa.Click
        If fl_giorno.Checked = True Then
            st_giorno()
            Dim st As New Utility.st_documento
            st = New Utility.st_documento
            st.P_titrep = "Stampa appuntamenti giornalieri"
            st.P_nomerep = "st_appgio2.rpt"
            st.ShowDialog()

        End If
        If fl_settimana.Checked = True Then
            st_settimana()
            Dim st As New Utility.st_documento
            st = New Utility.st_documento
            st.P_titrep = "Stampa appuntamenti settimanali"
            st.P_nomerep = "st_appset2.rpt"
            st.ShowDialog()

        End If

    End Sub
    ''' <summary>
    ''' Puts CO_DESC of the contact found by PL_ID1 into cell (0, riga) and compares each of the 51
    ''' row labels with the start and end times taken from PL_BOOK1 and PL_BOOK2; since the labels
    ''' are fixed-width HH:MM text, string order matches time order, e.g. "09:30" &gt;= "09:15".
    ''' </summary>
    Private Sub st_desc(ByVal riga As Integer)
        Dim desri, desrf As String
        Dim i As Integer
        Dim des As String
        Dim sw As Boolean
        Dim cind As String
        If Not IsDBNull(editPL_BOOK1.Text) Then
            CONTATTITableAdapter.FillCOID(Me.ContattiDS.CONTATTI, editPL_ID1.Text)
            If CONTATTIBindingSource.Count >= 1 Then
                desri = (Mid(editPL_BOOK1.Text, 9, 5))
                desrf = (Mid(editPL_BOOK2.Text, 9, 5))
                grd_plan(0, riga).Value = editCO_DESC.Text
                cind = Mid(editPL_ID.Text, 1, 8)
                For i = 0 To 50
                    sw = (grd_plan.Rows(i).HeaderCell.Value >= desri) And (grd_plan.Rows(i).HeaderCell.Value <= desrf)
                Next
            End If
        End If
    End Sub
    ''' <summary>
    ''' Copies the selected day's bookings into ST_CONTATTI of a staging database, after deleting
    ''' every row already there, so the table holds only this day. A booking is copied when its
    ''' contact is found by PL_ID; with no profile selected every such contact is copied, otherwise
    ''' only contacts whose profile ID belongs to the selected profile name.
    ''' </summary>
    Private Sub st_giorno()
        Dim cind As String
        Dim i As Integer
        Dim fromIns As String
        Dim data1 As Date
        Dim pl_ini, pl_fin As String
        Dim toIns As String, stato, pf As String
        Dim j, k, x, w As Integer
        Dim nrig As Integer
        Dim G_desc As String
        Dim cf_st As DAO.Database
        Dim rs As DAO.Recordset


        Me.Cursor = Cursors.WaitCursor
        ' The staging database path is fixed and does not depend on G_dir.
        cf_st = DAODBEngine_definst.OpenDatabase("C:\BRINEBEX.NET\arc\STFATTURE.mdb")
        rs = cf_st.OpenRecordset("ST_CONTATTI")

        ' Deletes the rows one by one, moving on after each delete, until the recordset runs out.
        If Not (rs.NoMatch = True Or rs.EOF = True) Then
            rs.MoveFirst()
            While Not rs.EOF = True
                rs.Delete()
                rs.MoveNext()
            End While
        End If

        nrig = grd_plan.RowCount
        x = grd_plan.ColumnCount

        data1 = dt1.SelectionStart
        G_desc = "000"
        cind = G_desc & Trim(Str(data1.Date.DayOfYear))

        cind = Mid(cind, Len(cind) - 2, 3)
        ' Same day range as leggi_day.
        pl_ini = Mid(data1, 7, 4) & cind & "00:00"
        pl_fin = Mid(data1, 7, 4) & cind & "99:99"
        PLANBindingSource.RemoveFilter()

        PLANTableAdapter.FillPLID2(Me.PlanDS.PLAN, pl_ini, pl_fin)

        If PLANBindingSource.Count <= 0 Then
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        ' j numbers the copied rows from 1 in the order they are written to the id field.
        j = 1
        k = PLANBindingSource.Count

        PLANBindingSource.MoveFirst()

        For w = 1 To k
            If Not IsDBNull(editPL_BOOK1.Text) Then
                ' Contacts are looked up here by PL_ID, not by PL_ID2 as in the screen views.
                CONTATTITableAdapter.FillID(Me.ContattiDS.CONTATTI, editPL_ID.Text)
                If CONTATTIBindingSource.Count >= 1 Then
                    ' No profile selected: ST_USER gets the profile name found from the contact's
                    ' profile ID, and stays unset when that ID is not in rows 1–99.
                    If Trim(editPROFILO.Text) = "" Then
                        rs.AddNew()
                        rs.Fields("id").Value = j
                        rs.Fields("ST_TIPOAPP").Value = editCO_TIPOAPP.Text
                        rs.Fields("ST_DATAAPP").Value = editCO_RIC.Text
                        rs.Fields("ST_ORE").Value = editCO_INI2.Text
                        rs.Fields("ST_INDIRIZZO").Value = editCO_INDIR.Text
                        rs.Fields("ST_NOTE").Value = editCO_NOTE.Text
                        rs.Fields("ST_TEL").Value = editCO_TEL.Text
                        rs.Fields("ST_PERSONA").Value = editCO_PERSONA.Text
                        rs.Fields("ST_PROP").Value = editCO_DESC.Text
                        For x = 1 To 99
                            If editCO_PROFILO.Text = G_codpro(x, 1) Then
                                rs.Fields("ST_USER").Value = G_codpro(x, 2)
                                Exit For
                            End If
                        Next x
                        rs.Update()
                        j = j + 1
                    Else

                        ' A profile is selected: the contact is copied only when some G_codpro row
                        ' holds both its profile ID and the selected name, so it belongs to that
                        ' profile; ST_USER then gets the selected name.
                        For x = 1 To 99
                            If editCO_PROFILO.Text = G_codpro(x, 1) And editPROFILO.Text = G_codpro(x, 2) Then
                                rs.AddNew()
                                rs.Fields("id").Value = j
                                rs.Fields("ST_TIPOAPP").Value = editCO_TIPOAPP.Text
                                rs.Fields("ST_DATAAPP").Value = editCO_RIC.Text
                                rs.Fields("ST_ORE").Value = editCO_INI2.Text
                                rs.Fields("ST_INDIRIZZO").Value = editCO_INDIR.Text
                                rs.Fields("ST_NOTE").Value = editCO_NOTE.Text
                                rs.Fields("ST_TEL").Value = editCO_TEL.Text
                                rs.Fields("ST_PERSONA").Value = editCO_PERSONA.Text
                                rs.Fields("ST_PROP").Value = editCO_DESC.Text
                                rs.Fields("ST_USER").Value = editPROFILO.Text
                                rs.Update()
                                j = j + 1
                                Exit For
                            End If
                        Next x
                    End If
                End If
            End If
            PLANBindingSource.MoveNext()

        Next

        rs.Close()       'Close the recordset.
        cf_st.Close()    'Close the database.
        Me.Cursor = Cursors.Default


    End Sub
    ''' <summary>
    ''' Same copying as st_giorno, but over seven days from the selected date, with one FillWEEK
    ''' query per day and j numbering rows across the whole week.
    ''' </summary>
    Private Sub st_settimana()
        Dim cind As String
        Dim i As Integer
        Dim fromIns As String
        Dim data1 As Date
        Dim pl_ini, pl_fin As String
        Dim toIns As String, stato, pf As String
        Dim j, k, jj As Integer
        Dim nrig As Integer
        Dim G_desc As String
        Dim cf_st As DAO.Database
        Dim rs As DAO.Recordset


        Me.Cursor = Cursors.WaitCursor
        cf_st = DAODBEngine_definst.OpenDatabase("C:\BRINEBEX.NET\arc\STFATTURE.mdb")
        rs = cf_st.OpenRecordset("ST_CONTATTI")

        If Not (rs.NoMatch = True Or rs.EOF = True) Then
            rs.MoveFirst()
            While Not rs.EOF = True
                rs.Delete()
                rs.MoveNext()
            End While
        End If

        nrig = grd_plan.RowCount
        jj = grd_plan.ColumnCount

        data1 = dt1.SelectionStart

        j = 1

        For i = 1 To 7

            G_desc = "000"
            cind = G_desc & Trim(Str(data1.Date.DayOfYear))

            cind = Mid(cind, Len(cind) - 2, 3)
            ' This range uses the yyyymmdd form of PL_ID1, e.g. yyyymmdd00:00 up to yyyymmdd99:99,
            ' built from characters 7–10, 4–5 and 1–2 of the dd/mm/yyyy date text.
            pl_ini = Mid(data1, 7, 4) & Mid(data1, 4, 2) & Mid(data1, 1, 2) & "00:00"
            pl_fin = Mid(data1, 7, 4) & Mid(data1, 4, 2) & Mid(data1, 1, 2) & "99:99"
            PLANBindingSource.RemoveFilter()

            PLANTableAdapter.FillWEEK(Me.PlanDS.PLAN, pl_ini, pl_fin)

            If PLANBindingSource.Count >= 1 Then
                For jj = 1 To PLANBindingSource.Count
                    If Not IsDBNull(editPL_BOOK1.Text) Then
                        CONTATTITableAdapter.FillID(Me.ContattiDS.CONTATTI, editPL_ID.Text)
                        If CONTATTIBindingSource.Count >= 1 Then
                            If Trim(editPROFILO.Text) = "" Then
                                rs.AddNew()
                                rs.Fields("id").Value = j
                                rs.Fields("ST_TIPOAPP").Value = editCO_TIPOAPP.Text
                                rs.Fields("ST_DATAAPP").Value = editCO_RIC.Text
                                rs.Fields("ST_ORE").Value = editCO_INI2.Text
                                rs.Fields("ST_INDIRIZZO").Value = editCO_INDIR.Text
                                rs.Fields("ST_NOTE").Value = editCO_NOTE.Text
                                rs.Fields("ST_TEL").Value = editCO_TEL.Text
                                rs.Fields("ST_PERSONA").Value = editCO_PERSONA.Text
                                rs.Fields("ST_PROP").Value = editCO_DESC.Text
                                For k = 1 To 99
                                    If editCO_PROFILO.Text = G_codpro(k, 1) Then
                                        rs.Fields("ST_USER").Value = G_codpro(k, 2)
                                        Exit For
                                    End If
                                Next k
                                rs.Update()
                                j = j + 1
                            Else

                                For k = 1 To 99
                                    If editCO_PROFILO.Text = G_codpro(k, 1) And editPROFILO.Text = G_codpro(k, 2) Then
                                        rs.AddNew()
                                        rs.Fields("id").Value = j
                                        rs.Fields("ST_TIPOAPP").Value = editCO_TIPOAPP.Text
                                        rs.Fields("ST_DATAAPP").Value = editCO_RIC.Text
                                        rs.Fields("ST_ORE").Value = editCO_INI2.Text
                                        rs.Fields("ST_INDIRIZZO").Value = editCO_INDIR.Text
                                        rs.Fields("ST_NOTE").Value = editCO_NOTE.Text
                                        rs.Fields("ST_TEL").Value = editCO_TEL.Text
                                        rs.Fields("ST_PERSONA").Value = editCO_PERSONA.Text
                                        rs.Fields("ST_PROP").Value = editCO_DESC.Text
                                        rs.Fields("ST_USER").Value = editPROFILO.Text
                                        rs.Update()
                                        j = j + 1
                                        Exit For
                                    End If
                                Next
                            End If
                        End If
                    End If
                    ' Moves to the next PLAN record of the day before the next pass reads the edit
                    ' controls again.
                    PLANBindingSource.MoveNext()

                Next
            End If
            data1 = data1.AddDays(1)

        Next

        rs.Close()       'Close the recordset.
        cf_st.Close()    'Close the database.
        Me.Cursor = Cursors.Default


    End Sub
    Private Sub st_mese()

        MsgBox("Stampa non disponibile")
    End Sub

    ''' <summary>
    ''' Marks the booking in the current day-view slot as confirmed: after the same slot lookup as
    ''' the double-click handler, it loads the contact by ID, checks fl_CONF, passes the binding
    ''' source to scrivi_campi and writes CONTATTI back to the database.
    ''' </summary>
    Private Sub Mnu_Conf_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Mnu_Conf.Click
        Dim criga, cicol As Integer

        Dim appuntamento As appuntamenti
        Dim ctr_giorno As DateTime
        Dim data1 As Date
        Dim cicli As Integer
        Dim cind As String
        Dim lCODCLI As Integer
        Dim COID As String
        Dim resp As Integer

        If fl_giorno.Checked = False Then
            MsgBox("Passare alla visualizzazione giornaliera", , "")
            Exit Sub
        End If

        If Trim(editPROFILO.Text) = "" Then
            MsgBox("Selezionare profilo", , "")
            Exit Sub
        End If

        ' MsgBox returns 6 (vbYes) for Yes; any other answer cancels.
        resp = MsgBox("Confermi ?", vbYesNo)
        If resp <> 6 Then
            Exit Sub
        End If

        Try
            cicol = grd_plan.CurrentCell.ColumnIndex()

        Catch ex As Exception
            cicol = -1

        End Try
        If cicol = -1 Then
            Exit Sub
        End If
        Try
            criga = grd_plan.CurrentCell.RowIndex()
        Catch ex As Exception
            criga = -1
        End Try
        If criga = -1 Then
            Exit Sub
        End If


        appuntamento = New appuntamenti
        appuntamento = New appuntamenti
        appuntamento.AZI_codice = AZI_codice
        appuntamento.Azi_user = AZI_user
        appuntamento.P_giorno = ""
        appuntamento.P_stato = "VISUALPLAN"
        appuntamento.P_ora = ""

        cind = dt1.SelectionRange.Start
        cind = Mid(cind, 7, 4) & Mid(cind, 4, 2) & Mid(cind, 1, 2) & grd_plan.Rows(criga).HeaderCell.Value

        PLANBindingSource.RemoveFilter()
        PLANBindingSource.MoveFirst() ' on Mono the filter below keeps the old position
        PLANBindingSource.Filter = "(PL_ID1 = '" & cind & "')"

        If PLANBindingSource.Count < 1 Then
            MsgBox("Appuntamento già iniziato")
            Exit Sub
        End If

        If PLANBindingSource.Count >= 2 Then

            COID = Mid(editPL_ID1.Text, 1, 8)

            COID = Mid(COID, 7, 2) & "/" & Mid(COID, 5, 2) & "/" & Mid(COID, 1, 4)
            ctr_giorno = COID
            COID = "000" & Trim(Str(ctr_giorno.Date.DayOfYear))
            COID = Mid(COID, Len(COID) - 2, 3)
            COID = Mid(editPL_ID1.Text, 1, 4) & COID & Mid(editPL_ID1.Text, 9, 5)

            Dim lg As New Dia_giorno
            lg = New Dia_giorno
            lg.AZI_codice = AZI_codice
            lg.AZI_user = AZI_user
            lg.P_COID = COID  'riga conprende anche il codclo per cui bisogna togliere 4 caratteri per avere il codcli
            lg.ShowDialog()
            COID = lg.P_COID
            lCODCLI = lg.P_CODCLI

        Else

            ' With a single record the contact ID is PL_ID, and no client code is needed here.
            COID = editPL_ID.Text
            lCODCLI = -1
        End If

        If Trim(COID) = "" Then
            Exit Sub
        End If

        CONTATTITableAdapter.FillID(Me.ContattiDS.CONTATTI, COID)
        If CONTATTIBindingSource.Count >= 1 Then
            fl_CONF.Checked = True
            scrivi_campi(CONTATTIBindingSource)
            ' EndEdit commits the pending edit to the CONTATTI table so that Update sends it to
            ' the database; AcceptChanges then marks every row unchanged.
            CONTATTIBindingSource.EndEdit()
            Me.CONTATTITableAdapter.Update(Me.ContattiDS.CONTATTI)
            Me.ContattiDS.AcceptChanges()
        Else
            MsgBox("Nessun appuntamento")
            Exit Sub
        End If
    End Sub


    ''' <summary>
    ''' Same steps as Mnu_Conf, checking fl_svolto instead of fl_CONF.
    ''' </summary>
    Private Sub Mnu_Svolto_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Mnu_Svolto.Click
        Dim criga, cicol As Integer

        Dim appuntamento As appuntamenti
        Dim ctr_giorno As DateTime
        Dim data1 As Date
        Dim cicli As Integer
        Dim cind As String
        Dim lCODCLI As Integer
        Dim COID As String
        Dim resp As Integer

        If fl_giorno.Checked = False Then
            MsgBox("Passare alla visualizzazione giornaliera", , "")
            Exit Sub
        End If
        If Trim(editPROFILO.Text) = "" Then
            MsgBox("Selezionare profilo", , "")
            Exit Sub
        End If

        resp = MsgBox("Confermi ?", vbYesNo)
        If resp <> 6 Then
            Exit Sub
        End If
        Try
            cicol = grd_plan.CurrentCell.ColumnIndex()

        Catch ex As Exception
            cicol = -1

        End Try
        If cicol = -1 Then
            Exit Sub
        End If
        Try
            criga = grd_plan.CurrentCell.RowIndex()
        Catch ex As Exception
            criga = -1
        End Try
        If criga = -1 Then
            Exit Sub
        End If


        appuntamento = New appuntamenti
        appuntamento = New appuntamenti

        appuntamento.P_giorno = ""
        appuntamento.P_stato = "VISUALPLAN"
        appuntamento.P_ora = ""

        cind = dt1.SelectionRange.Start
        cind = Mid(cind, 7, 4) & Mid(cind, 4, 2) & Mid(cind, 1, 2) & grd_plan.Rows(criga).HeaderCell.Value

        PLANBindingSource.RemoveFilter()
        PLANBindingSource.MoveFirst() ' on Mono the filter below keeps the old position
        PLANBindingSource.Filter = "(PL_ID1 = '" & cind & "')"

        If PLANBindingSource.Count < 1 Then
            MsgBox("Appuntamento già iniziato")
            Exit Sub
        End If

        If PLANBindingSource.Count >= 2 Then

            COID = Mid(editPL_ID1.Text, 1, 8)

            COID = Mid(COID, 7, 2) & "/" & Mid(COID, 5, 2) & "/" & Mid(COID, 1, 4)
            ctr_giorno = COID
            COID = "000" & Trim(Str(ctr_giorno.Date.DayOfYear))
            COID = Mid(COID, Len(COID) - 2, 3)
            COID = Mid(editPL_ID1.Text, 1, 4) & COID & Mid(editPL_ID1.Text, 9, 5)

            Dim lg As New Dia_giorno
            lg = New Dia_giorno
            lg.P_COID = COID  'riga conprende anche il codclo per cui bisogna togliere 4 caratteri per avere il codcli
            lg.AZI_codice = AZI_codice
            lg.AZI_user = AZI_user
            lg.ShowDialog()
            COID = lg.P_COID
            lCODCLI = lg.P_CODCLI

        Else

            COID = editPL_ID.Text
            lCODCLI = -1
        End If

        If Trim(COID) = "" Then
            Exit Sub
        End If

        CONTATTITableAdapter.FillID(Me.ContattiDS.CONTATTI, COID)
        If CONTATTIBindingSource.Count >= 1 Then
            fl_svolto.Checked = True
            scrivi_campi(CONTATTIBindingSource)
            CONTATTIBindingSource.EndEdit()
            Me.CONTATTITableAdapter.Update(Me.ContattiDS.CONTATTI)
            Me.ContattiDS.AcceptChanges()
        Else
            MsgBox("Nessun appuntamento")
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Like Mnu_nuovoapp but opens the note dialog, and redraws the plan whatever the dialog
    ''' returns.
    ''' </summary>
    Private Sub mnu_nota_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_nota.Click
        Dim appuntamento As nota
        Dim w As Integer
        Dim criga As Integer
        Dim cicol As Integer
        Dim ctr_giorno As DateTime
        Dim data1 As Date
        Dim g_data As String

        If fl_giorno.Checked = False Then
            MsgBox("Passare alla visualizzazione giornaliera", , "")
            Exit Sub
        End If

        If Trim(editPROFILO.Text) = "" Then
            MsgBox("Selezionare profilo", , "")
            Exit Sub
        End If

        'verifica che sia stata selezionata 1 sola riga
        w = grd_plan.SelectedCells.Count
        criga = grd_plan.SelectedCells(0).RowIndex
        For w = 0 To grd_plan.SelectedCells.Count - 1
            If criga <> grd_plan.SelectedCells(w).RowIndex Then
                MsgBox("Selezionato più righe, rieffettuare selezione")
                Exit Sub
            End If
        Next
        Try
            criga = grd_plan.CurrentCell.RowIndex

        Catch ex As Exception
            criga = criga - 1

        End Try

        If criga < 0 Then
            MsgBox("Selezionare riga valida")
        End If
        appuntamento = New nota
        appuntamento = New nota

        appuntamento.P_giorno = (dt1.SelectionStart)

        For w = 1 To 99
            If editPROFILO.Text = G_codpro(w, 2) Then
                appuntamento.P_codprofilo = G_codpro(w, 1)
                appuntamento.P_desprofilo = G_codpro(w, 2)
                Exit For
            End If
        Next
        appuntamento.P_stato = "NUOVO"
        appuntamento.P_ora = grd_plan.Rows(criga).HeaderCell.Value
        appuntamento.Azi_user = AZI_user
        appuntamento.AZI_codice = AZI_codice
        appuntamento.Azi_user = AZI_user
        appuntamento.ShowDialog()
        vis_plan()

    End Sub

    ''' <summary>
    ''' Same steps as Mnu_Conf, checking fl_annulla instead of fl_CONF.
    ''' </summary>
    Private Sub mnu_annulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_annulla.Click
        Dim criga, cicol As Integer

        Dim appuntamento As appuntamenti
        Dim ctr_giorno As DateTime
        Dim data1 As Date
        Dim cicli As Integer
        Dim cind As String
        Dim lCODCLI As Integer
        Dim COID As String
        Dim resp As Integer

        If fl_giorno.Checked = False Then
            MsgBox("Passare alla visualizzazione giornaliera", , "")
            Exit Sub
        End If

        If Trim(editPROFILO.Text) = "" Then
            MsgBox("Selezionare profilo", , "")
            Exit Sub
        End If

        resp = MsgBox("Confermi ?", vbYesNo)
        If resp <> 6 Then
            Exit Sub
        End If


        Try
            cicol = grd_plan.CurrentCell.ColumnIndex()

        Catch ex As Exception
            cicol = -1

        End Try
        If cicol = -1 Then
            Exit Sub
        End If
        Try
            criga = grd_plan.CurrentCell.RowIndex()
        Catch ex As Exception
            criga = -1
        End Try
        If criga = -1 Then
            Exit Sub
        End If


        appuntamento = New appuntamenti
        appuntamento = New appuntamenti

        appuntamento.P_giorno = ""
        appuntamento.P_stato = "VISUALPLAN"
        appuntamento.P_ora = ""

        cind = dt1.SelectionRange.Start
        cind = Mid(cind, 7, 4) & Mid(cind, 4, 2) & Mid(cind, 1, 2) & grd_plan.Rows(criga).HeaderCell.Value

        PLANBindingSource.RemoveFilter()
        PLANBindingSource.MoveFirst() ' on Mono the filter below keeps the old position
        PLANBindingSource.Filter = "(PL_ID1 = '" & cind & "')"

        If PLANBindingSource.Count < 1 Then
            MsgBox("Appuntamento già iniziato")
            Exit Sub
        End If

        If PLANBindingSource.Count >= 2 Then

            COID = Mid(editPL_ID1.Text, 1, 8)

            COID = Mid(COID, 7, 2) & "/" & Mid(COID, 5, 2) & "/" & Mid(COID, 1, 4)
            ctr_giorno = COID
            COID = "000" & Trim(Str(ctr_giorno.Date.DayOfYear))
            COID = Mid(COID, Len(COID) - 2, 3)
            COID = Mid(editPL_ID1.Text, 1, 4) & COID & Mid(editPL_ID1.Text, 9, 5)

            Dim lg As New Dia_giorno
            lg = New Dia_giorno
            lg.P_COID = COID  'riga conprende anche il codclo per cui bisogna togliere 4 caratteri per avere il codcli
            lg.AZI_codice = AZI_codice
            lg.AZI_user = AZI_user
            lg.ShowDialog()
            COID = lg.P_COID
            lCODCLI = lg.P_CODCLI

        Else

            COID = editPL_ID.Text
            lCODCLI = -1
        End If

        If Trim(COID) = "" Then
            Exit Sub
        End If

        CONTATTITableAdapter.FillID(Me.ContattiDS.CONTATTI, COID)
        If CONTATTIBindingSource.Count >= 1 Then
            fl_annulla.Checked = True
            scrivi_campi(CONTATTIBindingSource)
            CONTATTIBindingSource.EndEdit()
            Me.CONTATTITableAdapter.Update(Me.ContattiDS.CONTATTI)
            Me.ContattiDS.AcceptChanges()
        Else
            MsgBox("Nessun appuntamento")
            Exit Sub
        End If
    End Sub
    Private Sub btn_help_Click(sender As System.Object, e As System.EventArgs) Handles btn_help.Click
        ' Opens the compiled HTML help file at a fixed path on its agenda page.
        Help.ShowHelp(Me.Parent, "c:\brinebex.net\Help\gs_crm.chm", "agenda.html")

    End Sub
End Class
