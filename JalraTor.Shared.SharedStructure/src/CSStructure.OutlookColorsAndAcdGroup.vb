' Holds plain data types nested in the partial CSStructure class: a mapping from a named color
' category to a hex string and a Color, a filter for activity-log queries, ACD group models in
' class and structure form, CTI server TAPI device and command records, sound files, redirections
' and weekly availabilities. Most classes implement ICloneable, but each Clone decides field by
' field whether to copy a nested object or share its reference, so a change to a clone can show up
' in the source. The sound-file class also builds SQL column lists and LEFT JOIN clauses that must
' use the same alias prefix.
Imports System.Linq
Imports System.Drawing

Partial Public Class CSStructure

#Region "ENUMS"

#Region "Outlook-Color"
    Partial Public Class clsOutlookColors
        Implements ICloneable

        ''' <summary>
        ''' Members take implicit values from their position, so Keine is 0 and the default value of
        ''' any field of this type; inserting or reordering a member shifts the numeric value of
        ''' every member after it.
        ''' </summary>
        Public Enum enumOutlookColors
            Keine
            Rot
            Orange
            Pfirsich
            Gelb
            Grün
            Blaugrün
            Olivgrün
            Blau
            Lila
            Kastanienbraun
            Stahlblau
            Dunkelstahlblau
            Grau
            Dunkelgrau
            Schwarz
            Dunkelrot
            Dunkelorange
            Dunkelpfirsichrosagelb
            Dunkelgelb
            Dunkelgrün
            Dunkelblaugrün
            Dunkelolivgrün
            Dunkelblau
            Dunkellila
            Dunkelkastanienbraun
        End Enum


        ''' <summary>
        ''' Returns a lowercase-style six-digit hex string without a leading "#" for the current
        ''' OutlookColors value, kept in parallel with the color property below, so a new enum
        ''' member needs a case in both.
        ''' </summary>
        Public ReadOnly Property ColorHex() As String
            Get
                Select Case OutlookColors
                    Case enumOutlookColors.Rot
                        ColorHex = "ee7f85"
                    Case enumOutlookColors.Orange
                        ColorHex = "ff8b00"
                    Case enumOutlookColors.Pfirsich
                        ColorHex = "fbcd6f"
                    Case enumOutlookColors.Gelb
                        ColorHex = "fff000"
                    Case enumOutlookColors.Grün
                        ColorHex = "5fbf77"
                    Case enumOutlookColors.Blaugrün
                        ColorHex = "35b8b3"
                    Case enumOutlookColors.Olivgrün
                        ColorHex = "9Daa64"
                    Case enumOutlookColors.Blau
                        ColorHex = "56abe4"
                    Case enumOutlookColors.Lila
                        ColorHex = "a495e8"
                    Case enumOutlookColors.Kastanienbraun
                        ColorHex = "e68cb0"
                    Case enumOutlookColors.Stahlblau
                        ColorHex = "bcbeca"
                    Case enumOutlookColors.Dunkelstahlblau
                        ColorHex = "4a596e"
                    Case enumOutlookColors.Grau
                        ColorHex = "aaabad"
                    Case enumOutlookColors.Dunkelgrau
                        ColorHex = "63676a"
                    Case enumOutlookColors.Schwarz
                        ColorHex = "464749"
                    Case enumOutlookColors.Dunkelrot
                        ColorHex = "950819"
                    Case enumOutlookColors.Dunkelorange
                        ColorHex = "d24823"
                    Case enumOutlookColors.Dunkelpfirsichrosagelb
                        ColorHex = "a87130"
                    Case enumOutlookColors.Dunkelgelb
                        ColorHex = "adab24"
                    Case enumOutlookColors.Dunkelgrün
                        ColorHex = "036705"
                    Case enumOutlookColors.Dunkelblaugrün
                        ColorHex = "196467"
                    Case enumOutlookColors.Dunkelolivgrün
                        ColorHex = "5d6a22"
                    Case enumOutlookColors.Dunkelblau
                        ColorHex = "243f6c"
                    Case enumOutlookColors.Dunkellila
                        ColorHex = "592685"
                    Case enumOutlookColors.Dunkelkastanienbraun
                        ColorHex = "7d285f"
                    ' Keine and any value outside the enum land here and yield Nothing, so callers
                    ' must check for Nothing before using the string.
                    Case Else
                        ColorHex = Nothing
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Gives the same category as a System.Drawing.Color built from RGB components with full
        ''' opacity.
        ''' </summary>
        Public ReadOnly Property color() As Color
            Get
                ' White is set before the Select so Keine, or any value without a case, returns
                ' White instead of the empty Color, unlike ColorHex, which returns Nothing for the
                ' same input.
                color = Drawing.Color.White
                Select Case OutlookColors
                    Case enumOutlookColors.Rot
                        color = Drawing.Color.FromArgb(238, 127, 133)
                    Case enumOutlookColors.Orange
                        color = Drawing.Color.FromArgb(255, 139, 0)
                    Case enumOutlookColors.Pfirsich
                        color = Drawing.Color.FromArgb(251, 205, 111)
                    Case enumOutlookColors.Gelb
                        color = Drawing.Color.FromArgb(255, 240, 0)
                    Case enumOutlookColors.Grün
                        color = Drawing.Color.FromArgb(95, 191, 119)
                    Case enumOutlookColors.Blaugrün
                        color = Drawing.Color.FromArgb(53, 184, 179)
                    Case enumOutlookColors.Olivgrün
                        color = Drawing.Color.FromArgb(157, 170, 100)
                    Case enumOutlookColors.Blau
                        color = Drawing.Color.FromArgb(86, 171, 228)
                    Case enumOutlookColors.Lila
                        color = Drawing.Color.FromArgb(164, 149, 232)
                    Case enumOutlookColors.Kastanienbraun
                        color = Drawing.Color.FromArgb(230, 140, 176)
                    Case enumOutlookColors.Stahlblau
                        color = Drawing.Color.FromArgb(188, 190, 202)
                    Case enumOutlookColors.Dunkelstahlblau
                        color = Drawing.Color.FromArgb(74, 89, 110)
                    Case enumOutlookColors.Grau
                        color = Drawing.Color.FromArgb(170, 171, 173)
                    Case enumOutlookColors.Dunkelgrau
                        color = Drawing.Color.FromArgb(99, 103, 106)
                    Case enumOutlookColors.Schwarz
                        color = Drawing.Color.FromArgb(70, 71, 73)
                    Case enumOutlookColors.Dunkelrot
                        color = Drawing.Color.FromArgb(149, 8, 25)
                    Case enumOutlookColors.Dunkelorange
                        color = Drawing.Color.FromArgb(210, 72, 35)
                    Case enumOutlookColors.Dunkelpfirsichrosagelb
                        color = Drawing.Color.FromArgb(168, 113, 48)
                    Case enumOutlookColors.Dunkelgelb
                        color = Drawing.Color.FromArgb(173, 171, 36)
                    Case enumOutlookColors.Dunkelgrün
                        color = Drawing.Color.FromArgb(3, 103, 5)
                    Case enumOutlookColors.Dunkelblaugrün
                        color = Drawing.Color.FromArgb(25, 100, 103)
                    Case enumOutlookColors.Dunkelolivgrün
                        color = Drawing.Color.FromArgb(93, 106, 34)
                    Case enumOutlookColors.Dunkelblau
                        color = Drawing.Color.FromArgb(36, 63, 108)
                    Case enumOutlookColors.Dunkellila
                        color = Drawing.Color.FromArgb(89, 38, 133)
                    Case enumOutlookColors.Dunkelkastanienbraun
                        color = Drawing.Color.FromArgb(125, 40, 95)
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Only the OutlookColors value is carried over; ColorHex and color are computed from it,
        ''' so the copy reports the same results.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim retClsOutlookColors As New clsOutlookColors
            retClsOutlookColors.OutlookColors = OutlookColors
            Return retClsOutlookColors

        End Function
    End Class

#End Region

#End Region

#Region "Filter"
    ''' <summary>
    ''' All filter values are nullable and start as Nothing, so a new instance sets no criterion
    ''' until a caller assigns one.
    ''' </summary>
    Public Class clsFilter_ActivityLog
        Public Property ApplicationType As enumActivityLogApplication? = Nothing
        Public Property ActivityType As Integer? = Nothing
        Public Property Main_Idkey As Long? = Nothing
        Public Property LogDate_Start As Date?
        Public Property LogDate_End As Date?
    End Class
#End Region

#Region "ACD"

    ''' <summary>
    ''' Value-type form of the call-agent record; copying the structure copies the fields, but
    ''' clsMain and clsSaveInfo still point to the same objects.
    ''' </summary>
    Public Structure structAcdGroupCallAgent
        Public IdKey As Long
        Public AcdGroupIdKey As Long
        Private _clsMain As clsMain
        Public Priority As Short
        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' When no clsMain is stored, the getter hands out a fresh clsMain on each read without
        ''' storing it, so changes made to that returned object are lost.
        ''' </summary>
        Public Property clsMain() As clsMain
            Get
                If _clsMain Is Nothing Then Return New clsMain
                Return _clsMain
            End Get
            Set(ByVal value As clsMain)
                _clsMain = value
            End Set
        End Property
    End Structure

    ''' <summary>
    ''' Class form of the call-agent record, linking one clsMain to an ACD group by AcdGroupIdKey
    ''' with a Priority.
    ''' </summary>
    Public Class clsAcdGroupCallAgent
        Implements ICloneable

        Public IdKey As Long
        Public AcdGroupIdKey As Long
        Private _clsMain As clsMain
        Public Priority As Short
        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Reading this never yields Nothing; an empty backing field produces a new, unstored
        ''' clsMain each time.
        ''' </summary>
        Public Property clsMain() As clsMain
            Get
                If _clsMain Is Nothing Then Return New clsMain
                Return _clsMain
            End Get
            Set(ByVal value As clsMain)
                _clsMain = value
            End Set
        End Property

        ''' <summary>
        ''' clsSaveInfo is cloned when present, while the clsMain reference is shared with the
        ''' source.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim retClsAcdGroupCallAgent As New clsAcdGroupCallAgent
            retClsAcdGroupCallAgent.clsSaveInfo = CType(Me.clsSaveInfo?.Clone(), clsSaveInfo)
            retClsAcdGroupCallAgent.AcdGroupIdKey = Me.AcdGroupIdKey
            ' Going through the property stores either the source's clsMain or, if the source had
            ' none, a freshly created one in the clone.
            retClsAcdGroupCallAgent.clsMain = Me.clsMain
            retClsAcdGroupCallAgent.IdKey = Me.IdKey
            retClsAcdGroupCallAgent.Priority = Me.Priority
            ' Overwrites what the previous step stored, so the clone ends up holding exactly the
            ' source's backing reference, including Nothing when the source had none.
            retClsAcdGroupCallAgent._clsMain = Me._clsMain

            Return retClsAcdGroupCallAgent
        End Function
    End Class

    ''' <summary>
    ''' Value-type holiday record that keeps the action and sound file as separate fields, where the
    ''' class form below groups them in a clsRedirection.
    ''' </summary>
    Public Structure structAcdGroupHoliday
        Public IdKey As Long
        Public AcdGroupIdKey As Long
        Private _clsHoliday As clsSpecialDay
        Public HolidayAction As enumACDAction
        Public HolidaySoundfile As structAcdSoundFile
        Public HolidayRedirection As clsAcdRedirection
        Public clsSaveInfo As clsSaveInfo

        Public Property clsHoliday() As clsSpecialDay
            Get
                If _clsHoliday Is Nothing Then Return New clsSpecialDay
                Return _clsHoliday
            End Get
            Set(ByVal value As clsSpecialDay)
                _clsHoliday = value
            End Set
        End Property
    End Structure

    ''' <summary>
    ''' Links a clsSpecialDay to an ACD group together with the redirection to use on that day.
    ''' </summary>
    Public Class clsAcdGroupHoliday
        Implements ICloneable
        ''' <summary>
        ''' Ensures clsRedirection is never Nothing on a new instance, so callers can set its action
        ''' without a null check.
        ''' </summary>
        Public Sub New()
            clsRedirection = New clsRedirection
        End Sub

        Public IdKey As Long
        Public AcdGroupIdKey As Long

        ''' <summary>
        ''' As with clsMain elsewhere, an empty backing field returns a new, unstored clsSpecialDay
        ''' on each read.
        ''' </summary>
        Public Property clsSpecialDay() As clsSpecialDay
            Get
                If _clsSpecialDay Is Nothing Then Return New clsSpecialDay
                Return _clsSpecialDay
            End Get
            Set(ByVal value As clsSpecialDay)
                _clsSpecialDay = value
            End Set
        End Property
        Public clsRedirection As clsRedirection
        Private _clsSpecialDay As clsSpecialDay
        Public clsSaveInfo As clsSaveInfo



        ''' <summary>
        ''' Only clsSaveInfo gets a new object here; the redirection and the special day are shared
        ''' with the source, so editing the clone's redirection also changes the source's.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim retClsAcdGroupHoliday As New clsAcdGroupHoliday
            retClsAcdGroupHoliday.AcdGroupIdKey = Me.AcdGroupIdKey
            retClsAcdGroupHoliday.IdKey = Me.IdKey
            retClsAcdGroupHoliday.clsSaveInfo = CType(Me.clsSaveInfo?.Clone(), clsSaveInfo)
            ' Replaces the redirection created by the constructor with the source's own instance.
            retClsAcdGroupHoliday.clsRedirection = Me.clsRedirection
            retClsAcdGroupHoliday._clsSpecialDay = Me._clsSpecialDay
            Return retClsAcdGroupHoliday

        End Function
    End Class
    ''' <summary>
    ''' Pairs an ACD action with the sound file played for it; the constructor creates an empty
    ''' sound file so the field starts non-null.
    ''' </summary>
    Public Class clsRedirection
        Implements ICloneable
        Public Sub New()
            clsAcdSoundfile = New clsAcdSoundFile
        End Sub
        Public enumAcdAction As enumACDAction
        Public clsAcdSoundfile As clsAcdSoundFile

        ''' <summary>
        ''' Clones the sound file when present; a source holding Nothing gives a clone holding
        ''' Nothing, replacing the instance the constructor made.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim ret As New clsRedirection
            ret.enumAcdAction = Me.enumAcdAction
            ret.clsAcdSoundfile = CType(clsAcdSoundfile?.Clone, clsAcdSoundFile)
            Return ret
        End Function
    End Class

    ''' <summary>
    ''' Describes one announcement with repeat limits per day, week and month; the limits default to
    ''' 0.
    ''' </summary>
    Public Class clsAdvertisment
        Implements ICloneable
        Public Sub New()
            clsAcdSoundFile_Announcement = New clsAcdSoundFile
        End Sub
        Public clsAcdSoundFile_Announcement As clsAcdSoundFile
        Public MaxRepeat_Day As Integer
        Public MaxRepeat_Week As Integer
        Public MaxRepeat_Monnth As Integer


        ''' <summary>
        ''' The announcement sound file is shared with the source, not cloned, while the three
        ''' repeat limits are copied as values.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Return New clsAdvertisment With {
                .clsAcdSoundFile_Announcement = clsAcdSoundFile_Announcement,
                .MaxRepeat_Day = MaxRepeat_Day,
                .MaxRepeat_Week = MaxRepeat_Week,
                .MaxRepeat_Monnth = MaxRepeat_Monnth
            }
        End Function
    End Class

    ''' <summary>
    ''' Class form of an ACD group: routing settings, waiting-queue settings, sounds, up to three
    ''' advertisements, one redirection per situation, and arrays of agents, holidays and
    ''' availabilities.
    ''' </summary>
    Public Class clsAcdGroup : Implements ICloneable

        ''' <summary>
        ''' Starts each nested object as an empty instance, so a new group has no Nothing in these
        ''' fields; the waiting-queue type starts at None and the counters at 0.
        ''' </summary>
        Public Sub New()
            GroupRedirection = New clsAcdRedirection
            WaitingQueue_Type = enumWaitingQueue_Type.None
            WaitingQueue_RedirectionExperiment = 0
            WaitingQueue_Timeout = 0
            WaitingQueue_AnnouncementToMailbox = New clsAcdSoundFile
            WaitingQueue_AnnouncementMailbox = New clsAcdSoundFile

            WelcomeSound = New clsAcdSoundFile
            MusicOnHold = New clsAcdSoundFile
            clsAdvertisment1 = New clsAdvertisment
            clsAdvertisment2 = New clsAdvertisment
            clsAdvertisment3 = New clsAdvertisment

            clsRedirection_AllAgentsBusy = New clsRedirection
            clsRedirection_NoAgentsLoggedIn = New clsRedirection
            clsRedirection_NoReachability = New clsRedirection
            clsRedirection_WaitingQueueTimeOut = New clsRedirection
            clsRedirection_WaitingQueueFull = New clsRedirection
            clsRedirection_FederalHolidays = New clsRedirection
            clsRedirection_NationalHolidays = New clsRedirection
            clsRedirection_MailboxInfo = New clsRedirection

        End Sub
        Public IdKey As Long
        Public GroupName As String
        Public GroupType As enumTelephonyGroupType
        Public GroupRedirection As clsAcdRedirection
        Public WaitingQueueNumber As String
        Public WaitingQueueReactionTime As Long
        Public AutoBreakWhenNotAvailable As Boolean
        Public WaitingQueue_Type As enumWaitingQueue_Type
        Public WaitingQueue_RedirectionExperiment As Long
        Public WaitingQueue_Timeout As Long
        Public WaitingQueue_AnnouncementToMailbox As clsAcdSoundFile
        Public WaitingQueue_AnnouncementMailbox As clsAcdSoundFile
        Public WelcomeSound As clsAcdSoundFile
        Public MusicOnHold As clsAcdSoundFile
        Public clsAdvertisment1 As clsAdvertisment
        Public clsAdvertisment2 As clsAdvertisment
        Public clsAdvertisment3 As clsAdvertisment

        Public clsRedirection_AllAgentsBusy As clsRedirection
        Public clsRedirection_NoAgentsLoggedIn As clsRedirection
        Public clsRedirection_NoReachability As clsRedirection
        Public clsRedirection_WaitingQueueTimeOut As clsRedirection
        Public clsRedirection_WaitingQueueFull As clsRedirection
        Public clsRedirection_FederalHolidays As clsRedirection
        Public clsRedirection_NationalHolidays As clsRedirection
        Public clsRedirection_MailboxInfo As clsRedirection

        Public AlwaysAvailable As Boolean



        Public clsAcdGroupCallAgent() As clsAcdGroupCallAgent
        Public AcdGroupCallAgent_KilledIdKey() As Long


        Public clsAcdGroupHoliday() As clsAcdGroupHoliday
        Public AcdGroupHoliday_KilledIdKey() As Long

        Public clsAcdGroupAvailability() As clsAcdGroupAvailability
        Public ServiceLevelSeconds As Long
        Public Icon() As Byte
        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Returns GroupName, so a group with no name shows as Nothing wherever ToString is used,
        ''' such as in list controls.
        ''' </summary>
        Public Overrides Function ToString() As String
            Return Me.GroupName
        End Function
        ''' <summary>
        ''' The same fixed table and key names appear in structAcdGroup, so both forms of the group
        ''' map to the same table.
        ''' </summary>
        ReadOnly Property dbTableName() As Object
            Get
                Return "B_AcdGruppe"
            End Get
        End Property
        ReadOnly Property dbPrimaryFieldName() As Object
            Get
                Return "AcdGrp_IdKey"
            End Get
        End Property


        ''' <summary>
        ''' Assigns each declared field to the new group, but only some get new objects:
        ''' GroupRedirection, the three advertisements, the two waiting-queue announcements, the
        ''' redirections and clsSaveInfo are cloned, while arrays, Icon, MusicOnHold and
        ''' WelcomeSound are shared with the source.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim retAcdGroup As New clsAcdGroup
            ' The arrays are shared, not copied, so adding or replacing an element through the
            ' clone also changes the source's arrays.
            retAcdGroup.AcdGroupCallAgent_KilledIdKey = AcdGroupCallAgent_KilledIdKey
            retAcdGroup.AcdGroupHoliday_KilledIdKey = AcdGroupHoliday_KilledIdKey
            ' Called without a null check, so GroupRedirection must not be Nothing here; the same
            ' precondition holds for the three advertisements and the two waiting-queue
            ' announcements.
            retAcdGroup.GroupRedirection = CType(GroupRedirection.Clone, clsAcdRedirection)
            ' The null-conditional call gives Nothing for a source redirection set to Nothing,
            ' overwriting the empty instance the constructor created.
            retAcdGroup.clsRedirection_AllAgentsBusy = CType(Me.clsRedirection_AllAgentsBusy?.Clone, clsRedirection)
            retAcdGroup.AlwaysAvailable = AlwaysAvailable
            retAcdGroup.AutoBreakWhenNotAvailable = AutoBreakWhenNotAvailable
            retAcdGroup.clsSaveInfo = CType(Me.clsSaveInfo?.Clone(), clsSaveInfo)
            retAcdGroup.GroupName = GroupName
            retAcdGroup.GroupType = GroupType
            retAcdGroup.Icon = Icon
            retAcdGroup.IdKey = IdKey
            retAcdGroup.MusicOnHold = MusicOnHold
            ' Advertisement clones still share their announcement sound file with the source,
            ' because clsAdvertisment.Clone copies that reference.
            retAcdGroup.clsAdvertisment1 = CType(clsAdvertisment1.Clone, clsAdvertisment)
            retAcdGroup.clsAdvertisment2 = CType(clsAdvertisment2.Clone, clsAdvertisment)
            retAcdGroup.clsAdvertisment3 = CType(clsAdvertisment3.Clone, clsAdvertisment)
            retAcdGroup.clsRedirection_NoAgentsLoggedIn = CType(Me.clsRedirection_NoAgentsLoggedIn?.Clone, clsRedirection)
            retAcdGroup.clsRedirection_NoReachability = CType(Me.clsRedirection_NoReachability?.Clone, clsRedirection)
            retAcdGroup.clsRedirection_FederalHolidays = CType(Me.clsRedirection_FederalHolidays?.Clone, clsRedirection)
            retAcdGroup.clsRedirection_NationalHolidays = CType(Me.clsRedirection_NationalHolidays?.Clone, clsRedirection)
            retAcdGroup.clsRedirection_MailboxInfo = CType(Me.clsRedirection_MailboxInfo?.Clone, clsRedirection)
            retAcdGroup.ServiceLevelSeconds = ServiceLevelSeconds
            retAcdGroup.clsAcdGroupAvailability = clsAcdGroupAvailability
            retAcdGroup.clsAcdGroupCallAgent = clsAcdGroupCallAgent
            retAcdGroup.clsAcdGroupHoliday = clsAcdGroupHoliday
            retAcdGroup.clsRedirection_WaitingQueueFull = CType(Me.clsRedirection_WaitingQueueFull?.Clone, clsRedirection)
            retAcdGroup.WaitingQueueNumber = WaitingQueueNumber
            retAcdGroup.WaitingQueueReactionTime = WaitingQueueReactionTime
            retAcdGroup.WaitingQueue_Type = WaitingQueue_Type
            retAcdGroup.WaitingQueue_RedirectionExperiment = WaitingQueue_RedirectionExperiment
            retAcdGroup.WaitingQueue_Timeout = WaitingQueue_Timeout
            ' These two sound files are cloned, but the clones share their byte arrays with the
            ' source, as clsAcdSoundFile.Clone copies array references.
            retAcdGroup.WaitingQueue_AnnouncementToMailbox = CType(WaitingQueue_AnnouncementToMailbox.Clone, clsAcdSoundFile)
            retAcdGroup.WaitingQueue_AnnouncementMailbox = CType(WaitingQueue_AnnouncementMailbox.Clone, clsAcdSoundFile)
            retAcdGroup.clsRedirection_WaitingQueueTimeOut = CType(Me.clsRedirection_WaitingQueueTimeOut?.Clone, clsRedirection)
            ' WelcomeSound and MusicOnHold keep the source's instances, unlike the two
            ' waiting-queue announcements above.
            retAcdGroup.WelcomeSound = WelcomeSound
            Return retAcdGroup
        End Function
    End Class
    ''' <summary>
    ''' Value-type form of an ACD group that stores each situation as a separate action and
    ''' sound-file pair, where clsAcdGroup uses one clsRedirection per situation.
    ''' </summary>
    Public Structure structAcdGroup
        Public IdKey As Long
        Public GroupName As String
        Public GroupType As enumTelephonyGroupType
        Public GroupRedirection As clsAcdRedirection
        Public WaitingQueueNumber As String
        Public WaitingQueueRedirectionExperiment As Long
        Public WaitingQueueReactionTime As Long
        Public AutoBreakWhenNotAvailable As Boolean
        Public WelcomeSound As structAcdSoundFile
        Public MusicOnHold As structAcdSoundFile
        Public AllAgentsBusyAction As enumACDAction
        Public AllAgentsBusySoundfile As structAcdSoundFile
        Public NoAgentsLoggedInAction As enumACDAction
        Public NoAgentsLoggedInSoundfile As structAcdSoundFile
        Public NoReachabilityAction As enumACDAction
        Public NoReachabilitySoundfile As structAcdSoundFile
        Public WaitingQueueTimeOutAction As enumACDAction
        Public WaitingQueueTimeOutSoundfile As structAcdSoundFile
        Public WaitingQueueFullAction As enumACDAction
        Public WaitingQueueFullSoundfile As structAcdSoundFile

        Public OperatorFederalHolidayAction As enumACDAction
        Public OperatorFederalHolidaySoundfile As structAcdSoundFile
        Public OperatorNationalHolidayAction As enumACDAction
        Public OperatorNationalHolidaySoundfile As structAcdSoundFile

