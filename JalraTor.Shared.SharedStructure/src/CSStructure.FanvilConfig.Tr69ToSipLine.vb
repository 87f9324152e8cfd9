' Holds a device's configuration as plain public fields with default values, grouped into classes
' nested inside CSStructure: TR-069 management and STUN settings, call transfer and port
' behaviour, soft function keys, and SIP line accounts. Callers read and write the fields
' directly, and no ordering of calls is required. The TR-069 and telephony classes render every
' field as a "label :value" text block through ToString. The soft-key class renders three such
' lines for a key position the caller passes in. Clone uses MemberwiseClone wherever it appears
' here, and the SIP line class fills its connection fields through a constructor with optional
' arguments.
Imports System.Text.Encoding
Imports System.Xml.Serialization
Imports System.Text
Imports Newtonsoft.Json
Imports System.ComponentModel
Imports JalraTor.[Shared].SharedFunctions.clsDateTimeFunctions

Partial Public Class CSStructure

    Partial Public Class clsTr69ConfigModule
        Implements ICloneable


        ' Set/access TR069 configuration data
        'tr069 config
        Public ACSServerType As Int32 = 1
        ''' <summary>
        ''' Starts as the all-zero address and stays that way until a caller assigns a real server
        ''' URL.
        ''' </summary>
        Public ACSURL As String = "0.0.0.0"
        Public ACSUserName As String = ""
        Public ACSPassword As String = ""
        ''' <summary>
        ''' Both CPE credential fields start with the same text, so an untouched instance has
        ''' matching user name and password.
        ''' </summary>
        Public CPEUserName As String = "dps"
        Public CPEPassword As String = "dps"
        ''' <summary>
        ''' Every new instance carries this same fixed serial string until a caller overwrites it.
        ''' Instances left at defaults therefore cannot be told apart by this field.
        ''' </summary>
        Public CPESerialNumber As String = "00100400FV02001000000c383e086774"
        Public ParameterKey As String = ""
        Public RebootCommandKey As String = ""
        Public DownloadCommandKey As String = ""
        Public ProvisioningCode As String = ""
        ''' <summary>
        ''' Download status and the start and end times are plain integers. Nothing in this class
        ''' converts or checks them, so their meaning and unit come from whoever writes them.
        ''' </summary>
        Public Downloadstatus As Integer = 0
        Public ACSContactState As Int32 = 0
        Public DownloadStartTime As Integer = 0
        Public DownloadEndTime As Integer = 0
        Public TR069Tone As Int32 = 0
        ''' <summary>
        ''' This is a Boolean, unlike the Int32 on/off fields around it. ToString prints it as 1 or
        ''' 0 so the text block stays numeric throughout.
        ''' </summary>
        Public EnableTR069 As Boolean = False
        Public TLSVersion As Int32 = 2
        ''' <summary>
        ''' Defaults to 3600. The field name and its ToString label both keep the spelling
        ''' "Periodix".
        ''' </summary>
        Public PeriodixInterval As Int32 = 3600
        'tr069
        Public AreaCode As String = ""
        Public STUNEnable As Int32 = 0
        Public STUNServerAddr As String = "0.0.0.0"
        ''' <summary>
        ''' 3478 is the usual STUN port. The local port of 30000 below is the client-side port and
        ''' is set independently.
        ''' </summary>
        Public STUNServerPort As Int32 = 3478
        Public STUNLocalPort As Int32 = 30000
        ''' <summary>
        ''' The heartbeat interval of 50 and the response timeout of 3 are independent integers.
        ''' Nothing here enforces that the timeout stays below the interval.
        ''' </summary>
        Public HeartbeatInterval As Int32 = 50
        Public HeartRespTimeout As Int32 = 3

        ''' <summary>
        ''' Builds one line per field with StringBuilder.AppendLine. Each label is padded to 19
        ''' characters before the colon, so values line up in a column; for example "ACS Server
        ''' Type" is 15 characters plus 4 spaces. New fields need both a line here and matching
        ''' padding to keep that alignment.
        ''' </summary>
        Public Overrides Function ToString() As String
            Dim sbReturn As New StringBuilder

            sbReturn.AppendLine("<TR069 CONFIG MODULE>")
            sbReturn.AppendLine("ACS Server Type    :" & ACSServerType)
            sbReturn.AppendLine("ACS URL            :" & ACSURL)
            sbReturn.AppendLine("ACS UserName       :" & ACSUserName)
            sbReturn.AppendLine("ACS Password       :" & ACSPassword)
            sbReturn.AppendLine("CPE UserName       :" & CPEUserName)
            sbReturn.AppendLine("CPE Password       :" & CPEPassword)
            sbReturn.AppendLine("CPE SerialNumber   :" & CPESerialNumber)
            sbReturn.AppendLine("ParameterKey       :" & ParameterKey)
            sbReturn.AppendLine("RebootCommandKey   :" & RebootCommandKey)
            sbReturn.AppendLine("DownloadCommandKey :" & DownloadCommandKey)
            sbReturn.AppendLine("ProvisioningCode   :" & ProvisioningCode)
            sbReturn.AppendLine("Download status    :" & Downloadstatus)
            sbReturn.AppendLine("ACS Contact State  :" & ACSContactState)
            sbReturn.AppendLine("Download Start Time:" & DownloadStartTime)
            sbReturn.AppendLine("Download End Time  :" & DownloadEndTime)
            sbReturn.AppendLine("TR069 Tone         :" & TR069Tone)
            ' Convert.ToInt32 turns True into 1 and False into 0. Concatenating the Boolean
            ' directly would print "True" or "False" instead.
            sbReturn.AppendLine("Enable TR069       :" & System.Convert.ToInt32(EnableTR069))
            sbReturn.AppendLine("TLS Version        :" & TLSVersion)
            sbReturn.AppendLine("Periodix Interval  :" & PeriodixInterval)
            sbReturn.AppendLine("Area Code          :" & AreaCode)
            sbReturn.AppendLine("STUN Enable        :" & STUNEnable)
            sbReturn.AppendLine("STUN Server Addr   :" & STUNServerAddr)
            sbReturn.AppendLine("STUN Server Port   :" & STUNServerPort)
            sbReturn.AppendLine("STUN Local Port    :" & STUNLocalPort)
            sbReturn.AppendLine("Heartbeat Interval :" & HeartbeatInterval)
            sbReturn.AppendLine("Heart Resp Timeout :" & HeartRespTimeout)

            ' AppendLine adds Environment.NewLine after every entry, so the returned text ends
            ' with a line break. Callers that join several modules get one entry per line without
            ' adding separators.
            Return sbReturn.ToString
        End Function

        ''' <summary>
        ''' MemberwiseClone copies each field. Every field here is a number, a Boolean or an
        ''' immutable String, so changing a field on the copy never alters the original.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Return Me.MemberwiseClone()
        End Function

    End Class

    ''' <summary>
    ''' Telephony settings: transfer and dialing rules, one port's call features, DTMF code plan and
    ''' call limits. Most on/off options are stored as Integer 0/1 rather than Boolean, and only
    ''' EnableCodePlan is Boolean.
    ''' </summary>
    Public Class clsTeleConfigModule
        Implements ICloneable

        ' Set/access TRANSFER CONFIGURATION
        Public DialbyPound As Integer = 1
        Public BTransferbyPound As Integer = 1
        Public OnhooktoBXfer As Integer = 0
        Public OnhooktoAXfer As Integer = 1
        Public MemoryKeytoBXfer As Integer = 0
        Public XferOnConfOnhook As Integer = 0
        Public DialFixedLength As Integer = 0
        ''' <summary>
        ''' The length of 11 is only stored alongside DialFixedLength, which starts at 0. This class
        ''' does not link the two fields.
        ''' </summary>
        Public FixedLengthNums As Integer = 11
        Public DialbyTimeout As Integer = 1
        ''' <summary>
        ''' Holds the dial timeout value, 5 by default, which sits next to the DialbyTimeout switch
        ''' (on by default). The two are separate fields with no check between them.
        ''' </summary>
        Public DialTimeoutvalue As Integer = 5
        Public DialpeerWithLine As Integer = 0
        ''' <summary>
        ''' A single dot by default. It is printed verbatim by ToString and not parsed here.
        ''' </summary>
        Public IPDialPrefix As String = "."
        Public AutoSwitchCall As Integer = 0

        ' Set/access port-specific configuration
        Public P1EnableDND As Integer = 0
        ''' <summary>
        ''' Every P1-prefixed field belongs to one port. The class holds no second port set, so
        ''' adding ports would mean new fields plus new ToString lines.
        ''' </summary>
        Public P1DNDMode As Integer = 0
        Public P1CallRecordType As Integer = 0
        Public P1EnableForceRin As Integer = 0
        Public P1MuteRinging As Integer = 0
        Public P1CWaitingTone As Integer = 1
        Public P1BanDialOut As Integer = 0
        Public P1BanEmptyCID As Integer = 0
        Public P1EnableCLIP As Integer = 1
        Public P1CallWaiting As Integer = 1
        Public P1CallTransfer As Integer = 1
        Public P1CallSemiXfer As Integer = 1
        Public P1CallConference As Integer = 1
        Public P1AutoAnswer As Integer = 0
        ''' <summary>
        ''' Defaults to 20 and is independent of the SIP line's own SIPNoAnswerTime, which defaults
        ''' to 5.
        ''' </summary>
        Public P1NoAnswerTime As Integer = 20
        Public P1WarmLineTime As Integer = 0
        Public P1HotlineNum As String = ""
        Public P1AutoPickupNext As Integer = 0
        Public P1BusyNoLine As Integer = 0
        Public P1AutoOnhook As Integer = 1
        Public P1AutoOnhookTime As Integer = 3
        ''' <summary>
        ''' The DND, busy and reject codes start as 1, 2 and 3. Each is a separate integer, so
        ''' nothing prevents two of them from being set equal.
        ''' </summary>
        Public P1DNDCode As Integer = 1
        Public P1BusyCode As Integer = 2
        Public P1RejectCode As Integer = 3
        Public P1CallerDisplayT As Integer = 5
        Public P1CallerNameType As Integer = 0
        Public P1EnableIntercom As Integer = 1
        Public P1IntercomMute As Integer = 0
        Public P1IntercomTone As Integer = 1
        Public P1IntercomBarge As Integer = 0
        Public P1UseAutoRedial As Integer = 0
        ''' <summary>
        ''' Auto redial delay and retry count both default to 10. They are stored next to
        ''' P1UseAutoRedial, which starts at 0.
        ''' </summary>
        Public P1AutoRedialDelay As Integer = 10
        Public P1AutoRedialTimes As Integer = 10
        Public P1CallComplete As Integer = 0
        Public P1HideDTMFType As Integer = 0
        Public P1TalkDTMFTone As Integer = 1
        Public P1DialDTMFTone As Integer = 1
        Public P1PswDialMode As Integer = 0
        Public P1PswDialLength As Integer = 0
        Public P1PswDialPrefix As String = ""
        Public P1EnableMultiLine As Integer = 1
        Public P1AllowIPCall As Integer = 1
        Public P1CHoldingTone As Integer = 1
        Public P1NumberPrivacy As Integer = 0
        Public P1PrivacyRule As String = ""

        'Call-Feature
        Public TransfSDial As Integer = 0

        'Code plan
        Public EnableCodePlan As Boolean = False
        Public CountryCode As String = ""
        ''' <summary>
        ''' This AreaCode is separate from the field of the same name in clsTr69ConfigModule.
        ''' Nothing here keeps the two values in step.
        ''' </summary>
        Public AreaCode As String = ""
        Public TransfDTMFCode As String = ""
        Public HoldDTMFCode As String = ""
        Public ConfDTMFCode As String = ""

        'Limit rules
        Public ConfLimitRule As String = ""

        'Limit Params
        Public EnaTwoExtConf As Integer = 0
        ''' <summary>
        ''' Call and ring timeouts default to 90 and 120. Both are plain integers with no range
        ''' check.
        ''' </summary>
        Public CallTimeout As Integer = 90
        Public RingTimeout As Integer = 120

        ''' <summary>
        ''' Works the same way as the TR-069 module's ToString, with 19-character labels and one
        ''' AppendLine per field. It also adds a "--Port Config--" marker line ahead of the P1
        ''' entries.
        ''' </summary>
        Public Overrides Function ToString() As String
            Dim sbReturn As New StringBuilder

            sbReturn.AppendLine("<TELE CONFIG MODULE>")
            sbReturn.AppendLine("Dial by Pound      :" & DialbyPound)
            sbReturn.AppendLine("BTransfer by Pound :" & BTransferbyPound)
            sbReturn.AppendLine("Onhook to BXfer    :" & OnhooktoBXfer)
            sbReturn.AppendLine("Onhook to AXfer    :" & OnhooktoAXfer)
            sbReturn.AppendLine("Memory Key to BXfer:" & MemoryKeytoBXfer)
            sbReturn.AppendLine("Xfer On Conf Onhook:" & XferOnConfOnhook)
            sbReturn.AppendLine("Dial Fixed Length  :" & DialFixedLength)
            sbReturn.AppendLine("Fixed Length Nums  :" & FixedLengthNums)
            sbReturn.AppendLine("Dial by Timeout    :" & DialbyTimeout)
            sbReturn.AppendLine("Dial Timeout value :" & DialTimeoutvalue)
            sbReturn.AppendLine("Dialpeer With Line :" & DialpeerWithLine)
            sbReturn.AppendLine("IP Dial Prefix     :" & IPDialPrefix)
            sbReturn.AppendLine("Auto Switch Call   :" & AutoSwitchCall)
            ' The marker line ends in a colon with no value, so a parser splitting on ":" would
            ' see an empty value for it.
            sbReturn.AppendLine("--Port Config--    :")
            sbReturn.AppendLine("P1 Enable DND      :" & P1EnableDND)
            sbReturn.AppendLine("P1 DND Mode        :" & P1DNDMode)
            sbReturn.AppendLine("P1 Call Record Type:" & P1CallRecordType)
            sbReturn.AppendLine("P1 Enable Force Rin:" & P1EnableForceRin)
            sbReturn.AppendLine("P1 Mute Ringing    :" & P1MuteRinging)
            sbReturn.AppendLine("P1 CWaiting Tone   :" & P1CWaitingTone)
            sbReturn.AppendLine("P1 Ban Dial Out    :" & P1BanDialOut)
            sbReturn.AppendLine("P1 Ban Empty CID   :" & P1BanEmptyCID)
            sbReturn.AppendLine("P1 Enable CLIP     :" & P1EnableCLIP)
            sbReturn.AppendLine("P1 CallWaiting     :" & P1CallWaiting)
            sbReturn.AppendLine("P1 CallTransfer    :" & P1CallTransfer)
            sbReturn.AppendLine("P1 CallSemiXfer    :" & P1CallSemiXfer)
            sbReturn.AppendLine("P1 CallConference  :" & P1CallConference)
            sbReturn.AppendLine("P1 AutoAnswer      :" & P1AutoAnswer)
            sbReturn.AppendLine("P1 No Answer Time  :" & P1NoAnswerTime)
            sbReturn.AppendLine("P1 Warm Line Time  :" & P1WarmLineTime)
            sbReturn.AppendLine("P1 Hotline Num     :" & P1HotlineNum)
            sbReturn.AppendLine("P1 Auto PickupNext :" & P1AutoPickupNext)
            sbReturn.AppendLine("P1 Busy No Line    :" & P1BusyNoLine)
            sbReturn.AppendLine("P1 Auto Onhook     :" & P1AutoOnhook)
            sbReturn.AppendLine("P1 Auto Onhook Time:" & P1AutoOnhookTime)
            sbReturn.AppendLine("P1 DND Code        :" & P1DNDCode)
            sbReturn.AppendLine("P1 Busy Code       :" & P1BusyCode)
            sbReturn.AppendLine("P1 Reject Code     :" & P1RejectCode)
            sbReturn.AppendLine("P1 Caller Display T:" & P1CallerDisplayT)
            sbReturn.AppendLine("P1 Caller Name Type:" & P1CallerNameType)
            sbReturn.AppendLine("P1 Enable Intercom :" & P1EnableIntercom)
            sbReturn.AppendLine("P1 Intercom Mute   :" & P1IntercomMute)
            sbReturn.AppendLine("P1 Intercom Tone   :" & P1IntercomTone)
            sbReturn.AppendLine("P1 Intercom Barge  :" & P1IntercomBarge)
            sbReturn.AppendLine("P1 Use Auto Redial :" & P1UseAutoRedial)
            sbReturn.AppendLine("P1 AutoRedial Delay:" & P1AutoRedialDelay)
            sbReturn.AppendLine("P1 AutoRedial Times:" & P1AutoRedialTimes)
            sbReturn.AppendLine("P1 Call Complete   :" & P1CallComplete)
            sbReturn.AppendLine("P1 Hide DTMF Type  :" & P1HideDTMFType)
            sbReturn.AppendLine("P1 Talk DTMF Tone  :" & P1TalkDTMFTone)
            sbReturn.AppendLine("P1 Dial DTMF Tone  :" & P1DialDTMFTone)
            sbReturn.AppendLine("P1 Psw Dial Mode   :" & P1PswDialMode)
            sbReturn.AppendLine("P1 Psw Dial Length :" & P1PswDialLength)
            sbReturn.AppendLine("P1 Psw Dial Prefix :" & P1PswDialPrefix)
            sbReturn.AppendLine("P1 Enable MultiLine:" & P1EnableMultiLine)
            sbReturn.AppendLine("P1 Allow IP Call   :" & P1AllowIPCall)
            sbReturn.AppendLine("P1 CHolding Tone   :" & P1CHoldingTone)
            sbReturn.AppendLine("P1 Number Privacy  :" & P1NumberPrivacy)
            sbReturn.AppendLine("P1 Privacy Rule    :" & P1PrivacyRule)
            sbReturn.AppendLine("Transf SDial       :" & TransfSDial)
            ' Converts the Boolean to 1 or 0 so the code-plan flag prints like the neighbouring
            ' integer flags.
            sbReturn.AppendLine("Enable Code Plan   :" & System.Convert.ToInt32(EnableCodePlan))
            sbReturn.AppendLine("Country Code       :" & CountryCode)
            sbReturn.AppendLine("Area Code          :" & AreaCode)
            sbReturn.AppendLine("Transf DTMF Code   :" & TransfDTMFCode)
            sbReturn.AppendLine("Hold DTMF Code     :" & HoldDTMFCode)
            sbReturn.AppendLine("Conf DTMF Code     :" & ConfDTMFCode)
            sbReturn.AppendLine("Conf Limit Rule    :" & ConfLimitRule)
            sbReturn.AppendLine("Ena Two Ext Conf   :" & EnaTwoExtConf)
            sbReturn.AppendLine("Call Timeout       :" & CallTimeout)
            sbReturn.AppendLine("Ring Timeout       :" & RingTimeout)

            Return sbReturn.ToString
        End Function

        ''' <summary>
        ''' Shallow copy through MemberwiseClone. All fields are value types or strings, so the
        ''' clone can be edited freely without touching the source.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Return Me.MemberwiseClone()
        End Function

    End Class

    ''' <summary>
    ''' Describes a single soft function key as a type number, a value string and a title.
    ''' </summary>
    Public Class clsSoftDssKeyConfig
        Implements ICloneable

        'Type 0OFFSTAND, 1Line 2BLF, 3BXFER(BUSY), 4BXFER(DIRECT), 5DTMF, 6SPEED, 7SPEEDREGI, 8URL
        Public SoftFkeyType As Integer = 0
        Public SoftFkeyValue As String = ""
        Public SoftFkeyTitle As String = ""

        ''' <summary>
        ''' This is the only constructor, so every instance must be created with all three values.
        ''' The arguments go straight into the fields without checks.
        ''' </summary>
        Public Sub New(ByVal KeyType As Integer, KeyTitle As String, ByVal KeyValue As String)
            SoftFkeyType = KeyType
            SoftFkeyTitle = KeyTitle
            SoftFkeyValue = KeyValue
        End Sub

        ''' <summary>
        ''' Declared with Overloads and takes a position, so the parameterless ToString inherited
        ''' from Object still exists alongside it. The position is not stored on the key, and the
        ''' caller supplies the number printed in the labels.
        ''' </summary>
        Public Overloads Function ToString(position As Integer) As String
            Dim sbReturn As New StringBuilder
            ' A single extra space is added for positions below 10 so the colon lines up with
            ' two-digit positions. For example, position 3 gives "SoftFkey3 Type     :" and
            ' position 12 gives "SoftFkey12 Type    :", both 19 characters before the colon.
            sbReturn.AppendLine("SoftFkey" & position & " Type    " & If(position < 10, " ", "") & ":" & Me.SoftFkeyType)
            sbReturn.AppendLine("SoftFkey" & position & " Value   " & If(position < 10, " ", "") & ":" & Me.SoftFkeyValue)
            sbReturn.AppendLine("SoftFkey" & position & " Title   " & If(position < 10, " ", "") & ":" & Me.SoftFkeyTitle)
            Return sbReturn.ToString
        End Function

        ''' <summary>
        ''' Copies the type, value and title. The strings are immutable, so the clone behaves as an
        ''' independent key.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Return Me.MemberwiseClone()
        End Function

    End Class

    Partial Public Class clsSipLineConfig
        Implements ICloneable


        ''' <summary>
        ''' These field defaults run before the constructor body, which then overwrites phone
        ''' number, display name, register, proxy, local domain, signal port and enable flag. They
        ''' survive only on fields the constructor does not assign.
        ''' </summary>
        Public SIPPhoneNumber As String = "Example-Line"
        Public SIPDisplayName As String = "6003"
        Public SIPSipName As String = "192.168.50.159"
        Public SIPRegisterAddr As String = "192.168.50.159"
        ''' <summary>
        ''' The initializer sets 15060, but the constructor's RegisterPort argument defaults to 5060
        ''' and always overwrites it. Calling New() with no arguments therefore leaves
        ''' SIPRegisterPort at 5060.
        ''' </summary>
        Public SIPRegisterPort As Integer = 15060
        Public SIPRegisterUser As String = "Example-Line"
        Public SIPRegisterPswd As String = "<sip-password>"
        Public SIPRegisterTTL As Integer = 3600
        Public SIPBackupAddr As String = ""
        Public SIPBackupPort As Integer = 5060
        Public SIPBackupTranspo As Integer = 0
        Public SIPBackupTTL As Integer = 3600
        Public SIPBackupMode As Integer = 0
        ''' <summary>
        ''' This is a Boolean, while most other SIP switches here are Integer 0/1. The constructor's
        ''' Enable argument sets it and defaults to False.
        ''' </summary>
        Public SIPEnableReg As Boolean = False
        Public SIPProxyAddr As String = "192.168.50.159"
        Public SIPProxyPort As Integer = 15060
        Public SIPProxyUser As String = "Example-Line"
        Public SIPProxyPswd As String = "<sip-password>"
        Public SIPBakProxyAddr As String = ""
        Public SIPBakProxyPort As Integer = 5060
        Public SIPEnableFailbac As Boolean = False
        Public SIPFailbackHold As Integer = 1
        Public SIPFailbackInter As Integer = 1800
        Public SIPSignalFailbac As Integer = 0
        Public SIPSignalRetryC As Integer = 3
        Public SIPEnaRFC5939 As Integer = 0
        Public SIPMediaCrypto As Integer = 0
        Public SIPSRTPAuthToTag As Integer = 0
        ''' <summary>
        ''' Overwritten by the constructor's LocalDomain argument, which defaults to an empty
        ''' string.
        ''' </summary>
        Public SIPLocalDomain As String = "192.168.50.159"

        Public SIPAlwaysFWD As Integer = 0
        Public SIPBusyFWD As Integer = 0
        Public SIPNoAnswerFWD As Integer = 0
        Public SIPAlwaysFWDNum As String = ""
        Public SIPBusyFWDNum As String = ""
        Public SIPNoAnswerFWDN As String = ""
        ''' <summary>
        ''' The forward timer of 5 is shared by the forward options above. Forward targets are kept
        ''' as strings, with an empty string meaning no number set.
        ''' </summary>
        Public SIPFWDTimer As Integer = 5
        Public SIPRingType As Integer = 0

        Public SIPHotlineNum As String = ""
        Public SIPEnableHotline As Integer = 0
        Public SIPWarmLineTime As Integer = 0

        Public SIPPickupNum As String = ""
        Public SIPJoinNum As String = ""
        ''' <summary>
        ''' The NAT update setting of 2 and its TTL of 15 are independent integers with no range
        ''' check.
        ''' </summary>
        Public SIPNATUDPUpdate As Integer = 2
        Public SIPUDPUpdateTTL As Integer = 15
        Public SIPServerType As Integer = 0
        Public SIPUserAgent As String = ""
        Public SIPPRACK As Integer = 1
        Public SIPKeepAUTH As Integer = 0
        Public SIPSessionTimer As Integer = 0
        Public SIPSTimerExpire As Integer = 0

        Public SIPEnableGRUU As Integer = 0
        ''' <summary>
        ''' Defaults to 3, while SIPDTMFInfoMode starts at 0. Both are raw integers passed through
        ''' unchanged by this class.
        ''' </summary>
        Public SIPDTMFMode As Integer = 3
        Public SIPDTMFInfoMode As Integer = 0

        Public SIPNATType As Integer = 0
        Public SIPEnableRport As Integer = 1

        Public SIPSubscribe As Integer = 0
        Public SIPSubExpire As Integer = 3600

        Public SIPSingleCodec As Integer = 0
        Public SIPCLIR As Integer = 0
        Public SIPStrictProxy As Integer = 0
        Public SIPDirectContact As Integer = 0
        Public SIPHistoryInfo As Integer = 0
        Public SIPDNSSRV As Integer = 0
        Public SIPDNSMode As Integer = 0
        Public SIPXFERExpire As Integer = 0
        Public SIPBanAnonymous As Integer = 0
        Public SIPDialOffLine As Integer = 0
        Public SIPQuotaName As Integer = 0
        Public SIPPresenceMode As Integer = 0
        Public SIPRFCVer As Integer = 1
        ''' <summary>
        ''' The initializer's 5281 never survives construction, because the SignalPort argument
        ''' defaults to 5060 and is always assigned.
        ''' </summary>
        Public SIPSignalPort As Integer = 5281
        Public SIPTransport As Integer = 0
        Public SIPEnableChgPort As Integer = 1
        Public SIPTLSVersion As Integer = 2
        Public SIPEnasipsURI As Integer = 0
        Public SIPUseSRVMixer As Integer = 0
        Public SIPSRVMixerUri As String = ""

        'AS213x new parameters
        Public SIPLongContact As Integer = 0
        Public SIPAutoTCP As Integer = 0
        Public SIPUriEscaped As Integer = 1
        Public SIPClicktoTalk As Integer = 0

        'add-for-as320x:as320x call-feature
        Public SIPMWINum As String = ""
        Public SIPCallParkNum As String = ""
        Public SIPRetrieveNum As String = ""
        Public SIPMSRPHelpNum As String = ""
        Public SIPUserIsPhone As Integer = 1
        Public SIPAutoAnswer As Integer = 0
        Public SIPNoAnswerTime As Integer = 5
        Public SIPMissedCallLog As Integer = 1

        'add-for-as320x:For ColorfulPhone china
        Public SIPSvcCodeMode As Integer = 0
        Public SIPDNDOnSvcCode As String = ""
        Public SIPDNDOffSvcCode As String = ""
        Public SIPCFUOnSvcCode As String = ""
        Public SIPCFUOffSvcCode As String = ""
        Public SIPCFBOnSvcCode As String = ""
        Public SIPCFBOffSvcCode As String = ""
        Public SIPCFNOnSvcCode As String = ""
        Public SIPCFNOffSvcCode As String = ""
        Public SIPANCOnSvcCode As String = ""
        Public SIPANCOffSvcCode As String = ""
        Public SIPSendANOnCode As String = ""
        Public SIPSendANOffCode As String = ""
        Public SIPCWOnCode As String = ""
        Public SIPCWOffCode As String = ""
        ''' <summary>
        ''' A comma-separated list of codec names in one string. Its order is kept exactly as
        ''' written, and this class does not split or check it.
        ''' </summary>
        Public SIPVoiceCodecMap As String = "G722,G711U,G711A,G729,G726-32,G723"
        Public SIPBLFListUri As String = ""
        Public SIPBLFServer As String = ""
        Public SIPRespond182 As Integer = 0
        Public SIPEnableBLFList As Integer = 0
        Public SIPCallerIdType As Integer = 4
        Public SIPSynClockTime As Integer = 0
        Public SIPUseVPN As Integer = 1
        Public SIPEnableDND As Integer = 0
        Public SIPInactiveHold As Integer = 0
        Public SIPEnableSCA As Integer = 0
        Public SIPSubCallPark As Integer = 0
        Public SIPHotelingEvent As Integer = 0
        Public SIPSubCCStatus As Integer = 0
        Public SIPCSTANumber As String = ""
        Public SIPFeatureSync As Integer = 0
        Public SIPReqWithPort As Integer = 1
        Public SIPEnableMute As Integer = 0
        Public SIPVQName As String = ""
        Public SIPVQServer As String = ""
        ''' <summary>
        ''' Defaults to 5060 and is not touched by the constructor.
        ''' </summary>
        Public SIPVQServerPort As Integer = 5060
        Public SIPVQHTTPServer As String = ""
        Public SIPUnregReboot As Integer = 0
        Public SIPFlashMode As Integer = 0
        Public SIPUseTelCall As Integer = 0
        Public SIPContentType As String = ""
        Public SIPContentBody As String = ""
        Public SIPDeal180 As Integer = 1
        Public SIPEnaMACHeader As Integer = 0
        Public SIPEnaREGMAC As Integer = 0
        Public SIPBLFdialogmat As Integer = 1
        Public SIPPtime As Integer = 0

        ''' <summary>
        ''' Every argument is optional. Field initializers run first, and this body then replaces
        ''' only the fields it assigns. For example, New("100") yields SIPPhoneNumber "100",
        ''' SIPDisplayName "", SIPRegisterPort 5060, SIPSignalPort 5060 and SIPEnableReg False,
        ''' while fields such as SIPRegisterTTL keep their initializer value of 3600.
        ''' </summary>
        Public Sub New(Optional ByVal PhoneNumber As String = "", Optional ByVal DisplayName As String = "", Optional ByVal SIPName As String = "" _
                       , Optional ByVal RegisterAddress As String = "", Optional ByVal RegisterPort As Integer = 5060, Optional ByVal RegisterUser As String = "", Optional ByVal RegisterPassword As String = "" _
                       , Optional ByVal Enable As Boolean = False, Optional ByVal ProxyAddress As String = "", Optional ByVal ProxyPort As Integer = 5060 _
                       , Optional ByVal ProxyUser As String = "", Optional ByVal ProxyPassword As String = "", Optional ByVal LocalDomain As String = "", Optional ByVal SignalPort As Integer = 5060)
            SIPPhoneNumber = PhoneNumber
            SIPDisplayName = DisplayName
            ' SIPSipName is taken from RegisterAddress. The Nothing test turns a missing address
            ' into an empty string for this field, since calling ToString on Nothing would throw.
            If Not RegisterAddress Is Nothing Then
                SIPSipName = RegisterAddress.ToString
            Else
                SIPSipName = ""
            End If

            ' Unlike SIPSipName above, this field receives RegisterAddress as given. A Nothing
            ' argument leaves it Nothing rather than an empty string.
            SIPRegisterAddr = RegisterAddress
            SIPRegisterPort = RegisterPort
            SIPRegisterUser = RegisterUser
            SIPRegisterPswd = RegisterPassword
            SIPEnableReg = Enable
            SIPProxyAddr = ProxyAddress
            SIPProxyPort = ProxyPort
            SIPProxyUser = ProxyUser
            SIPProxyPswd = ProxyPassword
            ' Local domain and signal port are both overwritten from their arguments. Left at
            ' defaults, these produce "" and 5060 regardless of the field initializers.
            SIPLocalDomain = LocalDomain
            SIPSignalPort = SignalPort
        End Sub

    End Class

End Class
