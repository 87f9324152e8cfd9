' Defines data shapes for users and their work-time records: a user carrying a list of work-time
' entries, a work-time row tied to a database table through iDatabaseItem, and two filter objects
' that hold criteria for selecting work times.
Imports CSStructure

Namespace User

    Public Class clsUser
        Implements iUserName

        Public Property RefreashTime As Date
        Public Property IdKey As Long Implements iUserName.IdKey
        Public Property Name As String Implements iUserName.Name
        ''' <summary>
        ''' WorkTimes has no initializer, so it is Nothing until assigned.
        ''' </summary>
        Public Property WorkTimes As List(Of clsWorkTime)
    End Class

    Public Class clsWorkTime
        Implements iDatabaseItem

        Public Property IdKey As Long = 0 Implements iDatabaseItem.IdKey
        Public Property Main_IdKey As Long = 0
        Public Property Main_MatchCode As String
        Public Property Object_IdKey As Long? = Nothing
        Public Property Object_MatchCode As String = Nothing
        Public Property StartDate As Date? = Nothing
        Public Property EndDate As Date? = Nothing
        Public Property IsBreak As Boolean = False
        Public Property IsAutoEnded As Boolean = False

        ''' <summary>
        ''' The table and key-column names are settable instance properties with these defaults,
        ''' reported through iDatabaseItem.
        ''' </summary>
        Public Property dbTableName As String = "B_Arbeitszeit" Implements iDatabaseItem.dbTableName
        Public Property dbPrimaryFieldName As String = "Arb_IdKey" Implements iDatabaseItem.dbPrimaryFieldName
    End Class

    ''' <summary>
    ''' Every criterion here defaults to Nothing or False.
    ''' </summary>
    Public Class clsFilter_WorkTime
        Public Property IdKey As Long? = Nothing
        Public Property User_IdKeys As List(Of Long) = Nothing
        Public Property OnlyCountFortoDay As Boolean = False
        Public Property StartTime_Start As Date? = Nothing
        Public Property StartTime_End As Date? = Nothing

        Public Property EndTime_Start As Date? = Nothing
        Public Property EndTime_End As Date? = Nothing
    End Class

    Public Class clsFilter_WorkTimeCalculateDay
        Public Property User_IdKeys As List(Of Long) = Nothing
        ''' <summary>
        ''' StartDate and EndDate are not nullable, so an unassigned value is Date.MinValue, unlike
        ''' the nullable bounds in clsFilter_WorkTime.
        ''' </summary>
        Public Property StartDate As Date
        Public Property EndDate As Date
        ''' <summary>
        ''' The nullable Boolean allows three states: True, False or Nothing.
        ''' </summary>
        Public Property IsInPast As Boolean?
    End Class

End Namespace