#Region "Optional Felder"
        Public AlwaysAvailable As Boolean


#End Region

#Region "Zusatz-Strukturen"
        ''' <summary>
        ''' Arrays of structures start as Nothing, since a structure has no constructor here to
        ''' allocate them.
        ''' </summary>
        Public structAcdGroupCallAgent() As structAcdGroupCallAgent
        Public AcdGroupCallAgent_KilledIdKey() As Long
        Public structAcdGroupHoliday() As structAcdGroupHoliday
        Public AcdGroupHoliday_KilledIdKey() As Long
        Public structAcdGroupAvailability() As structAcdGroupAvailability
#End Region
        Public ServiceLevelSeconds As Long
        Public Icon() As Byte
        Public clsSaveInfo As clsSaveInfo
        Public Overrides Function ToString() As String
            Return Me.GroupName
        End Function
        ReadOnly Property dbTableName() As Object
            Get
                Return "B_AcdGruppe"
            End Get
        End Property
        ReadOnly Property dbPrimaryFieldName() As Object
            Get
                Return "AcdGrp_IdKey"
            End Get
        End Property
    End Structure

#End Region


#Region "Ctisever"
    ''' <summary>
    ''' Describes one TAPI line by numeric id, display name and line number string.
    ''' </summary>
    Public Structure structCtiServerTapiDevice
        Public LineID As Long
        Public LineName As String
        Public LineNr As String
        Public Overrides Function ToString() As String
            ' VB string comparison treats Nothing as equal to "", so a device without a line
            ' number shows as empty; with LineNr "12" and LineName "Front" the result is "12:
            ' Front".
            If LineNr = "" Then
                Return ""
            Else
                Return LineNr & ": " & LineName
            End If
        End Function

        ''' <summary>
        ''' A copy; all members are values or strings.
        ''' </summary>
        Public Function CloneStruct() As structCtiServerTapiDevice
            Return Me
        End Function
    End Structure

    ''' <summary>
    ''' Records a TAPI command for a device and handle, together with a phone number and a creation
    ''' time.
    ''' </summary>
    Public Class clsCtiServerTapiCommand : Implements ICloneable
        Public IdKey As Long
        Public DeviceID As Long
        Public Handle As Long
        Public Command As TapiCommand
        Public Nr As String
        Public CreateTime As Date
        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Copies every value field and clones clsSaveInfo when present, so the clone shares no
        ''' mutable object with the source.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone

            Dim retclsCtiServerTapiCommand As New clsCtiServerTapiCommand

            retclsCtiServerTapiCommand.IdKey = IdKey
            retclsCtiServerTapiCommand.DeviceID = DeviceID
            retclsCtiServerTapiCommand.Handle = Handle
            retclsCtiServerTapiCommand.Command = Command
            retclsCtiServerTapiCommand.Nr = Nr
            retclsCtiServerTapiCommand.CreateTime = CreateTime
            retclsCtiServerTapiCommand.clsSaveInfo = CType(Me.clsSaveInfo?.Clone(), clsSaveInfo)

            Return retclsCtiServerTapiCommand
        End Function


    End Class

#End Region

#Region "ACD Soundfile"
    ''' <summary>
    ''' Value-type form of a sound file with the same fields as clsAcdSoundFile; copying it copies
    ''' the array references, not the bytes.
    ''' </summary>
    Public Structure structAcdSoundFile
        Public IdKey As Long
        Public SoundfileName As String
        Public SoundfileAsByteArray() As Byte
        Public SoundType As enumTelephony_AudioFile_Type
        Public Icon() As Byte
        Public clsSaveInfo As clsSaveInfo
        Public Overrides Function ToString() As String
            Return Me.SoundfileName
        End Function

    End Structure

    ''' <summary>
    ''' Holds one sound file with its audio bytes, type and icon, and builds the SQL fragments for
    ''' reading such rows from A_AcdSoundFile.
    ''' </summary>
    Public Class clsAcdSoundFile : Implements ICloneable
        Public IdKey As Long
        Public SoundfileName As String
        Public SoundfileAsByteArray() As Byte
        Public SoundType As enumTelephony_AudioFile_Type
        Public Icon() As Byte
        Public clsSaveInfo As clsSaveInfo


        Public Overrides Function ToString() As String
            Return Me.SoundfileName
        End Function
        ''' <summary>
        ''' clsSaveInfo is cloned, but Icon and SoundfileAsByteArray are the same arrays as in the
        ''' source, so changing bytes in place affects both.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim retclsAcdSoundFile As New clsAcdSoundFile
            retclsAcdSoundFile.IdKey = Me.IdKey
            retclsAcdSoundFile.clsSaveInfo = CType(Me.clsSaveInfo?.Clone(), clsSaveInfo)
            retclsAcdSoundFile.Icon = Me.Icon
            retclsAcdSoundFile.SoundfileAsByteArray = Me.SoundfileAsByteArray
            retclsAcdSoundFile.SoundfileName = Me.SoundfileName
            retclsAcdSoundFile.SoundType = Me.SoundType
            Return retclsAcdSoundFile
        End Function

