' Sends email over SMTP with MailKit, built from the library's own iSmtpServer and
' iSmtpMailMessage types. Every public entry point ends in the five-argument SendMail, which
' checks its inputs, builds a MimeKit message, connects, optionally authenticates, sends and can
' save a copy of the sent message to a file. The string-parameter and System.Net.Mail overloads
' first convert their arguments into clsSmtpServer and clsSmtpMessage objects and then delegate.
' Errors are never thrown to the caller from the core overload; they are put into the ByRef retEx,
' and the Boolean result is True only when retEx is still Nothing at the end.
Imports JalraTor.Classes.CSMail.Classes

Public Module mdlFunctions_Send

    Public Function SendMail(Client As iSmtpServer, Message As iSmtpMailMessage, ByRef retEx As Exception) As Boolean

        ' Passes no sent-event handler and no file name callback, so the message is only sent.
        Return SendMail(Client, Message, retEx, Nothing)

    End Function

    Public Function SendMail(Client As iSmtpServer, Message As iSmtpMailMessage, ByRef retEx As Exception, AcOnMessageSent As Action(Of Object, MailKit.MessageSentEventArgs)) As Boolean

        Return SendMail(Client, Message, retEx, AcOnMessageSent, Nothing)

    End Function

    Public Function SendMailCreateFile(Client As iSmtpServer, Message As iSmtpMailMessage, ByRef retEx As Exception, FncGetMailFileName As Func(Of String)) As Boolean

        ' Like SendMail but without an event handler; the callback supplies the path the sent MIME
        ' message is written to.
        Return SendMail(Client, Message, retEx, Nothing, FncGetMailFileName)

    End Function

    Public Function SendMail(Client As iSmtpServer, Message As iSmtpMailMessage, ByRef retEx As Exception, AcOnMessageSent As Action(Of Object, MailKit.MessageSentEventArgs), FncGetMailFileName As Func(Of String)) As Boolean

        ' retEx must be Nothing on entry: if the caller passes a non-Nothing exception, nothing is
        ' checked or sent and the function returns False with retEx unchanged.
        If retEx Is Nothing Then

            Dim tmpEx As Exception = Nothing
            ' tmpEx receives the reason from CheckClient or CheckMessage, and is only used if both
            ' arguments are present but a check refused them.
            If CheckClient(Client, tmpEx) AndAlso CheckMessage(Message, tmpEx) Then

                Try
                    Using Smtp = New MailKit.Net.Smtp.SmtpClient

                        ' The action is wrapped in a lambda so a caller-supplied Action can serve
                        ' as the MessageSent handler, which MailKit raises during Send.
                        If AcOnMessageSent IsNot Nothing Then AddHandler Smtp.MessageSent, Sub(o As Object, tmpE As MailKit.MessageSentEventArgs) AcOnMessageSent(o, tmpE)

                        ' Set Addresses
                        Dim mMsg As New MimeKit.MimeMessage()
                        ' The sender always comes from the server settings' FromAddress, not from
                        ' the message.
                        mMsg.From.Add(GetMailboxAddress(Client.FromAddress))

                        ' Unlike the CC, BCC and reply-to lists below, the To list is enumerated
                        ' without a Nothing or empty test.
                        For Each Item In Message.Adresses_To
                            mMsg.To.Add(GetMailboxAddress(Item))
                        Next

                        If Message.Addresses_CC IsNot Nothing AndAlso Message.Addresses_CC.Any Then
                            For Each Item In Message.Addresses_CC
                                mMsg.Cc.Add(GetMailboxAddress(Item))
                            Next
                        End If

                        If Message.Addresses_BCC IsNot Nothing AndAlso Message.Addresses_BCC.Any Then
                            For Each Item In Message.Addresses_BCC
                                mMsg.Bcc.Add(GetMailboxAddress(Item))
                            Next
                        End If

                        If Message.Addresses_ReplayToList IsNot Nothing AndAlso Message.Addresses_ReplayToList.Any Then
                            For Each Item In Message.Addresses_ReplayToList
                                mMsg.ReplyTo.Add(GetMailboxAddress(Item))
                            Next
                        End If

                        ' Verarbeitung der Properties von Connect ...
                        If Not String.IsNullOrWhiteSpace(Client.CCAddresses) Then
                            ' Server-level CC addresses are added after the message's own CC
                            ' entries. For "a@x; b@y;" the split gives "a@x" and " b@y", and each
                            ' is trimmed before use as the address.
                            Dim tmpCcList = Client.CCAddresses.Split({";"}, StringSplitOptions.RemoveEmptyEntries)
                            If tmpCcList IsNot Nothing AndAlso tmpCcList.Length > 0 Then
                                For Each tmpItem In tmpCcList
                                    mMsg.Cc.Add(GetMailboxAddress(New classes.clsSmtpMailAddress(tmpItem.Trim, tmpItem)))
                                Next
                            End If
                        End If
                        If Not String.IsNullOrWhiteSpace(Client.BCCAddresses) Then
                            ' Same handling as the CC string, appended after the message's own BCC
                            ' entries.
                            Dim tmpBccList = Client.BCCAddresses.Split({";"}, StringSplitOptions.RemoveEmptyEntries)
                            If tmpBccList IsNot Nothing AndAlso tmpBccList.Length > 0 Then
                                For Each tmpItem In tmpBccList
                                    mMsg.Bcc.Add(GetMailboxAddress(New classes.clsSmtpMailAddress(tmpItem.Trim, tmpItem)))
                                Next
                            End If
                        End If

                        ' Subject
                        mMsg.Subject = Message.Subject

                        ' Body
                        Dim mText As MimeKit.TextPart
                        ' IsHtml only selects the text/html or text/plain subtype; the body string
                        ' is used unchanged.
                        If Message.IsHtml Then
                            mText = New MimeKit.TextPart("html") With {.Text = Message.Body}
                        Else
                            mText = New MimeKit.TextPart("plain") With {.Text = Message.Body}
                        End If

                        mMsg.Priority = GetMessagePriority(Message.MessagePriority)

                        ' Attachments
                        Dim tmpAttachments As List(Of MimeKit.MimePart) = Message.Attachment.Select(Function(obj) GetAttachment(obj)).ToList
                        ' GetAttachment may return Nothing for an attachment, and those entries
                        ' are skipped. With three attachments where one yields Nothing, the body
                        ' becomes multipart/mixed with the text part plus two file parts; with
                        ' none left, the text part is the body by itself.
                        If tmpAttachments.Where(Function(i) i IsNot Nothing).Any Then

                            ' Create the multipart/mixed that will contain the message
                            Dim multipart = New MimeKit.Multipart("mixed")
                            ' The text part is added first so it comes before any attachments in
                            ' the multipart.
                            multipart.Add(mText)

                            ' Attach files
                            For Each tmpItem In tmpAttachments
                                If tmpItem IsNot Nothing Then multipart.Add(tmpItem)
                            Next

                            ' Now set the multipart/mixed as the message body
                            mMsg.Body = multipart
                        Else
                            mMsg.Body = mText
                        End If

                        ' Check Certificate
                        If Client.CheckCertificateRevocation AndAlso (Client.Server.ToLower.Trim = "smtp-a.example" Or Client.Server.ToLower.Trim = "smtp-b.example") Then
                            ' Server zeigt keine verwendbaren Certificate Revocation Checks.
                            Smtp.CheckCertificateRevocation = False
                            ' For these two server names, a request for revocation checking is
                            ' replaced by the custom callback, which accepts only missing or
                            ' offline revocation data as an error.
                            Smtp.ServerCertificateValidationCallback = AddressOf ValidateServerCertificate
                        Else
                            ' For every other server the client's setting is passed through, and
                            ' the callback is only installed when revocation checking is off.
                            Smtp.CheckCertificateRevocation = Client.CheckCertificateRevocation
                            If Smtp.CheckCertificateRevocation = False Then
                                ' Sonst gibt es immer Fehlermeldungen
                                Smtp.ServerCertificateValidationCallback = AddressOf ValidateServerCertificate
                            End If
                        End If


                        ' Connection
                        Dim tmpSecure = MailKit.Security.SecureSocketOptions.Auto
                        ' WithSSL True lets MailKit choose implicit SSL or STARTTLS from the port
                        ' and what the server offers; False forces an unencrypted connection.
                        If Not Client.WithSSL Then tmpSecure = MailKit.Security.SecureSocketOptions.None
                        Smtp.Connect(Client.Server, Client.Port, tmpSecure)
                        ' A blank or whitespace user name skips authentication completely, so
                        ' UserPassword is then ignored.
                        If Not String.IsNullOrWhiteSpace(Client.UserName) Then Smtp.Authenticate(Client.UserName, Client.UserPassword)
                        ' Set after connecting and before Send, because it only affects how the
                        ' message is transmitted.
                        Smtp.DeliveryStatusNotificationType = GetDeliveryStatusNotificationType(Client.DeliveryStatusNotificationType)

                        ' When a delivery status notification is requested, the Return-Path header
                        ' is set to the sender's mailbox address.
                        If Smtp.DeliveryStatusNotificationType <> MailKit.Net.Smtp.DeliveryStatusNotificationType.Unspecified Then
                            ' https://stackoverflow.com/questions/63709187/email-stuck-into-sent-items-folder-of-sender
                            mMsg.Headers(MimeKit.HeaderId.ReturnPath) = Client.FromAddress.MailAddress
                        End If

                        ' Send
                        Smtp.Send(mMsg)

