' Test helper: a small SMTP receiver on 127.0.0.1 (netDumbster 3.1.1 drops every mail with attachments under Mono).
Imports System.Net
Imports System.Net.Sockets

''' <summary>
''' Accepts SMTP sessions on 127.0.0.1 at a free port and keeps what each DATA transfer delivered:
''' the envelope (MAIL FROM line, RCPT TO addresses), the AUTH PLAIN login and the message text.
''' Advertises AUTH PLAIN and DSN.
''' </summary>
Public NotInheritable Class SmtpTestServer
    Implements IDisposable

    Public Class ReceivedMail
        Public Property Login As String
        Public Property Password As String
        Public Property MailFrom As String
        Public ReadOnly Property RcptTo As New List(Of String)
        Public Property Data As String

        ''' <summary>The message as MimeKit reads it.</summary>
        Public Function Message() As MimeKit.MimeMessage
            Using ms As New IO.MemoryStream(Text.Encoding.UTF8.GetBytes(Data))
                Return MimeKit.MimeMessage.Load(ms)
            End Using
        End Function
    End Class

    ''' <summary>
    ''' Port 0 lets the operating system choose a free loopback port; the constructor reads back the
    ''' port it chose.
    ''' </summary>
    Private ReadOnly Listener As New TcpListener(IPAddress.Loopback, 0)
    ''' <summary>
    ''' Every session thread shares this list, and each access to it locks on the list itself.
    ''' </summary>
    Private ReadOnly Mails As New List(Of ReceivedMail)

    Public ReadOnly Property Port As Integer

    Public Sub New()
        Listener.Start()
        ' LocalEndpoint reports the chosen port only after Start, so this line has to follow
        ' Listener.Start.
        Port = DirectCast(Listener.LocalEndpoint, IPEndPoint).Port
        ' A background thread does not keep the test process alive while it is blocked in
        ' AcceptTcpClient.
        Dim t As New Threading.Thread(AddressOf AcceptLoop) With {.IsBackground = True}
        t.Start()
    End Sub

    ''' <summary>
    ''' Returns a copy taken under the lock, so a test can read it while sessions are still adding
    ''' mail.
    ''' </summary>
    Public ReadOnly Property Received As ReceivedMail()
        Get
            SyncLock Mails
                Return Mails.ToArray()
            End SyncLock
        End Get
    End Property

    ''' <summary>
    ''' Stopping the listener makes the blocked AcceptTcpClient throw, which ends AcceptLoop;
    ''' sessions already open keep running until their clients close.
    ''' </summary>
    Public Sub [Stop]()
        Listener.Stop()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Listener.Stop()
    End Sub

    Private Sub AcceptLoop()
        Try
            Do
                ' Blocks until a client connects, and each connection gets its own thread, so
                ' several sessions can run at the same time.
                Dim client = Listener.AcceptTcpClient()
                ' The client is declared inside the loop, so each lambda captures its own
                ' connection.
                Dim t As New Threading.Thread(Sub() Session(client)) With {.IsBackground = True}
                t.Start()
            Loop
        Catch ex As SocketException
        Catch ex As ObjectDisposedException
        Catch ex As InvalidOperationException ' stopped before the loop began to listen
        End Try
    End Sub

    Private Sub Session(client As TcpClient)
        Using client
            Dim stream = client.GetStream()
            Dim reader As New IO.StreamReader(stream, Text.Encoding.UTF8)
            ' UTF8Encoding(False) writes no byte-order mark, so the first bytes sent are "220";
            ' CRLF line ends follow SMTP, and AutoFlush sends each reply at once.
            Dim writer As New IO.StreamWriter(stream, New Text.UTF8Encoding(False)) With {.NewLine = vbCrLf, .AutoFlush = True}
            Dim mail As New ReceivedMail
            writer.WriteLine("220 localhost test SMTP")
            ' An IOException from a dropped connection ends only this session, and the Using still
            ' closes the client.
            Try
                Do
                    Dim line = reader.ReadLine()
                    If line Is Nothing Then Exit Do
                    ' The verb is the text before the first space, upper-cased, so "ehlo x" and
                    ' "EHLO x" are handled alike.
                    Dim verb = line.Split(" "c)(0).ToUpperInvariant()
                    Select Case verb
                        Case "EHLO"
                            ' "250-" marks a continuation line and "250 " marks the last one, so
                            ' the client reads all three capability lines as one reply.
                            writer.WriteLine("250-localhost" & vbCrLf & "250-AUTH PLAIN" & vbCrLf & "250 DSN")
                        Case "AUTH"
                            Dim parts = line.Split(" "c)
                            ' "AUTH PLAIN <base64>" carries the credentials as the third token; a
                            ' bare "AUTH PLAIN" gets an empty 334 challenge, and the next line is
                            ' read as the base64 answer.
                            Dim plain = If(parts.Length > 2, parts(2), Nothing)
                            If plain Is Nothing Then
                                writer.WriteLine("334 ")
                                plain = reader.ReadLine()
                            End If
                            ' PLAIN: authzid NUL authcid NUL password
                            Dim fields = Text.Encoding.UTF8.GetString(Convert.FromBase64String(plain)).Split(ChrW(0))
                            ' Field 0 is the authzid and is not kept; for example, NUL "user" NUL
                            ' "pw" splits into {"", "user", "pw"}.
                            mail.Login = fields(1)
                            mail.Password = fields(2)
                            writer.WriteLine("235 2.7.0 Authentication successful")
                        Case "MAIL"
                            ' Keeps everything after "MAIL " (five characters), trimmed, so
                            ' "FROM:<a@b> RET=HDRS" keeps its DSN parameters.
                            mail.MailFrom = line.Substring(5).Trim()
                            writer.WriteLine("250 OK")
                        Case "RCPT"
                            ' Takes the text between the first "<" and the first ">": in "RCPT
                            ' TO:<x@y>", "<" is at 8 and ">" is at 12, which gives Substring(9, 3)
                            ' = "x@y".
                            mail.RcptTo.Add(line.Substring(line.IndexOf("<"c) + 1, line.IndexOf(">"c) - line.IndexOf("<"c) - 1))
                            writer.WriteLine("250 OK")
                        Case "DATA"
                            writer.WriteLine("354 End data with <CR><LF>.<CR><LF>")
                            Dim sb As New Text.StringBuilder
                            Do
                                Dim dl = reader.ReadLine()
                                ' A line holding only a dot ends the data, and so does the end of
                                ' the stream, so a cut connection still stores what arrived.
                                If dl Is Nothing OrElse dl = "." Then Exit Do
                                ' Undoes dot-stuffing: the sender doubles a leading dot, so "..x"
                                ' becomes ".x".
                                If dl.StartsWith("..") Then dl = dl.Substring(1)
                                ' ReadLine strips line ends, so each line gets CRLF back and Data
                                ' keeps SMTP line breaks.
                                sb.Append(dl).Append(vbCrLf)
                            Loop
                            mail.Data = sb.ToString()
                            SyncLock Mails
                                Mails.Add(mail)
                            End SyncLock
                            ' A fresh instance keeps the stored mail from being changed by later
                            ' commands; the login carries over because AUTH comes once per
                            ' session, while MAIL and RCPT must be sent again.
                            mail = New ReceivedMail With {.Login = mail.Login, .Password = mail.Password}
                            writer.WriteLine("250 OK queued")
                        Case "QUIT"
                            writer.WriteLine("221 Bye")
                            Exit Do
                        Case Else
                            ' Any other verb, such as HELO, NOOP or RSET, gets a plain 250 and
                            ' changes nothing.
                            writer.WriteLine("250 OK")
                    End Select
                Loop
            Catch ex As IO.IOException
            End Try
        End Using
    End Sub

End Class