#Region "Shared SQL-Part"
        ''' <summary>
        ''' Builds the column list for one sound-file alias, naming each result column
        ''' "prefix.column" so several sound files joined under different prefixes stay apart; with
        ''' prefix "snd" the first entry is "snd.AcdSnd_IdKey AS [snd.AcdSnd_IdKey], ".
        ''' </summary>
        Public Shared Function getSqlFieldsString(ByVal prefix As String, ByVal withSound As Boolean) As String
            Dim tmpSql As New System.Text.StringBuilder

            ' The prefix goes into the SQL text unchanged, so it must be a valid table alias and
            ' match the alias given to getSqlBlockCompleteJoinString.
            tmpSql.Append(prefix & ".AcdSnd_IdKey AS [" & prefix & ".AcdSnd_IdKey], ")
            tmpSql.Append(prefix & ".AcdSnd_Bezeichnung AS [" & prefix & ".AcdSnd_Bezeichnung], ")
            tmpSql.Append(prefix & ".AcdSnd_SoundArt AS [" & prefix & ".AcdSnd_SoundArt], ")
            ' The audio column is added only when requested, so a query can leave out the audio
            ' bytes when it needs only the other columns.
            If withSound = True Then
                tmpSql.Append(prefix & ".AcdSnd_Sound AS [" & prefix & ".AcdSnd_Sound], ")
            End If
            ' Every entry, including this last one, ends with ", ", so the caller must append at
            ' least one more column before FROM.
            tmpSql.Append(prefix & ".AcdSnd_Icon AS [" & prefix & ".AcdSnd_Icon], ")

            Return tmpSql.ToString
        End Function
        ''' <summary>
        ''' Combines the sound-file columns with the save-info columns for the same prefix when
        ''' getSaveInfo is True; otherwise returns the sound-file columns alone.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(ByVal prefix As String, ByVal withSound As Boolean, ByVal getSaveInfo As Boolean) As String
            Dim tmpSql As New System.Text.StringBuilder
            tmpSql.Append(getSqlFieldsString(prefix, withSound))
            If getSaveInfo = True Then
                tmpSql.Append(clsSaveInfo.getSqlFieldsString(prefix))
            Else
                tmpSql.Append("")
            End If
            Return tmpSql.ToString
        End Function
        ''' <summary>
        ''' Produces the FROM-clause part for one sound file: a LEFT JOIN on the sound-file table
        ''' under the given alias, then, if requested, the joins for save information.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(ByVal prefix As String, ByVal tmpSourceIdField As String, ByVal getSaveInfo As Boolean) As String
            Dim tmpSql As New System.Text.StringBuilder
            ' LEFT JOIN keeps the source row even when no sound file matches or the match has a
            ' LoeschDat set; in those cases every prefixed column is NULL.
            tmpSql.Append("LEFT JOIN A_AcdSoundFile AS " & prefix & " ON " & tmpSourceIdField & " = " & prefix & ".AcdSnd_IdKey AND " & prefix & ".LoeschDat IS NULL ")
            tmpSql.Append(getSqlBlockJoinString(prefix, getSaveInfo))
            Return tmpSql.ToString
        End Function
        ''' <summary>
        ''' Relies on the alias created by getSqlBlockCompleteJoinString, so this text must come
        ''' after that join in the query.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(ByVal prefix As String, getSaveInfo As Boolean) As String
            Dim tmpSql As New System.Text.StringBuilder
            If getSaveInfo = True Then
                ' Joins A_Haupt twice under the aliases prefix & "Neu" and prefix & "Ae", matching
                ' NeuHptUserIdKey and AeHptUserIdKey of the sound-file row; with prefix "snd" the
                ' aliases are sndNeu and sndAe.
                tmpSql.Append("LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL ")
                tmpSql.Append("LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ")
            Else
                tmpSql.Append("")
            End If
            Return tmpSql.ToString
        End Function
