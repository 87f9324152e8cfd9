' Holds a device's configuration as public fields with default values, grouped into modules for
' SIP, screen keys, recording, QoS, PPPoE and general phone settings. Each module can write itself
' out as a labelled text dump through ToString and copy itself through Clone. The SIP and phone
' constructors pad their lists to fixed lengths, so each instance starts with a full set of line,
' key, directory and phone book entries. Clone starts from MemberwiseClone, then gives each list
' field its own copy through CloneListOrNull so a clone does not share those lists with its
' source.
Imports System.Drawing.Design
Imports System.Text
Imports JalraTor.Shared.SharedStructure.CSStructure.clsHuntGroupDeviceConfig
Imports JalraTor.Shared.SharedStructure.Editor.EditorProperty
Imports Newtonsoft.Json.Linq
Imports JalraTor.Shared.SharedStructure.CSStructure

Partial Public Class CSStructure

#Region "Config Module Class"

#Region "Old Code"

    Partial Public Class clsSipConfigModule
        Implements ICloneable

        ''' <summary>
        ''' 5060 and 3478 are the standard default ports for SIP and STUN; the constructor
        ''' overwrites STUNServer and STUNPort but leaves SIPPort at this default.
        ''' </summary>
        Public SIPPort As Integer = 5060
        Public STUNServer As String = ""
        Public STUNPort As Integer = 3478
        Public STUNRefreshTime As Integer = 50
        Public SIPWaitStunTime As Integer = 800
        Public ExternNATAddrs As String = ""
        Public RegFailInterval As Integer = 32
        ''' <summary>
        ''' Several switches here are Integer 0/1 while EnableGroupBackup and EnableRFC4475 are
        ''' Boolean; ToString prints both kinds as 0 or 1, so the dump does not show which type a
        ''' field has.
        ''' </summary>
        Public SIPPswdEncryption As Integer = 0
        Public StrictBranchPrefix As Integer = 0
        Public EnableGroupBackup As Boolean = False
        Public EnableRFC4475 As Boolean = True
        Public SIPinvitestrict As Integer = 1
        Public NotifyReboot As Integer = 0
        Public SMSdirectEnabled As Integer = 0
        Public SMSSaveEnabled As Integer = 1
        Public SMSRingEnabled As Integer = 1
        Public CSTAEnable As Integer = 0
        Public StrictUAMatch As Integer = 0
        ''' <summary>
        ''' The three timer defaults equal the usual SIP transaction timer values in milliseconds:
        ''' T1 500, T2 4000 and T4 5000.
        ''' </summary>
        Public TransactionTimerT1 As Integer = 500
        Public TransactionTimerT2 As Integer = 4000
        Public TransactionTimerT4 As Integer = 5000

        ''' <summary>
        ''' Starts as Nothing and is set by the constructor; ToString enumerates it with no null
        ''' check, so it must be set before ToString is called.
        ''' </summary>
        Public SIPLineList As List(Of clsSipLineConfig) = Nothing

        ''' <summary>
        ''' Copies the given lines into a new list, so the padding below never changes the caller's
        ''' list, though the line objects in both lists are the same instances. Passing Nothing
        ''' makes the List constructor throw ArgumentNullException.
        ''' </summary>
        Public Sub New(SipLineConfigList As List(Of clsSipLineConfig), StunServerAdress As String, StunServerPort As Integer)
            SIPLineList = New List(Of clsSipLineConfig)(SipLineConfigList)
            STUNServer = StunServerAdress
            STUNPort = StunServerPort
            ' Pads the list to at least four lines: with two lines given, k runs 2 and 3 and adds
            ' two placeholders; with four or more given, the loop body never runs and nothing is
            ' added or removed.
            For k As Integer = SipLineConfigList.Count To 3
                ' Each placeholder line has empty strings, False for its switch and 5060 for each
                ' of its three ports.
                SIPLineList.Add(New clsSipLineConfig("", "", "", "", 5060, "", "", False, "", 5060, "", "", "", 5060))
            Next
        End Sub

        ''' <summary>
        ''' Every label is padded to 19 characters before the colon so the values line up in one
        ''' column; new labels should keep that width.
        ''' </summary>
        Public Overrides Function ToString() As String
            Dim sb As New System.Text.StringBuilder

            sb.AppendLine("<SIP CONFIG MODULE>")
            sb.AppendLine("SIP  Port          :" & SIPPort)
            sb.AppendLine("STUN Server        :" & STUNServer)
            sb.AppendLine("STUN Port          :" & STUNPort)
            sb.AppendLine("STUN Refresh Time  :" & STUNRefreshTime)
            sb.AppendLine("SIP Wait Stun Time :" & SIPWaitStunTime)
            sb.AppendLine("Extern NAT Addrs   :" & ExternNATAddrs)
            sb.AppendLine("Reg Fail Interval  :" & RegFailInterval)
            sb.AppendLine("SIP Pswd Encryption:" & SIPPswdEncryption)
            sb.AppendLine("Strict BranchPrefix:" & StrictBranchPrefix)
            ' Convert.ToInt32 turns True into 1 and False into 0, so Boolean fields print in the
            ' same form as the Integer switches.
            sb.AppendLine("Enable Group Backup:" & Convert.ToInt32(EnableGroupBackup))
            sb.AppendLine("Enable RFC4475     :" & Convert.ToInt32(EnableRFC4475))
            sb.AppendLine("SIP invite strict  :" & SIPinvitestrict)
            sb.AppendLine("Notify Reboot      :" & NotifyReboot)
            sb.AppendLine("SMS direct Enabled :" & SMSdirectEnabled)
            sb.AppendLine("SMS Save Enabled   :" & SMSSaveEnabled)
            sb.AppendLine("SMS Ring Enabled   :" & SMSRingEnabled)
            sb.AppendLine("CSTA Enable        :" & CSTAEnable)
            sb.AppendLine("Strict UA Match    :" & StrictUAMatch)
            sb.AppendLine("Transaction TimerT1:" & TransactionTimerT1)
            sb.AppendLine("Transaction TimerT2:" & TransactionTimerT2)
            sb.AppendLine("Transaction TimerT4:" & TransactionTimerT4)

            sb.AppendLine("--SIP Line List--  :")
            ' Lines are numbered from 1 by position. IndexOf returns the first entry that Equals
            ' the current one, so an entry that appears twice prints both times with the number of
            ' its first position.
            For Each SipLineInfo As clsSipLineConfig In SIPLineList
                sb.Append(SipLineInfo.ToString(SIPLineList.IndexOf(SipLineInfo) + 1))
            Next

            Return sb.ToString
        End Function

        Public Function Clone() As Object Implements ICloneable.Clone
            ' A field-by-field copy; lists and nested settings are copied too.
            Dim tmp As clsSipConfigModule = DirectCast(MemberwiseClone(), clsSipConfigModule)
            ' MemberwiseClone copied only the list reference; replacing it means adding or
            ' removing lines on the clone leaves the source's list unchanged.
            tmp.SIPLineList = Me.SIPLineList.CloneListOrNull
            Return tmp
        End Function
    End Class

    Partial Public Class clsScreenKeyConfigModule
        Implements ICloneable
        ''' <summary>
        ''' Each softkey string holds four action names, each ending in a semicolon, one name per
        ''' softkey; "none" fills an unused slot.
        ''' </summary>
        Public DesktopSoftkey As String = "history;contact;dnd;menu;"
        Public TalkingSoftkey As String = "hold;xfer;conf;end;"
        Public RingingSoftkey As String = "accept;none;cfwd;reject;"
        Public AlertingSoftkey As String = "none;none;none;end;"
        Public XAlertingSoftkey As String = "xfer;none;none;end;"
        Public ConferenceSoftkey As String = "hold;none;split;end;"
        Public WaitingSoftkey As String = "xfer;accept;reject;end;"
        Public EndingSoftkey As String = "repeat;none;none;end;"
        Public DialerPreSoftkey As String = "delete;save;send;exit;"
        Public DialerCallSoftkey As String = "delete;history;send;exit;"
        Public DialerXferSoftkey As String = "delete;xfer;send;exit;"
        Public DialerCfwdSoftkey As String = "delete;none;cfwd;exit;"
        ''' <summary>
        ''' The click and long-press strings use the same semicolon-ended form but hold five names
        ''' each.
        ''' </summary>
        Public DesktopClick As String = "history;status;paccout;naccout;menu;"
        Public DailerClick As String = "pline;nline;none;none;none;"
        Public CallClick As String = "pcall;ncall;voldown;volup;none;"
        Public DesktopLongPress As String = "status;none;none;sdial;reset;"
        Public SoftkeyMode As Integer = 1
        Public SoftkeyExitStyle As Integer = 1


        Public Overrides Function ToString() As String
            Dim sb As New System.Text.StringBuilder
            sb.AppendLine("<SCREEN KEY CONFIG MODULE>")
            sb.AppendLine("Desktop Softkey    :" & DesktopSoftkey)
            sb.AppendLine("Talking Softkey    :" & TalkingSoftkey)
            sb.AppendLine("Ringing Softkey    :" & RingingSoftkey)
            sb.AppendLine("Alerting Softkey   :" & AlertingSoftkey)
            sb.AppendLine("XAlerting Softkey  :" & XAlertingSoftkey)
            sb.AppendLine("Conference Softkey :" & ConferenceSoftkey)
            sb.AppendLine("Waiting Softkey    :" & WaitingSoftkey)
            sb.AppendLine("Ending Softkey     :" & EndingSoftkey)
            sb.AppendLine("DialerPre Softkey  :" & DialerPreSoftkey)
            sb.AppendLine("DialerCall Softkey :" & DialerCallSoftkey)
            sb.AppendLine("DialerXfer Softkey :" & DialerXferSoftkey)
            sb.AppendLine("DialerCfwd Softkey :" & DialerCfwdSoftkey)
            sb.AppendLine("Desktop Click      :" & DesktopClick)
            sb.AppendLine("Dailer  Click      :" & DailerClick)
            sb.AppendLine("Call    Click      :" & CallClick)
            sb.AppendLine("Desktop Long Press :" & DesktopLongPress)
            sb.AppendLine("Softkey Mode       :" & SoftkeyMode)
            sb.AppendLine("Softkey Exit Style :" & SoftkeyExitStyle)

            Return sb.ToString
        End Function

        ''' <summary>
        ''' Every field in this module is an Integer or a String, and strings are immutable, so
        ''' MemberwiseClone alone already gives a copy that does not change when the source changes.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            ' A field-by-field copy; lists and nested settings are copied too.
            Return MemberwiseClone()
        End Function
    End Class

    Partial Public Class clsRecordConfigModule
        Implements ICloneable
        ''' <summary>
        ''' Enabled, EnableServerRec and EnablePBXRec print as 0 or 1; the empty ServerAddr and
        ''' ServerPort 0 are the defaults until a server is set.
        ''' </summary>
        Public Enabled As Boolean = False
        Public VoiceCodec As String = "PCMA"
        Public EnableServerRec As Boolean = False
        Public EnablePBXRec As Boolean = False
        Public ServerAddr As String = ""
        Public ServerPort As Integer = 0
        Public Type As Integer = 0

        Public Overrides Function ToString() As String
            Dim sb As New System.Text.StringBuilder
            sb.AppendLine("<RECORD CONFIG MODULE>")
            sb.AppendLine("Enabled            :" & Convert.ToInt32(Enabled))
            sb.AppendLine("Voice Codec        :" & VoiceCodec)
            sb.AppendLine("Enable Server Rec  :" & Convert.ToInt32(EnableServerRec))
            sb.AppendLine("Enable PBX Rec     :" & Convert.ToInt32(EnablePBXRec))
            sb.AppendLine("Server Addr        :" & ServerAddr)
            sb.AppendLine("Server Port        :" & ServerPort)
            sb.AppendLine("Type               :" & Type)

            Return sb.ToString
        End Function

        ''' <summary>
        ''' Only Integer, Boolean and String fields are declared here, so the shallow copy is
        ''' enough.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            ' A field-by-field copy; lists and nested settings are copied too.
            Return MemberwiseClone()
        End Function
    End Class

    Partial Public Class clsQOSConfigModule
        Implements ICloneable
        ''' <summary>
        ''' Mixes Boolean switches (EnableVLAN, EnablediffServ, EnablePVID) with Integer ones such
        ''' as CDPEnabled and VLANRecvCheck; ToString prints all of them as numbers.
        ''' </summary>
        Public EnableVLAN As Boolean = False
        Public EnablediffServ As Boolean = True
        Public LLDPTransmit As Integer = 1
        Public LLDPRefreshTime As Integer = 60
        Public LLDPLearnPolicy As Integer = 1
        Public CDPEnabled As Integer = 1
        Public CDPRefreshTime As Integer = 60
        Public SingallingDSCP As Integer = 46
        Public VoiceDSCP As Integer = 46
        Public VLANID As Integer = 256
        Public SignallingPriority As Integer = 0
        Public VoicePriority As Integer = 0
        Public LANPortPriority As Integer = 0
        Public VLANRecvCheck As Integer = 0
        Public EnablePVID As Boolean = True
        Public PVIDValue As Integer = 254
        Public DHCPOptionVlan As Integer = 132

        Public Overrides Function ToString() As String
            Dim sb As New System.Text.StringBuilder
            sb.AppendLine("<QOS CONFIG MODULE>")
            sb.AppendLine("Enable VLAN        :" & Convert.ToInt32(EnableVLAN))
            sb.AppendLine("Enable diffServ    :" & Convert.ToInt32(EnablediffServ))
            sb.AppendLine("LLDP Transmit      :" & LLDPTransmit)
            sb.AppendLine("LLDP Refresh Time  :" & LLDPRefreshTime)
            sb.AppendLine("LLDP Learn Policy  :" & LLDPLearnPolicy)
            sb.AppendLine("CDP Enabled        :" & CDPEnabled)
            sb.AppendLine("CDP Refresh Time   :" & CDPRefreshTime)
            sb.AppendLine("Singalling DSCP    :" & SingallingDSCP)
            sb.AppendLine("Voice DSCP         :" & VoiceDSCP)
            sb.AppendLine("VLAN ID            :" & VLANID)
            sb.AppendLine("Signalling Priority:" & SignallingPriority)
            sb.AppendLine("Voice Priority     :" & VoicePriority)
            sb.AppendLine("LAN Port Priority  :" & LANPortPriority)
            sb.AppendLine("VLAN Recv Check    :" & VLANRecvCheck)
            sb.AppendLine("Enable PVID        :" & Convert.ToInt32(EnablePVID))
            sb.AppendLine("PVID Value         :" & PVIDValue)
            sb.AppendLine("DHCP Option Vlan   :" & DHCPOptionVlan)

            Return sb.ToString
        End Function

        ''' <summary>
        ''' Only value and String fields, so the memberwise copy is independent of its source.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            ' A field-by-field copy; lists and nested settings are copied too.
            Return MemberwiseClone()
        End Function
    End Class

    Partial Public Class clsPPPoEConfigModule
        Implements ICloneable
        ''' <summary>
        ''' The user and password start with non-empty placeholder values while the service name and
        ''' IP address start empty; ToString prints all four as they are.
        ''' </summary>
        Public PPPoEUser As String = "user123"
        Public PPPoEPassword As String = "password"
        Public PPPoESvcName As String = ""
        Public PPPoEIPAddress As String = ""

        Public Overrides Function ToString() As String
            Dim sb As New System.Text.StringBuilder
            sb.AppendLine("<PPPoE CONFIG MODULE>")
            sb.AppendLine("PPPoE User         :" & PPPoEUser)
            sb.AppendLine("PPPoE Password     :" & PPPoEPassword)
            sb.AppendLine("PPPoE Svc Name     :" & PPPoESvcName)
            sb.AppendLine("PPPoE IP Address   :" & PPPoEIPAddress)

            Return sb.ToString
        End Function

        ''' <summary>
        ''' The four string fields are immutable, so the memberwise copy is enough.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            ' A field-by-field copy; lists and nested settings are copied too.
            Return MemberwiseClone()
        End Function
    End Class

