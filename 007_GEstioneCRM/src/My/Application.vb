Namespace My

    ''' <summary>
    ''' The start of the program: GEstioneCRM &lt;company&gt; &lt;user&gt; &lt;password&gt;. It sets the globals that
    ''' CRM and its forms read and runs CRM as the main window; an unknown company or user, or a wrong
    ''' password, is refused before CRM opens.
    ''' </summary>
    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.GEstione_CRM.CRM
            ' Until CRM's Load (the licence check among it) has run, an exception that escapes it ends the
            ' program, as on Windows; Mono would hand it on and ask CRM to close, which the closing dialog can cancel.
            AddHandler System.Windows.Forms.Application.ThreadException, AddressOf ErroreAvvio
            AddHandler Me.MainForm.Load, Sub() RemoveHandler System.Windows.Forms.Application.ThreadException, AddressOf ErroreAvvio
        End Sub

        Private Sub ErroreAvvio(ByVal sender As Object, ByVal e As System.Threading.ThreadExceptionEventArgs)
            MsgBox(e.Exception.Message, MsgBoxStyle.Critical)
            End
        End Sub

        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As ApplicationServices.StartupEventArgs) Handles Me.Startup
            If e.CommandLine.Count < 3 Then
                MsgBox("Uso: GEstioneCRM <azienda> <utente> <password>", MsgBoxStyle.Exclamation)
                e.Cancel = True
                Exit Sub
            End If
            G_azi = e.CommandLine(0)
            AZI_User = e.CommandLine(1)
            assegnadir()

            Dim dbs As DAO.Database
            Dim TB As DAO.Recordset
            dbs = DAODBEngine_definst.OpenDatabase(Percorso & "\AZIENDE.MDB")
            TB = dbs.OpenRecordset("AZIENDE")
            Do While Not TB.EOF
                If TB.Fields("AZCOD").Value = G_azi Then
                    G_rag = TB.Fields("AZRAG").Value & ""
                    Exit Do
                End If
                TB.MoveNext()
            Loop
            e.Cancel = TB.EOF
            TB.Close()
            dbs.Close()
            If e.Cancel Then
                MsgBox("Azienda " & G_azi & " non presente", MsgBoxStyle.Exclamation)
                Exit Sub
            End If

            Dim qdf As DAO.QueryDef
            dbs = DAODBEngine_definst.OpenDatabase(G_dir & "\CRMDB.MDB", False, False, ";PWD=<db-password>")
            qdf = dbs.CreateQueryDef("", "PARAMETERS pNome Text ( 255 ); SELECT ALL * FROM UTENTI WHERE TRIM(UT_NOME)=pNome")
            qdf.Parameters("pNome").Value = Trim(AZI_User)
            TB = qdf.OpenRecordset()
            e.Cancel = TB.EOF OrElse Trim(TB.Fields("UT_PASSWORD").Value & "") <> e.CommandLine(2)
            TB.Close()
            dbs.Close()
            If e.Cancel Then MsgBox("Utente o password errati", MsgBoxStyle.Exclamation)
        End Sub

    End Class

End Namespace
