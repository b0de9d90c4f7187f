''' <summary>
''' Shows the promotions of the TB_PROMO table in a grid and hands the chosen row back to the caller
''' through the public P_ fields. AZI_codice must be set before the form loads, because Load copies
''' it into G_azi before the database path is built. Load resets the fields to a cancelled state. OK
''' or a double-click copies the selected row into the fields and closes the form. Annulla, or
''' closing the window any other way, leaves P_nome as "ANNULLA".
''' </summary>
Public Class Dia_promozioni

    Public P_codid As Integer
    Public P_nome As String = "ANNULLA"
    Public P_descri As String
    Public P_tel, P_mail, P_posta, P_facebook, P_twitter As Boolean
    Public P_promidmail As Integer

    Public AZI_codice As String
    Public AZI_user As String

    Private Sub Dia_promozioni_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Runs on every way out (OK, double-click, Annulla or the window's close box), so the
        ' connection is closed whichever path ends the dialog.
        TB_PROMOTableAdapter.Connection.Close()
    End Sub


    Private Sub Dia_fascia_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' G_azi is set before assegnadir runs, and G_dir is read only after it, so this order must
        ' be kept.
        G_azi = AZI_codice
        assegnadir()


        TB_PROMOTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=<database-password>"
        TB_PROMOTableAdapter.Fill(Me.TBpromo_DS.TB_PROMO)

        ' P_facebook, P_twitter and P_promidmail are not reset here, so they keep any values from
        ' an earlier use of this form instance.
        P_codid = 0
        P_nome = "ANNULLA"
        P_descri = ""
        P_tel = False
        P_mail = False
        P_posta = False
    End Sub

    Private Sub btn_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ok.Click
        Dim riga As Integer
        Try
            ' CurrentCell is Nothing when the grid has no rows or no selected cell; the exception
            ' this throws is caught and turned into -1.
            riga = grd_promo.CurrentCell.RowIndex
        Catch ex As Exception
            riga = -1
        End Try


        If riga < 0 Then
            MsgBox("Riga non selezionate")
            Return
        End If
        ' Mono looks a column up by its exact name, so the designer names this column "ID" too.
        P_codid = grd_promo.Item("ID", riga).Value
        ' A null name gives an empty P_nome, so the caller does not see a cancel.
        P_nome = ""
        If Not IsDBNull(grd_promo.Item("PROMNOME", riga).Value) Then
            P_nome = Trim(grd_promo.Item("PROMNOME", riga).Value)
        End If
        If Not IsDBNull(grd_promo.Item("PROMDESCRI", riga).Value) Then
            P_descri = Trim(grd_promo.Item("PROMDESCRI", riga).Value)
        End If
        ' Each channel flag is True only when the cell equals True; False, for example, gives
        ' False.
        If grd_promo.Item("PROMTEL", riga).Value <> True Then
            P_tel = False
        Else
            P_tel = True
        End If
        If grd_promo.Item("PROMFB", riga).Value <> True Then
            P_facebook = False
        Else
            P_facebook = True
        End If
        If grd_promo.Item("PROMTW", riga).Value <> True Then
            P_twitter = False
        Else
            P_twitter = True
        End If
        If grd_promo.Item("PROMMAIL", riga).Value <> True Then
            P_mail = False
        Else
            P_mail = True
        End If
        If grd_promo.Item("PROMPOSTA", riga).Value <> True Then
            P_posta = False
        Else
            P_posta = True
        End If


        ' A null mail id becomes 0.
        If Not IsDBNull(grd_promo.Item("PROMIDMAIL", riga).Value) Then
            P_promidmail = grd_promo.Item("PROMIDMAIL", riga).Value
        Else
            P_promidmail = 0
        End If
        Close()
    End Sub

    Private Sub grd_agenti_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grd_promo.CellContentClick

    End Sub

    ''' <summary>
    ''' Does the same work as btn_ok_Click, so a change to how a row is read must be made in both
    ''' handlers.
    ''' </summary>
    Private Sub grd_agenti_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grd_promo.DoubleClick
        Dim riga As Integer
        Try
            riga = grd_promo.CurrentCell.RowIndex
        Catch ex As Exception
            riga = -1
        End Try


        If riga < 0 Then
            MsgBox("Riga non selezionate")
            Return
        End If
        P_codid = grd_promo.Item("ID", riga).Value
        P_nome = ""
        If Not IsDBNull(grd_promo.Item("PROMNOME", riga).Value) Then
            P_nome = Trim(grd_promo.Item("PROMNOME", riga).Value)
        End If
        If Not IsDBNull(grd_promo.Item("PROMDESCRI", riga).Value) Then
            P_descri = Trim(grd_promo.Item("PROMDESCRI", riga).Value)
        End If
        If grd_promo.Item("PROMTEL", riga).Value <> True Then
            P_tel = False
        Else
            P_tel = True
        End If
        If grd_promo.Item("PROMFB", riga).Value <> True Then
            P_facebook = False
        Else
            P_facebook = True
        End If
        If grd_promo.Item("PROMTW", riga).Value <> True Then
            P_twitter = False
        Else
            P_twitter = True
        End If
        If grd_promo.Item("PROMMAIL", riga).Value <> True Then
            P_mail = False
        Else
            P_mail = True
        End If
        If grd_promo.Item("PROMPOSTA", riga).Value <> True Then
            P_posta = False
        Else
            P_posta = True
        End If

        If Not IsDBNull(grd_promo.Item("PROMIDMAIL", riga).Value) Then
            P_promidmail = grd_promo.Item("PROMIDMAIL", riga).Value
        Else
            P_promidmail = 0
        End If


        Close()
    End Sub

    Private Sub btn_annulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_annulla.Click
        ' Restores the cancel marker, while the other fields keep the values Load gave them.
        P_nome = "ANNULLA"
        Close()
    End Sub
End Class