#End Region

    Partial Public Class clsPhoneConfigModule
        Implements ICloneable

        ''' <summary>
        ''' Held as Integers, so these codes keep digits only and drop leading zeros, unlike
        ''' FastKeylockCode, which is a String and keeps its text as given.
        ''' </summary>
        Public MenuPassword As Integer = 123
        Public KeyLockPassword As Integer = 123
        Public FastKeylockCode As String = ""
        Public EnableKeyLock As Boolean = False
        Public KeyLockStatus As Integer = 0

        Public EmergencyCall As Integer = 110
        Public LCDTitle As String = "VOIP PHONE"
        Public LCDConstrast As Integer = 5
        Public LCDLuminance As Integer = 2
        Public BacklightOffTime As Integer = 30
        Public ScrnSaverWaitTime As Integer = 0
        Public PowerLedRefresh As Integer = 0
        Public KeyLockTimeout As Integer = 0
        Public EnablePowerLed As Boolean = False
        Public SMSMWIPowerLed As Integer = 0
        Public MissCallPowerLed As Integer = 0
        Public TalkDialPowerLed As Integer = 0
        Public RingingPowerLed As Integer = 0
        Public MuteCallPowerLed As Integer = 0
        Public HoldPowerLed As Integer = 0
        Public AutoCloseLed As Integer = 0
        Public TimeDisplayStyle As Integer = 0
        Public RemoveCallTimer As Integer = 0
        Public PhoneModel As String = "X4G"
        Public FuncKeyPageNum As Integer = 2
        Public BlfDefaulttype As Integer = 0
        Public DisableCHNIME As Boolean = False
        Public DisableDialSearch As Boolean = False
        Public RedialEnterCLog As Integer = 1
        Public DateDisplayStyle As Integer = 0
        Public DateSeparator As Integer = 0

        ''' <summary>
        ''' Each BLF state has a Color and a Ctl value that belong together by name; change them in
        ''' pairs.
        ''' </summary>
        Public BLFIdleColor As Integer = 0
        Public BLFIdleCtl As Integer = 1
        Public BLFRingColor As Integer = 1
        Public BLFRingCtl As Integer = 2
        Public BLFUsingColor As Integer = 1
        Public BLFUsingCtl As Integer = 1
        Public BLFFailedColor As Integer = 0
        Public BLFFailedCtl As Integer = 0
        Public BLFParkedColor As Integer = 0
        Public BLFParkedCtl As Integer = 2

        Public LineIdleColor As Integer = 0
        Public LineIdleCtl As Integer = 1

        Public EnablePreToDial As Boolean = True
        Public DefaultLine As Integer = 0
        Public EnableDefaultLine As Boolean = True
        Public EnableAutoSelLine As Boolean = True

        Public AgentUsername As String = ""
        Public AgentPassword As String = ""
        Public AgentNumber As String = ""
        Public AgentSipline As Integer = 0
        Public AgentStatus As Integer = 0
        Public AgentStatusReason As String = ""

        ''' <summary>
        ''' These lists start as Nothing; the constructor replaces every one of them with a filled
        ''' list.
        ''' </summary>
        Public BWCallLogsConfigList As List(Of clsBWCallLogsConfig) = Nothing
        Public BWDirectoryConfigList As List(Of clsBWDirectoryConfig) = Nothing
        Public LDAPConfigList As List(Of clsLDAPConfig) = Nothing
        Public PhoneBookConfigList As List(Of clsXmlPhoneBookConfig) = Nothing
        Public PhonebookGroups As String = ""
        Public FunctionKeyConfigList As List(Of clsFunctionKeyConfig) = Nothing
        Public SoftDssKeyConfigList As List(Of clsSoftDssKeyConfig) = Nothing

        ''' <summary>
        ''' Colour strings join two hex values with '$'; the softkey and second-colour strings also
        ''' label parts such as "up:" or "odd:" and separate them with '@', so edits must keep those
        ''' separators.
        ''' </summary>
        Public UifontColor As String = "0xFFFFFF$0x444343"
        Public UiTitleColor As String = "0x000026$0x664411"
        Public UiSoftkeyColor As String = "up:0x000000$0x664411@ down:0x000000$0x664411"
        Public UiListColor As String = "0x000000$0xa9c1c9"
        Public UIListTextColor As String = "0x000000"
        Public UiBalloonColor As String = "0x000000$0x6c7b8d"
        Public UiSecondColor As String = "odd:0x000000$0x664411@ even:0x000000$0x664411@ select:0x000000$0x000000@ "
        Public UiScrnSaverColor As String = "0x000000$0x808080"

        Public VqmDisplayOrder As String = ""
        Public DSSHomePage As Integer = 0
        Public DownloadPbsearch As Integer = 0
        Public BlockXMLwhencall As Integer = 1
        Public SIPNotifyXML As Integer = 1
        Public XMLUpdateInterval As Integer = 0
        Public HideDSSIcon As Integer = 0
        Public NotificationPopups As Integer = 1
        Public DesktopTimeshow As Integer = 1
        Public PlayBootUpTone As Integer = 1
        Public DssTextSize As Integer = 0
        ''' <summary>
        ''' Builds every list at a fixed length: 3 call log, 6 directory, 4 LDAP, 8 phone book, 10
        ''' soft DSS and 39 function key entries. A missing PredefinedKeys list counts as empty.
        ''' </summary>
        Public Sub New(Optional PredefinedKeys As List(Of clsFunctionKeyConfig) = Nothing)
            If PredefinedKeys Is Nothing Then PredefinedKeys = New List(Of clsFunctionKeyConfig)
            BWCallLogsConfigList = New List(Of clsBWCallLogsConfig)
            BWDirectoryConfigList = New List(Of clsBWDirectoryConfig)
            LDAPConfigList = New List(Of clsLDAPConfig)
            PhoneBookConfigList = New List(Of clsXmlPhoneBookConfig)
            ' Copies the predefined keys into a new list, so padding never changes the caller's
            ' list; the key objects are shared with it.
            FunctionKeyConfigList = New List(Of clsFunctionKeyConfig)(PredefinedKeys)
            SoftDssKeyConfigList = New List(Of clsSoftDssKeyConfig)
            ' One pass over k = 0 to 38 fills the shorter lists, each stopping at its own limit;
            ' for example, LDAP entries are added only while k is below 4, which gives four.
            For k As Integer = 0 To 38
                If k < 3 Then BWCallLogsConfigList.Add(New clsBWCallLogsConfig("", "", "", "", 0))
                ' Placeholder LDAP entries use port 389, the standard LDAP port, with preset
                ' attribute names and otherwise empty or off values.
                If k < 4 Then LDAPConfigList.Add(New clsLDAPConfig("", "", 389, False, 3, 0, False, False, "", "", "", "telephoneNumber", "mobile", "home", "cn", "", ""))
                If k < 6 Then BWDirectoryConfigList.Add(New clsBWDirectoryConfig("", "", "", "", 0))
                If k < 8 Then PhoneBookConfigList.Add(New clsXmlPhoneBookConfig("", "", "", 0, 0, 0))
                If k < 10 Then SoftDssKeyConfigList.Add(New clsSoftDssKeyConfig(0, "", ""))
            Next
            ' Pads the function keys to 39 entries: with 5 predefined keys, k runs 5 to 38 and
            ' adds 34 blanks; with 39 or more, nothing is added.
            For k As Integer = PredefinedKeys.Count To 38
                FunctionKeyConfigList.Add(New clsFunctionKeyConfig(0, "", ""))
            Next
        End Sub
        ''' <summary>
        ''' PhonebookGroups and the colour strings are immutable, so only the six list fields need
        ''' their own copies.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            ' A field-by-field copy; lists and nested settings are copied too.
            Dim tmp As clsPhoneConfigModule = DirectCast(MemberwiseClone(), clsPhoneConfigModule)
            ' Each list is replaced through CloneListOrNull so entries added to or removed from
            ' the clone's lists do not reach the source.
            tmp.BWCallLogsConfigList = Me.BWCallLogsConfigList.CloneListOrNull
            tmp.BWDirectoryConfigList = Me.BWDirectoryConfigList.CloneListOrNull
            tmp.LDAPConfigList = Me.LDAPConfigList.CloneListOrNull
            tmp.PhoneBookConfigList = Me.PhoneBookConfigList.CloneListOrNull
            tmp.FunctionKeyConfigList = Me.FunctionKeyConfigList.CloneListOrNull
            tmp.SoftDssKeyConfigList = Me.SoftDssKeyConfigList.CloneListOrNull
            Return tmp
        End Function
    End Class

#End Region
End Class
