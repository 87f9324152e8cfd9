Namespace Classes
''' <summary>
''' Represents a Mail-Message fetched via pop3, with its content.
''' </summary>
Public Interface iPop3MailMessage
    ''' <summary>
    ''' The Date the Message was sent.
    ''' </summary>
    Property [Date] As DateTimeOffset
    ''' <summary>
    ''' The Identity of the Message. It can be null or also not give an unique answer but it a hint.
    ''' </summary>
    Property MessageId As String
    ''' <summary>
    ''' Id of the Message in the mailbox.
    ''' </summary>
    Property UniqueId As UInt32
    ''' <summary>
    ''' The receivers of the Message.
    ''' </summary>
    Property Adresses_To As IEnumerable(Of iSmtpMailAddress)
    ''' <summary>
    ''' The receivers in copy.
    ''' </summary>
    Property Addresses_CC As IEnumerable(Of iSmtpMailAddress)
    ''' <summary>
    ''' The addresses to reply to.
    ''' </summary>
    Property Addresses_ReplayToList As IEnumerable(Of iSmtpMailAddress)
    ''' <summary>
    ''' The subject of the Message.
    ''' </summary>
    Property Subject As String
    ''' <summary>
    ''' The text of the Message.
    ''' </summary>
    Property Body As String
    ''' <summary>
    ''' The importance of the Message.
    ''' </summary>
    Property MessagePriority As enumMessagePriority
    ''' <summary>
    ''' The attachments of the Message.
    ''' </summary>
    Property Attachment As List(Of iSmtpMailAttachment)
    ''' <summary>
    ''' Value, if the Message has Attachments.
    ''' </summary>
    Property HasAttachments As Boolean
End Interface
End Namespace
