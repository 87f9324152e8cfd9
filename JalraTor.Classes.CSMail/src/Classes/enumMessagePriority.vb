Namespace Classes
''' <summary>
''' Enum, defines what importance the email has.
''' </summary>
Public Enum enumMessagePriority
    ''' <summary>
    ''' The values is not specified, so the app has to find a good way with more less importance than Normal.
    ''' </summary>
    NonUrgent
    ''' <summary>
    ''' The email is presentend normal. Normal status.
    ''' </summary>
    Normal
    ''' <summary>
    ''' The email is very important. Questionable if in reality there will be much more urgent mails than normals or others.
    ''' </summary>
    Urgent
End Enum
End Namespace
