Imports System.IO
Imports System.Net.Sockets
Imports System.Text
Imports System.Text.RegularExpressions

''' <summary>
''' The POP3 client of GS_Email: connect opens the mailbox of an account, GetMessage reads one
''' message as the server keeps it (without deleting it), CreateFromText takes out the fields that
''' gs_mail_file shows, and Quit ends the session. Only one session is open at a time.
''' </summary>
Module POP3Message1
    ' The reason of the last failure, shown by the callers when connect returns -1.
    Public errMessage As String = ""
    Private client As TcpClient
    Private reader As StreamReader
    Private writer As StreamWriter
    ' One byte to one character, so that a message's bytes come through as they were sent.
    Private ReadOnly Bytes As Encoding = Encoding.GetEncoding(28591)

    ''' <summary>
    ''' A message's headers, their encoded words decoded, and its text: the HTML part (else the first
    ''' text part) of a multipart message, base64 decoded. Quoted-printable text is left as it came,
    ''' since the callers decode it themselves.
    ''' </summary>
    Public Class Message
        Public _From As String = ""
        Public _To As String = ""
        Public _Subject As String = ""
        Public _Date As String = ""
        Public _Body As String = ""
    End Class

    ''' <summary>
    ''' Logs in with USER and PASS and returns the number of messages in the mailbox, or -1 with
    ''' errMessage set when the server can't be reached or refuses the login.
    ''' </summary>
    Public Function connect(ByVal server As String, ByVal port As Integer, ByVal user As String, ByVal password As String) As Integer
        Quit()
        errMessage = ""
        Try
            client = New TcpClient(server, port)
            client.ReceiveTimeout = 60000
            reader = New StreamReader(client.GetStream(), Bytes)
            writer = New StreamWriter(client.GetStream(), Bytes) With {.NewLine = vbCrLf, .AutoFlush = True}
            Risposta()
            Comando("USER " & user)
            Comando("PASS " & password)
            Return CInt(Comando("STAT").Split(" "c)(1))
        Catch ex As Exception
            errMessage = ex.Message
            Quit()
            Return -1
        End Try
    End Function

    ''' <summary>
    ''' The whole text of message i (1 to the count connect returned), or "" when the server
    ''' doesn't give it.
    ''' </summary>
    Public Function GetMessage(ByVal i As Integer) As String
        Try
            Comando("RETR " & i)
            Dim testo As New StringBuilder()
            Do
                Dim riga As String = reader.ReadLine()
                If riga Is Nothing OrElse riga = "." Then Exit Do
                If riga.StartsWith(".") Then riga = riga.Substring(1)
                testo.Append(riga).Append(vbCrLf)
            Loop
            Return testo.ToString()
        Catch ex As Exception
            errMessage = ex.Message
            Return ""
        End Try
    End Function

    ''' <summary>Ends the session; does nothing when none is open.</summary>
    Public Sub Quit()
        If client Is Nothing Then Exit Sub
        Try
            If client.Connected Then Comando("QUIT")
        Catch ex As Exception
        End Try
        client.Close()
        client = Nothing
    End Sub

    Public Function CreateFromText(ByVal text As String) As Message
        Dim msg As New Message
        Dim headers As Dictionary(Of String, String) = Nothing
        Dim body As String = Parte(text, headers)
        If headers.ContainsKey("from") Then msg._From = Parole(headers("from"))
        If headers.ContainsKey("to") Then msg._To = Parole(headers("to"))
        If headers.ContainsKey("subject") Then msg._Subject = Parole(headers("subject"))
        If headers.ContainsKey("date") Then msg._Date = headers("date")
        msg._Body = Testo(headers, body).TrimEnd(ControlChars.Cr, ControlChars.Lf)
        Return msg
    End Function

    ' Sends a command and returns the server's answer; an -ERR answer is thrown.
    Private Function Comando(ByVal riga As String) As String
        writer.WriteLine(riga)
        Return Risposta()
    End Function

    Private Function Risposta() As String
        Dim riga As String = reader.ReadLine()
        If riga Is Nothing Then Throw New IOException("Connessione chiusa dal server")
        If Not riga.StartsWith("+OK") Then Throw New IOException(riga)
        Return riga
    End Function

    ' Splits a message or a MIME part into its headers (names lower-cased, folded lines joined) and
    ' returns its body.
    Private Function Parte(ByVal text As String, ByRef headers As Dictionary(Of String, String)) As String
        headers = New Dictionary(Of String, String)
        Dim fine As Integer = text.IndexOf(vbCrLf & vbCrLf)
        Dim testata As String = If(fine < 0, text, text.Substring(0, fine))
        Dim nome As String = Nothing
        For Each riga As String In testata.Split(New String() {vbCrLf}, StringSplitOptions.None)
            If (riga.StartsWith(" ") OrElse riga.StartsWith(vbTab)) AndAlso nome IsNot Nothing Then
                headers(nome) &= " " & riga.Trim()
            ElseIf riga.IndexOf(":"c) > 0 Then
                nome = riga.Substring(0, riga.IndexOf(":"c)).Trim().ToLowerInvariant()
                headers(nome) = riga.Substring(riga.IndexOf(":"c) + 1).Trim()
            End If
        Next
        Return If(fine < 0, "", text.Substring(fine + 4))
    End Function

    ' The text of a message or part: a multipart gives the text of its HTML part, else of its first
    ' text part; base64 is decoded and the bytes are read in the part's charset.
    Private Function Testo(ByVal headers As Dictionary(Of String, String), ByVal body As String) As String
        Dim tipo As New System.Net.Mime.ContentType(If(headers.ContainsKey("content-type"), headers("content-type"), "text/plain"))
        If tipo.MediaType.StartsWith("multipart/") AndAlso tipo.Boundary IsNot Nothing Then
            Dim trovato As String = Nothing
            For Each pezzo As String In body.Split(New String() {"--" & tipo.Boundary}, StringSplitOptions.None)
                If pezzo.StartsWith("--") OrElse Not pezzo.StartsWith(vbCrLf) Then Continue For
                Dim h As Dictionary(Of String, String) = Nothing
                Dim b As String = Parte(pezzo.Substring(2), h)
                Dim t As String = If(h.ContainsKey("content-type"), h("content-type").ToLowerInvariant(), "text/plain")
                If h.ContainsKey("content-disposition") AndAlso h("content-disposition").ToLowerInvariant().StartsWith("attachment") Then Continue For
                If t.StartsWith("text/html") OrElse t.StartsWith("multipart/") Then Return Testo(h, b)
                If trovato Is Nothing AndAlso t.StartsWith("text/") Then trovato = Testo(h, b)
            Next
            Return If(trovato, "")
        End If
        Dim dati As Byte() = Bytes.GetBytes(body)
        If headers.ContainsKey("content-transfer-encoding") AndAlso headers("content-transfer-encoding").Trim().ToLowerInvariant() = "base64" Then
            dati = Convert.FromBase64String(body.Replace(vbCrLf, ""))
        End If
        Return Codifica(tipo.CharSet).GetString(dati)
    End Function

    ' Decodes the encoded words (=?charset?B?...?= or =?charset?Q?...?=) of a header.
    Private Function Parole(ByVal valore As String) As String
        valore = Regex.Replace(valore, "(\?=)\s+(=\?)", "$1$2")
        Return Regex.Replace(valore, "=\?([^?]+)\?([BbQq])\?([^?]*)\?=",
            Function(m As Match)
                Dim dati As Byte()
                If m.Groups(2).Value.ToUpperInvariant() = "B" Then
                    dati = Convert.FromBase64String(m.Groups(3).Value)
                Else
                    Dim q As String = Regex.Replace(m.Groups(3).Value.Replace("_", " "), "=([0-9A-Fa-f]{2})",
                                                    Function(x As Match) ChrW(Convert.ToInt32(x.Groups(1).Value, 16)).ToString())
                    dati = Bytes.GetBytes(q)
                End If
                Return Codifica(m.Groups(1).Value).GetString(dati)
            End Function)
    End Function

    Private Function Codifica(ByVal charset As String) As Encoding
        If charset Is Nothing Then Return Bytes
        Try
            Return Encoding.GetEncoding(charset)
        Catch ex As ArgumentException
            Return Bytes
        End Try
    End Function
End Module
