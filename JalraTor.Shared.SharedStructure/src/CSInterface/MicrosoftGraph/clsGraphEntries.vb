Namespace CSInterface.MicrosoftGraph

    ''' <summary>
    ''' A user of the directory.
    ''' </summary>
    Public Class clsUserEntry
        Public Property ID As String
        Property DisplayName As String
        Property Mail As String
        Property UserPrincipalName As String
    End Class

    ''' <summary>
    ''' A calendar of a user.
    ''' </summary>
    Public Class clsCalendar
        Public Property ID As String
        Property Name As String
        Property ColorShema As clsOutlookColors.enumOutlookColors?
    End Class

    ''' <summary>
    ''' A group of calendars of a user.
    ''' </summary>
    Public Class clsCalendarGroup
        Public Property ID As String
        Property Name As String
    End Class

End Namespace
