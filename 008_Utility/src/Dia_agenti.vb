''' <summary>
''' Lets the user pick an agent from a grid filled from the AGENTI table of an Access database, and
''' returns the choice through public fields. The caller sets AZI_codice before showing the form.
''' Load uses it to locate the database and fill the grid. OK or a double-click copies the current
''' row's code and "surname name" into P_codage and P_agente, then closes. Cancel, or closing any
''' other way, leaves P_agente as "ANNULLA".
''' </summary>
Public Class Dia_agenti

    Public AZI_codice As String
    Public AZI_user As String
    Public P_codage As Integer
    ''' <summary>
    ''' "ANNULLA" is the sentinel the caller tests for "no agent chosen".
    ''' </summary>
    Public P_agente As String = "ANNULLA"

    Private Sub Dia_agenti_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        AGENTITableAdapter.Connection.Close()

    End Sub
    Private Sub Dia_agenti_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' G_azi is assigned before assegnadir runs, and the connection string reads G_dir only
        ' afterwards.
        G_azi = AZI_codice
        Call assegnadir()
        AGENTITableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;" & _
          "Data Source=" & G_dir & "\CRMDB.MDB;" & _
          "Persist Security Info=True;Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER"
        Me.AGENTITableAdapter.Fill(Me.AgentiDS.AGENTI)
        ' Resets the sentinel so that a reused form reports cancel unless a row is confirmed.
        P_agente = "ANNULLA"

    End Sub

    Private Sub btn_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ok.Click
        Dim indice As Integer
        Try
            ' With an empty grid CurrentCell is Nothing, so this throws, and the catch maps that
            ' to -1.
            indice = grd_agenti.CurrentCell.RowIndex

        Catch ex As Exception
            indice = -1
        End Try
        If indice < 0 Then
            MsgBox("Riga non selezionate")
            Exit Sub
        End If

        P_codage = grd_agenti("AGCODICE", indice).Value
        P_agente = ""
        If Not IsDBNull(grd_agenti("AGCOGNOME", indice).Value) Then P_agente = Trim(grd_agenti("AGCOGNOME", indice).Value)
        ' A surname of "Rossi " and a name of "Mario" give "Rossi Mario". A null surname gives "
        ' Mario".
        If Not IsDBNull(grd_agenti("AGNOME", indice).Value) Then P_agente = P_agente & " " & Trim(grd_agenti("AGNOME", indice).Value)
        Me.Close()
    End Sub

    Private Sub grd_agenti_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grd_agenti.CellContentClick

    End Sub

    Private Sub grd_agenti_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grd_agenti.DoubleClick

        Dim indice As Integer
        Try
            indice = grd_agenti.CurrentCell.RowIndex
        Catch ex As Exception
            indice = -1
        End Try
        If indice < 0 Then
            MsgBox("Riga non selezionate")
            Exit Sub
        End If

        P_codage = grd_agenti("AGCODICE", indice).Value
        P_agente = ""
        If Not IsDBNull(grd_agenti("AGCOGNOME", indice).Value) Then P_agente = Trim(grd_agenti("AGCOGNOME", indice).Value)
        If Not IsDBNull(grd_agenti("AGNOME", indice).Value) Then P_agente = P_agente & " " & Trim(grd_agenti("AGNOME", indice).Value)
        Me.Close()
    End Sub

    Private Sub btn_annulla_Click(sender As System.Object, e As System.EventArgs) Handles btn_annulla.Click
        ' Restores the sentinel in case a row was confirmed earlier.
        P_agente = "ANNULLA"
        Me.Close()
    End Sub
End Class
