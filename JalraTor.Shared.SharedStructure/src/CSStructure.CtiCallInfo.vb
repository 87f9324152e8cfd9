Partial Public Class CSStructure

    ''' <summary>
    ''' Represents call information from a VoIP CTI (Computer Telephony Integration) system.
    ''' </summary>
    Public Class clsVoIPCtiCallInfo

        Public ReadOnly Property _TmpComIdKey As String
            Get
                ' The combined key is the ACD id, an underscore, then the CTI id, with "-1" in
                ' place of a missing id. Example: Acd_IdKey 12 and Cti_IdKey 345 give "12_345";
                ' with both missing the key is "-1_-1". A stored id of -1 and a missing id give
                ' the same key text. Keep the ACD-first order, since any code that splits or
                ' compares these keys relies on it.
                Return (If(Acd_IdKey.HasValue, Acd_IdKey.Value, "-1") & "_" & If(Cti_IdKey.HasValue, Cti_IdKey.Value, "-1"))
            End Get
        End Property
        ''' <summary>
        ''' Array of nullable long representing CTI and ACD IDs.
        ''' </summary>
        Public ReadOnly Property CtiAcdIdKeyArray As Long?()
            Get
                ' The ACD id is at index 0 and the CTI id at index 1, despite the property name.
                ' Missing ids stay as Nothing entries, so the array always has two elements. A new
                ' array is built on every read, so writing into it does not change the properties.
                Return {Acd_IdKey, Cti_IdKey}
            End Get
        End Property
        ''' <summary>
        ''' Unique identifier for the CTI system.
        ''' </summary>
        Public Property Cti_IdKey As Long?
        ''' <summary>
        ''' Unique identifier for the ACD (Automatic Call Distribution) system.
        ''' </summary>
        Public Property Acd_IdKey As Long?
        ''' <summary>
        ''' Identifier key for the Automatic Call Distribution (ACD) group.
        ''' </summary>
        Public Property AcdGroup_IdKey As Long?
        ''' <summary>
        ''' Gets or sets the name of the Automatic Call Distribution (ACD) group associated with the call.
        ''' </summary>
        Public Property AcdGroup_Name As String = ""
        ''' <summary>
        ''' Date and time when the call was created.
        ''' </summary>
        Public Property CreateDate As Date
        ''' <summary>
        ''' Date and time when the call started.
        ''' </summary>
        Public Property StartDate As Date?
        ''' <summary>
        ''' Date and time when the call ended.
        ''' </summary>
        Public Property EndDate As Date?

        ''' <summary>
        ''' Date and time when the call was logged in the sql server.
        ''' </summary>
        Public Property SqlServerTime As Date?
        ''' <summary>
        ''' Is use to calculate the value Duration, because the start time of the call is given from the VoIP-CTI-System,
        ''' if the call ended or the call is already running the Server TIME are know and the duration can be calulated.
        ''' </summary>
        Public Property StartTimeToSqlServerTime As Date?

        ''' <summary>
        ''' Unique identifier for the call.
        ''' </summary>
        Public Property CallGUID As String = String.Empty

        ''' <summary>
        ''' Duration of the call, calculated from the start date to the end date.
        ''' </summary>
        Public ReadOnly Property Duration As TimeSpan
            Get
                ' Every branch either assigns _tmpTS or returns directly, so the zero start value
                ' is never what is returned.
                Dim _tmpTS As TimeSpan
                _tmpTS = New TimeSpan(0)
                ' A set EndDate wins over every live calculation, so once a call has ended its
                ' duration stays fixed. The result is EndDate minus StartDate and is negative if
                ' EndDate lies before StartDate.
                If StartDate.HasValue AndAlso EndDate.HasValue Then
                    _tmpTS = EndDate.Value.Subtract(StartDate.Value)
                ElseIf StartDate.HasValue AndAlso SqlServerTime.HasValue AndAlso StartTimeToSqlServerTime.HasValue Then
                    ' While the call runs and both server times are known, the elapsed time is
                    ' measured on a local clock shifted by the offset StartTimeToSqlServerTime
                    ' minus SqlServerTime. Example: SqlServerTime 10:00:00 and
                    ' StartTimeToSqlServerTime 10:00:05 give an offset of 5 s. With StartDate
                    ' 09:58:00 and Now 10:01:05, the result is (10:01:05 - 5 s) - 09:58:00 = 3
                    ' min. The result is not limited to zero or more.
                    _tmpTS = Now.Subtract(
                        StartTimeToSqlServerTime.Value.Subtract(SqlServerTime.Value)).Subtract(StartDate.Value)
                ElseIf StartDate.HasValue AndAlso StartDate.Value < Now Then
                    ' Only reached when no server offset is known. The StartDate < Now test keeps
                    ' a start time in the future from giving a negative running duration; such a
                    ' call reports zero.
                    _tmpTS = Now.Subtract(StartDate.Value)
                Else
                    ' No StartDate, or a StartDate that is not yet in the past, always gives a
                    ' zero duration.
                    Return New TimeSpan(0)
                End If
                Return _tmpTS
            End Get
        End Property
        ''' <summary>
        ''' Identifier key for the agent involved in the call.
        ''' </summary>
        Public Property Agent_IdKey As Long?
        ''' <summary>
        ''' Name of the agent involved in the call.
        ''' </summary>
        Public Property Agent_Name As String = ""
        ''' <summary>
        ''' Salutation or title of the agent involved in the call.
        ''' </summary>
        Public Property Agent_Salutation As String = ""
        ''' <summary>
        ''' Phone number of the agent involved in the call.
        ''' </summary>
        Public Property Agent_Number As String = ""

        ''' <summary>
        ''' Type of the partner involved in the call (e.g., Transfer, Conference).
        ''' </summary>
        Public Property TypeOfPartner As enumCti_TypeOfCaller = enumCti_TypeOfCaller.Unknown
        ''' <summary>
        ''' Identifier key for the tansfer partner involved in the call.
        ''' </summary>
        Public Property Partner_IdKey As Long?
        ''' <summary>
        ''' Name of the transfer partner involved in the call.
        ''' </summary>
        Public Property Partner_Name As String = ""
        ''' <summary>
        ''' Salutation or title of the transfer partner involved in the call.
        ''' </summary>
        Public Property Pertner_Salutation As String = ""
        ''' <summary>
        ''' Phone number of the transfer partner involved in the call.
        ''' </summary>
        Public Property Partner_Number As String = ""

        ''' <summary>
        ''' Phone number that was called.
        ''' </summary>
        Public Property CalledNumber As String = ""

        ''' <summary>
        ''' Identifier key for the ACD voicemail box associated with the call.
        ''' </summary>
        Public Property MailBox_IdKey As Long?
        ''' <summary>
        ''' Indicates whether the ACD voicemail mailbox is currently recording.
        ''' </summary>
        Public Property ActiveMailboxRecording As Boolean = False
        ''' <summary>
        ''' Indicates whether the ACD voicemail box is currently being accessed.
        ''' </summary>
        Public Property ActiveMailboxListening As Boolean = False

        ''' <summary>
        ''' Type of the call (e.g., Incomming, Outgoing, Extern, Intern).
        ''' </summary>
        Public Property TypeOfCall As enumTypeOfCall = enumTypeOfCall.Unknown
        ''' <summary>
        ''' Current state of the call (e.g., Created, Running, Ended).
        ''' </summary>
        Public Property CallState As enumCurrentCallState = enumCurrentCallState.Unknown

    End Class
    ''' <summary>
    ''' Represents call information from a CTI (Computer Telephony Integration) system.
    ''' </summary>
    Public Class clsCtiCallInfo
        Public ReadOnly Property _TmpComIdKey As String
            Get
                ' Same format as clsVoIPCtiCallInfo._TmpComIdKey ("Acd_Cti", with "-1" for a
                ' missing id). Keys from both classes therefore match for the same pair of ids.
                ' Change both together.
                Return (If(Acd_IdKey.HasValue, Acd_IdKey.Value, "-1") & "_" & If(Cti_IdKey.HasValue, Cti_IdKey.Value, "-1"))
            End Get
        End Property

        ''' <summary>
        ''' Array of nullable long representing CTI and ACD IDs.
        ''' </summary>
        Public ReadOnly Property CtiAcdIdKeyArray As Long?()
            Get
                ' Same order as clsVoIPCtiCallInfo.CtiAcdIdKeyArray: index 0 is the ACD id, index
                ' 1 the CTI id. The length is always two, and missing ids are Nothing.
                Return {Acd_IdKey, Cti_IdKey}
            End Get
        End Property
        ''' <summary>
        ''' Unique identifier for the CTI system.
        ''' </summary>
        Public Property Cti_IdKey As Long?
        ''' <summary>
        ''' Unique identifier for the ACD (Automatic Call Distribution) system.
        ''' </summary>
        Public Property Acd_IdKey As Long?
        ''' <summary>
        ''' Identifier key for the Automatic Call Distribution (ACD) group.
        ''' </summary>
        Public Property AcdGroup_IdKey As Long?
        ''' <summary>
        ''' Gets or sets the name of the Automatic Call Distribution (ACD) group associated with the call.
        ''' </summary>
        Public Property AcdGroup_Name As String = ""
        ''' <summary>
        ''' Date and time when the call was created.
        ''' </summary>
        Public Property CreateDate As Date
        ''' <summary>
        ''' Date and time when the call started.
        ''' </summary>
        Public Property StartDate As Date?
        ''' <summary>
        ''' Date and time when the call ended.
        ''' </summary>
        Public Property EndDate As Date?

        ''' <summary>
        ''' Date and time when the call was logged in the sql server.
        ''' </summary>
        Public Property SqlServerTime As Date?
        ''' <summary>
        ''' Is use to calculate the value Duration, because the start time of the call is given from the VoIP-CTI-System,
        ''' if the call ended or the call is already running the Server TIME are know and the duration can be calulated.
        ''' </summary>
        Public Property StartTimeToSqlServerTime As Date?


        ''' <summary>
        ''' Duration of the call, calculated from the start date to the end date.
        ''' </summary>
        Public ReadOnly Property Duration As TimeSpan
            Get
                Dim _tmpTS As TimeSpan
                _tmpTS = New TimeSpan(0)
                ' EndDate takes precedence, so an ended call reports EndDate minus StartDate
                ' regardless of the server times.
                If StartDate.HasValue AndAlso EndDate.HasValue Then
                    _tmpTS = EndDate.Value.Subtract(StartDate.Value)
                ElseIf StartDate.HasValue AndAlso SqlServerTime.HasValue AndAlso StartTimeToSqlServerTime.HasValue Then
                    ' Identical to the calculation in clsVoIPCtiCallInfo.Duration. The local Now
                    ' is shifted by StartTimeToSqlServerTime minus SqlServerTime before StartDate
                    ' is subtracted, and the result is not limited to zero or more.
                    _tmpTS = Now.Subtract(
                        StartTimeToSqlServerTime.Value.Subtract(SqlServerTime.Value)).Subtract(StartDate.Value)
                ElseIf StartDate.HasValue AndAlso StartDate.Value < Now Then
                    ' Only a StartDate already in the past is measured against Now. A future
                    ' StartDate falls through to a zero duration.
                    _tmpTS = Now.Subtract(StartDate.Value)
                Else
                    Return New TimeSpan(0)
                End If
                Return _tmpTS
            End Get
        End Property
        ''' <summary>
        ''' Identifier key for the agent involved in the call.
        ''' </summary>
        Public Property Agent_IdKey As Long?
        ''' <summary>
        ''' Name of the agent involved in the call.
        ''' </summary>
        Public Property Agent_Name As String = ""
        ''' <summary>
        ''' Salutation or title of the agent involved in the call.
        ''' </summary>
        Public Property Agent_Salutation As String = ""
        ''' <summary>
        ''' Phone number of the agent involved in the call.
        ''' </summary>
        Public Property Agent_Number As String = ""

        ''' <summary>
        ''' Type of the partner involved in the call (e.g., Transfer, Conference).
        ''' </summary>
        Public Property TypeOfPartner As enumCti_TypeOfCaller = enumCti_TypeOfCaller.Unknown
        ''' <summary>
        ''' Identifier key for the tansfer partner involved in the call.
        ''' </summary>
        Public Property Partner_IdKey As Long?
        ''' <summary>
        ''' Name of the transfer partner involved in the call.
        ''' </summary>
        Public Property Partner_Name As String = ""
        ''' <summary>
        ''' Salutation or title of the transfer partner involved in the call.
        ''' </summary>
        Public Property Pertner_Salutation As String = ""
        ''' <summary>
        ''' Phone number of the transfer partner involved in the call.
        ''' </summary>
        Public Property Partner_Number As String = ""

        ''' <summary>
        ''' Phone number that was called.
        ''' </summary>
        Public Property CalledNumber As String = ""

        ''' <summary>
        ''' Identifier key for the ACD voicemail box associated with the call.
        ''' </summary>
        Public Property MailBox_IdKey As Long?
        ''' <summary>
        ''' Indicates whether the ACD voicemail mailbox is currently recording.
        ''' </summary>
        Public Property ActiveMailboxRecording As Boolean = False
        ''' <summary>
        ''' Indicates whether the ACD voicemail box is currently being accessed.
        ''' </summary>
        Public Property ActiveMailboxListening As Boolean = False

        ''' <summary>
        ''' Type of the call (e.g., Incomming, Outgoing, Extern, Intern).
        ''' </summary>
        Public Property TypeOfCall As enumTypeOfCall = enumTypeOfCall.Unknown
        ''' <summary>
        ''' Current state of the call (e.g., Created, Running, Ended).
        ''' </summary>
        Public Property CallState As enumCurrentCallState = enumCurrentCallState.Unknown

    End Class
    ''' <summary>
    ''' Represents basic information about a CTI call.
    ''' </summary>
    Public Structure structCtiCallInfo
        ''' <summary>
        ''' Combined identification key for the call.
        ''' </summary>
        Dim CombinedIdKey As String
        ''' <summary>
        ''' Current state of the call.
        ''' </summary>
        Dim CurrentState As enumCurrentCallState
        ''' <summary>
        ''' Type of the call.
        ''' </summary>
        Dim TypeOfCall As enumTypeOfCall
        ''' <summary>
        ''' Time when the call was created.
        ''' </summary>
        Dim CreateTime As Date
        ''' <summary>
        ''' Time when the call started.
        ''' </summary>
        Dim StartTime As Date?
        ''' <summary>
        ''' Time when the call ended.
        ''' </summary>
        Dim EndTime As Date?
        ''' <summary>
        ''' Time of the update from and running call
        ''' </summary>
        Dim ServerTime As Date
        ''' <summary>
        ''' Read-only property that calculates the duration of the call.
        ''' </summary>
        ReadOnly Property Duration As TimeSpan
            Get
                ' A set EndTime wins, so a finished call keeps the same duration on every read.
                If EndTime.HasValue AndAlso StartTime.HasValue Then
                    Return EndTime.Value.Subtract(StartTime.Value)
                ElseIf StartTime.HasValue Then
                    ' A running call is measured against ServerTime, not Now, so the value does
                    ' not grow between updates. It only changes when ServerTime is set again.
                    ' ServerTime is not nullable. If it was never set it stays at Date.MinValue,
                    ' and this returns a large negative span.
                    Return ServerTime.Subtract(StartTime.Value)
                Else
                    ' Without a StartTime the duration is zero, even if EndTime is set.
                    Return New TimeSpan(0)
                End If
            End Get
        End Property
        ''' <summary>
        ''' Identifier key for the agent involved in the call.
        ''' </summary>
        Dim AgentIdKey As Long
        ''' <summary>
        ''' Information about the agent involved in the call.
        ''' </summary>
        Dim AgentInfoString As String
        ''' <summary>
        ''' Phone number of the agent involved in the call.
        ''' </summary>
        Dim AgentNr As String
        ''' <summary>
        ''' Type of the partner involved in the call.
        ''' </summary>
        Dim TypeOfPartner As enumCti_TypeOfCaller
        ''' <summary>
        ''' Identifier key for the caller involved in the call.
        ''' </summary>
        Dim PartnerIdKey As Long
        ''' <summary>
        ''' Information about the caller involved in the call.
        ''' </summary>
        Dim PartnerInfoString As String
        ''' <summary>
        ''' Phone number of the caller involved in the call.
        ''' </summary>
        Dim PartnerNr As String
        ''' <summary>
        ''' Identifier key for the department involved in the call.
        ''' </summary>
        Dim AcdGroupIdKey As Long
        ''' <summary>
        ''' Name of the Department involved in the call.
        ''' </summary>
        Dim AcdGroupName As String
        ''' <summary>
        ''' Phone number of the department involved in the call.
        ''' </summary>
        Dim AcdGroupNr As String
        ''' <summary>
        ''' List of identifier keys for all involved agents.
        ''' </summary>
        Dim InvolvedAgentIdKey As List(Of Long)
        ''' <summary>
        ''' Identifier key for the department mailbox associated with the call.
        ''' </summary>
        Dim MailboxRecordIdKey As Long
        ''' <summary>
        ''' Indicates whether the department mailbox has been listened to.
        ''' </summary>
        Dim MailboxRecordListened As Boolean
        ''' <summary>
        ''' Indicates whether the connection to the department user delivery to the AcDUser was successful.
        ''' </summary>
        Dim ConnectedToAcdUserSuccessful As Boolean
    End Structure
    ''' <summary>
    ''' Represents extended information about a CTI call including ACD details.
    ''' </summary>
    Public Structure structCtiCallInfoExtended
        ''' <summary>
        ''' Initializes a new instance of the <see cref="structCtiCallInfoExtended"/> structure with a specified combined ID key.
        ''' </summary>
        ''' <param name="NewCombinedIdKey">The combined ID key for the call.</param>
        Public Sub New(NewCombinedIdKey As String)
            ' A structure also has the implicit parameterless constructor. An instance made that
            ' way, or with Dim alone, has CombinedIdKey and CtiCallInfoExtendRingbacks set to
            ' Nothing. Only this constructor guarantees a usable empty ring-back list.
            CombinedIdKey = NewCombinedIdKey
            ' Every instance created through this constructor starts with an empty ring-back list,
            ' never Nothing, so callers can add entries right away. AcdWaitqueue is not set here
            ' and stays Nothing until assigned.
            CtiCallInfoExtendRingbacks = New List(Of structCtiCallInfoExtendedRingback)
        End Sub
        ''' <summary>
        ''' Combined identification key for the call.
        ''' </summary>
        Dim CombinedIdKey As String
        ''' <summary>
        ''' Current state of the call.
        ''' </summary>
        Dim CurrentState As enumCurrentCallState
        ''' <summary>
        ''' Type of the call.
        ''' </summary>
        Dim TypeOfCall As enumTypeOfCall
        ''' <summary>
        ''' Time when the call was created.
        ''' </summary>
        Dim CreateTime As Date
        ''' <summary>
        ''' Time when the call started.
        ''' </summary>
        Dim StartTime As Date?
        ''' <summary>
        ''' Time when the call ended.
        ''' </summary>
        Dim EndTime As Date?
        ''' <summary>
        ''' Time of the update from and running call
        ''' </summary>
        Dim ServerTime As Date
        ''' <summary>
        ''' Identifier key for the agent involved in the call.
        ''' </summary>
        Dim AgentIdKey As Long
        ''' <summary>
        ''' Information about the agent involved in the call.
        ''' </summary>
        Dim AgentInfoString As String
        ''' <summary>
        ''' Phone number of the agent involved in the call.
        ''' </summary>
        Dim AgentNr As String
        ''' <summary>
        ''' Type of the partner involved in the call.
        ''' </summary>
        Dim TypeOfPartner As enumCti_TypeOfCaller
        ''' <summary>
        ''' Identifier key for the caller involved in the call.
        ''' </summary>
        Dim PartnerIdKey As Long
        ''' <summary>
        ''' Information about the caller involved in the call.
        ''' </summary>
        Dim PartnerInfoString As String
        ''' <summary>
        ''' Phone number of the caller involved in the call.
        ''' </summary>
        Dim PartnerNr As String
        ''' <summary>
        ''' Identifier key for the department involved in the call.
        ''' </summary>
        Dim AcdGroupIdKey As Long
        ''' <summary>
        ''' Name of the Department involved in the call.
        ''' </summary>
        Dim AcdGroupName As String
        ''' <summary>
        ''' Phone number of the department involved in the call.
        ''' </summary>
        Dim AcdGroupNr As String
        ''' <summary>
        ''' Represents detailed information about an ACD call including various properties like CallId, start date, duration, and more.
        ''' </summary>
        Dim AcdCall As structAcdCall
        ''' <summary>
        ''' Represents detailed information regarding the greeting used in an ACD call, including its ID, name, file path, owner, playing status, and other properties.
        ''' </summary>
        Dim AcdGreeting As structAcdGreeting
        ''' <summary>
        ''' Represents detailed information regarding a call in an Automatic Call Distribution waitqueue, including properties like CallId, AcdGroupId, AcdUserId, and various state indicators.
        ''' </summary>
        Dim AcdWaitqueue() As structAcdWaitqueue
        ''' <summary>
        ''' Represents detailed information regarding a mailbox in an Automatic Call Distribution system, including properties like MailboxId, AcdGroupId, AcdUserId, and status indicators.
        ''' </summary>
        Dim AcdMailbox As structAcdMailbox
        ''' <summary>
        ''' List of ring-back information related to extended CTI call details.
        ''' </summary>
        Dim CtiCallInfoExtendRingbacks As List(Of structCtiCallInfoExtendedRingback)
        ''' <summary>
        ''' Indicates whether the connection to the department user delivery to the AcDUser was successful.
        ''' </summary>
        Dim ConnectedToAcdUserSuccessful As Boolean


    End Structure
End Class
