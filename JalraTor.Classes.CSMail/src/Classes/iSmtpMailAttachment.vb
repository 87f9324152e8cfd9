Namespace Classes
''' <summary>
''' Represent an Attachment to an E-Mail.
''' </summary>
Public Interface iSmtpMailAttachment

    ''' <summary>
    ''' Gets or Sets the Mimetype of the Inhalte of the Attachments. Like "TEXT/HTML", etc...
    ''' </summary>
    Property MineType As String

    ''' <summary>
    ''' Display Name of the Attachments. So what the Filename is when the receiver find it.
    ''' </summary>
    Property DisplayName As String

    ''' <summary>
    ''' Gets or set id for the attachments, to concatenate with the Content to the right place.
    ''' </summary>
    Property ContentID As String

End Interface

''' <summary>
''' Represent an attachment with raw filebytes.
''' </summary>
Public Interface iSmtpMailAttachmentByte
    Inherits iSmtpMailAttachment
    ''' <summary>
    ''' The Filebytes form the attachment.
    ''' </summary>
    Property FileBytes As Byte()
End Interface

''' <summary>
''' Represent an attachment within a filepath.
''' </summary>
Public Interface iSmtpMailAttachmentFile
    Inherits iSmtpMailAttachment
    ''' <summary>
    ''' The filepath were the file is located.
    ''' </summary>
    Property FilePath As String
End Interface

End Namespace
