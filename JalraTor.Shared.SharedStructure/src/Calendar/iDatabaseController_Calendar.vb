' Contract with a synchronous lookup that returns a clsMeeting for a Long key.
Imports System.Threading.Tasks.Task

Namespace Calendar
    Public Interface iDatabaseController_Calendar
        Function GetMeeting(IdKey As Long) As clsMeeting
    End Interface

End Namespace
