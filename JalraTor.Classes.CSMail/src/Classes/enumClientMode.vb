Namespace Classes
''' <summary>
''' Represents the different pop3mode and imapmode.
''' </summary>
Public Enum enumClientMode
    ''' <summary>
    ''' No mode is selected
    ''' </summary>
    None
    ''' <summary>
    ''' Use the imap Protocol
    ''' </summary>
    Imap
    ''' <summary>
    ''' Use the pop3 Protocol
    ''' </summary>
    Pop3
End Enum
End Namespace
