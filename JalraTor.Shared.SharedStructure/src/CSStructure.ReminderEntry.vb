' Holds reminder and dashboard entry types nested in CSStructure, each able to turn its own fields
' into display values such as byte-array icons, German due-time text and formatted last-activity
' lines. Icons are read from the shared StyleSheetOptions.CSStyle sheet, so they are only
' available once that style object has been set, and they come back as Nothing before then. The
' dashboard types implement iDashboardEntry through IsLower, IsUpper and IsEqual. Those three
' methods only compare an item with another of its own class; any other item gives False. Clone
' methods rebuild new instances field by field so that a copy can be edited apart from its source.
Imports System.Text
Imports JalraTor.Shared.SharedStructure.Calendar
Imports JalraTor.Style

Partial Public Class CSStructure


    Partial Public Class clsReminderPopupEntry
        Implements ICloneable

        ''' <summary>
        ''' Encodes the icon that matches ReminderPriority into bytes, using the image's own
        ''' RawFormat so the stored encoding is kept; an unmatched priority, including None, gets
        ''' the none icon.
        ''' </summary>
        Public ReadOnly Property ReminderPriorityImage() As Byte()
            Get
                ' Without a loaded style sheet there is no image source, so the property yields
                ' Nothing instead of throwing.
                If StyleSheetOptions.CSStyle Is Nothing Then Return Nothing
                Dim oStream As New System.IO.MemoryStream()
                Try
                    Select Case Me.ReminderPriority
                        Case CSStructure.enumPriority.Directly
                            StyleSheetOptions.CSStyle.img_big_Reminder_Priority_directly.Save(oStream, StyleSheetOptions.CSStyle.img_big_Reminder_Priority_directly.RawFormat)
                        Case CSStructure.enumPriority.High
                            StyleSheetOptions.CSStyle.img_big_Reminder_Priority_high.Save(oStream, StyleSheetOptions.CSStyle.img_big_Reminder_Priority_high.RawFormat)
                        Case CSStructure.enumPriority.Middle
                            StyleSheetOptions.CSStyle.img_big_Reminder_Priority_middle.Save(oStream, StyleSheetOptions.CSStyle.img_big_Reminder_Priority_middle.RawFormat)
                        Case CSStructure.enumPriority.Low
                            StyleSheetOptions.CSStyle.img_big_Reminder_Priority_low.Save(oStream, StyleSheetOptions.CSStyle.img_big_Reminder_Priority_low.RawFormat)
                        Case Else
                            StyleSheetOptions.CSStyle.img_Reminder_Priority_None.Save(oStream, StyleSheetOptions.CSStyle.img_Reminder_Priority_None.RawFormat)
                    End Select

                    If oStream IsNot Nothing Then
                        Return oStream.ToArray()
                    Else
                        Return Nothing
                    End If
                Catch ex As Exception
                    ' Any save failure breaks into an attached debugger and otherwise returns
                    ' Nothing, so callers must accept a missing image.
                    If System.Diagnostics.Debugger.IsAttached Then System.Diagnostics.Debugger.Break()
                    Return Nothing
                End Try
            End Get
        End Property

        ''' <summary>
        ''' Minutes from ReminderDate to the current time: positive once the reminder is past,
        ''' negative while it is still ahead, 0 within the same minute.
        ''' </summary>
        Public ReadOnly Property TimeDifference As Long
            Get
                Return DateAndTime.DateDiff(DateInterval.Minute, ReminderDate, DateAndTime.Now)
            End Get
        End Property

        ''' <summary>
        ''' Builds a German relative due text from TimeDifference, with a future phrase for negative
        ''' values, "jetzt fällig" for exactly 0, and a past phrase otherwise; both branches use the
        ''' same bucket ladder of minutes, one hour, hours, one day and days.
        ''' </summary>
        Public ReadOnly Property TimrToDateString As String
            Get
                Dim oStringBuilder As New System.Text.StringBuilder()
                Dim lMinutes = TimeDifference
                ' A negative difference means the reminder lies ahead, so the sign is flipped and
                ' the same thresholds as the past branch apply, e.g. -150 becomes 150 and reads
                ' "in 2 Stunden fällig".
                If lMinutes < 0 Then
                    oStringBuilder.Append("in ")

                    lMinutes = lMinutes * -1

                    Select Case True
                        Case lMinutes = 1
                            oStringBuilder.AppendFormat("{0} Minute", lMinutes)
                        Case lMinutes < 60
                            oStringBuilder.AppendFormat("{0} Minuten", lMinutes)
                        Case lMinutes < 120
                            oStringBuilder.Append("1 Stunde")
                        Case lMinutes < 1440
                            ' Removes the remainder before dividing so the count is whole hours
                            ' rounded down: 150 minutes gives (150 - 30) / 60 = 2; the day case
                            ' works the same way, with 3000 minutes giving (3000 - 120) / 1440 =
                            ' 2.
                            oStringBuilder.AppendFormat("{0} Stunden", (lMinutes - (lMinutes Mod 60)) / 60)
                        Case lMinutes < 2880
                            oStringBuilder.Append("1 Tag")
                        Case Else
                            oStringBuilder.AppendFormat("{0} Tagen", (lMinutes - (lMinutes Mod 1440)) / 1440)
                    End Select

                    oStringBuilder.Append(" fällig")
                Else
                    ' Zero is treated as due now, so a reminder set for the current minute shows
                    ' neither "in" nor "seit".
                    If lMinutes = 0 Then
                        oStringBuilder.Append("jetzt fällig")
                    Else
                        oStringBuilder.Append("seit ")

                        Select Case True
                            Case lMinutes = 1
                                oStringBuilder.AppendFormat("{0} Minute", lMinutes)
                            Case lMinutes < 60
                                oStringBuilder.AppendFormat("{0} Minuten", lMinutes)
                            Case lMinutes < 120
                                oStringBuilder.Append("1 Stunde")
                            Case lMinutes < 1440
                                oStringBuilder.AppendFormat("{0} Stunden", (lMinutes - (lMinutes Mod 60)) / 60)
                            Case lMinutes < 2880
                                oStringBuilder.Append("1 Tag")
                            Case Else
                                oStringBuilder.AppendFormat("{0} Tagen", (lMinutes - (lMinutes Mod 1440)) / 1440)
                        End Select

                        oStringBuilder.Append(" fällig")
                    End If


                End If

                Return oStringBuilder.ToString()
            End Get
        End Property

        ''' <summary>
        ''' Copies the popup entry; each nested data object is cloned through the null-conditional
        ''' call, so a missing part stays Nothing, and each result is cast back to its expected
        ''' type.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim oClass As New CSStructure.clsReminderPopupEntry()
            oClass.ReminderIdkey = Me.ReminderIdkey
            oClass.EventData = DirectCast(Me.EventData?.Clone, CSStructure.clsReminderPopupEntry_Event)
            oClass.DocumentData = DirectCast(Me.DocumentData?.Clone, CSStructure.clsReminderPopupEntry_Document)
            oClass.TicketData = DirectCast(Me.TicketData?.Clone, CSStructure.clsReminderPopupEntry_Ticket)
            oClass.MeetingData = DirectCast(Me.MeetingData?.Clone, clsMeeting)

            oClass.MainIdKey = Me.MainIdKey
            oClass.Matchcode = Me.Matchcode
            oClass.Caption = Me.Caption
            oClass.ReminderDate = ReminderDate
            oClass.ReminderInfo = Me.ReminderInfo
            oClass.ReminderTime = Me.ReminderTime
            oClass.ReminderPriority = Me.ReminderPriority
            Return oClass
        End Function
    End Class

    ''' <summary>
    ''' Pairs a single-info type with a normal and a warning background colour and a day threshold,
    ''' either set through properties or passed in one constructor call.
    ''' </summary>
    Public Class clsSingelInfoSettings
        Public Property Type As CSStructure.enumSingelInfoType
        Public Property BackgroundColor As Drawing.Color
        Public Property WarningBackgroundColor As Drawing.Color
        Public Property WarningDays As Integer

        Public Sub New()

        End Sub

        Public Sub New(Type As enumSingelInfoType, BackgroundColor As Drawing.Color, WarningBackgroundColor As Drawing.Color, WarningDays As Integer)
            Me.Type = Type
            Me.BackgroundColor = BackgroundColor
            Me.WarningBackgroundColor = WarningBackgroundColor
            Me.WarningDays = WarningDays
        End Sub

    End Class

    ''' <summary>
    ''' A dashboard item with a type, display text and warning flag; comparisons and equality go
    ''' only by the numeric order of Type, so two items with different text but the same Type count
    ''' as equal.
    ''' </summary>
    Public Class clsSingelInfo
        Implements ICloneable

        Implements iDashboardEntry

        Public Sub New()

        End Sub

        Public Sub New(Type As enumSingelInfoType, DisplayText As String, IsWarning As Boolean)
            Me.Type = Type
            Me.DisplayText = DisplayText
            Me.IsWarning = IsWarning
        End Sub

        Public Property Type As CSStructure.enumSingelInfoType = enumSingelInfoType.None
        Public Property DisplayText As String = ""
        Public Property IsWarning As Boolean = False

        Public Function Clone() As Object Implements ICloneable.Clone
            Return New clsSingelInfo(Type, DisplayText, IsWarning)
        End Function

        ''' <summary>
        ''' Lower means this Type's enum value is smaller than the other's; a Nothing item or a
        ''' different entry class falls through to False.
        ''' </summary>
        Public Function IsLower(Item As iDashboardEntry) As Boolean Implements iDashboardEntry.IsLower
            If Item IsNot Nothing AndAlso TypeOf Item Is clsSingelInfo Then
                Dim mItem As clsSingelInfo = DirectCast(Item, clsSingelInfo)
                Return Me.Type < mItem.Type
            End If

            Return False
        End Function

        Public Function IsUpper(Item As iDashboardEntry) As Boolean Implements iDashboardEntry.IsUpper
            If Item IsNot Nothing AndAlso TypeOf Item Is clsSingelInfo Then
                Dim mItem As clsSingelInfo = DirectCast(Item, clsSingelInfo)
                Return Me.Type > mItem.Type
            End If

            Return False
        End Function

        Public Function IsEqual(Item As iDashboardEntry) As Boolean Implements iDashboardEntry.IsEqual
            If Item IsNot Nothing AndAlso TypeOf Item Is clsSingelInfo Then
                Dim mItem As clsSingelInfo = DirectCast(Item, clsSingelInfo)
                Return Me.Type = mItem.Type
            End If

            Return False
        End Function
    End Class

    ''' <summary>
    ''' Describes the latest activity on a record as a date plus a user, with "Unbekannt" as the
    ''' user name until one is assigned.
    ''' </summary>
    Public Class clsLastProcess
        Public Property UserIdKey As Long?
        Public Property UserName As String = "Unbekannt"
        Public Property LastDate As Date? = Nothing

        Public Overrides Function ToString() As String
            Dim oSB As New StringBuilder()
            If Me.LastDate.HasValue Then
                ' A time that formats as "00:00:00" is shown as a date only; any other time adds
                ' hours and minutes, so 14:05 appears as the date followed by "14:05".
                If Me.LastDate.Value.ToLongTimeString = "00:00:00" Then
                    oSB.Append(Me.LastDate.Value.ToString("dd.MM.yyyy"))
                Else
                    oSB.Append(Me.LastDate.Value.ToString("dd.MM.yyyy HH:mm"))
                End If
            Else
                oSB.Append("-")
            End If

            oSB.Append(" - ")
            ' User key 0 is always shown as "Administrator", whatever UserName holds; no key or
            ' any other key shows UserName.
            If Me.UserIdKey.HasValue AndAlso Me.UserIdKey.Value = 0 Then
                oSB.Append("Administrator")
            Else
                oSB.Append(Me.UserName)
            End If

            Return oSB.ToString()
        End Function

        ''' <summary>
        ''' Reports whether the last activity is older than WarningDays; with no LastDate it returns
        ''' True, and a threshold of 0 or less disables the warning.
        ''' </summary>
        Public Function IsWarning(WarningDays As Integer) As Boolean
            If Me.LastDate.HasValue Then
                ' The comparison is strictly greater, so with WarningDays = 7 a gap of 7 days is
                ' no warning and 8 days is.
                If WarningDays > 0 Then
                    Return (DateAndTime.DateDiff(DateInterval.Day, Me.LastDate.Value, DateAndTime.Now, FirstDayOfWeek.Monday, FirstWeekOfYear.FirstFourDays) > WarningDays)
                Else
                    Return False
                End If
            Else
                'Wenn kein SendDate hinterlegt ist, handelt es sich um einen Fehler
                Return True
            End If
        End Function

    End Class

    ''' <summary>
    ''' A reminder row for the dashboard, linking optional event, document, ticket, checklist and
    ''' main keys with its display text, date, priority, read state and delay.
    ''' </summary>
    Public Class clsReminderEntry
        Implements ICloneable

        Implements iDashboardEntry

        Public ReminderIdKey As Long
        Public EventIdKey As Long?
        Public DocumentIdKey As Long?
        Public TicketIdKey As Long?
        Public MainIdKey As Long?
        Public Property Checklist_IdKey As Long?
        Public Property Checklist_MatchCode As String = Nothing
        Public Matchcode As String
        Public Property MainDisplayKey As CSStructure.enumMainDisplayKey = CSStructure.enumMainDisplayKey.None
        Public CreaterMatchCode As String
        Public WorkterIdKey As Long?
        Public WorkterMatchCode As String
        Public Caption As String
        Public ReminderDate As Date
        Public ReminderInfo As String
        Public ImageAsByteArray As Byte()
        Public SubImage As String
        Public Sum As Double

        ''' <summary>
        ''' The interface ordering defaults to reminder date; the overload with a sort type also
        ''' offers priority.
        ''' </summary>
        Public Function IsLower(Item As iDashboardEntry) As Boolean Implements iDashboardEntry.IsLower
            Return IsLower(Item, enumReminderSortType.Date)
        End Function

        Public Function IsUpper(Item As iDashboardEntry) As Boolean Implements iDashboardEntry.IsUpper
            Return IsUpper(Item, enumReminderSortType.Date)
        End Function

        ''' <summary>
        ''' Equality rests only on ReminderIdKey, so two entries with the same key but different
        ''' dates or captions count as equal.
        ''' </summary>
        Public Function IsEqual(Item As iDashboardEntry) As Boolean Implements iDashboardEntry.IsEqual
            If Item IsNot Nothing AndAlso TypeOf Item Is clsReminderEntry Then
                Dim mItem As clsReminderEntry = DirectCast(Item, clsReminderEntry)
                Return (Me.ReminderIdKey = mItem.ReminderIdKey)
            End If

            Return False
        End Function

        ''' <summary>
        ''' Compares by priority when Priority is asked for, and by ReminderDate for every other
        ''' sort type; the per-value comparison comes from IsLower on the priority and date values.
        ''' </summary>
        Public Function IsLower(Item As iDashboardEntry, OrderType As enumReminderSortType) As Boolean
            If Item IsNot Nothing AndAlso TypeOf Item Is clsReminderEntry Then
                Dim mItem As clsReminderEntry = DirectCast(Item, clsReminderEntry)

                Select Case OrderType
                    Case enumReminderSortType.Priority
                        Return (Me.ReminderPriority.IsLower(mItem.ReminderPriority))

                    Case Else
                        Return (Me.ReminderDate.IsLower(mItem.ReminderDate))
                End Select
            End If

            Return False
        End Function

        Public Function IsUpper(Item As iDashboardEntry, OrderType As enumReminderSortType) As Boolean
            If Item IsNot Nothing AndAlso TypeOf Item Is clsReminderEntry Then
                Dim mItem As clsReminderEntry = DirectCast(Item, clsReminderEntry)

                Select Case OrderType
                    Case enumReminderSortType.Priority
                        Return (Me.ReminderPriority.IsUpper(mItem.ReminderPriority))

                    Case Else
                        Return (Me.ReminderDate.IsUpper(mItem.ReminderDate))
                End Select
            End If

            Return False
        End Function

        Public Property ReadDate As Date? = Nothing
        Public Property ReminderDelay As Integer = 0

        Public DocumentSource As CSStructure.enumDocumentSource
        Public DocumentType As CSStructure.enumDocumentType

        Public Property ReminderPriority As CSStructure.enumPriority = CSStructure.enumPriority.None

        ''' <summary>
        ''' Same priority-to-icon encoding as in the popup entry, including Nothing without a style
        ''' sheet or on any save error.
        ''' </summary>
        Public ReadOnly Property ReminderPriorityImage() As Byte()
            Get
                If StyleSheetOptions.CSStyle Is Nothing Then Return Nothing
                Dim oStream As New System.IO.MemoryStream()
                Try
                    Select Case Me.ReminderPriority
                        Case CSStructure.enumPriority.Directly
                            StyleSheetOptions.CSStyle.img_big_Reminder_Priority_directly.Save(oStream, StyleSheetOptions.CSStyle.img_big_Reminder_Priority_directly.RawFormat)
                        Case CSStructure.enumPriority.High
                            StyleSheetOptions.CSStyle.img_big_Reminder_Priority_high.Save(oStream, StyleSheetOptions.CSStyle.img_big_Reminder_Priority_high.RawFormat)
                        Case CSStructure.enumPriority.Middle
                            StyleSheetOptions.CSStyle.img_big_Reminder_Priority_middle.Save(oStream, StyleSheetOptions.CSStyle.img_big_Reminder_Priority_middle.RawFormat)
                        Case CSStructure.enumPriority.Low
                            StyleSheetOptions.CSStyle.img_big_Reminder_Priority_low.Save(oStream, StyleSheetOptions.CSStyle.img_big_Reminder_Priority_low.RawFormat)
                        Case Else
                            StyleSheetOptions.CSStyle.img_Reminder_Priority_None.Save(oStream, StyleSheetOptions.CSStyle.img_Reminder_Priority_None.RawFormat)
                    End Select

                    If oStream IsNot Nothing Then
                        Return oStream.ToArray()
                    Else
                        Return Nothing
                    End If
                Catch ex As Exception
                    If System.Diagnostics.Debugger.IsAttached Then System.Diagnostics.Debugger.Break()
                    Return Nothing
                End Try
            End Get
        End Property

        ''' <summary>
        ''' Chooses a status icon: read if ReadDate is set, otherwise a delay icon while the delayed
        ''' due time lies ahead, else the delay-over icon.
        ''' </summary>
        Public ReadOnly Property ReminderRepeateImage() As Byte()
            Get
                If StyleSheetOptions.CSStyle Is Nothing Then Return Nothing
                Dim oStream As New System.IO.MemoryStream()
                Try
                    If Me.ReadDate IsNot Nothing Then
                        StyleSheetOptions.CSStyle.img_big_Reminder_RepeateInfo_IsReaded.Save(oStream, StyleSheetOptions.CSStyle.img_big_Reminder_RepeateInfo_IsReaded.RawFormat)
                    Else
                        ' ReminderDelay is added in minutes, so with a 10:00 reminder and a delay
                        ' of 30, a check at 10:20 shows the delay icon and one at 10:40 shows
                        ' delay-over.
                        If Me.ReminderDate.AddMinutes(Me.ReminderDelay) > Now() Then
                            StyleSheetOptions.CSStyle.img_big_Reminder_RepeateInfo_Delay.Save(oStream, StyleSheetOptions.CSStyle.img_big_Reminder_RepeateInfo_Delay.RawFormat)
                        Else
                            StyleSheetOptions.CSStyle.img_big_Reminder_RepeateInfo_DelayIsOver.Save(oStream, StyleSheetOptions.CSStyle.img_big_Reminder_RepeateInfo_DelayIsOver.RawFormat)
                        End If
                    End If


                    If oStream IsNot Nothing Then
                        Return oStream.ToArray()
                    Else
                        Return Nothing
                    End If
                Catch ex As Exception
                    If System.Diagnostics.Debugger.IsAttached Then System.Diagnostics.Debugger.Break()
                    Return Nothing
                End Try
            End Get
        End Property

        ''' <summary>
        ''' Counts calendar days between today and the reminder's day, ignoring time of day: a
        ''' reminder tomorrow at 08:00 read at 23:00 gives 1, and past reminders give negative
        ''' values.
        ''' </summary>
        Public ReadOnly Property DaysUntilRemindertDate() As Long
            Get
                Return Me.ReminderDate.Date.Subtract(Now.Date).TotalDays
            End Get
        End Property


        ''' <summary>
        ''' Produces a field-by-field copy of the reminder so that edits to the copy do not reach
        ''' the source entry.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim oClass As New CSStructure.clsReminderEntry()
            oClass.ReminderIdKey = Me.ReminderIdKey
            oClass.EventIdKey = Me.EventIdKey
            oClass.DocumentIdKey = Me.DocumentIdKey
            oClass.TicketIdKey = Me.TicketIdKey
            oClass.Checklist_IdKey = Me.Checklist_IdKey
            oClass.Checklist_MatchCode = Me.Checklist_MatchCode
            oClass.MainIdKey = Me.MainIdKey
            oClass.MainDisplayKey = Me.MainDisplayKey
            oClass.Matchcode = Me.Matchcode
            oClass.CreaterMatchCode = Me.CreaterMatchCode
            oClass.WorkterMatchCode = Me.WorkterMatchCode
            oClass.Caption = Me.Caption
            oClass.ReminderDate = ReminderDate
            oClass.ReminderInfo = Me.ReminderInfo
            ' The byte array is cloned, not shared, so changing the copy's image bytes leaves the
            ' source untouched; a missing image stays Nothing.
            oClass.ImageAsByteArray = Me.ImageAsByteArray?.Clone()
            oClass.SubImage = Me.SubImage
            oClass.Sum = Me.Sum
            oClass.DocumentSource = Me.DocumentSource
            oClass.DocumentType = Me.DocumentType
            oClass.ReminderPriority = Me.ReminderPriority
            oClass.ReadDate = Me.ReadDate
            oClass.ReminderDelay = Me.ReminderDelay
            oClass.WorkterIdKey = Me.WorkterIdKey
            Return oClass
        End Function
    End Class

    Partial Public Class clsDashboardEntry_ContactRhythmWithCustomer
        Inherits clsDashboardEntry_Customer
        Implements ICloneable

        Implements iDashboardEntry

        Public Property IdKey As Long

        ''' <summary>
        ''' Delivery data counts as present only for a positive key; Nothing or 0 hides it, and the
        ''' agent flag below follows the same rule.
        ''' </summary>
        Public ReadOnly Property DisplayDelivery As Boolean
            Get
                Return Me.Delivery_IdKey.HasValue AndAlso Me.Delivery_IdKey.Value > 0
            End Get
        End Property

        Public Property Delivery_IdKey As Long? = Nothing
        Public Property Delivery_MatchCode As String = Nothing

        Public ReadOnly Property DisplayAgent As Boolean
            Get
                Return Me.Agent_IdKey.HasValue AndAlso Me.Agent_IdKey.Value > 0
            End Get
        End Property

        Public Property Agent_IdKey As Long? = Nothing
        Public Property Agent_MatchCode As String = Nothing

        Public Property DisplayInPast As Boolean = False
        Public Property NextRhythmDate As Date
        Public Property LastRhythmDate As Date
        ''' <summary>
        ''' The date used for ordering switches with DisplayInPast, giving the last rhythm date for
        ''' past views and the next one otherwise.
        ''' </summary>
        Public ReadOnly Property OrderDay As Date
            Get
                If Me.DisplayInPast Then
                    Return Me.LastRhythmDate
                Else
                    Return Me.NextRhythmDate
                End If
            End Get
        End Property
        Public Property RhythmStart As Date
        Public Property RhythmDays As Integer
        Public Property AgentCounter As Integer

    End Class
End Class
