' Lets the user view, add, edit and delete rows of the AccountUt table, which holds mail account
' settings such as address, password, SMTP and POP3 servers and ports, and an SSL flag. Load reads
' the table through an OleDb adapter into a DataSet and a BindingSource, and the new and view
' buttons each reload it and bind the controls to the current row. Two flags hold the mode, new
' record or viewing, and each handler checks them first, so only one mode is active at a time.
' Save and delete push the DataSet back through a command builder, and leaving a mode unbinds the
' controls, blanks them and empties the DataSet.
Imports System.Data.OleDb

Public Class frmAccount

    Property G_user As String
    ''' <summary>
    ''' ds, da and bs are replaced on every reload, so bindings made earlier keep pointing at the
    ''' old BindingSource until libera_campi removes them.
    ''' </summary>
    Dim ds As DataSet = New DataSet
    Dim da As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter
    Dim bs As BindingSource = New BindingSource
    ''' <summary>
    ''' View mode and new-record mode; the handlers keep them from both being True.
    ''' </summary>
    Dim G_emlvis As Boolean
    Dim G_emlnew As Boolean

    ''' <summary>
    ''' Set by the caller before the form loads; Load copies AZI_codice into G_azi and shows
    ''' AZI_user.
    ''' </summary>
    Public AZI_user As String
    Public AZI_codice As String

    Private Sub frmAccount_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
    End Sub

    Private Sub frmAccount_Load(ByVal sender As System.Object, _
              ByVal e As System.EventArgs) Handles MyBase.Load

        ' G_azi, assegnadir and connettiDb run before Conn is given to the adapter below.
        G_azi = AZI_codice
        assegnadir()
        connettiDb()
        lbl_utente.Text = AZI_user

        G_emlnew = False
        G_emlvis = False

        ' The table is loaded here but no control is bound yet, so the navigation buttons move bs
        ' while the fields stay empty.
        sql = "select * from AccountUt"
        ds = New DataSet("AccountUt")
        da = New OleDb.OleDbDataAdapter(sql, Conn)
        da.Fill(ds, "AccountUt")

        bs = New BindingSource()
        bs.DataSource = ds
        bs.DataMember = "AccountUt"

    End Sub
    ''' <summary>
    ''' Each call adds one binding per control property, and WinForms refuses a second binding on
    ''' the same property, so libera_campi must run before this is called again. The checkbox writes
    ''' to the row on every change; the other controls write on validation or through the WriteValue
    ''' loop in save.
    ''' </summary>
    Private Sub binda_campi()

        txtEmail.DataBindings.Add("text", bs, "AccountC")
        txtPass.DataBindings.Add("text", bs, "Password1")
        txtNomeVis.DataBindings.Add("Text", bs, "NomeVis")
        txtsmtp.DataBindings.Add("Text", bs, "SMTP1")
        txtPsmtp.DataBindings.Add("Text", bs, "Psmtp")
        txtPOP3.DataBindings.Add("Text", bs, "Pop3")
        txtPpop3.DataBindings.Add("Text", bs, "Ppop3")
        chksslS.DataBindings.Add("Checked", bs, "sslS", True, DataSourceUpdateMode.OnPropertyChanged)
        lbl_utente.DataBindings.Add("Text", bs, "Utente")
        editUTENTE2.DataBindings.Add("Text", bs, "UTENTE2")
        editPASSWORD2.DataBindings.Add("Text", bs, "PASSWORD2")
        editUTMAIL.DataBindings.Add("Text", bs, "UTMAIL")

    End Sub

    Private Sub libera_campi()

        txtEmail.DataBindings.Clear()
        txtPass.DataBindings.Clear()
        txtNomeVis.DataBindings.Clear()
        txtsmtp.DataBindings.Clear()
        txtPsmtp.DataBindings.Clear()
        chksslS.DataBindings.Clear()
        txtPOP3.DataBindings.Clear()
        txtPpop3.DataBindings.Clear()
        lbl_utente.DataBindings.Clear()
        editUTENTE2.DataBindings.Clear()
        editPASSWORD2.DataBindings.Clear()
        editUTMAIL.DataBindings.Clear()

    End Sub

    ''' <summary>
    ''' Runs after libera_campi, so blanking the controls, including the checkbox whose binding
    ''' writes on every change, leaves the table rows untouched.
    ''' </summary>
    Private Sub azzera_campi()

        txtEmail.Text = ""
        txtPass.Text = ""
        txtNomeVis.Text = ""
        txtsmtp.Text = ""
        txtPsmtp.Text = ""
        chksslS.Checked = False
        lblNavLocation.Text = ""
        txtPOP3.Text = ""
        txtPpop3.Text = ""
        lbl_utente.Text = AZI_user
        editUTENTE2.Text = ""
        editPASSWORD2.Text = ""
        editUTMAIL.Text = ""

    End Sub

    ''' <summary>
    ''' Position is zero-based, so the first of three rows reads "1 di 3"; with no rows Position is
    ''' -1 and the label reads "0 di 0".
    ''' </summary>
    Private Sub cmdPrimo_Click(ByVal sender As System.Object, _
          ByVal e As System.EventArgs) Handles btnNavFirst.Click
        bs.MoveFirst()
        lblNavLocation.Text = bs.Position + 1 & " di " & bs.Count.ToString
    End Sub
   
    Private Sub cmdPrec_Click(ByVal sender As System.Object, _
       ByVal e As System.EventArgs) Handles btnNavPrev.Click
        ' At the first row MovePrevious leaves the position unchanged, and MoveNext does the same
        ' at the last row.
        bs.MovePrevious()
        lblNavLocation.Text = bs.Position + 1 & " di " & bs.Count.ToString
    End Sub

    Private Sub cmdSucc_Click(ByVal sender As System.Object, _
       ByVal e As System.EventArgs) Handles btnNavNext.Click
        bs.MoveNext()
        lblNavLocation.Text = bs.Position + 1 & " di " & bs.Count.ToString
    End Sub

    Private Sub cmdUltimo_Click(ByVal sender As System.Object, _
         ByVal e As System.EventArgs) Handles btnLast.Click
        bs.MoveLast()
        lblNavLocation.Text = bs.Position + 1 & " di " & bs.Count.ToString
    End Sub

    Private Sub btn_nuovo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_nuovo.Click

        ' Viewing must be ended first; a second click while adding does nothing, so only one
        ' pending new row exists.
        If G_emlvis = True Then
            MsgBox("Fare fine visualizza per poter inserire nuovo account")
            Exit Sub
        End If

        If G_emlnew Then
            Exit Sub
        End If

        'REFRESH TABELLA DA AGGIUNGERE IN NUOVO
        sql = "select * from AccountUt"
        ds = New DataSet("AccountUt")
        da = New OleDb.OleDbDataAdapter(sql, Conn)
        da.Fill(ds, "AccountUt")

        bs = New BindingSource()
        bs.DataSource = ds
        bs.DataMember = "AccountUt"

        ' Binding before AddNew lets the controls follow the new row once the position is moved to
        ' it.
        binda_campi()
        bs.AddNew()
        bs.Position = bs.Count - 1 ' Mono's AddNew, unlike .NET's, leaves the position where it was.

        ' With 3 existing rows the new row sits at index 3 and the label shows 4, without the row
        ' count.
        lblNavLocation.Text = bs.Position + 1
        ' Default SMTP port typed into the bound field; the save loop writes it into the row.
        txtPsmtp.Text = "587"

        G_emlnew = True
        G_emlvis = False
        ' The label is bound to Utente, so this value reaches the new row's Utente when save
        ' writes each binding.
        lbl_utente.Text = AZI_user

    End Sub

    Private Sub btn_salva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_salva.Click

        ' Save needs an active mode; in view mode it stores edits to the current row.
        If Not G_emlnew And Not G_emlvis Then
            MsgBox("Fare Nuovo o Visualizza prima di salvare", MsgBoxStyle.Exclamation, "Attenzione")
            Exit Sub
        End If

        Dim salvato As Boolean = False
        Try
            ' Val reads leading digits, so "587" and "25x" pass as 587 and 25, while "abc" or an
            ' empty port gives 0 and is refused. And evaluates every part here.
            If Not txtEmail.Text = "" And Not txtsmtp.Text = "" And _
                                   Val(txtPsmtp.Text) > 0 Then

                ' Without the remember option the password is blanked before the write, so the row
                ' is stored with an empty Password1.
                If Not chkMemPass.Checked Then
                    txtPass.Text = ""
                End If


                ' Flipping Checked twice leaves the value as it was but raises a change each time,
                ' and the OnPropertyChanged binding then copies the final value into the row.
                If chksslS.Checked Then
                    chksslS.Checked = False
                    chksslS.Checked = True
                Else
                    chksslS.Checked = True
                    chksslS.Checked = False
                End If


                ' Mono's EndEdit, unlike .NET's, doesn't first write the bound controls into the row.
                For Each b As Binding In bs.CurrencyManager.Bindings
                    b.WriteValue()
                Next
                bs.EndEdit()

                ' The builder derives INSERT, UPDATE and DELETE from the adapter's select; Update
                ' then sends only rows whose state changed.
                cmdb = New OleDbCommandBuilder(da)
                da.Update(ds, "AccountUt")

                MsgBox("Account aggiornato!", , "Esito aggiornamento")
                salvato = True
            Else
                MsgBox("L'e-mail, il server SMTP e la porta SMTP sono obbligatori!", MsgBoxStyle.Exclamation, "Attenzione")
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Errore")
        End Try

        ' This runs only after a successful save. New-record mode ends here; after a failed check
        ' or an exception the new row stays so it can be corrected and saved again.
        If G_emlnew And salvato Then
            G_emlnew = False
            libera_campi()
            azzera_campi()
            ds.Clear()
        End If
    End Sub

    ''' <summary>
    ''' In new-record mode this cancels the insert; in view mode with rows it deletes the current
    ''' row after confirmation; otherwise it does nothing.
    ''' </summary>
    Private Sub btn_elimina_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_elimina.Click

        If G_emlnew = True Then
            G_emlnew = False
            ' CancelEdit drops the row added by AddNew, which was never sent to the database.
            bs.CancelEdit()
            libera_campi()
            azzera_campi()
            ds.Clear()
            MsgBox("Inserimento nuovo account annullato.", , "")
            Exit Sub
        End If

        Try
            If G_emlvis And bs.Count > 0 Then
                Dim result As Integer
                result = MsgBox("Eliminare l'account corrente?", _
                           MsgBoxStyle.Question Or MsgBoxStyle.YesNo, _
                          "Eliminazione")

                If result = vbYes Then
                    ' RemoveCurrent only marks the row deleted in the DataSet; the Update below
                    ' sends the DELETE.
                    bs.RemoveCurrent()
                    cmdb = New OleDbCommandBuilder(da)
                    da.Update(ds, "AccountUt")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Errore")
        End Try

    End Sub

    ''' <summary>
    ''' Toggles view mode: the first click reloads the table and binds the fields, the next unbinds
    ''' and blanks them.
    ''' </summary>
    Private Sub btn_visualizza_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_visualizza.Click
        If G_emlnew = True Then
            MsgBox("Fase inserimento iniziato. Fare annulla per visualizzare")
            Exit Sub
        End If

        If G_emlvis = False Then
            sql = "select * from AccountUt"
            ds = New DataSet("AccountUt")
            da = New OleDb.OleDbDataAdapter(sql, Conn)
            da.Fill(ds, "AccountUt")

            bs = New BindingSource()
            bs.DataSource = ds
            bs.DataMember = "AccountUt"

            G_emlvis = True
            G_emlnew = False

            binda_campi()
            lblNavLocation.Text = bs.Position + 1 & " di " & bs.Count.ToString
        Else
            G_emlvis = False
            libera_campi()
            azzera_campi()

            ' Rows are emptied but bs keeps pointing at ds, so navigating afterwards shows "0 di
            ' 0".
            ds.Clear()
        End If

    End Sub

    ''' <summary>
    ''' Each field turns yellow while focused and back to grey on leaving.
    ''' </summary>
    Private Sub txtEmail_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEmail.Enter
        txtEmail.BackColor = Color.Yellow
    End Sub

    Private Sub txtEmail_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEmail.Leave
        txtEmail.BackColor = Color.Gainsboro
    End Sub

    Private Sub txtPass_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPass.Enter
        txtPass.BackColor = Color.Yellow
    End Sub

    Private Sub txtPass_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPass.Leave
        txtPass.BackColor = Color.Gainsboro
    End Sub

    Private Sub txtNomeVis_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNomeVis.Enter
        txtNomeVis.BackColor = Color.Yellow
    End Sub

    Private Sub txtNomeVis_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNomeVis.Leave
        txtNomeVis.BackColor = Color.Gainsboro
    End Sub

    Private Sub txtsmtp_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtsmtp.Enter
        txtsmtp.BackColor = Color.Yellow
    End Sub

    Private Sub txtsmtp_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtsmtp.Leave
        txtsmtp.BackColor = Color.Gainsboro
    End Sub

    Private Sub txtPsmtp_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPsmtp.Enter
        txtPsmtp.BackColor = Color.Yellow
    End Sub

    Private Sub txtPsmtp_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPsmtp.Leave
        txtPsmtp.BackColor = Color.Gainsboro
    End Sub

    Private Sub txtPOP3_Enter(sender As System.Object, e As System.EventArgs) Handles txtPOP3.Enter
        txtPOP3.BackColor = Color.Yellow
    End Sub

    Private Sub txtPOP3_Leave(sender As System.Object, e As System.EventArgs) Handles txtPOP3.Leave
        txtPOP3.BackColor = Color.Gainsboro
    End Sub

    Private Sub txtPpop3_Enter(sender As System.Object, e As System.EventArgs) Handles txtPpop3.Enter
        txtPpop3.BackColor = Color.Yellow
    End Sub

    Private Sub txtPpop3_Leave(sender As System.Object, e As System.EventArgs) Handles txtPpop3.Leave
        txtPpop3.BackColor = Color.Gainsboro
    End Sub

    Private Sub editUTMAIL_Enter(sender As System.Object, e As System.EventArgs) Handles editUTMAIL.Enter
        editUTMAIL.BackColor = Color.Yellow
    End Sub

    Private Sub editUTMAIL_Leave(sender As System.Object, e As System.EventArgs) Handles editUTMAIL.Leave
        editUTMAIL.BackColor = Color.Gainsboro
    End Sub

    Private Sub btn_help_Click(sender As System.Object, e As System.EventArgs) Handles btn_help.Click
        ' Opens the account topic of the compiled help file.
        Help.ShowHelp(Me.Parent, "c:\brinebex.net\Help\gs_crm.chm", "account.html")
    End Sub
End Class
