' Bundles everything one calendar view needs for a date span: the range bounds, reference filters,
' meetings, user absence and holiday dates, birthdays, documents and kanban steps. Clone builds a
' new container with the same dates and each collection passed through CloneListOrNull.
Namespace Calendar
Public Class clsCalendarData
    Implements [Date].iDateRange
    Implements ICloneable

    ''' <summary>
    ''' Nullable, so either bound of the range can be left open; the interface implementation lets
    ''' other range code read the bounds directly.
    ''' </summary>
    Public Property StartDate As Date? Implements [Date].iDateRange.StartDate
    Public Property EndDate As Date? Implements [Date].iDateRange.EndDate
    Public Property RefFilter As IEnumerable(Of clsMeetingReferences)
    Public Property Meetings As IEnumerable(Of clsMeeting)
    Public Property SpecialDates_Holiday As IEnumerable(Of clsUserSpecialday)
    Public Property SpecialDates_Ill As IEnumerable(Of clsUserSpecialday)
    Public Property Holidays As IEnumerable(Of clsHoliday)
    Public Property Birthdays As IEnumerable(Of CSStructure.clsBirthdayData)
    Public Property Documents As IEnumerable(Of clsCalendarDocument)
    Public Property KanbanSteps As IEnumerable(Of CSStructure.clsKanBanStep)

    Public Function Clone() As Object Implements ICloneable.Clone
        Dim tmp As New clsCalendarData
        With tmp
            .StartDate = StartDate
            .EndDate = EndDate
            .RefFilter = RefFilter.CloneListOrNull
            .Meetings = Meetings.CloneListOrNull
            .SpecialDates_Holiday = SpecialDates_Holiday.CloneListOrNull
            .SpecialDates_Ill = SpecialDates_Ill.CloneListOrNull
            .Holidays = Holidays.CloneListOrNull
            .Birthdays = Birthdays.CloneListOrNull
            .Documents = Documents.CloneListOrNull
            ' Only this collection uses the null-conditional call, so a Nothing value gives
            ' Nothing without the extension running.
            .KanbanSteps = KanbanSteps?.CloneListOrNull
        End With

        Return tmp
    End Function
End Class
End Namespace
