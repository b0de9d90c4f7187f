' Stand-in mail server for tries and tests of the e-mail jobs: accepts SMTP and serves POP3 on
' 127.0.0.1, without SSL, taking any credentials. Each message is kept, as its DATA was sent,
' once per recipient in <folder>/<recipient address lower-cased>/; the POP3 mailbox is the USER
' name. Usage: mono MailServer.exe <smtpPort> <pop3Port> <folder>
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

Module MailServer
    Private Folder As String
    ' One byte to one character and back, so that a message's bytes are kept as they came.
    Private ReadOnly Bytes As Encoding = Encoding.GetEncoding(28591)
    Private Counter As Integer

    Sub Main(ByVal args As String())
        Folder = Path.GetFullPath(args(2))
        Directory.CreateDirectory(Folder)
        Dim smtp As New TcpListener(IPAddress.Loopback, CInt(args(0)))
        Dim pop3 As New TcpListener(IPAddress.Loopback, CInt(args(1)))
        smtp.Start()
        pop3.Start()
        Console.WriteLine("MailServer: SMTP on 127.0.0.1:" & args(0) & ", POP3 on 127.0.0.1:" & args(1) & ", messages in " & Folder)
        Dim pop3Thread As New Thread(Sub() Accept(pop3, AddressOf Pop3Session))
        pop3Thread.Start()
        Accept(smtp, AddressOf SmtpSession)
    End Sub

    ' Serves each connection on a thread of its own.
    Private Sub Accept(ByVal listener As TcpListener, ByVal session As Action(Of StreamReader, StreamWriter))
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            Dim worker As New Thread(
                Sub()
                    Try
                        Using client
                            Dim stream As NetworkStream = client.GetStream()
                            Dim writer As New StreamWriter(stream, Bytes) With {.NewLine = vbCrLf, .AutoFlush = True}
                            session(New StreamReader(stream, Bytes), writer)
                        End Using
                    Catch ex As IOException
                        ' The client went away.
                    End Try
                End Sub)
            worker.IsBackground = True
            worker.Start()
        Loop
    End Sub

    ' Splits a command line into its upper-cased verb and the rest.
    Private Function Verb(ByVal line As String, ByRef rest As String) As String
        Dim space As Integer = line.IndexOf(" "c)
        rest = If(space < 0, "", line.Substring(space + 1).Trim())
        Return If(space < 0, line, line.Substring(0, space)).ToUpperInvariant()
    End Function

    ' The address of "FROM:<a@b>" or "TO:<a@b>", lower-cased.
    Private Function Address(ByVal arg As String) As String
        Dim open As Integer = arg.IndexOf("<"c)
        Dim close As Integer = arg.IndexOf(">"c)
        If open >= 0 AndAlso close > open Then Return arg.Substring(open + 1, close - open - 1).Trim().ToLowerInvariant()
        Return arg.Substring(arg.IndexOf(":"c) + 1).Trim().Split(" "c)(0).ToLowerInvariant()
    End Function

    Private Sub SmtpSession(ByVal r As StreamReader, ByVal w As StreamWriter)
        Dim from As String = Nothing
        Dim recipients As New List(Of String)
        Dim arg As String = Nothing
        w.WriteLine("220 localhost ESMTP ready")
        Do
            Dim line As String = r.ReadLine()
            If line Is Nothing Then Return
            Select Case Verb(line, arg)
                Case "EHLO"
                    w.WriteLine("250-localhost")
                    w.WriteLine("250-AUTH LOGIN PLAIN")
                    w.WriteLine("250 8BITMIME")
                Case "HELO"
                    w.WriteLine("250 localhost")
                Case "AUTH"
                    ' Any credentials pass; a part not sent with the command is asked for.
                    Dim parts As String() = arg.Split(" "c)
                    Select Case parts(0).ToUpperInvariant()
                        Case "PLAIN"
                            If parts.Length = 1 Then w.WriteLine("334 ") : r.ReadLine()
                        Case "LOGIN"
                            If parts.Length = 1 Then w.WriteLine("334 VXNlcm5hbWU6") : r.ReadLine()
                            w.WriteLine("334 UGFzc3dvcmQ6")
                            r.ReadLine()
                        Case Else
                            w.WriteLine("504 Unrecognized authentication type")
                            Continue Do
                    End Select
                    w.WriteLine("235 Authentication successful")
                Case "MAIL"
                    from = Address(arg)
                    recipients.Clear()
                    w.WriteLine("250 OK")
                Case "RCPT"
                    If from Is Nothing Then
                        w.WriteLine("503 MAIL first")
                    Else
                        recipients.Add(Address(arg))
                        w.WriteLine("250 OK")
                    End If
                Case "DATA"
                    If recipients.Count = 0 Then
                        w.WriteLine("503 RCPT first")
                        Continue Do
                    End If
                    w.WriteLine("354 End data with <CR><LF>.<CR><LF>")
                    Dim text As New StringBuilder()
                    Do
                        line = r.ReadLine()
                        If line Is Nothing Then Return
                        If line = "." Then Exit Do
                        If line.StartsWith(".") Then line = line.Substring(1)
                        text.Append(line).Append(vbCrLf)
                    Loop
                    For Each recipient As String In recipients
                        Store(recipient, text.ToString())
                    Next
                    from = Nothing
                    recipients.Clear()
                    w.WriteLine("250 OK message accepted")
                Case "RSET"
                    from = Nothing
                    recipients.Clear()
                    w.WriteLine("250 OK")
                Case "NOOP"
                    w.WriteLine("250 OK")
                Case "QUIT"
                    w.WriteLine("221 Bye")
                    Return
                Case Else
                    w.WriteLine("502 Command not implemented")
            End Select
        Loop
    End Sub

    ' Writes a message into the recipient's folder under a name that sorts in arrival order.
    Private Sub Store(ByVal recipient As String, ByVal text As String)
        Dim box As String = Path.Combine(Folder, recipient)
        Directory.CreateDirectory(box)
        Dim name As String = DateTime.UtcNow.Ticks.ToString("D19") & "-" & Interlocked.Increment(Counter).ToString("D6")
        File.WriteAllText(Path.Combine(box, name & ".tmp"), text, Bytes)
        File.Move(Path.Combine(box, name & ".tmp"), Path.Combine(box, name & ".eml"))
    End Sub

    Private Sub Pop3Session(ByVal r As StreamReader, ByVal w As StreamWriter)
        Dim user As String = Nothing
        Dim messages As String() = Nothing
        Dim deleted As New HashSet(Of Integer)
        Dim arg As String = Nothing
        w.WriteLine("+OK POP3 ready")
        Do
            Dim line As String = r.ReadLine()
            If line Is Nothing Then Return
            Dim command As String = Verb(line, arg)
            If command = "QUIT" Then
                For Each i As Integer In deleted
                    File.Delete(messages(i))
                Next
                w.WriteLine("+OK Bye")
                Return
            ElseIf messages Is Nothing Then
                ' Before the mailbox is open only USER and PASS are served; any password passes.
                If command = "USER" AndAlso arg <> "" Then
                    user = arg.ToLowerInvariant()
                    w.WriteLine("+OK")
                ElseIf command = "PASS" AndAlso user IsNot Nothing Then
                    Dim box As String = Path.Combine(Folder, user)
                    ' Unlike RFC 1939, where the server takes an exclusive lock on the maildrop
                    ' for the session, this stub locks nothing: two sessions of one user list the
                    ' same files, and each deletes its marked files at QUIT.
                    messages = If(Directory.Exists(box), Directory.GetFiles(box, "*.eml"), New String() {})
                    Array.Sort(messages, StringComparer.Ordinal)
                    w.WriteLine("+OK " & messages.Length & " messages")
                Else
                    w.WriteLine("-ERR USER and PASS first")
                End If
                Continue Do
            End If
            ' The message a command names (1-based), or -1 when it is missing or deleted.
            Dim n As Integer
            If Not Integer.TryParse(arg.Split(" "c)(0), n) OrElse n < 1 OrElse n > messages.Length OrElse deleted.Contains(n - 1) Then n = 0
            n -= 1
            If arg <> "" AndAlso n < 0 Then
                w.WriteLine("-ERR no such message")
                Continue Do
            End If
            Select Case command
                Case "STAT"
                    Dim count As Integer = 0, size As Long = 0
                    For i As Integer = 0 To messages.Length - 1
                        If Not deleted.Contains(i) Then count += 1 : size += New FileInfo(messages(i)).Length
                    Next
                    w.WriteLine("+OK " & count & " " & size)
                Case "LIST", "UIDL"
                    If arg <> "" Then
                        w.WriteLine("+OK " & Listing(command, n, messages))
                    Else
                        w.WriteLine("+OK")
                        For i As Integer = 0 To messages.Length - 1
                            If Not deleted.Contains(i) Then w.WriteLine(Listing(command, i, messages))
                        Next
                        w.WriteLine(".")
                    End If
                Case "RETR", "TOP"
                    If n < 0 Then w.WriteLine("-ERR no such message") : Continue Do
                    Dim lines As String() = File.ReadAllText(messages(n), Bytes).Split(New String() {vbCrLf}, StringSplitOptions.None)
                    Dim last As Integer = lines.Length - 2
                    Dim bodyLines As Integer
                    If command = "TOP" Then
                        If Not Integer.TryParse(arg.Split(" "c).Last(), bodyLines) OrElse arg.IndexOf(" "c) < 0 Then
                            w.WriteLine("-ERR TOP needs a message and a line count")
                            Continue Do
                        End If
                        last = Array.IndexOf(lines, "")
                        last = If(last < 0, lines.Length - 2, Math.Min(last + bodyLines, lines.Length - 2))
                    End If
                    w.WriteLine("+OK " & New FileInfo(messages(n)).Length & " octets")
                    For i As Integer = 0 To last
                        w.WriteLine(If(lines(i).StartsWith("."), "." & lines(i), lines(i)))
                    Next
                    w.WriteLine(".")
                Case "DELE"
                    If n < 0 Then w.WriteLine("-ERR no such message") : Continue Do
                    deleted.Add(n)
                    w.WriteLine("+OK marked for deletion")
                Case "NOOP"
                    w.WriteLine("+OK")
                Case "RSET"
                    deleted.Clear()
                    w.WriteLine("+OK")
                Case Else
                    w.WriteLine("-ERR command not implemented")
            End Select
        Loop
    End Sub

    ' One line of LIST (number and size) or UIDL (number and the file's name).
    Private Function Listing(ByVal command As String, ByVal i As Integer, ByVal messages As String()) As String
        If command = "LIST" Then Return (i + 1) & " " & New FileInfo(messages(i)).Length
        Return (i + 1) & " " & Path.GetFileNameWithoutExtension(messages(i))
    End Function
End Module
