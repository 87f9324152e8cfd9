' Holds cloneable data classes, nested in the partial CSStructure class, for ACD group special
' days, ACD user states and calls, TAPI commands, mailbox entries, CTI user states and agents,
' plus two filter classes for call-info lists. Each Clone builds a new instance and copies every
' declared member into it. A nested clsSaveInfo is copied through its own Clone; every other
' reference member is assigned as is. structAcdMailbox also builds SQL text:
' getSqlBlockFieldsString joins its own column list with the clsSaveInfo columns, and
' getSqlBlockJoinString supplies the matching joins when save info is requested.
Imports System.Text
Imports System.Drawing

Partial Public Class CSStructure

#Region "Classes"

    ''' <summary>
    ''' Pairs an ACD group key with a special-day key and stores an enumACDAction with a further
    ''' key. All five properties are Long or enum values, so a clone shares no object with the
    ''' original.
    ''' </summary>
    Public Class clsAcdGroupSpecialDay
        Implements ICloneable

        Public Property IdKey As Long
        Public Property AcdGroupIdKey As Long
        Public Property SpecialDayIdKey As Long
        Public Property ActionNoReachability As enumACDAction
        Public Property IdKeyNoReachability As Long
        Public Function Clone() As Object Implements ICloneable.Clone
            Return New clsAcdGroupSpecialDay With {
                                .IdKey = IdKey,
                                .AcdGroupIdKey = AcdGroupIdKey,
                                .SpecialDayIdKey = SpecialDayIdKey,
                                .ActionNoReachability = ActionNoReachability,
                                .IdKeyNoReachability = IdKeyNoReachability
                                }
        End Function
    End Class

    ''' <summary>
    ''' Records one user state at a point in time, tied to a main key, a connected phone call key
    ''' and a computer key. Clone copies all six value-typed properties.
    ''' </summary>
    Public Class clsAcdUserState
        Implements ICloneable

        Public Property IdKey As Long
        Public Property MainIdKey As Long
        Public Property PointInTime As DateTime
        Public Property UserState As enumCti_AcdUserState
        Public Property ConnectedPhoneCallIdKey As Long
        Public Property ComputerIdKey As Long
        Public Function Clone() As Object Implements ICloneable.Clone
            Return New clsAcdUserState With {
                                .IdKey = IdKey,
                                .MainIdKey = MainIdKey,
                                .PointInTime = PointInTime,
                                .UserState = UserState,
                                .ConnectedPhoneCallIdKey = ConnectedPhoneCallIdKey,
                                .ComputerIdKey = ComputerIdKey
                                }
        End Function
    End Class

    ''' <summary>
    ''' Uses public fields rather than properties. CreateTimeCall is a plain Date and always holds a
    ''' value, while StartTimeCall and EndTimeCall are Date? and may be Nothing. Clone carries that
    ''' Nothing over unchanged.
    ''' </summary>
    Public Class clsAcdCall
        Implements ICloneable

        Public IdKey As Long
        Public TypeOfCall As enumCti_TypeOfCall
        Public CallingParty_AddrIdKey As Long
        Public CallingParty_Name As String
        Public CallingParty_Number As String
        Public CalledParty_AcdGroupIdKey As Long
        Public CalledParty_Number As String
        Public CreateTimeCall As Date
        Public StartTimeCall As Date?
        Public EndTimeCall As Date?
        Public RelatedEventIdKey As Long
        Public PLCI As Long

        Public Function Clone() As Object Implements ICloneable.Clone
            Return New clsAcdCall With {.IdKey = IdKey,
                                .TypeOfCall = TypeOfCall,
                                .CallingParty_AddrIdKey = CallingParty_AddrIdKey,
                                .CallingParty_Name = CallingParty_Name,
                                .CallingParty_Number = CallingParty_Number,
                                .CalledParty_AcdGroupIdKey = CalledParty_AcdGroupIdKey,
                                .CalledParty_Number = CalledParty_Number,
                                .CreateTimeCall = CreateTimeCall,
                                .StartTimeCall = StartTimeCall,
                                .EndTimeCall = EndTimeCall,
                                .RelatedEventIdKey = RelatedEventIdKey,
                                .PLCI = PLCI
                            }
        End Function
    End Class

    Public Class clsTapiCommand
        Implements ICloneable

        Public IdKey As Long
        Public DeviceID As Long
        Public Handle As Long
        Public Command As TapiCommand
        Public Nr As String
        Public CreateTime As Date
        Public UserIdKey As Long
        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Copies the seven value and string members directly. clsSaveInfo goes through "?.", so a
        ''' command without save info clones to Nothing instead of throwing.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim retVal As New clsTapiCommand
            retVal.IdKey = Me.IdKey
            retVal.DeviceID = Me.DeviceID
            retVal.Handle = Me.Handle
            retVal.Command = Me.Command
            retVal.Nr = Me.Nr
            retVal.CreateTime = Me.CreateTime
            retVal.UserIdKey = Me.UserIdKey
            retVal.clsSaveInfo = Me.clsSaveInfo?.Clone()
            Return retVal
        End Function
    End Class

    Public Class structAcdMailbox
        Implements ICloneable

        Public IdKey As Long
        Public SoundfileIdKey As Long
        Public CallIdKey As Long
        Public StartTimeMailboxSound As clsCSDate
        Public EndTimeMailboxSound As clsCSDate
        Public MailboxSoundIndex As Long
        Public MailboxRecordingString As String
        Public StartTimeMailboxRecording As clsCSDate
        Public EndTimeMailboxRecording As clsCSDate
        Public MailboxRecordingIndex As Long
        Public MailboxRecordingListenedByMainIdKey As Long

        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Starts IdKey at -1 rather than the Long default of 0. A fresh instance and a cloned one
        ''' keep -1 until a real key is assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New()

            IdKey = -1
        End Sub

        ''' <summary>
        ''' The four clsCSDate members are assigned, not cloned. If clsCSDate is a reference type,
        ''' the copy and the original point to the same date objects, and changing one changes both.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim retVal As New structAcdMailbox
            retVal.IdKey = Me.IdKey
            retVal.SoundfileIdKey = Me.SoundfileIdKey
            retVal.CallIdKey = Me.CallIdKey
            retVal.StartTimeMailboxSound = Me.StartTimeMailboxSound
            retVal.EndTimeMailboxSound = Me.EndTimeMailboxSound
            retVal.MailboxSoundIndex = Me.MailboxSoundIndex
            retVal.MailboxRecordingString = Me.MailboxRecordingString
            retVal.StartTimeMailboxRecording = Me.StartTimeMailboxRecording
            retVal.EndTimeMailboxRecording = Me.EndTimeMailboxRecording
            retVal.MailboxRecordingIndex = Me.MailboxRecordingIndex
            retVal.MailboxRecordingListenedByMainIdKey = Me.MailboxRecordingListenedByMainIdKey
            retVal.clsSaveInfo = Me.clsSaveInfo?.Clone()
            Return retVal
        End Function

        ''' <summary>
        ''' Returns a column list for F_AcdAnrufMailbox in which each column is aliased with its
        ''' prefixed name. This lets several tables with identical column names share one result
        ''' set. For prefix "m", the first entry is "m.AcdAnrMailbox_IdKey AS
        ''' [m.AcdAnrMailbox_IdKey], ". Every entry, including the last, ends with ", ", so the
        ''' caller must append more columns or trim the trailing comma before FROM.
        ''' </summary>
        Public Shared Function getSqlFieldsString(prefix As String, getRecording As Boolean) As String
            Dim retval As New System.Text.StringBuilder

            retval.Append(prefix & ".AcdAnrMailbox_IdKey AS [" & prefix & ".AcdAnrMailbox_IdKey], ")
            retval.Append(prefix & ".AcdAnrMailbox_SoundfileIdKey AS [" & prefix & ".AcdAnrMailbox_SoundfileIdKey], ")
            retval.Append(prefix & ".AcdAnrMailbox_AnrufIdKey AS [" & prefix & ".AcdAnrMailbox_AnrufIdKey], ")
            retval.Append(prefix & ".AcdAnrMailbox_BeginnMailboxAnsage AS [" & prefix & ".AcdAnrMailbox_BeginnMailboxAnsage], ")
            retval.Append(prefix & ".AcdAnrMailbox_EndeMailboxAnsage AS [" & prefix & ".AcdAnrMailbox_EndeMailboxAnsage], ")
            retval.Append(prefix & ".AcdAnrMailbox_MailboxAnsageIndex AS [" & prefix & ".AcdAnrMailbox_MailboxAnsageIndex], ")
            retval.Append(prefix & ".AcdAnrMailbox_BeginnMailboxAufzeichnung AS [" & prefix & ".AcdAnrMailbox_BeginnMailboxAufzeichnung], ")
            retval.Append(prefix & ".AcdAnrMailbox_EndeMailboxAufzeichnung AS [" & prefix & ".AcdAnrMailbox_EndeMailboxAufzeichnung], ")
            retval.Append(prefix & ".AcdAnrMailbox_MailboxAufzeichnungIndex AS [" & prefix & ".AcdAnrMailbox_MailboxAufzeichnungIndex], ")
            retval.Append(prefix & ".AcdAnrMailbox_MailboxAbgehoertVonHptIdKey AS [" & prefix & ".AcdAnrMailbox_MailboxAbgehoertVonHptIdKey], ")
            ' The recording column is added only on request, so the list has 10 columns without it
            ' and 11 with it.
            If getRecording Then retval.Append(prefix & ".AcdAnrMailbox_MailboxAufzeichnung AS [" & prefix & ".AcdAnrMailbox_MailboxAufzeichnung], ")

            Return retval.ToString
        End Function

        ''' <summary>
        ''' Puts the mailbox columns first and then, when getSaveInfo is True, the columns from
        ''' clsSaveInfo.getSqlFieldsString for the same prefix. With getSaveInfo False the result
        ''' equals getSqlFieldsString(prefix, getRecording).
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(prefix As String, getRecording As Boolean, getSaveInfo As Boolean) As String
            Dim retval As New System.Text.StringBuilder

            retval.Append(getSqlFieldsString(prefix, getRecording))
            retval.Append(If(getSaveInfo, clsSaveInfo.getSqlFieldsString(prefix), ""))

            Return retval.ToString
        End Function

        ''' <summary>
        ''' Returns an empty string unless getSaveInfo is True. In that case it returns two LEFT
        ''' JOINs on A_Haupt, aliased prefix+"Neu" and prefix+"Ae", matching NeuHptUserIdKey and
        ''' AeHptUserIdKey to Hpt_IdKey and skipping rows whose LoeschDat is set. Because the joins
        ''' are LEFT, mailbox rows stay in the result even when no user row matches. For prefix "m",
        ''' the first join reads "LEFT JOIN A_Haupt AS mNeu ON m.NeuHptUserIdKey = mNeu.Hpt_IdKey
        ''' AND mNeu.LoeschDat IS NULL ". Each join ends with a space so the fragments can be
        ''' concatenated directly.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(prefix As String, getSaveInfo As Boolean) As String
            Dim retval As New System.Text.StringBuilder

            retval.Append(If(getSaveInfo, "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL " &
                             "LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ", ""))

            Return retval.ToString
        End Function

        ''' <summary>
        ''' Instance properties typed as Object that return the table and key column names. The key
        ''' column is the first column produced by getSqlFieldsString.
        ''' </summary>
        Public ReadOnly Property dbTableName() As Object
            Get
                Return "F_AcdAnrufMailbox"
            End Get
        End Property

        Public ReadOnly Property dbPrimaryFieldName() As Object
            Get
                Return "AcdAnrMailbox_IdKey"
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Combines user, computer, ACD state and outbound-group data with a block of TapiCall fields
    ''' into one snapshot. AcdStateDate and TapiCallStart are nullable, while ServerDate is not.
    ''' </summary>
    Public Class clsCtiUserState
        Implements ICloneable

        Public IdKey As Long
        Public ServerDate As DateTime

        Public MainIdKey As Long
        Public Matchcode As String

        Public ComputerIdKey As Long
        Public ComputerName As String

        Public ComputerServerTapiIndex As Long
        Public ComputerServerTapiNr As String

        Public AcdStateIdKey As Long
        Public AcdStateState As enumCti_AcdUserState
        Public AcdStateDate As DateTime?

        Public IsCtiAdmin As Boolean

        Public OutboundAcdGroupIdKey As Long
        Public OutboundAcdGroupName As String

        'Read from AloTapiService server
        Public TapiCallIdKey As Long
        Public TapiCallHandle As Long
        Public TapiCallDirection As TapiCallDirection
        Public TapiCallType As TapiCallType
        Public TapiCallStart As DateTime?
        Public TapiCallPartnerName As String
        Public TapiCallPartnerNr As String
        Public TapiCallPartnerType As TapiCallPartnerType
        Public TapiCallPartnerMainIdKey As Long
        Public TapiCallPartnerAddressIdKey As Long
        Public TapiCallIsOnHold As Boolean
        Public TapiCallAcdCallIdKey As Long
        Public TapiCallAcdGroupIdKey As Long
        Public TapiCallAcdGroupName As String
        'End of Read from AloTapiService server

        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Copies every field of the snapshot, including the whole TapiCall block. Leaving a field
        ''' out here after adding it to the class would silently reset it to its default in clones.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim retVal As New clsCtiUserState
            retVal.IdKey = Me.IdKey
            retVal.ServerDate = Me.ServerDate
            retVal.MainIdKey = Me.MainIdKey
            retVal.Matchcode = Me.Matchcode
            retVal.ComputerIdKey = Me.ComputerIdKey
            retVal.ComputerName = Me.ComputerName
            retVal.ComputerServerTapiIndex = Me.ComputerServerTapiIndex
            retVal.ComputerServerTapiNr = Me.ComputerServerTapiNr
            retVal.AcdStateIdKey = Me.AcdStateIdKey
            retVal.AcdStateState = Me.AcdStateState
            retVal.AcdStateDate = Me.AcdStateDate
            retVal.IsCtiAdmin = Me.IsCtiAdmin
            retVal.OutboundAcdGroupIdKey = Me.OutboundAcdGroupIdKey
            retVal.OutboundAcdGroupName = Me.OutboundAcdGroupName
            retVal.TapiCallIdKey = Me.TapiCallIdKey
            retVal.TapiCallHandle = Me.TapiCallHandle
            retVal.TapiCallDirection = Me.TapiCallDirection
            retVal.TapiCallType = Me.TapiCallType
            retVal.TapiCallStart = Me.TapiCallStart
            retVal.TapiCallPartnerName = Me.TapiCallPartnerName
            retVal.TapiCallPartnerNr = Me.TapiCallPartnerNr
            retVal.TapiCallPartnerType = Me.TapiCallPartnerType
            retVal.TapiCallPartnerMainIdKey = Me.TapiCallPartnerMainIdKey
            retVal.TapiCallPartnerAddressIdKey = Me.TapiCallPartnerAddressIdKey
            retVal.TapiCallIsOnHold = Me.TapiCallIsOnHold
            retVal.TapiCallAcdCallIdKey = Me.TapiCallAcdCallIdKey
            retVal.TapiCallAcdGroupIdKey = Me.TapiCallAcdGroupIdKey
            retVal.TapiCallAcdGroupName = Me.TapiCallAcdGroupName

            ' A Nothing save info stays Nothing because of "?.".
            retVal.clsSaveInfo = Me.clsSaveInfo?.Clone()

            Return retVal
        End Function

    End Class

    ''' <summary>
    ''' Holds an agent's user, state, computer and dial data as auto-properties.
    ''' </summary>
    Public Class clsAcdAgent
        Implements ICloneable

        'Read from clientSession filled by A_Haupt and A_Computer
        Public Property MainIdKey As Long

        Public Property UserName As String

        Public Property AcdAdmin As Boolean

        Public Property UserState As enumCti_AcdUserState
        Public Property UserStatePointInTime As Date?
        Public Property UserStateConnectedPhoneCallIdKey As Long

        Public Property UserImage As Bitmap
        'End Of Read from clientSession

        Public Property ComputerIdKey As Long
        Public Property ComputerName As String

        Public Property ServerTapiDeviceID As Long
        Public Property DirectDial As String
        Public Property RequestedAt As Date?

        ''' <summary>
        ''' UserImage is a System.Drawing.Bitmap and is assigned, not copied, so the clone and the
        ''' original share one bitmap. Disposing or drawing on it through either one affects both.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Return New clsAcdAgent With {
                                .MainIdKey = MainIdKey,
                                .UserName = UserName,
                                .AcdAdmin = AcdAdmin,
                                .UserState = UserState,
                                .UserStatePointInTime = UserStatePointInTime,
                                .UserStateConnectedPhoneCallIdKey = UserStateConnectedPhoneCallIdKey,
                                .UserImage = UserImage,
                                .ComputerIdKey = ComputerIdKey,
                                .ComputerName = ComputerName,
                                .ServerTapiDeviceID = ServerTapiDeviceID,
                                .DirectDial = DirectDial,
                                .RequestedAt = RequestedAt
                                }
        End Function
    End Class

    ''' <summary>
    ''' The nullable dates and keys start as Nothing, and CallDirection and CallType start as
    ''' Unknown. A new filter therefore carries no set date, agent or group, and OnlyActiveCalls is
    ''' False.
    ''' </summary>
    Public Class clsFilter_CitCallInfoList
        Public Property StartDate As Date? = Nothing
        Public Property EndDate As Date? = Nothing
        Public Property Agent_IdKey As Long? = Nothing
        Public Property AcdGroup_IdKey As Long? = Nothing
        Public Property CallDirection As TapiCallDirection = TapiCallDirection.Unknown
        Public Property CallType As TapiCallType = TapiCallType.Unknown

        Public Property OnlyActiveCalls As Boolean
    End Class

    ''' <summary>
    ''' Has the same members as clsFilter_CitCallInfoList plus LastCheckDate, which is declared as
    ''' String rather than Date? and starts as Nothing.
    ''' </summary>
    Public Class clsFilter_SIPCitCallInfoList
        Public Property StartDate As Date? = Nothing
        Public Property EndDate As Date? = Nothing

        Public Property Agent_IdKey As Long? = Nothing
        Public Property AcdGroup_IdKey As Long? = Nothing
        Public Property LastCheckDate As String = Nothing

        Public Property CallDirection As TapiCallDirection = TapiCallDirection.Unknown
        Public Property CallType As TapiCallType = TapiCallType.Unknown
        Public Property OnlyActiveCalls As Boolean
    End Class


#End Region

End Class