#End Region

        ''' <summary>
        ''' Names the same table that the join builders above reference, with AcdSnd_IdKey as its
        ''' key column.
        ''' </summary>
        ReadOnly Property dbTableName() As Object
            Get
                Return "A_AcdSoundFile"
            End Get
        End Property
        ReadOnly Property dbPrimaryFieldName() As Object
            Get
                Return "AcdSnd_IdKey"
            End Get
        End Property
    End Class

#End Region

#Region "ACD Redirection"
    ''' <summary>
    ''' A redirection target with a display name, a number and a call character; ToString returns
    ''' the name.
    ''' </summary>
    Public Class clsAcdRedirection : Implements ICloneable
        Public IdKey As Long
        Public RedirectionName As String
        Public RedirectionNumber As String
        Public RedirectionCharacter As enumCallCharacter
        Public Icon() As Byte
        Public clsSaveInfo As clsSaveInfo


        Public Overrides Function ToString() As String
            Return Me.RedirectionName
        End Function
        ''' <summary>
        ''' clsSaveInfo is cloned when present; Icon is the same byte array as in the source.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim retclsAcdRedirection As New clsAcdRedirection

            retclsAcdRedirection.Icon = Me.Icon
            retclsAcdRedirection.clsSaveInfo = CType(Me.clsSaveInfo?.Clone(), clsSaveInfo)
            retclsAcdRedirection.IdKey = Me.IdKey
            retclsAcdRedirection.RedirectionCharacter = Me.RedirectionCharacter
            retclsAcdRedirection.RedirectionName = Me.RedirectionName
            retclsAcdRedirection.RedirectionNumber = Me.RedirectionNumber

            Return retclsAcdRedirection
        End Function
    End Class
#End Region

#Region "ACD Availabilities"

    ''' <summary>
    ''' One weekday time window for an ACD group, given as a start and an end clsCSDate.
    ''' </summary>
    Public Class clsAcdGroupAvailability : Implements ICloneable
        Public IdKey As Long
        Public AcdGroupIdKey As Long
        Public WeekDay As DayOfWeek
        Public StartTime As clsCSDate
        Public EndTime As clsCSDate

        ''' <summary>
        ''' StartTime and EndTime are shared with the source, not cloned, so editing one through the
        ''' clone also changes the source's window.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Return New clsAcdGroupAvailability() With {.AcdGroupIdKey = Me.AcdGroupIdKey,
                                 .EndTime = Me.EndTime,
                                 .IdKey = Me.IdKey,
                                 .StartTime = Me.StartTime,
                                 .WeekDay = Me.WeekDay}
        End Function
    End Class

#End Region

End Class
