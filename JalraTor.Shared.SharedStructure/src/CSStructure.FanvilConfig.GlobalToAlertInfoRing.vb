' Holds device-configuration settings as public fields with default values, grouped into nested
' classes of CSStructure, and renders each group as a plain-text block. Module classes print a
' "<...>" header and then one "Label:value" line per field. Per-entry classes (function keys,
' directory and call-log entries) take a 1-based position so several entries can be listed one
' after another. The DSP module owns a list of alert-info ring entries, builds it in its
' constructor and prints each entry through the entry's own ToString(position). Every class
' implements ICloneable through MemberwiseClone, and the DSP module also swaps in a separately
' produced alert-info list.
Imports System.IO
Imports System.Security.Cryptography
Imports System.Text
Imports JalraTor.[Shared].CSSharedSecurity
Imports JalraTor.[Shared].SharedStructure
Imports JalraTor.StyleConfig

Partial Public Class CSStructure
    Partial Public Class clsGlobalConfigModule
        Implements ICloneable

        ''' <summary>
        ''' Builds the global settings block. Each label is padded to 19 characters, so every colon
        ''' sits in column 20 and the value follows with no space, e.g. "WAN IP             :" &amp;
        ''' value. Boolean flags are passed through Convert.ToInt32 so they print as numbers. All
        ''' other values are concatenated with &amp; exactly as they are.
        ''' </summary>
        Public Overrides Function ToString() As String
            Dim result As New StringBuilder

            result.AppendLine("<GLOBAL CONFIG MODULE>")
            result.AppendLine("WAN Mode           :" & Me.WANMode)
            result.AppendLine("WAN IP             :" & Me.WANIP)
            result.AppendLine("WAN Subnet Mask    :" & Me.WANSubnetMask)
            result.AppendLine("WAN Gateway        :" & Me.WANGateway)
            result.AppendLine("Primary DNS        :" & Me.PrimaryDNS)
            result.AppendLine("Secondary DNS      :" & Me.SecondaryDNS)
            ' Convert.ToInt32 turns True into 1 and False into 0. Concatenating the Boolean
            ' directly with & would write "True" or "False" instead, so the 1/0 form only holds if
            ' this conversion is kept.
            result.AppendLine("Enable DHCP        :" & Convert.ToInt32(Me.EnableDHCP))
            result.AppendLine("Use Vendor Class ID:" & Me.UseVendorClassID)
            result.AppendLine("Vendor Class ID    :" & Me.VendorClassID)
            result.AppendLine("DHCP Auto DNS      :" & Me.DHCPAutoDNS)
            result.AppendLine("DHCP Auto Time     :" & Me.DHCPAutoTime)
            result.AppendLine("DHCP Option 100-101:" & Me.DHCPOption100To101)
            result.AppendLine("ARP Cache Life     :" & Me.ARPCacheLife)
            result.AppendLine("Enable PPPoE       :" & Convert.ToInt32(Me.EnablePPPoE))
            result.AppendLine("Enable Port Mirror :" & Convert.ToInt32(Me.EnablePortMirror))
            result.AppendLine("RTP Initial Port   :" & Me.RTPInitialPort)
            result.AppendLine("RTP Port Quantity  :" & Me.RTPPortQuantity)
            result.AppendLine("SNTP Server        :" & Me.SNTPServer)
            result.AppendLine("Second SNTP Server :" & Me.SecondSNTPServer)
            result.AppendLine("Enable SNTP        :" & Convert.ToInt32(Me.EnableSNTP))
            result.AppendLine("Time Zone          :" & Me.TimeZone)
            result.AppendLine("Location           :" & Me.Location)
            result.AppendLine("Time Zone Name     :" & Me.TimeZoneName)
            result.AppendLine("Enable DST         :" & Convert.ToInt32(Me.EnableDST))
            result.AppendLine("DST Fixed Type     :" & Me.DSTFixedType)
            result.AppendLine("SNTP Timeout       :" & Me.SNTPTimeout)
            result.AppendLine("DST Min Offset     :" & Me.DSTMinOffset)
            result.AppendLine("DST Start Mon      :" & Me.DSTStartMon)
            result.AppendLine("DST Start Week     :" & Me.DSTStartWeek)
            result.AppendLine("DST Start Wday     :" & Me.DSTStartWday)
            result.AppendLine("DST Start Hour     :" & Me.DSTStartHour)
            result.AppendLine("DST End Mon        :" & Me.DSTEndMon)
            result.AppendLine("DST End Week       :" & Me.DSTEndWeek)
            result.AppendLine("DST End Wday       :" & Me.DSTEndWday)
            result.AppendLine("DST End Hour       :" & Me.DSTEndHour)
            result.AppendLine("Language           :" & Me.Language)
            result.AppendLine("Input Method       :" & Me.InputMethod)
            result.AppendLine("Push XML IP        :" & Me.PushXMLIP)
            result.AppendLine("Enable Call History:" & Convert.ToInt32(Me.EnableCallHistory))
            result.AppendLine("Active Uri IP      :" & Me.ActiveUriIP)
            result.AppendLine("Boot Completed Url :" & Me.BootCompletedUrl)
            result.AppendLine("Reg On Url         :" & Me.RegOnUrl)
            result.AppendLine("Reg Off Url        :" & Me.RegOffUrl)
            result.AppendLine("Reg Failed Url     :" & Me.RegFailedUrl)
            result.AppendLine("Offhook Url        :" & Me.OffhookUrl)
            result.AppendLine("Onhook Url         :" & Me.OnhookUrl)
            result.AppendLine("Incoming Call Url  :" & Me.IncomingCallUrl)
            result.AppendLine("Outgoing Call Url  :" & Me.OutgoingCallUrl)
            result.AppendLine("Call Active Url    :" & Me.CallActiveUrl)
            result.AppendLine("Call Stop Url      :" & Me.CallStopUrl)
            result.AppendLine("DND On Url         :" & Me.DNDOnUrl)
            result.AppendLine("DND Off Url        :" & Me.DNDOffUrl)
            result.AppendLine("Always FWD On Url  :" & Me.AlwaysFWDOnUrl)
            result.AppendLine("Always FWD Off Url :" & Me.AlwaysFWDOffUrl)
            result.AppendLine("Busy FWD On Url    :" & Me.BusyFWDOnUrl)
            result.AppendLine("Busy FWD Off Url   :" & Me.BusyFWDOffUrl)
            result.AppendLine("No Ans FWD On Url  :" & Me.NoAnsFWDOnUrl)
            result.AppendLine("No Ans FWD Off Url :" & Me.NoAnsFWDOffUrl)
            result.AppendLine("Transfer Url       :" & Me.TransferUrl)
            result.AppendLine("B Transfer Url     :" & Me.BTransferUrl)
            result.AppendLine("A Transfer Url     :" & Me.ATransferUrl)
            result.AppendLine("Hold Url           :" & Me.HoldUrl)
            result.AppendLine("Unhold Url         :" & Me.UnholdUrl)
            result.AppendLine("Mute Url           :" & Me.MuteUrl)
            result.AppendLine("Unmute Url         :" & Me.UnmuteUrl)
            result.AppendLine("Missed call Url    :" & Me.MissedcallUrl)
            result.AppendLine("IP Change Url      :" & Me.IPChangeUrl)
            result.AppendLine("Idle to Busy Url   :" & Me.IdletoBusyUrl)
            result.AppendLine("Busy to Idle Url   :" & Me.BusytoIdleUrl)
            result.AppendLine("ATE ID             :" & Me.ATEID)
            result.AppendLine("All Pswd Encryption:" & Me.AllPswdEncryption)

            ' AppendLine adds Environment.NewLine after every line, so the returned text ends with
            ' a line break. The blocks from the different modules can be joined directly without
            ' adding separators.
            Return result.ToString
        End Function
    End Class

    Partial Public Class clsFunctionKeyConfig
        Implements ICloneable

        ''' <summary>
        ''' Field initializers run before the constructor body, so the arguments passed to New
        ''' replace all three of these values.
        ''' </summary>
        Public FKeyType As Integer = 1
        Public FKeyValue As String = ""

        Public FKeyTitle As String = ""

        ''' <summary>
        ''' The parameter order is type, title, value, which differs from the field order (type,
        ''' value, title). Callers must pass the title second and the value third.
        ''' </summary>
        Public Sub New(KeyType As Integer, KeyTitle As String, KeyValue As String)
            Me.FKeyTitle = KeyTitle
            Me.FKeyType = KeyType
            Me.FKeyValue = KeyValue
        End Sub

        ''' <summary>
        ''' Prints the three key fields with the caller-supplied position in each label. The
        ''' position is only text here; nothing checks its range.
        ''' </summary>
        Public Function ToString(position As Integer) As String
            Dim result As New StringBuilder

            ' A one-digit position gets one extra space so the colon lands in column 20, like the
            ' module labels. Position 5 gives "Fkey5 Type" plus 8 spaces, then ":". Position 12
            ' gives "Fkey12 Type" plus 8 spaces, then ":". Both are 19 characters before the
            ' colon, so alignment holds for positions 1 through 99.
            result.AppendLine("Fkey" & position & " Type        " & If(position < 10, " ", "") & ":" & Me.FKeyType)
            result.AppendLine("Fkey" & position & " Value       " & If(position < 10, " ", "") & ":" & Me.FKeyValue)
            result.AppendLine("Fkey" & position & " Title       " & If(position < 10, " ", "") & ":" & Me.FKeyTitle)

            Return result.ToString
        End Function

        ''' <summary>
        ''' MemberwiseClone copies each field value into a new object. The fields here are one
        ''' Integer and two Strings, and strings cannot be changed in place, so later edits to
        ''' either object do not show in the other.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            ' A field-by-field copy; lists and nested settings are copied too.
            Return MemberwiseClone()
        End Function
    End Class

    Partial Public Class clsDspConfigModule
        Implements ICloneable

        Public SignalStandard As Integer = 11
        Public EnableMWITone As Boolean = True
        Public PlayEgressDTMF As Integer = 2
        Public OnhookTime As Integer = 120
        Public EnableHookflash As Boolean = False

        Public G729PayloadLen As Integer = 1
        Public G723BitRate As Integer = 1
        Public G722Timestamps As Integer = 0
        Public VAD As Integer = 0
        Public RingType As Integer = 2
        ''' <summary>
        ''' 101 lies in the dynamic RTP payload-type range 96–127, which is where telephone-event
        ''' payloads are normally negotiated.
        ''' </summary>
        Public DtmfPayloadType As Integer = 101
        Public TXAGC As Integer = 0
        Public RXAGC As Integer = 0
        Public HeadsetMICoffset As Integer = 3
        Public Headsetspkroffset As Integer = 7
        Public SidetoneGAIN As Integer = 1
        Public EHSType As Integer = 0
        Public RTPKeepAlive As Integer = 0

        Public SessionReport As Integer = 0
        Public IntervalReport As Integer = 0
        Public IntervalPeriod As Integer = 60
        ''' <summary>
        ''' The two MOS-LQ thresholds default to a warning value above the critical one (40 over
        ''' 25), while the delay thresholds run the other way (150 below 200). A low MOS-LQ and a
        ''' high delay both count as worse.
        ''' </summary>
        Public MOSToLQWarning As Integer = 40
        Public MOSToLQCritical As Integer = 25
        Public DelayWarning As Integer = 150
        Public DelayCritical As Integer = 200
        Public PhoneReport As Integer = 0
        Public WEBReport As Integer = 0
        Public RTCPInterval As Integer = 5000

        'Port 1 General
        Public P1GeneralSpkVol As Integer = 5
        Public P1GeneralMicVol As Integer = 3
        Public P1HeadsetVol As Integer = 5
        Public P1RinginHeadset As Integer = 0
        Public P1AutoHeadset As Integer = 0
        Public P1HeadsetRingVol As Integer = 5
        Public P1HandFreeVol As Integer = 5
        Public P1RingToneVol As Integer = 5

        ''' <summary>
        ''' Codec entries use the RTP "encoding/clock-rate" form and print in slot order 1 to 6.
        ''' Empty slots 5 and 6 print as a label with nothing after the colon.
        ''' </summary>
        Public P1VoiceCodec1 As String = "G722/8000"
        Public P1VoiceCodec2 As String = "PCMA/8000"
        Public P1VoiceCodec3 As String = "PCMU/8000"
        Public P1VoiceCodec4 As String = "G729/8000"
        Public P1VoiceCodec5 As String = ""
        Public P1VoiceCodec6 As String = ""

        ''' <summary>
        ''' Starts as Nothing and is replaced in New. If the list is set back to Nothing, the For
        ''' Each in ToString throws NullReferenceException.
        ''' </summary>
        Public AlertInfoList As List(Of clsAlertInfoRingConfig) = Nothing

        ''' <summary>
        ''' Fills the alert-info list with ten separate entry objects, all built from the same
        ''' arguments. ToString therefore prints positions 1 through 10 for a freshly created
        ''' module.
        ''' </summary>
        Public Sub New()
            AlertInfoList = New List(Of clsAlertInfoRingConfig)

            ' 0 To 9 is inclusive, so the loop runs ten times.
            For iCount As Integer = 0 To 9
                AlertInfoList.Add(New clsAlertInfoRingConfig("", 0, 1))
            Next

        End Sub

        ''' <summary>
        ''' Prints the DSP settings, then the port-1 volumes and codecs, then the alert-info entries
        ''' in list order under their own sub-headings. The sub-heading lines end with a bare colon
        ''' and no value.
        ''' </summary>
        Public Overrides Function ToString() As String
            Dim result As New StringBuilder

            result.AppendLine("<DSP CONFIG MODULE>")
            result.AppendLine("Signal Standard    :" & Me.SignalStandard)
            result.AppendLine("Enable MWI Tone    :" & Convert.ToInt32(Me.EnableMWITone))
            result.AppendLine("Play Egress DTMF   :" & Me.PlayEgressDTMF)
            result.AppendLine("Onhook Time        :" & Me.OnhookTime)
            result.AppendLine("Enable Hookflash   :" & Convert.ToInt32(Me.EnableHookflash))
            result.AppendLine("G729 Payload Len   :" & Me.G729PayloadLen)
            result.AppendLine("G723 Bit Rate      :" & Me.G723BitRate)
            result.AppendLine("G722 Timestamps    :" & Me.G722Timestamps)
            result.AppendLine("VAD                :" & Me.VAD)
            result.AppendLine("Ring Type          :" & Me.RingType)
            result.AppendLine("Dtmf Payload Type  :" & Me.DtmfPayloadType)
            result.AppendLine("TX AGC             :" & Me.TXAGC)
            result.AppendLine("RX AGC             :" & Me.RXAGC)
            result.AppendLine("Headset MIC offset :" & Me.HeadsetMICoffset)
            result.AppendLine("Headset spkr offset:" & Me.Headsetspkroffset)
            result.AppendLine("Sidetone GAIN      :" & Me.SidetoneGAIN)
            result.AppendLine("EHS Type           :" & Me.EHSType)
            result.AppendLine("RTP Keep Alive     :" & Me.RTPKeepAlive)
            result.AppendLine("Session Report     :" & Me.SessionReport)
            result.AppendLine("Interval Report    :" & Me.IntervalReport)
            result.AppendLine("Interval Period    :" & Me.IntervalPeriod)
            result.AppendLine("MOS-LQ Warning     :" & Me.MOSToLQWarning)
            result.AppendLine("MOS-LQ Critical    :" & Me.MOSToLQCritical)
            result.AppendLine("Delay Warning      :" & Me.DelayWarning)
            result.AppendLine("Delay Critical     :" & Me.DelayCritical)
            result.AppendLine("Phone Report       :" & Me.PhoneReport)
            result.AppendLine("WEB Report         :" & Me.WEBReport)
            result.AppendLine("RTCP Interval      :" & Me.RTCPInterval)

            result.AppendLine("--Port Config--    :")
            result.AppendLine("P1 General Spk Vol :" & Me.P1GeneralSpkVol)
            result.AppendLine("P1 General Mic Vol :" & Me.P1GeneralMicVol)
            result.AppendLine("P1 Headset Vol     :" & Me.P1HeadsetVol)
            result.AppendLine("P1 Ring in Headset :" & Me.P1RinginHeadset)
            result.AppendLine("P1 Auto Headset    :" & Me.P1AutoHeadset)
            result.AppendLine("P1 Headset Ring Vol:" & Me.P1HeadsetRingVol)
            result.AppendLine("P1 HandFree Vol    :" & Me.P1HandFreeVol)
            result.AppendLine("P1 RingTone Vol    :" & Me.P1RingToneVol)

            result.AppendLine("P1 Voice Codec1    :" & Me.P1VoiceCodec1)
            result.AppendLine("P1 Voice Codec2    :" & Me.P1VoiceCodec2)
            result.AppendLine("P1 Voice Codec3    :" & Me.P1VoiceCodec3)
            result.AppendLine("P1 Voice Codec4    :" & Me.P1VoiceCodec4)
            result.AppendLine("P1 Voice Codec5    :" & Me.P1VoiceCodec5)
            result.AppendLine("P1 Voice Codec6    :" & Me.P1VoiceCodec6)

            result.AppendLine("--Alert Info Ring--:")
            ' Each entry produces its own lines through ToString(position), so they are added with
            ' Append rather than AppendLine.
            For Each alertInfoEntry As clsAlertInfoRingConfig In Me.AlertInfoList
                ' The position comes from IndexOf, which scans the list for the first entry equal
                ' to this one. If the same object is in the list twice, both copies print with the
                ' first copy's position. The scan also repeats the search once per entry.
                result.Append(alertInfoEntry.ToString(AlertInfoList.IndexOf(alertInfoEntry) + 1))
            Next

            Return result.ToString
        End Function

        ''' <summary>
        ''' MemberwiseClone copies the AlertInfoList reference as-is. The next line replaces that
        ''' reference in the copy only, so the original's field still points to its own list.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            ' A field-by-field copy; lists and nested settings are copied too.
            Dim tmp As clsDspConfigModule = DirectCast(MemberwiseClone(), clsDspConfigModule)
            ' Assigned after MemberwiseClone, so every other field in tmp already holds the
            ' original's value when the list is swapped.
            tmp.AlertInfoList = Me.AlertInfoList.CloneListOrNull
            Return tmp
        End Function
    End Class

    Partial Public Class clsDot1xConfigModule
        Implements ICloneable

        Public XsupUser As String = "admin"
        Public XsupPassword As String = "admin"
        ''' <summary>
        ''' XsupEnable and XsupUseDefaultMac are Integers, so they print with &amp; directly, unlike
        ''' the Boolean flags that other modules convert with Convert.ToInt32.
        ''' </summary>
        Public XsupEnable As Integer = 0
        Public XsupAuthMac As String = "01:80:C2:00:00:03"
        Public XsupUseDefaultMac As Integer = 1

        ''' <summary>
        ''' Prints the 802.1X settings in the same 19-character label layout as the other modules.
        ''' Every field value, including XsupPassword, is written out as it is stored.
        ''' </summary>
        Public Overrides Function ToString() As String
            Dim result As New StringBuilder

            result.AppendLine("<DOT1X CONFIG MODULE>")
            result.AppendLine("Xsup User          :" & Me.XsupUser)
            result.AppendLine("Xsup Password      :" & Me.XsupPassword)
            result.AppendLine("Xsup Enable        :" & Me.XsupEnable)
            result.AppendLine("Xsup AuthMac       :" & Me.XsupAuthMac)
            result.AppendLine("Xsup UseDefaultMac :" & Me.XsupUseDefaultMac)

            Return result.ToString
        End Function

        ''' <summary>
        ''' All five fields are Strings or Integers, so the memberwise copy holds no object that
        ''' both instances can change.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            ' A field-by-field copy; lists and nested settings are copied too.
            Return MemberwiseClone()
        End Function
    End Class

    Partial Public Class clsDebugConfigModule
        Implements ICloneable

        Public MGRTraceLevel As Integer = 7
        Public SIPTraceLevel As Integer = 7
        Public TraceFileInfo As Integer = 0

        ''' <summary>
        ''' The two flags are Booleans, so ToString converts them to 1/0 before printing.
        ''' </summary>
        Public EnableWatchDog As Boolean = True
        Public EnableMemoryInfo As Boolean = False

        ''' <summary>
        ''' Prints the debug settings in the shared label layout, with the two Boolean flags written
        ''' as 1 or 0.
        ''' </summary>
        Public Overrides Function ToString() As String
            Dim result As New StringBuilder

            result.AppendLine("<DEBUG CONFIG MODULE>")
            result.AppendLine("MGR Trace Level    :" & Me.MGRTraceLevel)
            result.AppendLine("SIP Trace Level    :" & Me.SIPTraceLevel)
            result.AppendLine("Trace File Info    :" & Me.TraceFileInfo)
            result.AppendLine("Enable Watch Dog   :" & Convert.ToInt32(Me.EnableWatchDog))
            result.AppendLine("Enable Memory Info :" & Convert.ToInt32(Me.EnableMemoryInfo))

            Return result.ToString
        End Function

        ''' <summary>
        ''' The fields are Integers and Booleans, which MemberwiseClone copies by value.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            ' A field-by-field copy; lists and nested settings are copied too.
            Return MemberwiseClone()
        End Function
    End Class

    Partial Public Class clsBWDirectoryConfig
        Implements ICloneable

        ''' <summary>
        ''' One directory entry. ToString(position) numbers these entries, so several can be listed
        ''' in one output.
        ''' </summary>
        Public BWDirTitle As String = ""
        Public BWDirURL As String = ""
        Public BWDirUsername As String = ""
        Public BWDirPassword As String = ""
        Public BWDirSipLine As Integer = 0

        ''' <summary>
        ''' The parameters are in the same order as the fields: title, URL, user, password, SIP
        ''' line.
        ''' </summary>
        Public Sub New(DirTitle As String, DirURL As String, DirUser As String, DirPassword As String, SIPLine As Integer)
            Me.BWDirTitle = DirTitle
            Me.BWDirURL = DirURL
            Me.BWDirUsername = DirUser
            Me.BWDirPassword = DirPassword
            Me.BWDirSipLine = SIPLine
        End Sub

        ''' <summary>
        ''' No padding depends on the position here. "BWDir1 Title" plus 7 spaces puts the colon in
        ''' column 20, but a two-digit position such as 10 moves it to column 21.
        ''' </summary>
        Public Function ToString(position As Integer) As String
            Dim result As New StringBuilder

            result.AppendLine("BWDir" & position & " Title       :" & Me.BWDirTitle)
            result.AppendLine("BWDir" & position & " URL         :" & Me.BWDirURL)
            result.AppendLine("BWDir" & position & " Username    :" & Me.BWDirUsername)
            result.AppendLine("BWDir" & position & " Password    :" & Me.BWDirPassword)
            result.AppendLine("BWDir" & position & " SipLine     :" & Me.BWDirSipLine)

            Return result.ToString
        End Function

        ''' <summary>
        ''' Every field is a String or an Integer, so the copy and the original can be changed
        ''' independently.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            ' A field-by-field copy; lists and nested settings are copied too.
            Return MemberwiseClone()
        End Function
    End Class

    Partial Public Class clsBWCallLogsConfig
        Implements ICloneable

        ''' <summary>
        ''' One call-log entry with the same field layout and constructor order as
        ''' clsBWDirectoryConfig.
        ''' </summary>
        Public BWCLogTitle As String = ""
        Public BWCLogURL As String = ""
        Public BWCLogUsername As String = ""
        Public BWCLogPassword As String = ""
        Public BWCLogSipLine As Integer = 0

        Public Sub New(LogTitle As String, LogURL As String, LogUser As String, LogPassword As String, SIPLine As Integer)
            Me.BWCLogTitle = LogTitle
            Me.BWCLogURL = LogURL
            Me.BWCLogUsername = LogUser
            Me.BWCLogPassword = LogPassword
            Me.BWCLogSipLine = SIPLine
        End Sub

        ''' <summary>
        ''' "BWCLog1 Title" plus 6 spaces keeps the colon in column 20 for one-digit positions. Each
        ''' extra digit in the position moves it one column right.
        ''' </summary>
        Public Function ToString(position As Integer) As String
            Dim result As New StringBuilder

            result.AppendLine("BWCLog" & position & " Title      :" & Me.BWCLogTitle)
            result.AppendLine("BWCLog" & position & " URL        :" & Me.BWCLogURL)
            result.AppendLine("BWCLog" & position & " Username   :" & Me.BWCLogUsername)
            result.AppendLine("BWCLog" & position & " Password   :" & Me.BWCLogPassword)
            result.AppendLine("BWCLog" & position & " SipLine    :" & Me.BWCLogSipLine)

            Return result.ToString
        End Function
        ''' <summary>
        ''' MemberwiseClone copies the four Strings and the Integer into a new entry.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            ' A field-by-field copy; lists and nested settings are copied too.
            Return MemberwiseClone()
        End Function
    End Class

    Partial Public Class clsAutoUpdateConfigModule
        Implements ICloneable

        Public DownloadUsername As String = ""
        Public DownloadPassword As String = ""
        Public APPswdEncryption As Integer = 0

        Public ConfigFileName As String = ""
        Public ConfigFileKey As String = ""
        Public CommonCfgFileKey As String = ""

        ''' <summary>
        ''' Holds the host and the port joined by a colon. The constructor rebuilds it from its
        ''' arguments, so this initial value only shows if the field is later assigned directly.
        ''' </summary>
        Public DownloadServerIP As String = "192.168.50.159:15061"
        Public DownloadProtocol As Integer = 4
        Public DownloadMode As Integer = 0
        Public DownloadInterval As Integer = 1

        Public DHCPOption As Integer = 66
        Public SaveDHCPOpion As Integer = 0
        Public DHCPOption120 As Integer = 0

        Public PNPEnable As Boolean = False
        Public PNPIP As String = "0.0.0.0"
        Public PNPPort As Integer = 25060
        Public PNPTransport As Integer = 0
        Public PNPInterval As Integer = 1

        Public SaveProvisionInfo As Integer = 1
        Public DownloadCommonConf As Integer = 1
        Public DownloadDeviceConf As Integer = 1
        Public CheckFailTimes As Integer = 5
        Public updatePBInterval As Integer = 720
        Public ClrPBB4Import As Integer = 0


        Public TrustCertification As Integer = 0
        Public DeviceCertMode As Integer = 0
        Public AutoServerDigest As Integer = 0

        Public EnableAutoUpgrade As Boolean = False
        Public UpgradeServer1 As String = ""
        Public UpgradeServer2 As String = ""
        Public AutoUpgradeintval As Integer = 24

        ''' <summary>
        ''' Built from the same host and port as DownloadServerIP, so the two stay consistent only
        ''' while both are set through the constructor.
        ''' </summary>
        Public AutoUpdateLogoUrl As String = "http://192.168.50.159:15061/background.bmp"

        Public Sub New(ServerAddress As String, ProvisioningServerPort As Integer)
            Me.DownloadServerIP = ServerAddress & ":" & ProvisioningServerPort
            Me.AutoUpdateLogoUrl = "http://" & ServerAddress & ":" & ProvisioningServerPort & "/background.bmp"
        End Sub

        ''' <summary>
        ''' Prints the provisioning, DHCP, plug-and-play, certificate, upgrade and logo settings in
        ''' the shared layout. Only PNPEnable and EnableAutoUpgrade are Booleans and printed as 1/0.
        ''' </summary>
        Public Overrides Function ToString() As String
            Dim result As New StringBuilder

            result.AppendLine("<AUTOUPDATE CONFIG MODULE>")
            result.AppendLine("Download Username  :" & Me.DownloadUsername)
            result.AppendLine("Download Password  :" & Me.DownloadPassword)
            result.AppendLine("AP Pswd Encryption :" & Me.APPswdEncryption)

            result.AppendLine("Config File Name   :" & Me.ConfigFileName)
            result.AppendLine("Config File Key    :" & Me.ConfigFileKey)
            result.AppendLine("Common Cfg File Key:" & Me.CommonCfgFileKey)

            result.AppendLine("Download Server IP :" & Me.DownloadServerIP)
            result.AppendLine("Download Protocol  :" & Me.DownloadProtocol)
            result.AppendLine("Download Mode      :" & Me.DownloadMode)
            result.AppendLine("Download Interval  :" & Me.DownloadInterval)

            result.AppendLine("DHCP Option        :" & Me.DHCPOption)
            result.AppendLine("Save DHCP Opion    :" & Me.SaveDHCPOpion)
            result.AppendLine("DHCP Option 120    :" & Me.DHCPOption120)

            result.AppendLine("PNP Enable         :" & Convert.ToInt32(Me.PNPEnable))
            result.AppendLine("PNP IP             :" & Me.PNPIP)
            result.AppendLine("PNP Port           :" & Me.PNPPort)
            result.AppendLine("PNP Transport      :" & Me.PNPTransport)
            result.AppendLine("PNP Interval       :" & Me.PNPInterval)

            result.AppendLine("Save Provision Info:" & Me.SaveProvisionInfo)
            result.AppendLine("Download CommonConf:" & Me.DownloadCommonConf)
            result.AppendLine("Download DeviceConf:" & Me.DownloadDeviceConf)
            result.AppendLine("Check FailTimes    :" & Me.CheckFailTimes)
            result.AppendLine("update PB Interval :" & Me.updatePBInterval)
            result.AppendLine("Clr PB B4 Import   :" & Me.ClrPBB4Import)

            result.AppendLine("Trust Certification:" & Me.TrustCertification)
            result.AppendLine("Device Cert Mode   :" & Me.DeviceCertMode)
            result.AppendLine("Auto Server Digest :" & Me.AutoServerDigest)

            result.AppendLine("Enable Auto Upgrade:" & Convert.ToInt32(EnableAutoUpgrade))
            result.AppendLine("Upgrade Server 1   :" & UpgradeServer1)
            result.AppendLine("Upgrade Server 2   :" & UpgradeServer2)
            result.AppendLine("Auto Upgrade intval:" & AutoUpgradeintval)

            result.AppendLine("Auto Logo Url      :" & AutoUpdateLogoUrl)

            Return result.ToString
        End Function

        ''' <summary>
        ''' All fields are Strings, Integers or Booleans, so the memberwise copy shares no object
        ''' that can be changed through either instance.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            ' A field-by-field copy; lists and nested settings are copied too.
            Return MemberwiseClone()
        End Function
    End Class


    Partial Public Class clsAlertInfoRingConfig
        Implements ICloneable

        ''' <summary>
        ''' MemberwiseClone copies each field value of this entry into a new object of the same
        ''' runtime type.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            ' A field-by-field copy; lists and nested settings are copied too.
            Return MemberwiseClone()
        End Function
    End Class


End Class
