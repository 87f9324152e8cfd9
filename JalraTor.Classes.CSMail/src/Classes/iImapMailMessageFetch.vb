Namespace Classes
''' <summary>
''' Represents a Mail-Message from the 'r' part in imap.
''' </summary>
Public Interface iImapMailMessageFetch
    Inherits iMailMessageFetch
    ''' <summary>
    ''' The FolderName the Message is in.
    ''' </summary>
    Property FolderPath As String
    ''' <summary>
    ''' Id of the Message via uniqueId. UniqueId is unique in one mailfolder, to get the absulute unique id use IdifyibleId with folder
    ''' </summary>
    Property UniqueId As UInt32
    ''' <summary>
    ''' Validator for the uniqueId. Has to change if uniqueIds are reassigned.
    ''' </summary>
    Property UniqueId_Validity As UInt32
    ''' <summary>
    ''' Value, if the Message is seen, so labled read.
    ''' </summary>
    Property IsSeen As Boolean
    ''' <summary>
    ''' Value, if the Message has Attachments.
    ''' </summary>
    Property HasAttachments As Boolean
End Interface
End Namespace
