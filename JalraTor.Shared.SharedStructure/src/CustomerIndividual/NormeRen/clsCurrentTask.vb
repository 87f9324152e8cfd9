' Groups the data of one open task: a reminder key and target date, the customer, the creator and
' an optional assigned user (each shown by key and match code), an optional event key, the title,
' the info text and a clsEventType.
Namespace CustomerIndividual.NormeRen
    Public Class clsCurrentTask

        Property Reminder_IdKey As Long
        Property TargetDate As DateTime

        ''' <summary>
        ''' Nothing here means the reminder is not linked to an event, which a plain Long could not
        ''' express.
        ''' </summary>
        Property Event_IdKey As Nullable(Of Long)

        Property Customer_IdKey As Long
        Property Customer_Name1 As String
        Property Customer_MatchCode As String

        Property Creater_IdKey As Long
        Property Creater_MatchCode As String

        Property User_IdKey As Nullable(Of Long)
        Property User_MatchCode As String

        Property ActionTitle As String
        Property InfoText As String

        Property EventType As clsEventType
    End Class
End Namespace
