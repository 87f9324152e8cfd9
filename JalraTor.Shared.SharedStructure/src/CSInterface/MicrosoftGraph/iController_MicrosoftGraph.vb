' Contract for a controller that reads and writes Microsoft Graph users, categories, calendar
' groups, calendars and meetings. Settings can be read and written as a property or replaced
' through SetSettings. Most calendar and meeting calls take an optional calendar group name that
' defaults to Nothing.
Imports System.Threading.Tasks
Imports CSStructure
Imports JalraTor.Shared.SharedStructure.Calendar


Namespace CSInterface.MicrosoftGraph
    Public Interface iController_MicrosoftGraph
        Property Settings As clsSettings


        Sub SetSettings(Settings As clsSettings)

        ''' <summary>
        ''' Synchronous check that returns a Boolean, so a caller can test it without awaiting
        ''' anything.
        ''' </summary>
        Function HasGraphServiceClient() As Boolean


        Function GetUsers(SearchTerm As String) As Task(Of IEnumerable(Of clsUserEntry))


        Function GetCategorys() As Task(Of IEnumerable(Of clsCategory))
        Function SetCategory(Category As clsCategory) As Task(Of clsCategory)

        Function GetCalenderGroups() As Task(Of IEnumerable(Of clsCalendarGroup))
        Function SetCalenderGroup(Category As clsCalendarGroup) As Task(Of clsCalendarGroup)

        Function GetCalendars(Optional CalenderGroup As String = Nothing) As Task(Of IEnumerable(Of clsCalendar))
        Function SetCalendar(Calendar As clsCalendar, Optional CalenderGroup As String = Nothing) As Task(Of clsCalendar)

        Function CreateCalendarForUser(MainData As clsMain, Optional CalenderGroup As String = Nothing) As Task(Of clsCalendar)

        Function DeleteCalerdar(ID As String, Optional CalenderGroup As String = Nothing) As Task


        Function GetMeetings(CalendarID As String, Optional CalenderGroup As String = Nothing) As Task(Of IEnumerable(Of clsMeeting))
        Function GetMeeting(ID As String, CalendarID As String, Optional CalenderGroup As String = Nothing) As Task(Of clsMeeting)
        ''' <summary>
        ''' Unlike GetMeetings, this call takes a start and an end date, so it returns results only
        ''' for that window.
        ''' </summary>
        Function GetMeetingInstances(ID As String, CalendarID As String, StartDate As Date, EndDate As Date, Optional CalenderGroup As String = Nothing) As Task(Of IEnumerable(Of clsMeeting))
        Function SetMeeting(clsEvent As clsMeeting, CalendarID As String, Optional CalenderGroup As String = Nothing) As Task(Of clsMeeting)
        Function DeleteMeeting(ID As String, CalendarID As String, Optional CalenderGroup As String = Nothing) As Task
        Function DeleteAllEventsWithOutExpand(CalendarID As String, Optional CalenderGroup As String = Nothing) As Task


        ''' <summary>
        ''' Apart from Settings, SetSettings and HasGraphServiceClient, this is the only member that
        ''' does not return a Task. It takes two meetings and an optional category string.
        ''' </summary>
        Function ExistChangesMeeting(evt As clsMeeting, Meeting As clsMeeting, Optional Category As String = Nothing) As Boolean

    End Interface
End Namespace
