Namespace Calendar
    ''' <summary>
    ''' The record a calendar entry or filter refers to: its key, name and kind.
    ''' </summary>
    Public Interface iReferences
        Property Target_IdKey As Long
        Property Target_Name As String
        Property Type As enumMeetingReferences
    End Interface

End Namespace