#Region "Export to File"

                        Dim tmpMailFileName As String = Nothing
                        ' The callback is only invoked after Send has succeeded, so no file is
                        ' written for a message that was not sent.
                        If FncGetMailFileName IsNot Nothing Then tmpMailFileName = FncGetMailFileName()

                        Try
                            ' Failures while writing the file are caught here and do not set
                            ' retEx, so the result stays True once the send succeeded.
                            If Not String.IsNullOrWhiteSpace(tmpMailFileName) Then mMsg.WriteTo(tmpMailFileName)
                        Catch ex As Exception
                            If Debugger.IsAttached Then Debugger.Break()
                        End Try

#End Region

                        ' Disconnect
                        Smtp.Disconnect(True)

                    End Using

                Catch ex As Exception
                    ' Any failure while building, connecting, authenticating or sending lands here
                    ' and makes the function return False.
                    retEx = ex
                End Try

            Else

                ' A missing Client or Message gets an ArgumentNullException, any other refused
                ' check returns the reason the check gave.
                If Client Is Nothing And Message Is Nothing Then
                    retEx = New ArgumentNullException("Client und Message darf nicht ""Nichts"" sein.")
                ElseIf Client Is Nothing And Message IsNot Nothing Then
                    retEx = New ArgumentNullException("Client")
                ElseIf Client IsNot Nothing And Message Is Nothing Then
                    retEx = New ArgumentNullException("Message")
                Else
                    retEx = tmpEx
                End If

            End If

        End If

        Return retEx Is Nothing

    End Function

    ''' <summary>
    ''' Certificate callback for MailKit that accepts a server certificate whose only problems are
    ''' missing or offline revocation information.
    ''' </summary>
    Private Function ValidateServerCertificate(sender As Object, certificate As System.Security.Cryptography.X509Certificates.X509Certificate, chain As System.Security.Cryptography.X509Certificates.X509Chain, sslPolicyErrors As System.Net.Security.SslPolicyErrors) As Boolean

        ' Nur fehlende Revocation-Informationen werden ignoriert.
        If sslPolicyErrors = System.Net.Security.SslPolicyErrors.None Then Return True
        ' Any error other than exactly RemoteCertificateChainErrors, such as a name mismatch or a
        ' missing certificate, is rejected, as is a chain error without a chain to inspect.
        If sslPolicyErrors <> System.Net.Security.SslPolicyErrors.RemoteCertificateChainErrors OrElse chain Is Nothing Then Return False

        ' Each chain element status must be NoError, RevocationStatusUnknown or OfflineRevocation;
        ' one other status rejects the certificate.
        For Each tmpStatus In chain.ChainStatus
            If tmpStatus.Status <> System.Security.Cryptography.X509Certificates.X509ChainStatusFlags.NoError AndAlso
               tmpStatus.Status <> System.Security.Cryptography.X509Certificates.X509ChainStatusFlags.RevocationStatusUnknown AndAlso
               tmpStatus.Status <> System.Security.Cryptography.X509Certificates.X509ChainStatusFlags.OfflineRevocation Then
                Return False
            End If
        Next

        ' Reached only when every chain status was one of the three allowed values.
        Return True

    End Function

    Public Function SendMail(From_MailAddress As String, From_DisplayName As String,
                             To_MailAddress As String, To_DisplayName As String,
                             Subject As String, Body As String, Server As String,
                             Port As Integer, User As String, Password As String, SSL As Boolean,
                             CcAddresses As String, BccAddresses As String,
                             ByRef retEx As Exception) As Boolean

        ' Trim is called on From_MailAddress and To_MailAddress, so a Nothing address raises a
        ' NullReferenceException here instead of being reported through retEx.
        Dim tmpClient As New classes.clsSmtpServer(
            Server, Port, User, Password, New classes.clsSmtpMailAddress(From_MailAddress.Trim, From_DisplayName)) With {
                .CCAddresses = CcAddresses,
                .BCCAddresses = BccAddresses}

        ' Only one To recipient can be given; CC and BCC come in through the server's
        ' semicolon-separated strings.
        tmpClient.WithSSL = SSL

        Dim tmpMessage As New classes.clsSmtpMessage(Subject, Body, New classes.clsSmtpMailAddress(To_MailAddress.Trim, To_DisplayName))

        Return SendMail(tmpClient, tmpMessage, retEx)

    End Function

    <Obsolete("Umbauen auf SendMail mit iSmtpServer und co.", False)>
    Public Function SendMail(Client As Net.Mail.SmtpClient, Message As Net.Mail.MailMessage, Optional ByRef retEx As Exception = Nothing) As Boolean

        Dim nClient As classes.clsSmtpServer = Nothing
        Dim nMessage As classes.clsSmtpMessage = Nothing

        ' If either argument is Nothing, both stay Nothing and the core overload decides which
        ' error to report.
        If Client IsNot Nothing AndAlso Message IsNot Nothing Then

            ' Client
            nClient = New classes.clsSmtpServer(Client.Host, Client.Port)
            ' Only NetworkCredential credentials are copied. Any other credential type leaves
            ' UserName empty, so the core overload does not authenticate.
            If Client.Credentials IsNot Nothing AndAlso TypeOf Client.Credentials Is Net.NetworkCredential Then
                Dim tmpCred As Net.NetworkCredential = Client.Credentials
                nClient.UserName = tmpCred.UserName
                nClient.UserPassword = tmpCred.Password
            End If
            nClient.FromAddress = GetMailAddress(Message.From)
            nClient.WithSSL = Client.EnableSsl

            ' Message
            nMessage = New classes.clsSmtpMessage(Message.Subject, Message.Body)
            nMessage.IsHtml = Message.IsBodyHtml
            If Message.Attachments IsNot Nothing Then
                For Each Item In Message.Attachments
                    Using tmpStream As New IO.MemoryStream
                        ' The attachment stream is copied from its current position into memory,
                        ' because the core overload builds attachments from byte arrays.
                        Item.ContentStream.CopyTo(tmpStream)
                        nMessage.Attachment.Add(CreateSmtpMailAttachment(tmpStream.ToArray, Item.Name, Item.ContentType.MediaType))
                    End Using
                Next
            End If
            ' Maps the System.Net.Mail priority onto enumMessagePriority through a
            ' GetMessagePriority overload.
            nMessage.MessagePriority = GetMessagePriority(Message.Priority)
            If Message.To IsNot Nothing AndAlso Message.To.Any Then
                For Each Item In Message.To
                    nMessage.ToAddresses.Add(GetMailAddress(Item))
                Next
            End If
            If Message.CC IsNot Nothing AndAlso Message.CC.Any Then
                For Each Item In Message.CC
                    nMessage.Addresses_CC.Add(GetMailAddress(Item))
                Next
            End If
            If Message.Bcc IsNot Nothing AndAlso Message.Bcc.Any Then
                For Each Item In Message.Bcc
                    nMessage.Addresses_BCC.Add(GetMailAddress(Item))
                Next
            End If
            If Message.ReplyToList IsNot Nothing AndAlso Message.ReplyToList.Any Then
                For Each Item In Message.ReplyToList
                    nMessage.Addresses_ReplayToList.Add(GetMailAddress(Item))
                Next
            End If

        End If

        ' retEx is forwarded ByRef, so the same precondition applies: it must be Nothing for
        ' anything to be sent.
        Return SendMail(nClient, nMessage, retEx)

    End Function


End Module
