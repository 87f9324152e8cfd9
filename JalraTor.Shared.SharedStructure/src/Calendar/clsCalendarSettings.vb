' Holds configuration objects for the calendar: work-week days and hours, default color schemes,
' per-user flags and permissions, navigation callbacks and controllers, plus small holiday
' references. clsCalendarSettings is the root object. Its constructor creates a default
' clsWorkWeekSettings and the authority abstracts, and leaves colors, callbacks and controllers
' for the caller to assign. The work-week, color and holiday-reference classes implement
' ICloneable, each returning a new instance filled from the current values.
Namespace Calendar
    Public Class clsWorkWeekSettings
        Implements ICloneable
        Public Property WorkWeekDays As List(Of DayOfWeek)
        Public Property StartTime As TimeSpan
        Public Property EndTime As TimeSpan

        ''' <summary>
        ''' Defaults to a Monday-to-Friday week from 08:00 to 16:00, with both times held as
        ''' TimeSpan values for a time of day.
        ''' </summary>
        Public Sub New()
            WorkWeekDays = New List(Of DayOfWeek) From {
                DayOfWeek.Monday,
                DayOfWeek.Tuesday,
                DayOfWeek.Wednesday,
                DayOfWeek.Thursday,
                DayOfWeek.Friday
            }
            StartTime = New TimeSpan(8, 0, 0)
            EndTime = New TimeSpan(16, 0, 0)
        End Sub
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim newObj = New clsWorkWeekSettings
            ' TimeSpan is a value type, so both times are copied outright; only the day list goes
            ' through CloneListOrNull.
            newObj.StartTime = StartTime
            newObj.EndTime = EndTime
            newObj.WorkWeekDays = WorkWeekDays.CloneListOrNull
            Return newObj
        End Function
    End Class

    Public Class clsDefaultColorSettings
        Implements ICloneable

        Public Property Weekend As clsColorShema
        Public Property HolidayAllStates As clsColorShema
        Public Property HolidayOwneState As clsColorShema
        Public Property HolidayNotOwneState As clsColorShema
        Public Property Birthday As clsColorShema

        ''' <summary>
        ''' Every scheme starts as Nothing, so readers must allow for a missing scheme, and Clone on
        ''' a fresh instance passes Nothing to each CloneList call.
        ''' </summary>
        Public Sub New()
            Weekend = Nothing
            HolidayAllStates = Nothing
            HolidayOwneState = Nothing
            HolidayNotOwneState = Nothing
            Birthday = Nothing
        End Sub

        Public Function Clone() As Object Implements ICloneable.Clone
            Dim newObj = New clsDefaultColorSettings

            ' Each of the five schemes is passed separately to CSStructure.CloneList, with
            ' clsColorShema as the type argument.
            newObj.Weekend = CSStructure.CloneList(Of clsColorShema)(Weekend)
            newObj.HolidayAllStates = CSStructure.CloneList(Of clsColorShema)(HolidayAllStates)
            newObj.HolidayOwneState = CSStructure.CloneList(Of clsColorShema)(HolidayOwneState)
            newObj.HolidayNotOwneState = CSStructure.CloneList(Of clsColorShema)(HolidayNotOwneState)
            newObj.Birthday = CSStructure.CloneList(Of clsColorShema)(Birthday)

            Return newObj
        End Function
    End Class

    ''' <summary>
    ''' Has no Clone of its own; it groups per-user settings with the callbacks and controllers the
    ''' calendar uses.
    ''' </summary>
    Public Class clsCalendarSettings

        Public Property WithImportDelete As Boolean

        Public Property CurrentUserIdKey As Long
        Public Property CurrentUserName As String
        Public Property LoadingOnStart As Boolean
        Public Property LoadingOnSave As Boolean
        Public Property LoadingOnDelete As Boolean
        Public Property IsUserHolidayAdmin As Boolean
        Public Property DefaultColorSettings As clsDefaultColorSettings

        Public Property FederalStateDE As String
        Public Property WorkWeekSettings As clsWorkWeekSettings

        Public Property AutoFill_NewMeetingByCustomer As Boolean

        Public Property CurrentUser_Meeting_Allow As Boolean
        Public Property CurrentUser_Meeting_Abstract As CSStructure.clsAuthorityAbstract
        Public Property CurrentUser_HolidayRequest_Allow As Boolean
        Public Property CurrentUser_HolidayRequest_Abstract As CSStructure.clsAuthorityAbstract
        Public Property CurrentUser_HolidayConfirm_Allow As Boolean
        Public Property CurrentUser_HolidayConfirm_Abstract As CSStructure.clsAuthorityAbstract
        Public Property CurrentUser_IllEntry_Allow As Boolean
        Public Property CurrentUser_IllEntry_Abstract As CSStructure.clsAuthorityAbstract
        Public Property ActionGoToMain_Customer As Action(Of Long)
        Public Property ActionGoToMain_Agent As Action(Of Long)
        Public Property ActionGoToMain_Distributor As Action(Of Long)
        Public Property ActionGoToMain_User As Action(Of Long)
        Public Property ActionGoToMain_Document As Action(Of JalraTor.Shared.SharedStructure.GoToClasses.clsGoToDocument)
        Public Property ActionGoToMain_Address As Action(Of Long)

        Public Property DatabaseController_Calendar As iDatabaseController_Calendar
        Public Property Controller_Calendar As iController_Calendar

        Public Property KanbanDatabaseController As KanBan.iDatabase_KanBan

        Public Sub New()
            WithImportDelete = False

            ' CurrentUserIdKey starts at -1 and the name as empty until a caller sets the current
            ' user; all three Loading flags start True.
            CurrentUserIdKey = -1
            CurrentUserName = ""
            LoadingOnStart = True
            LoadingOnSave = True
            LoadingOnDelete = True
            IsUserHolidayAdmin = False
            ' DefaultColorSettings stays Nothing, while WorkWeekSettings always gets the
            ' Monday-to-Friday default.
            DefaultColorSettings = Nothing
            FederalStateDE = ""
            WorkWeekSettings = New clsWorkWeekSettings

            AutoFill_NewMeetingByCustomer = False

            ' CurrentUser_Meeting_Allow is never assigned here, so it keeps the Boolean default
            ' False like the other Allow flags; every Abstract gets a new instance, so none is
            ' Nothing after construction.
            CurrentUser_Meeting_Abstract = New CSStructure.clsAuthorityAbstract
            CurrentUser_HolidayRequest_Allow = False
            CurrentUser_HolidayRequest_Abstract = New CSStructure.clsAuthorityAbstract
            CurrentUser_HolidayConfirm_Allow = False
            CurrentUser_HolidayConfirm_Abstract = New CSStructure.clsAuthorityAbstract
            CurrentUser_IllEntry_Allow = False
            CurrentUser_IllEntry_Abstract = New CSStructure.clsAuthorityAbstract

            ' All navigation callbacks start as Nothing, so check each one is assigned before
            ' invoking it.
            ActionGoToMain_Customer = Nothing
            ActionGoToMain_Agent = Nothing
            ActionGoToMain_Distributor = Nothing
            ActionGoToMain_User = Nothing
            ActionGoToMain_Document = Nothing
            ActionGoToMain_Address = Nothing
        End Sub
    End Class

    Public Class clsHolidayReferences
        Implements ICloneable

        Public Property IdKey As Long
        Public Property Name As String

        ''' <summary>
        ''' Leaves IdKey at 0 and Name at Nothing; Clone builds its copy through this constructor.
        ''' </summary>
        Sub New()

        End Sub
        Sub New(Idkey As Long, Name As String)
            Me.IdKey = Idkey
            Me.Name = Name
        End Sub

        Public Function Clone() As Object Implements ICloneable.Clone
            Dim newObj = New clsHolidayReferences
            newObj.IdKey = Me.IdKey
            ' Strings are immutable, so sharing the Name reference still leaves the copy
            ' independent.
            newObj.Name = Me.Name
            Return newObj
        End Function
    End Class

End Namespace
