''' <summary>
''' Activation dialog of the licence check (CRM.controllacopia): stores the activation key that the
''' user types in progcrm.ini through versione. P_attiva is True once a key is stored; whether the key
''' is valid is checked by controllacopia, not here.
''' </summary>
Public Class attivaprog

    Public P_attiva As Boolean

    Private Sub btn_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ok.Click
        Dim chiave As String = Trim(editCHIAVE.Text)
        If chiave = "" Then
            MsgBox("Inserire il codice di attivazione")
            Exit Sub
        End If
        Dim ver As New versione
        ver.keyupdate(chiave)
        ver.ActivationDate(Date.Today.ToShortDateString)
        ' Read back, so that a key the INI file did not take counts as not stored.
        P_attiva = (ver.leggi_activ = chiave)
        If Not P_attiva Then MsgBox("Impossibile registrare il codice di attivazione")
        Me.Close()
    End Sub

    Private Sub btn_annulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_annulla.Click
        P_attiva = False
        Me.Close()
    End Sub
End Class
