''' <summary>
''' Shows a grid of contacts read from an Access database through CONTATTITableAdapter, starting
''' with today's date. A typed date can be searched, or the date can be left blank to load every
''' contact. Double-clicking a row opens the appuntamenti dialog in view mode for that contact.
''' Azi_user and AZI_codice must be set before the form loads, since Load copies them into the
''' globals and status bar.
''' </summary>
Public Class viscont
    Public Azi_user As String
    Public AZI_codice As String
    Private Sub viscont_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        CONTATTITableAdapter.Connection.Close()
    End Sub
    Private Sub riccont_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        G_azi = AZI_codice
        assegnadir()

        ' The connection string is built only after G_azi is set and assegnadir is called, using
        ' the folder held in G_dir.
        CONTATTITableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=<DB_PASSWORD>"
        Dim d1 As Date
        d1 = FormatDateTime(Date.Today, DateFormat.ShortDate)
        ContattiDS.Clear()
        ' The same date is passed as both arguments, so the first load covers today alone.
        CONTATTITableAdapter.FillCONT(ContattiDS.CONTATTI, d1, d1)
        grd_cont.Refresh()
        stb00.Panels("stb01").Text = "Utente : " & Azi_user
        stb00.Panels("stb02").Text = Date.Now.Date
    End Sub

    Private Sub grd_cont_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grd_cont.DoubleClick
        Dim riga As Integer
        Dim appu As appuntamenti
        Try
            ' With no current cell this throws, and the catch turns that into -1 so nothing opens.
            riga = grd_cont.CurrentCell.RowIndex
        Catch ex As Exception
            riga = -1
        End Try
        If riga = -1 Then Exit Sub
        appu = New appuntamenti
        appu = New appuntamenti
        appu.P_giorno = ""
        appu.P_stato = "VISUAL"
        appu.P_ora = ""
        appu.P_COID = grd_cont.Item("ID", riga).Value
        ' A null CORICHI value is passed on as 0.
        If IsDBNull(grd_cont.Item("CORICHI", riga).Value) Then
            appu.P_richi = 0
        Else
            appu.P_richi = grd_cont.Item("CORICHI", riga).Value
        End If
        appu.AZI_codice = AZI_codice
        appu.Azi_user = Azi_user
        appu.ShowDialog()
        If appu.P_stato = "ANNULLA" Then Exit Sub

    End Sub

    Private Sub dt1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles dt1.Enter
        dt1.BackColor = Color.Yellow
    End Sub

    Private Sub dt1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles dt1.Leave
        ' Joins characters 1-2, 4-5 and 7-10, so a blank masked entry such as "  /  /    " trims
        ' to empty and skips the date check.
        Dim d As String = Trim(Mid(Me.dt1.Text, 1, 2) + Mid(Me.dt1.Text, 4, 2) + Mid(Me.dt1.Text, 7, 4))
        If d = "" Then
            dt1.BackColor = Color.Gainsboro
            Exit Sub
        End If
        If Not IsDate(Me.dt1.Text) Then
            dt1.Text = ""
        End If

        dt1.BackColor = Color.Gainsboro
    End Sub

    Private Sub btn_cerca_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_cerca.Click
        ' An empty or invalid date falls back to Fill, which loads the whole table.
        If IsDate(dt1.Text) Then
            Dim d1 As Date
            d1 = FormatDateTime(dt1.Text, DateFormat.ShortDate)
            ContattiDS.Clear()
            CONTATTITableAdapter.FillCONT(ContattiDS.CONTATTI, d1, d1)
            grd_cont.Refresh()
        Else
            ContattiDS.Clear()
            CONTATTITableAdapter.Fill(ContattiDS.CONTATTI)
            grd_cont.Refresh()
        End If
    End Sub
    Private Sub btn_help_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_help.Click
        Help.ShowHelp(Me.Parent, "c:\brinebex.net\Help\gs_crm.chm", "visapp.html")
    End Sub

End Class
