' Holds the Microsoft Graph event ID and Outlook category names for a meeting, and copies them in
' Clone, which clsMeeting.Clone reaches through CloneOrNull.
Imports Newtonsoft.Json

Namespace Calendar
Public Class clsMeetingExternalData
    Implements System.ICloneable

    ''' <summary>
    ''' MS Outlook Entry ID (CORF+BSSID+Counter)
    ''' </summary>
    Public Property MicrosoftGraph_EventID As String = Nothing

    ''' <summary>
    ''' Kategoriebezeichnungen für Outlook
    ''' </summary>
    Public Property MicrosoftGraph_Categories As List(Of String) = Nothing

    Public Function Clone() As Object Implements System.ICloneable.Clone
        Dim tmpObj As New clsMeetingExternalData

        ' Strings are immutable, so the copy can share the event ID with the original.
        tmpObj.MicrosoftGraph_EventID = Me.MicrosoftGraph_EventID
        tmpObj.MicrosoftGraph_Categories = Me.MicrosoftGraph_Categories.CloneListOrNull()

        Return tmpObj
    End Function
End Class
End Namespace
