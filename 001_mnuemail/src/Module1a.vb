''' <summary>
''' Keeps startup settings in globals and shares one OleDb connection. assegnadir must run first: it
''' sets G_dir from G_azi and copies the SMTP, email and POP3 fields of the matching row in the
''' AZIENDE table into globals. connettiDb then opens Conn on CRMDB.MDB inside G_dir.
''' </summary>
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
    ' frmAccount's connection, its query text and the command builder of its adapter.
    Public Conn As OleDb.OleDbConnection
    Public sql As String
    Public cmdb As OleDb.OleDbCommandBuilder

    ' gs_mail_file imports both System.DateTime and DateAndTime, which each offer Today.
    Public ReadOnly Property Today As Date
        Get
            Return DateAndTime.Today
        End Get
    End Property

    ''' <summary>
    ''' Opens Conn on the company's CRMDB.MDB; assegnadir must have set G_dir first.
    ''' </summary>
    Sub connettiDb()
        ' Closing first keeps a repeated call from leaving the earlier connection open.
        If Conn IsNot Nothing Then Conn.Close()
        Conn = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\CRMDB.MDB;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
        Conn.Open()
    End Sub

    Sub assegnadir()
        ' With G_azi "01" this gives c:\gea.net\arc\01.
        G_dir = "c:\gea.net\arc\" + G_azi
        Percorso = "c:\gea.net\arc"
        Dim db As DAO.Database = UpgradeSupport.DAODBEngine_definst.OpenDatabase(Percorso & "\AZIENDE.MDB")
        Dim rs As DAO.Recordset = Nothing
        Try
        rs = db.OpenRecordset("AZIENDE")
        rs.MoveFirst()
        Do While Not (rs.NoMatch Or rs.EOF)
            ' The first matching row wins; if none matches, the three globals keep their earlier
            ' values.
            If rs.Fields("AZCOD").Value = G_azi Then
                ' Each field has its own Try, so one unreadable value, such as a Null, becomes ""
                ' without skipping the rest.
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
                Exit Do
            End If
            rs.MoveNext()
        Loop
        Finally
            ' rs stays Nothing if OpenRecordset throws, hence the check before closing.
            If rs IsNot Nothing Then rs.Close()
            db.Close()
        End Try
    End Sub

End Module
