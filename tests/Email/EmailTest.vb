Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection

''' <summary>
''' Base of the e-mail part's tests: the forms' components by name, the account of the seed user and
''' the stand-in mail server (stubs/MailServer) on two free ports, stopped at the end.
''' </summary>
Public MustInherit Class EmailTest
    Inherits CrmTest
    Implements IDisposable

    Protected Const Indirizzo As String = "io@example.com"
    Protected SmtpPort, Pop3Port As Integer
    Private _server As Process
    Private Shared ReadOnly Ports As New Random()

    ''' <summary>A component of a form that Ctl can't find among its controls: a menu item, a file dialog.</summary>
    Protected Shared Function Componente(ByVal f As Form, ByVal nome As String) As Object
        Return f.GetType().GetProperty(nome, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
    End Function

    ''' <summary>Raises a private event handler of a form, as the control it handles would.</summary>
    Protected Shared Sub Raise(ByVal f As Object, ByVal handler As String, ByVal e As EventArgs)
        f.GetType().GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, New Object() {f, e})
    End Sub

    ''' <summary>A port where nothing listens, below 32768: AccountUt keeps ports as 16-bit integers.</summary>
    Protected Shared Function FreePort() As Integer
        Do
            Dim port As Integer = Ports.Next(20000, 32000)
            Try
                Dim l As New TcpListener(IPAddress.Loopback, port)
                l.Start()
                l.Stop()
                Return port
            Catch ex As SocketException
            End Try
        Loop
    End Function

    ''' <summary>Starts the stand-in mail server (built by the solution) and waits till it listens.</summary>
    Protected Sub StartServer()
        SmtpPort = FreePort()
        Pop3Port = FreePort()
        Dim repo As String = Path.GetFullPath(Path.Combine(Path.GetDirectoryName(GetType(EmailTest).Assembly.Location), "..", "..", "..", ".."))
        Dim exe As String = Path.Combine(repo, "stubs", "MailServer", "bin", "Debug", "net48", "MailServer.exe")
        Dim psi As New ProcessStartInfo("mono", String.Format("""{0}"" {1} {2} ""{3}""", exe, SmtpPort, Pop3Port, Path.Combine(Root, "mail"))) With {
            .UseShellExecute = False, .RedirectStandardOutput = True}
        _server = Process.Start(psi)
        _server.StandardOutput.ReadLine()
    End Sub

    ''' <summary>The messages the server keeps for an address.</summary>
    Protected Function Held(ByVal address As String) As String()
        Dim box As String = Path.Combine(Root, "mail", address)
        Return If(Directory.Exists(box), Directory.GetFiles(box, "*.eml"), New String() {})
    End Function

    ''' <summary>An account of the seed user "admin" on the stand-in server.</summary>
    Protected Sub Account(ByVal address As String, ByVal name As String, Optional ByVal porta As Integer = 0)
        Exec(Crmdb, "INSERT INTO AccountUt (AccountC, Password1, NomeVis, SMTP1, Psmtp, Pop3, Ppop3, sslS, Utente, UTENTE2, PASSWORD2) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)",
             address, "pw", name, "127.0.0.1", SmtpPort, "127.0.0.1", If(porta = 0, Pop3Port, porta), False, "admin", address, "pw")
    End Sub

    Public Overloads Sub Dispose() Implements IDisposable.Dispose
        If _server IsNot Nothing Then
            _server.Kill()
            _server.WaitForExit()
        End If
        MyBase.Dispose()
    End Sub
End Class
