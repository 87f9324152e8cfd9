Imports System.Net
Imports JalraTor.Classes.CSMail
Imports JalraTor.Classes.CSMail.Classes
Imports Xunit

''' <summary>
''' Sends through mdlFunctions_Send to an SMTP server on 127.0.0.1 (SmtpTestServer) and reads back what it received.
''' </summary>
Public Class SendMailTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of this class for each test and calls Dispose after it. So every
    ''' test gets its own listening server and its own empty Received list, and ReceivedMail and
    ''' Assert.Empty(Smtp.Received) speak for that test alone.
    ''' </summary>
    Private ReadOnly Smtp As New SmtpTestServer()
    ''' <summary>
    ''' The folder gets a unique name from a GUID in N format (32 hex digits, no dashes) and is not
    ''' created here. One test creates it itself, another expects CreateSmtpMailAttachment to create
    ''' it, and a third expects it still to be absent.
    ''' </summary>
    Private ReadOnly TempDir As String = IO.Path.Combine(IO.Path.GetTempPath(), "csmail_" & Guid.NewGuid().ToString("N"))

    Public Sub Dispose() Implements IDisposable.Dispose
        Smtp.Dispose()
        ' The folder is deleted with all its files, and only when some test made it.
        If IO.Directory.Exists(TempDir) Then IO.Directory.Delete(TempDir, True)
    End Sub

    ''' <summary>
    ''' The password is "pw" only when a login name is given. So Server() yields a client without
    ''' login, and Server("x") one that logs in as x with pw. SSL is off for every client made here.
    ''' </summary>
    Private Function Server(Optional user As String = Nothing) As clsSmtpServer
        Return New clsSmtpServer("127.0.0.1", Smtp.Port, user, If(user Is Nothing, Nothing, "pw"),
                                 New clsSmtpMailAddress("sender@test.example", "Sender Name")) With {.WithSSL = False}
    End Function

    ''' <summary>The single mail the server got (SendMail returns after the server accepted it).</summary>
    Private Function ReceivedMail() As SmtpTestServer.ReceivedMail
        ' Assert.Single also fails when no mail or more than one arrived, so each caller checks
        ' that exactly one delivery took place.
        Return Assert.Single(Smtp.Received)
    End Function

    Private Function Received() As MimeKit.MimeMessage
        Return ReceivedMail().Message()
    End Function

    Private Function Envelope() As String()
        ' The envelope recipients are sorted, so the expected arrays are in alphabetical order and
        ' don't depend on the sending order. BCC addresses appear only here, not in the headers
        ' the tests check.
        Return ReceivedMail().RcptTo.OrderBy(Function(a) a).ToArray()
    End Function

    <Fact>
    Public Sub SendMail_FullMessage_ArrivesWithAllParts()
        Dim srv = Server("login@test.example")
        ' Server-level CC and BCC are strings split at ";". The test expects them merged with the
        ' message's own lists: the Cc header holds the message's cc first, then the two server
        ' ones.
        srv.CCAddresses = "srvcc1@test.example; srvcc2@test.example"
        srv.BCCAddresses = "srvbcc@test.example"
        ' Full delivery status notification is expected to reach the server as RET=FULL in the
        ' MAIL FROM line.
        srv.DeliveryStatusNotificationType = enumDeliveryStatusNotificationType.Full
        Dim msg As New clsSmtpMessage("Betreff Ä", "<p>Hallo</p>", New clsSmtpMailAddress("to@test.example", "To Person"))
        msg.Addresses_CC.Add(New clsSmtpMailAddress("cc@test.example"))
        msg.Addresses_BCC.Add(New clsSmtpMailAddress("bcc@test.example"))
        msg.Addresses_ReplayToList.Add(New clsSmtpMailAddress("reply@test.example", "Reply"))
        msg.MessagePriority = enumMessagePriority.Urgent
        msg.Attachment.Add(CreateSmtpMailAttachment(New Byte() {1, 2, 3, 4}, "data.bin", "application/pdf"))
        Dim sentResponse As String = Nothing
        Dim ex As Exception = Nothing

        ' The callback's e.Response is expected to be "OK queued". ex?.ToString() makes a failed
        ' assertion show the exception that SendMail handed back.
        Assert.True(SendMail(srv, msg, ex, Sub(o, e) sentResponse = e.Response), ex?.ToString())

        Assert.Equal("OK queued", sentResponse)
        Dim rm = ReceivedMail()
        Assert.Equal("login@test.example", rm.Login)
        Assert.Equal("pw", rm.Password)
        Assert.Contains("RET=FULL", rm.MailFrom)
        Dim m = Received()
        Assert.Equal("sender@test.example", m.From.Mailboxes.Single().Address)
        Assert.Equal("Sender Name", m.From.Mailboxes.Single().Name)
        Assert.Equal("To Person", m.To.Mailboxes.Single().Name)
        Assert.Equal({"cc@test.example", "srvcc1@test.example", "srvcc2@test.example"}, m.Cc.Mailboxes.Select(Function(a) a.Address).ToArray())
        Assert.Equal("reply@test.example", m.ReplyTo.Mailboxes.Single().Address)
        ' There are six envelope recipients: the message's to, cc and bcc, plus the two server CCs
        ' and the server BCC.
        Assert.Equal({"bcc@test.example", "cc@test.example", "srvbcc@test.example", "srvcc1@test.example", "srvcc2@test.example", "to@test.example"}, Envelope())
        Assert.Equal("Betreff Ä", m.Subject)
        Assert.Equal(MimeKit.MessagePriority.Urgent, m.Priority)
        ' Return-Path carries the sender address and is compared without its angle brackets. The
        ' plain test below expects no such header.
        Assert.Equal("sender@test.example", m.Headers(MimeKit.HeaderId.ReturnPath).Trim("<"c, ">"c))
        ' With an attachment the body is multipart/mixed, with the HTML text part at index 0 and
        ' the attachment at index 1.
        Dim mixed = Assert.IsType(Of MimeKit.Multipart)(m.Body)
        Assert.Equal("mixed", mixed.ContentType.MediaSubtype)
        Dim text = Assert.IsType(Of MimeKit.TextPart)(mixed(0))
        Assert.True(text.IsHtml)
        Assert.Equal("<p>Hallo</p>", text.Text.Trim())
        Dim att = Assert.IsType(Of MimeKit.MimePart)(mixed(1))
        Assert.Equal("application/pdf", att.ContentType.MimeType)
        Assert.Equal("data.bin", att.ContentDisposition.FileName)
        Using ms As New IO.MemoryStream
            att.Content.DecodeTo(ms)
            Assert.Equal(New Byte() {1, 2, 3, 4}, ms.ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub SendMail_PlainWithoutUserAndDsn_IsBareTextUnauthenticated()
        ' This mail has no login name, no DSN type and no attachment. The test expects no login,
        ' no RET= parameter, no Return-Path header, and a single plain text part instead of a
        ' multipart body.
        Dim msg As New clsSmtpMessage("Plain", "Nur Text", New clsSmtpMailAddress("to@test.example")) With {.IsHtml = False}
        Dim ex As Exception = Nothing

        Assert.True(SendMail(Server(), msg, ex), ex?.ToString())

        Assert.Null(ReceivedMail().Login)
        Assert.DoesNotContain("RET=", ReceivedMail().MailFrom)
        Dim m = Received()
        Dim text = Assert.IsType(Of MimeKit.TextPart)(m.Body)
        Assert.False(text.IsHtml)
        Assert.Equal("Nur Text", text.Text.Trim())
        Assert.Null(m.Headers(MimeKit.HeaderId.ReturnPath))
        ' With no display name given, the To name is expected to equal the address.
        Assert.Equal("to@test.example", m.To.Mailboxes.Single().Name)
    End Sub

    <Fact>
    Public Sub SendMailCreateFile_WritesTheSentMessageAsEml()
        IO.Directory.CreateDirectory(TempDir)
        Dim eml = IO.Path.Combine(TempDir, "copy.eml")
        Dim ex As Exception = Nothing

        ' The last argument returns the path to save to. Equal MessageId values show the file
        ' holds the same message that was sent, not a second one built apart.
        Assert.True(SendMailCreateFile(Server(), New clsSmtpMessage("Kopie", "Inhalt", New clsSmtpMailAddress("to@test.example")), ex, Function() eml), ex?.ToString())

        Dim sent = Received()
        Dim saved = MimeKit.MimeMessage.Load(eml)
        Assert.Equal(sent.MessageId, saved.MessageId)
        Assert.Equal("Kopie", saved.Subject)
    End Sub

    <Fact>
    Public Sub SendMail_FromStrings()
        Dim ex As Exception = Nothing

        ' The sender address is passed with spaces around it and expected back trimmed. The cc
        ' string yields a single Cc mailbox.
        Assert.True(SendMail(" from@test.example ", "Von", "to@test.example", "An", "String-Mail", "<b>x</b>",
                             "127.0.0.1", Smtp.Port, "", "", False, "cc@test.example", Nothing, ex), ex?.ToString())

        Dim m = Received()
        Assert.Equal("from@test.example", m.From.Mailboxes.Single().Address)
        Assert.Equal("Von", m.From.Mailboxes.Single().Name)
        Assert.Equal("An", m.To.Mailboxes.Single().Name)
        Assert.Equal("cc@test.example", m.Cc.Mailboxes.Single().Address)
        Assert.Equal("String-Mail", m.Subject)
        Assert.True(DirectCast(m.Body, MimeKit.TextPart).IsHtml)
    End Sub

#Disable Warning BC40000
    ''' <summary>
    ''' BC40000 is the warning for using a member marked Obsolete. It is turned off around this
    ''' test, which calls the SendMail overload taking a System.Net.Mail client and message.
    ''' </summary>
    <Fact>
    Public Sub ObsoleteSendMail_ConvertsClientMessageAndAttachments()
        Dim client As New Net.Mail.SmtpClient("127.0.0.1", Smtp.Port)
        Dim mail As New Net.Mail.MailMessage(New Net.Mail.MailAddress("old@test.example", "Alt"), New Net.Mail.MailAddress("to@test.example")) With {
            .Subject = "Alt-Mail", .Body = "alt", .IsBodyHtml = False, .Priority = Net.Mail.MailPriority.Low}
        mail.CC.Add("cc@test.example")
        mail.Bcc.Add("bcc@test.example")
        mail.ReplyToList.Add("reply@test.example")
        mail.Attachments.Add(New Net.Mail.Attachment(New IO.MemoryStream(New Byte() {9, 8, 7}), "old.txt", "text/plain"))
        Dim ex As Exception = Nothing

        ' The MailMessage is expected to arrive converted to a MIME message with the same
        ' addresses, priority, body kind and attachment.
        Assert.True(SendMail(client, mail, ex), ex?.ToString())

        Dim m = Received()
        Assert.Equal("Alt", m.From.Mailboxes.Single().Name)
        Assert.Equal("cc@test.example", m.Cc.Mailboxes.Single().Address)
        Assert.Equal("reply@test.example", m.ReplyTo.Mailboxes.Single().Address)
        Assert.Equal({"bcc@test.example", "cc@test.example", "to@test.example"}, Envelope())
        ' MailPriority.Low is expected to come out as NonUrgent.
        Assert.Equal(MimeKit.MessagePriority.NonUrgent, m.Priority)
        Dim mixed = Assert.IsType(Of MimeKit.Multipart)(m.Body)
        Assert.False(DirectCast(mixed(0), MimeKit.TextPart).IsHtml)
        Dim att = DirectCast(mixed(1), MimeKit.MimePart)
        Assert.Equal("old.txt", att.FileName)
        Assert.Equal("text/plain", att.ContentType.MimeType)
        Using ms As New IO.MemoryStream
            att.Content.DecodeTo(ms)
            Assert.Equal(New Byte() {9, 8, 7}, ms.ToArray())
        End Using
    End Sub
#Enable Warning BC40000

    <Fact>
    Public Sub CreateSmtpMailAttachment_FromBytesAndFromWrittenFile_AreSent()
        Dim ex As Exception = Nothing
        ' There are two overloads. One keeps the bytes in memory. The other writes them as f.dat
        ' into TempDir, which doesn't exist yet, and sends them under the name Datei.dat. ex stays
        ' Nothing when both succeed.
        Dim fromBytes = CreateSmtpMailAttachment(New Byte() {1, 2}, "b.bin", "application/octet-stream", ex)
        Dim fromFile = CreateSmtpMailAttachment(TempDir, New Byte() {5, 6, 7}, "f.dat", "Datei.dat", "image/png", ex)
        Assert.Null(ex)
        Dim written = IO.Path.Combine(TempDir, "f.dat")
        Assert.Equal(New Byte() {5, 6, 7}, IO.File.ReadAllBytes(written))
        Dim msg As New clsSmtpMessage("Anhang", "x", New clsSmtpMailAddress("to@test.example"))
        msg.Attachment.Add(fromBytes)
        msg.Attachment.Add(fromFile)

        Assert.True(SendMail(Server(), msg, ex), ex?.ToString())

        ' Skip(1) passes over the text part, which comes first. The attachments are expected in
        ' the order they were added.
        Dim parts = DirectCast(Received().Body, MimeKit.Multipart).Skip(1).Cast(Of MimeKit.MimePart)().ToList()
        Assert.Equal({"b.bin", "Datei.dat"}, parts.Select(Function(p) p.FileName).ToArray())
        Assert.Equal("image/png", parts(1).ContentType.MimeType)
        Using ms As New IO.MemoryStream
            parts(1).Content.DecodeTo(ms)
            Assert.Equal(New Byte() {5, 6, 7}, ms.ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub CreateSmtpMailAttachment_MissingInput_ReturnsNothingAndReason()
        Dim ex As Exception = Nothing
        ' Each refused input gives Nothing and an exception whose message names the bad argument.
        ' A display name of a single space counts like an empty one.
        Assert.Null(CreateSmtpMailAttachment(New Byte() {}, "a", "text/plain", ex))
        Assert.Equal("FileBytes", ex.Message)
        ' ex is reset before each further call, so the previous call's exception can't be mistaken
        ' for the new result.
        ex = Nothing
        Assert.Null(CreateSmtpMailAttachment(New Byte() {1}, " ", "text/plain", ex))
        Assert.Equal("DisplayName", ex.Message)
        ex = Nothing
        ' An empty file name is refused before anything is written, so TempDir is never created.
        Assert.Null(CreateSmtpMailAttachment(TempDir, New Byte() {1}, "", "a", "text/plain", ex))
        Assert.Equal("FileName", ex.Message)
        Assert.False(IO.Directory.Exists(TempDir))
    End Sub

    ''' <summary>
    ''' Each row gives the server host, the subject, whether a To recipient is added, and the
    ''' message expected from the refusing check. Only one field is bad in each row.
    ''' </summary>
    Public Shared Iterator Function RefusedCases() As IEnumerable(Of Object())
        Yield {"", "Betreff", True, "Client.Server"}
        Yield {"127.0.0.1", " ", True, "Message.Subject"}
        Yield {"127.0.0.1", "Betreff", False, "Message.ToAdresses"}
    End Function

    <Theory>
    <MemberData(NameOf(RefusedCases))>
    Public Sub Checks_RefuseBlankServerSubjectOrNoRecipient_NothingSent(host As String, subject As String, withTo As Boolean, reason As String)
        Dim srv = Server()
        srv.Server = host
        ' This constructor adds no recipient, so withTo alone decides whether ToAddresses is
        ' empty.
        Dim msg As New clsSmtpMessage(subject, "x")
        If withTo Then msg.ToAddresses.Add(New clsSmtpMailAddress("to@test.example"))
        Dim ex As Exception = Nothing

        ' A refused check returns False and nothing reaches the server, as Assert.Empty confirms.
        Assert.False(SendMail(srv, msg, ex))

        Assert.Equal(reason, ex.Message)
        Assert.Empty(Smtp.Received)
    End Sub

    <Fact>
    Public Sub SendMail_MissingClientOrMessage_IsArgumentNull()
        Dim ex As Exception = Nothing
        ' A missing message or client comes back as an ArgumentNullException whose ParamName is
        ' "Message" or "Client".
        Assert.False(SendMail(Server(), Nothing, ex))
        Assert.Equal("Message", DirectCast(ex, ArgumentNullException).ParamName)
        ex = Nothing
        Assert.False(SendMail(Nothing, New clsSmtpMessage("s", "b", New clsSmtpMailAddress("to@test.example")), ex))
        Assert.Equal("Client", DirectCast(ex, ArgumentNullException).ParamName)
    End Sub

    Private Class OtherAttachment
        Inherits clsSmtpMailAttachment
    End Class

    <Fact>
    Public Sub SendMail_FailureWhileSending_ComesBackInRetExNothingSent()
        ' An attachment kind GetAttachment can't handle, then a port nobody listens on.
        Dim msg As New clsSmtpMessage("s", "b", New clsSmtpMailAddress("to@test.example"))
        msg.Attachment.Add(New OtherAttachment())
        Dim ex As Exception = Nothing
        Assert.False(SendMail(Server(), msg, ex))
        ' The attachment failure comes back in ex as a NotImplementedException, and SendMail
        ' returns False instead of throwing.
        Assert.IsType(Of NotImplementedException)(ex)

        ' After Stop nothing listens on the port, so connecting fails. IsAssignableFrom also
        ' accepts a subclass of SocketException. Assert.Empty covers both failed attempts.
        Smtp.Stop()
        ex = Nothing
        Assert.False(SendMail(Server(), New clsSmtpMessage("s", "b", New clsSmtpMailAddress("to@test.example")), ex))
        Assert.IsAssignableFrom(Of Sockets.SocketException)(ex)
        Assert.Empty(Smtp.Received)
    End Sub

    <Fact>
    Public Sub SendMail_RetExAlreadySet_SendsNothing()
        ' When ex already holds an exception, SendMail sends nothing and leaves that same object
        ' in ex. This is why the other tests set ex to Nothing before each new call.
        Dim earlier As New Exception("frueher")
        Dim ex As Exception = earlier
        Assert.False(SendMail(Server(), New clsSmtpMessage("s", "b", New clsSmtpMailAddress("to@test.example")), ex))
        Assert.Same(earlier, ex)
        Assert.Empty(Smtp.Received)
    End Sub

End Class
