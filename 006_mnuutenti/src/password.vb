Imports System.Windows.Forms
Public Class password

    ''' <summary>
    ''' The caller must set both fields before the form loads, because Load reads them to pick the
    ''' company and the user row.
    ''' </summary>
    Public AZI_User, AZI_Codice As String

    ''' <summary>
    ''' The order is kept as written: G_azi is assigned before assegnadir() runs, and G_dir is read
    ''' only after it, to build the database path.
    ''' </summary>
    Private Sub utenti_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        G_azi = AZI_Codice
        assegnadir()
        ' The connection string is replaced at runtime before Fill, so the adapter opens CRMDB.MDB
        ' inside G_dir rather than the designer's path.
        UTENTITableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=<DB_PASSWORD>"
        ' The whole UTENTI table is loaded, and the binding filter then narrows the view to one
        ' user.
        UTENTITableAdapter.Fill(Me.UtentiDS.UTENTI)
        ' Spaces are trimmed and single quotes are doubled, so the user "O'Neil " becomes the
        ' filter (UT_NOME='O''Neil') and the quote cannot end the literal.
        UTENTIBindingSource1.Filter = "(UT_NOME='" & Replace(Trim(AZI_User), "'", "''") & "')"
    End Sub

    Private Sub btn_SALVA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_SALVA.Click
        ' A mismatch stops the save before anything is written to the row or the database.
        If editUTPASSWORD.Text <> confpass.Text Then
            lbl_image.Text = "Errore"
            lbl_image.ForeColor = Color.Red
            Exit Sub
        End If
        ' Mono's EndEdit, unlike .NET's, doesn't first write the bound controls into the row.
        For Each b As Binding In UTENTIBindingSource1.CurrencyManager.Bindings
            b.WriteValue()
        Next
        ' EndEdit commits the current row, Update sends the changed rows to the database, and
        ' AcceptChanges then marks the dataset as unchanged.
        UTENTIBindingSource1.EndEdit()
        UTENTITableAdapter.Update(Me.UtentiDS.UTENTI)
        UtentiDS.AcceptChanges()
    End Sub

    Private Sub editUTPASSWORD_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editUTPASSWORD.Enter
        editUTPASSWORD.BackColor = Color.Yellow
    End Sub

    Private Sub editUTPASSWORD_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editUTPASSWORD.Leave
        editUTPASSWORD.BackColor = Color.Gainsboro
    End Sub

    ''' <summary>
    ''' This handler and confpass_TextChanged run the same comparison, so the label is right
    ''' whichever field changes; when both fields are empty they match and the label shows "Ok".
    ''' </summary>
    Private Sub editUTPASSWORD_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editUTPASSWORD.TextChanged
        If editUTPASSWORD.Text <> confpass.Text Then
            lbl_image.Text = "Errore"
            lbl_image.ForeColor = Color.Red
        Else
            lbl_image.Text = "Ok"
            lbl_image.ForeColor = Color.Green
        End If
    End Sub

    Private Sub confpass_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles confpass.Enter
        confpass.BackColor = Color.Yellow
    End Sub

    Private Sub confpass_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles confpass.Leave
        confpass.BackColor = Color.Gainsboro
    End Sub

    Private Sub confpass_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles confpass.TextChanged
        If confpass.Text <> editUTPASSWORD.Text Then
            lbl_image.Text = "Errore"
            lbl_image.ForeColor = Color.Red
        Else
            lbl_image.Text = "Ok"
            lbl_image.ForeColor = Color.Green
        End If
    End Sub

    Private Sub btn_help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_help.Click
        ' Opens the password topic of the compiled HTML help file, using the form's Parent as the
        ' owner.
        Help.ShowHelp(Me.Parent, "c:\brinebex.net\Help\gs_crm.chm", "password.html")
    End Sub

End Class
