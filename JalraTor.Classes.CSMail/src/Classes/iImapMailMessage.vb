Namespace Classes
''' <summary>
''' Represents a Mail-Message fetched via imap, with its content.
''' </summary>
Public Interface iImapMailMessage
    Inherits iImapMailMessageFetch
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
End Interface
End Namespace
