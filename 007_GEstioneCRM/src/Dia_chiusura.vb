' Closing dialog that lets the operator end the CRM program, ask for a backup or switch the
' computer off. The caller reads the choice from P_chiusura after the form hides. The end button
' looks up AZI_User in UTENTI in the company's CRMDB.MDB before ending the process. A private
' routine writes one log row per client to the same database.
Imports Microsoft.VisualBasic
Public Class Dia_chiusura
    ''' <summary>
    ''' Code of the chosen action, which the caller reads once the dialog hides.
    ''' </summary>
    Public P_chiusura As String
    Private Sub btn_torna_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_torna.Click
        Dim dbb As DAO.Database
        Dim rss As DAO.Recordset
        Dim qdf As DAO.QueryDef
        
        dbb = DAODBEngine_definst.OpenDatabase(Percorso & "\" & G_azi & "\CRMDB.MDB", False, False, ";PWD=PASSWORD_PLACEHOLDER")


        ' The user name is passed as a parameter and compared with a trimmed UT_NOME, so stored
        ' names with padding still match.
        qdf = dbb.CreateQueryDef("", "PARAMETERS pNome Text ( 255 ); SELECT ALL * FROM UTENTI WHERE TRIM(UT_NOME)=pNome")
        qdf.Parameters("pNome").Value = Trim(AZI_User)
        rss = qdf.OpenRecordset()
        End
        P_chiusura = "END"
    End Sub

    Private Sub btn_backup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_backup.Click

        P_chiusura = "BACKUP"
        ' Hiding keeps the form and P_chiusura alive for the caller to read.
        Me.Hide()

    End Sub

    Private Sub btn_spegni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_spegni.Click
        Dim ritorno As Integer
        ritorno = MsgBox("Spegnere il computer?", MsgBoxStyle.YesNo)
        ' Only a Yes answer runs the Windows shutdown, which forces programs closed with no delay.
        If ritorno = vbYes Then
            'spengo il pc
            Shell("shutdown /s /f /t 000", AppWinStyle.MinimizedFocus)

        Else
            Exit Sub
        End If
    End Sub
    Private Sub aggiorna()
        
        Dim conn As OleDb.OleDbConnection = New OleDb.OleDbConnection
        Dim c As OleDb.OleDbCommand = New OleDb.OleDbCommand
        Dim r As OleDb.OleDbCommand
        
        Dim clicod As String

        Dim codtip As New ArrayList
        Dim rs As OleDb.OleDbDataReader
        Dim str_sql, str_sql_1 As String

        Dim Lcli, Lrag As Integer
        Dim ragcli As String
        Dim dd, dd1 As Date
        Dim dataod As String

      
        conn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Percorso & "\" & G_azi & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=PASSWORD_PLACEHOLDER"
        Try
            conn.Open()
        Catch exc As Exception
            MsgBox(Err.Description)
            conn.Dispose()
            c.Dispose()
            Exit Sub

        End Try
        conn.InitializeLifetimeService()
        c.Connection = conn
        str_sql_1 = "SELECT ALL * FROM clienti ORDER BY codcli"
        r = New OleDb.OleDbCommand(str_sql_1, conn)
        rs = Nothing
        Try
        rs = r.ExecuteReader
        dd1 = Date.Today.ToShortDateString
        ' Takes characters 4-5, 1-2 and 7-10 of today's short date to turn dd/MM/yyyy text into
        ' the month/day/year form that a Jet # literal reads.
        dataod = Mid(dd1, 4, 2) & "/" & Mid(dd1, 1, 2) & "/" & Mid(dd1, 7, 4)
    
        Do While rs.Read = True
            Try
                ragcli = rs("ragcli")
            Catch exep As Exception
                ragcli = ""
            End Try
            Try
                clicod = Str(rs("codcli"))
      
            Catch exep As Exception
                clicod = ""
            End Try
            ragcli = Trim(ragcli)
            'trovo il numero massimo di caratteri
            Lcli = Len(clicod) + 4
            ragcli = Mid(ragcli, 1, 50 - Lcli)
            ragcli = Trim(clicod) & "-" & ragcli
            If Trim(ragcli) = "" Then
                ragcli = rs("codcli")
            Else
                ragcli = "X.:" & ragcli
            End If
            c.CommandText = "INSERT INTO log (log_utente,log_data,log_des) VALUES (?,#" & dataod & "#,?)"
            ' The command is reused for each client, so the old parameters are cleared first;
            ' OleDb binds the ? marks by position, so the user has to be added before the
            ' description.
            c.Parameters.Clear()
            c.Parameters.AddWithValue("@log_utente", "Operatore")
            c.Parameters.AddWithValue("@log_des", ragcli)
            c.ExecuteNonQuery()
        Loop
        MsgBox("Terminato")
        Finally
        c.Dispose()
        conn.Close()
        r.Dispose()
        If rs IsNot Nothing Then
            rs.Close()
            rs.Dispose()
        End If
        End Try

    End Sub

    ''' <summary>
    ''' The dialog hands its choice back with Hide. Windows then ends ShowDialog with Cancel and enables
    ''' the caller's windows again; Mono does the latter only for a dialog closed with a DialogResult.
    ''' </summary>
    Private Sub Dia_chiusura_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Me.Visible AndAlso Me.Modal AndAlso Me.DialogResult = DialogResult.None Then Me.DialogResult = DialogResult.Cancel
    End Sub
End Class
