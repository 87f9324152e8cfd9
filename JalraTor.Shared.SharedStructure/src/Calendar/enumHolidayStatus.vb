' Small calendar enums for filter settings, group sources, holiday status and type, meeting info,
' reference kinds and priority. Every one starts with None as 0, so an unset variable reads as
' None. In enumPriority, High is 1 and Low is 3.
Namespace Calendar
    Public Enum enumGetFilterSettings
        None
        UserGroup
    End Enum

    Public Enum enumGroupTypeSource
        None
        EventType
        Association
    End Enum

    Public Enum enumHolidayStatus
        None
        Request
        Accepted
        Rejected
    End Enum
    Public Enum enumHolidayType
        None
        CTI
        Holiday
        Ill
    End Enum

    Public Enum enumMeetingAddInfoType
        None
        BirthDayDate
        MainIdKey
        AddressIdKey
        AdditionalIdKey
        DocumentIdkey
        GoTo_Document
    End Enum

    Public Enum enumMeetingReferences
        None
        Arranger_Customer
        Source_Agent
        Adding_Distributor
        Source_User
    End Enum

    Public Enum enumPriority
        None
        High
        Normal
        Low
    End Enum
End Namespace
