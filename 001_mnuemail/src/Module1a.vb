Module Module1a
    Public Percorso As String
    'Variabili GLOBALI REPERITE ALL'AVVIO
    Public G_dir As String
    Public G_ann As String
    Public G_ann1 As String
    Public G_azi As String
    Public G_rag As String
    Public G_SMTP As String
    Public G_Email As String
    Public G_pop3 As String

    ''' <summary>
    ''' G_azi must be set first; if no row matches, G_SMTP, G_Email and G_pop3 keep their previous
    ''' values.
    ''' </summary>
    Sub assegnadir()
        G_dir = "c:\gea.net\arc\" + G_azi
        Percorso = "c:\gea.net\arc"
        Dim db As DAO.Database = UpgradeSupport.DAODBEngine_definst.OpenDatabase(Percorso & "\AZIENDE.MDB")
        Dim rs As DAO.Recordset = db.OpenRecordset("AZIENDE")
        rs.MoveFirst()
        Do While Not (rs.NoMatch Or rs.EOF)
            If rs.Fields("AZCOD").Value = G_azi Then
                ' A Null field cannot be assigned to a String, so it becomes an empty string.
                Try
                    G_SMTP = rs.Fields("AZSMTP").Value
                Catch ex As Exception
                    G_SMTP = ""
                End Try
                Try
                    G_Email = rs.Fields("AZEMAIL").Value
                Catch ex As Exception
                    G_Email = ""
                End Try
                Try
                    G_pop3 = rs.Fields("AZPOP3").Value
                Catch ex As Exception
                    G_pop3 = ""
                End Try
                ' Only the first row with a matching code is read.
                Exit Do
            End If
            rs.MoveNext()
        Loop
        rs.Close()
        db.Close()
    End Sub

End Module
