' Runs a modal dialog that adds a promotion row to TB_PROMO in CRMDB.MDB under G_dir, then hands
' the new row's ID and the entered values back to the caller through the public P_ fields. Load
' copies AZI_codice into G_azi and calls assegnadir before any save can run. Salva inserts the
' row, looks up its ID by name, fills the fields and hides the form. Annulla and the close box
' reset the fields, with P_nome set to ANNULLA. Every path that returns a result ends in Hide, and
' VisibleChanged then gives a modal dialog a DialogResult.
Imports System.Data.OleDb
Public Class instbpromo
    ''' <summary>
    ''' ID of the row Salva inserted, read back by name, and 0 after Annulla or a close.
    ''' </summary>
    Public P_codid As Int32
    ''' <summary>
    ''' Stays ANNULLA until Salva completes and is set to it again by Annulla or a close, so it
    ''' marks a dialog that produced no row.
    ''' </summary>
    Public P_nome As String = "ANNULLA"
    Public P_descri As String
    Public P_tel As Boolean
    Public P_mail As Boolean
    Public P_posta As Boolean
    Public P_facebook As Boolean
    Public P_twitter As Boolean
    ''' <summary>
    ''' Every path shown sets this to 0.
    ''' </summary>
    Public P_promidmail As Int32
    ''' <summary>
    ''' Copied into G_azi on Load, so it has to be set before the form is first shown.
    ''' </summary>
    Public AZI_codice As String
    Public AZI_user As String

    ''' <summary>
    ''' A close while the form is still visible resets the fields as Annulla does; e.Cancel is not
    ''' set, so the close itself still goes ahead.
    ''' </summary>
    Private Sub instbpromo_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If Not Me.Visible Then Exit Sub ' hidden by Salva or Annulla, whose values stand
        P_codid = 0
        P_nome = "ANNULLA"
        P_descri = ""
        P_tel = False
        P_mail = False
        P_posta = False
        P_facebook = False
        P_twitter = False
        P_promidmail = 0
        Me.Hide()
    End Sub

    Private Sub instbpromo_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        G_azi = AZI_codice
        assegnadir()
    End Sub

    Private Sub btn_salva_Click(sender As System.Object, e As System.EventArgs) Handles btn_salva.Click
        Dim cn As OleDbConnection
        Dim cm As OleDbCommand
        Dim rd As OleDbDataReader
        Dim stringa, testo As String

        cn = New OleDbConnection
        cm = New OleDbCommand
        cm.Connection = cn
        ' Each open builds this string from G_dir, so G_dir must already point at the folder
        ' holding CRMDB.MDB.
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=<DB_PASSWORD>"
        cn.Open()
        Try
            cn.InitializeLifetimeService()
        Catch ex As Exception
            MsgBox(">>> " & Err.Description)
            cn.Close()
            Exit Sub
        End Try

        stringa = ""
        ' The values below are appended in this exact column order: name, description, date,
        ' phone, mail, post, subject, Facebook, Twitter.
        stringa = "INSERT INTO TB_PROMO(PROM_NOME,PROM_DESCRI,PROM_DATA,PROM_TEL,PROM_MAIL,PROM_POSTA,PROM_OGGETTO,PROM_FB,PROM_TW  ) VALUES "
        testo = editPROM_NOME.Text
        ' Doubling apostrophes keeps the text inside its SQL literal, so Dell'Arte is sent as
        ' 'Dell''Arte'.
        testo = Replace(testo, "'", "''")
        stringa = stringa & "('" & testo & "', "
        testo = editPROM_DESCRI.Text
        testo = Replace(testo, "'", "''")
        stringa = stringa & "'" & testo & "', "
        ' editPROM_DATA is disabled and filled only by dt1_ValueChanged, so this holds the
        ' picker's short-date text (dd/MM/yyyy), put month first as Jet reads #...#.
        stringa = stringa & "#" & Mid(editPROM_DATA.Text, 4, 2) & "/" & Mid(editPROM_DATA.Text, 1, 2) & "/" & Mid(editPROM_DATA.Text, 7, 4) & "#, "
        ' CStr gives True or False, which Jet SQL reads as Boolean literals.
        If editPROM_TEL.Checked = True Then
            stringa = stringa & CStr(True) & ", "
        Else
            stringa = stringa & CStr(False) & ", "
        End If
        If editPROM_MAIL.Checked = True Then
            stringa = stringa & CStr(True) & ", "
        Else
            stringa = stringa & CStr(False) & ", "
        End If
        If editPROM_POSTA.Checked = True Then
            stringa = stringa & CStr(True) & ", "
        Else
            stringa = stringa & CStr(False) & ", "
        End If
        testo = editPROM_OGGETTO.Text
        testo = Replace(testo, "'", "''")
        stringa = stringa & "'" & testo & "', "
        If editPROM_FB.Checked = True Then
            stringa = stringa & CStr(True) & ", "
        Else
            stringa = stringa & CStr(False) & ", "
        End If
        If editPROM_TW.Checked = True Then
            ' The last value gets a space instead of a comma, so the parenthesis appended next
            ' closes the list cleanly.
            stringa = stringa & CStr(True) & " "
        Else
            stringa = stringa & CStr(False) & " "
        End If
        stringa = stringa & ")"

        Try
            cm.CommandText = stringa
            cm.ExecuteNonQuery()
            Application.DoEvents()
        Catch ex As Exception
            ' A failed insert shows the message and SQL, and the dialog stays open with nothing
            ' handed back, to be corrected or cancelled.
            MsgBox(Err.Description & vbCr & stringa, MsgBoxStyle.OkOnly, "")
            cm.Dispose()
            cn.Close()
            Exit Sub
        End Try
        cm.Dispose()
        cn.Close()

        cm.Connection = cn
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=<DB_PASSWORD>"
        cn.Open()
        Try
            cn.InitializeLifetimeService()
        Catch ex As Exception
            MsgBox(">>> " & Err.Description)
            cn.Close()
            Exit Sub
        End Try
        stringa = ""
        ' OleDb binds ? placeholders by position, so the "?" name passed below is not what matches
        ' it.
        stringa = "SELECT ALL * FROM TB_PROMO WHERE PROM_NOME=? ORDER BY ID"
        cm.CommandText = stringa
        ' The untrimmed text is used, the same text the insert stored, so the lookup matches it
        ' exactly.
        cm.Parameters.AddWithValue("?", editPROM_NOME.Text)
        rd = cm.ExecuteReader
        ' With duplicate names, the last row read, the one just inserted (highest ID), wins. With
        ' no row, P_codid keeps its previous value.
        While rd.Read
            P_codid = rd.Item("ID")
        End While
        cm.Dispose()
        rd.Close()
        cn.Close()
        ' The name and description are trimmed only here, so P_nome can differ from the stored
        ' PROM_NOME by leading or trailing spaces.
        P_nome = Trim(editPROM_NOME.Text)
        P_descri = Trim(editPROM_DESCRI.Text)
        ' These flags mirror the checkboxes. The subject from editPROM_OGGETTO is stored in the
        ' row but is not handed back through any field.
        If editPROM_TEL.Checked = True Then
            P_tel = True
        Else
            P_tel = False
        End If
        If editPROM_FB.Checked = True Then
            P_facebook = True
        Else
            P_facebook = False
        End If
        If editPROM_TW.Checked = True Then
            P_twitter = True
        Else
            P_twitter = False
        End If
        If editPROM_MAIL.Checked = True Then
            P_mail = True
        Else
            P_mail = False
        End If
        If editPROM_POSTA.Checked = True Then
            P_posta = True
        Else
            P_posta = False
        End If
        P_promidmail = 0
        ' Hide, not Close, keeps the form and its fields alive for the caller to read.
        Me.Hide()
    End Sub


    ''' <summary>
    ''' The field is yellow while it has focus and turns Gainsboro again on Leave. The description
    ''' field below works the same way.
    ''' </summary>
    Private Sub editPROM_NOME_Enter(sender As System.Object, e As System.EventArgs) Handles editPROM_NOME.Enter
        editPROM_NOME.BackColor = Color.Yellow
    End Sub

    Private Sub editPROM_NOME_Leave(sender As System.Object, e As System.EventArgs) Handles editPROM_NOME.Leave
        editPROM_NOME.BackColor = Color.Gainsboro
    End Sub

    Private Sub editPROM_NOME_TextChanged(sender As System.Object, e As System.EventArgs) Handles editPROM_NOME.TextChanged

    End Sub


    Private Sub editPROM_DESCRI_Enter(sender As System.Object, e As System.EventArgs) Handles editPROM_DESCRI.Enter
        editPROM_DESCRI.BackColor = Color.Yellow
    End Sub

    Private Sub editPROM_DESCRI_Leave(sender As System.Object, e As System.EventArgs) Handles editPROM_DESCRI.Leave
        editPROM_DESCRI.BackColor = Color.Gainsboro
    End Sub

    Private Sub editPROM_DESCRI_TextChanged(sender As System.Object, e As System.EventArgs) Handles editPROM_DESCRI.TextChanged

    End Sub

    ''' <summary>
    ''' Salva reads this text back by character position, so its layout has to match the dd/MM/yyyy
    ''' order that the insert reorders.
    ''' </summary>
    Private Sub dt1_ValueChanged(sender As System.Object, e As System.EventArgs) Handles dt1.ValueChanged
        editPROM_DATA.Text = dt1.Text
    End Sub

    ''' <summary>
    ''' These are the same reset values that a close on a visible form sets.
    ''' </summary>
    Private Sub btn_annulla_Click(sender As System.Object, e As System.EventArgs) Handles btn_annulla.Click
        P_codid = 0
        P_nome = "ANNULLA"
        P_descri = ""
        P_tel = False
        P_mail = False
        P_posta = False
        P_facebook = False
        P_twitter = False
        P_promidmail = 0
        Me.Hide()
    End Sub

    ''' <summary>
    ''' The dialog hands its result back with Hide. Windows then ends ShowDialog with Cancel and enables
    ''' the caller's windows again; Mono does the latter only for a dialog closed with a DialogResult.
    ''' </summary>
    Private Sub instbpromo_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' Only a hidden modal form with no result yet is changed, so a DialogResult set elsewhere
        ' is kept.
        If Not Me.Visible AndAlso Me.Modal AndAlso Me.DialogResult = DialogResult.None Then Me.DialogResult = DialogResult.Cancel
    End Sub
End Class
