' Builds plain-text dumps and copies of device configuration records: the phone module, the web
' management module with its login accounts, the multicast module with its address slots, LDAP
' directory entries, and global network, time and event-URL settings. Container modules hold lists
' of item records. Each item renders itself through ToString(position), and the container writes a
' heading and then each item's text. The position it passes is the item's IndexOf plus one.
' Constructors give every field a default, and Clone starts from MemberwiseClone, then reassigns
' any list field so the copy does not keep the original's list reference.
Imports System.Text

Partial Public Class CSStructure
#Region "GC5"

#Region "Phone"

    Partial Public Class clsPhoneConfigModule
        Implements ICloneable


        ''' <summary>
        ''' Renders each phone setting as one "label :value" line in a fixed order, then the nested
        ''' list sections, then the UI and XML settings. Labels are padded to 19 characters so every
        ''' colon falls in the same column; for example "Menu Password" is 13 characters plus 6
        ''' spaces.
        ''' </summary>
        Public Overrides Function ToString() As String
            Dim sB As New StringBuilder
            sB.AppendLine("<PHONE CONFIG MODULE>")
            sB.AppendLine("Menu Password      :" & MenuPassword)
            sB.AppendLine("KeyLock Password   :" & KeyLockPassword)
            sB.AppendLine("Fast Keylock Code  :" & FastKeylockCode)
            ' Convert.ToInt32 on a Boolean yields 1 for True and 0 for False, so flags print as
            ' 1/0 rather than True/False or the -1 that CInt(True) gives in Visual Basic.
            sB.AppendLine("Enable KeyLock     :" & Convert.ToInt32(EnableKeyLock))
            sB.AppendLine("KeyLock Status     :" & KeyLockStatus)
            sB.AppendLine("Emergency Call     :" & EmergencyCall)
            sB.AppendLine("LCD Title          :" & LCDTitle)
            sB.AppendLine("LCD Constrast      :" & LCDConstrast)
            sB.AppendLine("LCD Luminance      :" & LCDLuminance)
            sB.AppendLine("Backlight Off Time :" & BacklightOffTime)
            sB.AppendLine("ScrnSaver Wait Time:" & ScrnSaverWaitTime)
            sB.AppendLine("Power Led Refresh  :" & PowerLedRefresh)
            sB.AppendLine("KeyLock Timeout    :" & KeyLockTimeout)
            sB.AppendLine("Enable Power Led   :" & Convert.ToInt32(EnablePowerLed))
            sB.AppendLine("SMS MWI Power Led  :" & SMSMWIPowerLed)
            sB.AppendLine("Miss Call Power Led:" & MissCallPowerLed)
            sB.AppendLine("Talk Dial Power Led:" & TalkDialPowerLed)
            sB.AppendLine("Ringing Power Led  :" & RingingPowerLed)
            sB.AppendLine("Mute Call Power Led:" & MuteCallPowerLed)
            sB.AppendLine("Hold Power Led     :" & HoldPowerLed)
            sB.AppendLine("Auto Close Led     :" & AutoCloseLed)
            sB.AppendLine("Time Display Style :" & TimeDisplayStyle)
            sB.AppendLine("Remove Call Timer  :" & RemoveCallTimer)
            sB.AppendLine("Phone Model        :" & PhoneModel)
            sB.AppendLine("FuncKey Page Num   :" & FuncKeyPageNum)
            sB.AppendLine("Blf Default type   :" & BlfDefaulttype)
            sB.AppendLine("Disable CHN IME    :" & Convert.ToInt32(DisableCHNIME))
            sB.AppendLine("Disable Dial Search:" & Convert.ToInt32(DisableDialSearch))
            sB.AppendLine("Redial Enter CLog  :" & RedialEnterCLog)
            sB.AppendLine("Date Display Style :" & DateDisplayStyle)
            sB.AppendLine("Date Separator     :" & DateSeparator)
            sB.AppendLine("BLF Idle Color     :" & BLFIdleColor)
            sB.AppendLine("BLF Idle Ctl       :" & BLFIdleCtl)
            sB.AppendLine("BLF Ring Color     :" & BLFRingColor)
            sB.AppendLine("BLF Ring Ctl       :" & BLFRingCtl)
            sB.AppendLine("BLF Using Color    :" & BLFUsingColor)
            sB.AppendLine("BLF Using Ctl      :" & BLFUsingCtl)
            sB.AppendLine("BLF Failed Color   :" & BLFFailedColor)
            sB.AppendLine("BLF Failed Ctl     :" & BLFFailedCtl)
            sB.AppendLine("BLF Parked Color   :" & BLFParkedColor)
            sB.AppendLine("BLF Parked Ctl     :" & BLFParkedCtl)
            sB.AppendLine("Line Idle Color    :" & LineIdleColor)
            sB.AppendLine("Line Idle Ctl      :" & LineIdleCtl)
            sB.AppendLine("Enable Pre-Dial    :" & Convert.ToInt32(EnablePreToDial))
            sB.AppendLine("Default Line       :" & DefaultLine)
            sB.AppendLine("Enable Default Line:" & Convert.ToInt32(EnableDefaultLine))
            sB.AppendLine("Enable Auto SelLine:" & Convert.ToInt32(EnableAutoSelLine))
            sB.AppendLine("Agent Username     :" & AgentUsername)
            sB.AppendLine("Agent Password     :" & AgentPassword)
            sB.AppendLine("Agent Number       :" & AgentNumber)
            sB.AppendLine("Agent Sipline      :" & AgentSipline)
            sB.AppendLine("Agent Status       :" & AgentStatus)
            sB.AppendLine("Agent Status Reason:" & AgentStatusReason)
            ' Each section below writes a heading line and then the items' own text with Append,
            ' so the item text supplies its own line ends. For Each over a list that is Nothing
            ' throws, so every list must be set before ToString is called.
            sB.AppendLine("--BW Calllogs Conf-:")
            For Each data As clsBWCallLogsConfig In BWCallLogsConfigList
                ' The number passed is IndexOf plus one, the 1-based position of the first element
                ' equal to data. For the third entry of a list of distinct objects this is 3, but
                ' two equal entries would both get the first one's number.
                sB.Append(data.ToString(BWCallLogsConfigList.IndexOf(data) + 1))
            Next
            sB.AppendLine("--BW Directory Conf:")
            For Each data As clsBWDirectoryConfig In BWDirectoryConfigList
                sB.Append(data.ToString(BWDirectoryConfigList.IndexOf(data) + 1))
            Next
            sB.AppendLine("--LDAP Config--    :")
            For Each data As clsLDAPConfig In LDAPConfigList
                sB.Append(data.ToString(LDAPConfigList.IndexOf(data) + 1))
            Next
            sB.AppendLine("--Xml PhoneBook--  :")
            For Each data As clsXmlPhoneBookConfig In PhoneBookConfigList
                sB.Append(data.ToString(PhoneBookConfigList.IndexOf(data) + 1))
            Next
            sB.AppendLine("Phonebook Groups   :" & PhonebookGroups)

            ' This section matches what FunctionKeys returns on its own, so a change to its
            ' heading or numbering should be made in both places.
            sB.AppendLine("--Function Key--   :")
            For Each data As clsFunctionKeyConfig In FunctionKeyConfigList
                sB.Append(data.ToString(FunctionKeyConfigList.IndexOf(data) + 1))
            Next

            sB.AppendLine("--Soft Dss Key--   :")
            For Each data As clsSoftDssKeyConfig In SoftDssKeyConfigList
                sB.Append(data.ToString(SoftDssKeyConfigList.IndexOf(data) + 1))
            Next

            ' The settings from here on are concatenated as they are, with no 1/0 conversion, so
            ' each prints in its own field type's default text form.
            sB.AppendLine("Ui font Color      :" & UifontColor)
            sB.AppendLine("Ui Title Color     :" & UiTitleColor)
            sB.AppendLine("Ui Softkey Color   :" & UiSoftkeyColor)
            sB.AppendLine("Ui List  Color     :" & UiListColor)
            sB.AppendLine("UI ListText Color  :" & UIListTextColor)
            sB.AppendLine("Ui Balloon Color   :" & UiBalloonColor)
            sB.AppendLine("Ui Second Color    :" & UiSecondColor)
            sB.AppendLine("Ui ScrnSaver Color :" & UiScrnSaverColor)
            sB.AppendLine("Vqm Display Order  :" & VqmDisplayOrder)
            sB.AppendLine("DSS Home Page      :" & DSSHomePage)
            sB.AppendLine("Download Pb search :" & DownloadPbsearch)
            sB.AppendLine("Block XML when call:" & BlockXMLwhencall)
            sB.AppendLine("SIP Notify XML     :" & SIPNotifyXML)
            sB.AppendLine("XML Update Interval:" & XMLUpdateInterval)
            sB.AppendLine("Hide DSS Icon      :" & HideDSSIcon)
            sB.AppendLine("Notification Popups:" & NotificationPopups)
            sB.AppendLine("Desktop Time show  :" & DesktopTimeshow)
            sB.AppendLine("Play Boot Up Tone  :" & PlayBootUpTone)
            sB.AppendLine("Dss Text Size      :" & DssTextSize)
            Return sB.ToString
        End Function

        ''' <summary>
        ''' Returns only the function key section, with the same heading and 1-based IndexOf
        ''' numbering as the matching part of ToString, for callers that need just those keys.
        ''' </summary>
        Public Function FunctionKeys() As String
            Dim sb As New System.Text.StringBuilder
            sb.AppendLine("--Function Key--   :")
            For Each data As clsFunctionKeyConfig In FunctionKeyConfigList
                sb.Append(data.ToString(FunctionKeyConfigList.IndexOf(data) + 1))
            Next
            Return sb.ToString
        End Function

    End Class


#End Region

#Region "MMI"

    Partial Public Class clsMMIConfigModule
        Implements ICloneable
        ''' <summary>
        ''' Plain fields with no range checks; the constructor gives 80 and 443 to the two ports and
        ''' 0 to the integer selectors.
        ''' </summary>
        Public WebPort As Integer
        Public WebServerType As Integer
        Public HttpsWebPort As Integer
        Public EnableMMIFilter As Boolean
        Public WebAuthentication As Integer
        Public DefaultWEBUser As Integer

        ''' <summary>
        ''' Holds the web login accounts; the constructor seeds it with two entries and Clone
        ''' reassigns it after the memberwise copy.
        ''' </summary>
        Public MMIAccountList As List(Of clsMMIAccount)


        ''' <summary>
        ''' Defaults are set in the constructor body, not in initializers. The list ends up with two
        ''' accounts: the level 10 one first and the level 5 one second. ToString numbers them
        ''' Account1 and Account2.
        ''' </summary>
        Public Sub New()
            Me.WebPort = 80
            Me.WebServerType = 0
            Me.HttpsWebPort = 443
            Me.EnableMMIFilter = False
            Me.WebAuthentication = 0
            Me.DefaultWEBUser = 0
            Me.MMIAccountList = Nothing

            ' The seeded entries are two separately created objects, so IndexOf in ToString finds
            ' each at its own position.
            Me.MMIAccountList = New List(Of clsMMIAccount)
            Me.MMIAccountList.Add(New clsMMIAccount("admin", "admin", 10))
            Me.MMIAccountList.Add(New clsMMIAccount("guest", "guest", 5))
        End Sub


        Public Overrides Function ToString() As String
            Dim sB As New StringBuilder
            sB.AppendLine("<MMI CONFIG MODULE>")
            sB.AppendLine("Web Port           :" & WebPort)
            sB.AppendLine("Web Server Type    :" & WebServerType)
            sB.AppendLine("Https Web Port     :" & HttpsWebPort)
            ' Boolean written as 1 or 0 through Convert.ToInt32.
            sB.AppendLine("Enable MMI Filter  :" & Convert.ToInt32(EnableMMIFilter))
            sB.AppendLine("Web Authentication :" & WebAuthentication)
            sB.AppendLine("Default WEB User   :" & DefaultWEBUser)
            sB.AppendLine("--MMI Account--    :")
            ' A Nothing list here would make For Each throw; each account's number is its IndexOf
            ' plus one.
            For Each data As clsMMIAccount In MMIAccountList
                sB.Append(data.ToString(MMIAccountList.IndexOf(data) + 1))
            Next
            Return sB.ToString
        End Function

        ''' <summary>
        ''' MemberwiseClone copies the value fields and string references directly, but it would
        ''' leave the copy holding the same account list object. The list field is therefore
        ''' overwritten with what CloneListOrNull returns for the original's list.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            ' A field-by-field copy; lists and nested settings are copied too.
            Dim tmp As clsMMIConfigModule = DirectCast(MemberwiseClone(), clsMMIConfigModule)
            tmp.MMIAccountList = Me.MMIAccountList.CloneListOrNull
            Return tmp
        End Function
    End Class

    Partial Public Class clsMMIAccount
        Implements ICloneable
        ''' <summary>
        ''' The constructor overwrites all three of these initial values with its arguments.
        ''' </summary>
        Public AccountName As String = "admin"
        Public AccountPassword As String = "admin"
        Public AccountLevel As Integer = 10

        Sub New(ByVal accountName As String, ByVal accountPassword As String, ByVal accountLevel As Integer)
            Me.AccountName = accountName
            Me.AccountPassword = accountPassword
            Me.AccountLevel = accountLevel
        End Sub

        ''' <summary>
        ''' Takes the 1-based number from the owning module and writes three lines whose labels
        ''' embed it; position 2 gives lines starting "Account2 Name", "Account2 Password" and
        ''' "Account2 Level". The padding here does not adjust for two-digit positions, unlike the
        ''' multicast address text.
        ''' </summary>
        Public Function ToString(ByVal position As Integer) As String
            Dim sB As New StringBuilder
            sB.AppendLine("Account" & position & " Name      :" & AccountName)
            sB.AppendLine("Account" & position & " Password  :" & AccountPassword)
            sB.AppendLine("Account" & position & " Level     :" & AccountLevel)
            Return sB.ToString
        End Function

        ''' <summary>
        ''' Every field is a String or Integer, so the memberwise copy can be changed without
        ''' touching the original. Assigning a new string to a field of one object leaves the
        ''' other's field as it was.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            ' A field-by-field copy; lists and nested settings are copied too.
            Return MemberwiseClone()
        End Function
    End Class

#End Region

#Region "MCast"

    Partial Public Class clsMCastConfigModule
        Implements ICloneable
        ''' <summary>
        ''' EnbalePriority is declared as Integer, not Boolean, so ToString prints it as a plain
        ''' number with no conversion.
        ''' </summary>
        Public Priority As Integer
        Public EnbalePriority As Integer
        Public MulticastTone As Integer
        ''' <summary>
        ''' Filled by the constructor with ten slots; Clone reassigns it after the memberwise copy.
        ''' </summary>
        Public MCastAddressList As List(Of clsMCastAddressConfig)

        ''' <summary>
        ''' Creates ten blank entries, since To 9 is inclusive in Visual Basic and i runs 0 through
        ''' 9. Each entry has an empty name and host and port 0, so a fresh module prints MCAST1 to
        ''' MCAST10 until a caller changes the list.
        ''' </summary>
        Public Sub New()
            Me.Priority = 0
            Me.EnbalePriority = 0
            Me.MulticastTone = 1
            Me.MCastAddressList = Nothing

            Me.MCastAddressList = New List(Of clsMCastAddressConfig)
            For i As Integer = 0 To 9
                Me.MCastAddressList.Add(New clsMCastAddressConfig("", "", 0))
            Next
        End Sub


        ''' <summary>
        ''' Prints the three scalar settings and then each address entry; with the ten default
        ''' entries this gives 30 address lines numbered 1 to 10.
        ''' </summary>
        Public Overrides Function ToString() As String
            Dim sB As New StringBuilder
            sB.AppendLine("<MCAST CFG MODULE>")
            sB.AppendLine("Priority           :" & Priority)
            sB.AppendLine("Enbale Priority    :" & EnbalePriority)
            sB.AppendLine("Multicast Tone     :" & MulticastTone)
            sB.AppendLine("--Mcast Addr--     :")
            ' Each default entry is a distinct New'd object, so IndexOf plus one yields 1 to 10 in
            ' list order.
            For Each data As clsMCastAddressConfig In MCastAddressList
                sB.Append(data.ToString(MCastAddressList.IndexOf(data) + 1))
            Next

            Return sB.ToString
        End Function

        ''' <summary>
        ''' Same pattern as the web management module: the memberwise copy would share the address
        ''' list, so the list field is overwritten with what CloneListOrNull returns.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            ' A field-by-field copy; lists and nested settings are copied too.
            Dim tmp As clsMCastConfigModule = DirectCast(MemberwiseClone(), clsMCastConfigModule)
            tmp.MCastAddressList = Me.MCastAddressList.CloneListOrNull
            Return tmp
        End Function
    End Class

    Partial Public Class clsMCastAddressConfig
        Implements ICloneable
        Public Port As Integer = 0
        Public Name As String = ""
        Public Host As String = ""
        ''' <summary>
        ''' Arguments come in name, host, port order, while ToString prints port, name, host;
        ''' callers must match the parameter order, not the printed one.
        ''' </summary>
        Sub New(ByVal name As String, ByVal host As String, ByVal port As Integer)
            Me.Port = port
            Me.Host = host
            Me.Name = name
        End Sub


        ''' <summary>
        ''' Position is the 1-based index supplied by the owning module.
        ''' </summary>
        Public Function ToString(ByVal position As Integer) As String
            Dim sB As New StringBuilder
            ' For positions below 10 an extra space is added so the colon lines up with two-digit
            ' positions. Position 3 gives "MCAST3 Port" (11 characters) plus 8 spaces, and
            ' position 10 gives "MCAST10 Port" (12 characters) plus 7. Both reach 19 characters,
            ' so the colon lands in column 20; a position of 100 or more would push it one column
            ' right.
            sB.AppendLine("MCAST" & position & " Port       " & If(position < 10, " ", "") & ":" & Port)
            sB.AppendLine("MCAST" & position & " Name       " & If(position < 10, " ", "") & ":" & Name)
            sB.AppendLine("MCAST" & position & " Host       " & If(position < 10, " ", "") & ":" & Host)
            Return sB.ToString
        End Function

        ''' <summary>
        ''' Fields are one Integer and two strings, so the memberwise copy needs no further work.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            ' A field-by-field copy; lists and nested settings are copied too.
            Return MemberwiseClone()
        End Function
    End Class

#End Region

#Region "LDAP"

    Partial Public Class clsLDAPConfig
        Implements ICloneable
        ''' <summary>
        ''' The constructor assigns every field, so these initializers are always replaced. The
        ''' attribute-name defaults here match the constructor's optional parameter defaults.
        ''' </summary>
        Public LDAPTitle As String = ""
        Public LDAPServer As String = ""
        Public LDAPport As Integer = 389
        Public LDAPAuthenticate As Boolean = False
        Public LDAPVersion As Integer = 3
        Public LDAPCallingLine As Integer = 0
        Public LDAPEnableSearch As Boolean = False
        Public LDAPBindLine As Boolean = False
        Public LDAPBase As String = ""
        Public LDAPUsername As String = ""
        Public LDAPPassword As String = ""
        Public LDAPTelAttr As String = "telephoneNumber"
        Public LDAPMobileAttr As String = "mobile"
        Public LDAPOtherAttr As String = "home"
        Public LDAPDisplayname As String = "cn"
        Public LDAPFilterName As String = ""
        Public LDAPFilternumber As String = ""

        ''' <summary>
        ''' The first eleven parameters are required. Omitting the last six leaves the attribute
        ''' names telephoneNumber, mobile, home and cn, and both filters empty.
        ''' </summary>
        Sub New(ByVal Title As String,
                ByVal Server As String,
                ByVal Port As Integer,
                ByVal Authenticate As Boolean,
                ByVal Version As Integer,
                ByVal CallingLine As Integer,
                ByVal EnableSearch As Boolean,
                ByVal BindLine As Boolean,
                ByVal Base As String,
                ByVal User As String,
                ByVal Password As String,
                Optional ByVal TelephoneAttribute As String = "telephoneNumber",
                Optional ByVal MobileAttribute As String = "mobile",
                Optional ByVal OtherAttribute As String = "home",
                Optional ByVal DisplayName As String = "cn",
                Optional FilterName As String = "",
                Optional FilterNumber As String = "")
            ' Each parameter is copied to its field one to one, with no checks, so a port or
            ' version outside its usual range is stored as given.
            Me.LDAPTitle = Title
            Me.LDAPServer = Server
            Me.LDAPport = Port
            Me.LDAPAuthenticate = Authenticate
            Me.LDAPVersion = Version
            Me.LDAPCallingLine = CallingLine
            Me.LDAPEnableSearch = EnableSearch
            Me.LDAPBindLine = BindLine
            Me.LDAPBase = Base
            Me.LDAPUsername = User
            Me.LDAPPassword = Password
            Me.LDAPTelAttr = TelephoneAttribute
            Me.LDAPMobileAttr = MobileAttribute
            Me.LDAPOtherAttr = OtherAttribute
            Me.LDAPDisplayname = DisplayName
            Me.LDAPFilterName = FilterName
            Me.LDAPFilternumber = FilterNumber
        End Sub


        ''' <summary>
        ''' Writes the entry's seventeen fields as lines prefixed "LDAP" plus the 1-based position,
        ''' for example "LDAP1 Server" for the first list entry. Labels are padded for one-digit
        ''' positions only.
        ''' </summary>
        Public Function ToString(ByVal position As Integer) As String
            Dim sB As New StringBuilder
            sB.AppendLine("LDAP" & position & " Title        :" & Me.LDAPTitle)
            sB.AppendLine("LDAP" & position & " Server       :" & Me.LDAPServer)
            sB.AppendLine("LDAP" & position & " port         :" & Me.LDAPport)
            ' The three Boolean settings in this block print as 1 or 0 through Convert.ToInt32.
            sB.AppendLine("LDAP" & position & " Authenticate :" & Convert.ToInt32(Me.LDAPAuthenticate))
            sB.AppendLine("LDAP" & position & " Version      :" & Me.LDAPVersion)
            sB.AppendLine("LDAP" & position & " Calling Line :" & Me.LDAPCallingLine)
            sB.AppendLine("LDAP" & position & " Enable Search:" & Convert.ToInt32(Me.LDAPEnableSearch))
            sB.AppendLine("LDAP" & position & " Bind Line    :" & Convert.ToInt32(Me.LDAPBindLine))
            sB.AppendLine("LDAP" & position & " Base         :" & Me.LDAPBase)
            sB.AppendLine("LDAP" & position & " Username     :" & Me.LDAPUsername)
            sB.AppendLine("LDAP" & position & " Password     :" & Me.LDAPPassword)
            sB.AppendLine("LDAP" & position & " Tel Attr     :" & Me.LDAPTelAttr)
            sB.AppendLine("LDAP" & position & " Mobile Attr  :" & Me.LDAPMobileAttr)
            sB.AppendLine("LDAP" & position & " Other Attr   :" & Me.LDAPOtherAttr)
            sB.AppendLine("LDAP" & position & " Displayname  :" & Me.LDAPDisplayname)
            sB.AppendLine("LDAP" & position & " Filter Name  :" & Me.LDAPFilterName)
            sB.AppendLine("LDAP" & position & " Filter number:" & Me.LDAPFilternumber)
            Return sB.ToString
        End Function

        ''' <summary>
        ''' All fields are strings, integers or booleans, so changing a field on the copy does not
        ''' affect the original.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            ' A field-by-field copy; lists and nested settings are copied too.
            Return MemberwiseClone()
        End Function
    End Class

#End Region

#Region "Global"

    Partial Public Class clsGlobalConfigModule
        Implements ICloneable
        ''' <summary>
        ''' Network, time, language and event-URL settings held as plain public fields; the
        ''' constructor below gives each of them a value.
        ''' </summary>
        Public WANMode As String
        Public WANIP As String
        Public WANSubnetMask As String
        Public WANGateway As String
        Public PrimaryDNS As String
        Public SecondaryDNS As String
        ''' <summary>
        ''' EnableDHCP and the string WANMode are assigned separately by the constructor, and
        ''' nothing in this class ties one to the other.
        ''' </summary>
        Public EnableDHCP As Boolean
        Public UseVendorClassID As Integer
        Public VendorClassID As String
        Public DHCPAutoDNS As Integer
        Public DHCPAutoTime As Integer
        Public DHCPOption100To101 As Integer
        Public ARPCacheLife As Integer             'ARP缓存时间
        Public EnablePPPoE As Boolean               'PPPoE状态
        Public EnablePortMirror As Boolean
        Public RTPInitialPort As Integer           'RTP initial Port  Range：1024-65535
        Public RTPPortQuantity As Integer          'RTP Conmunication port quantity range 4-64
        Public SNTPServer As String
        Public SecondSNTPServer As String
        Public EnableSNTP As Boolean
        Public TimeZone As Integer                  'Time Zone object 
        Public Location As Integer                  'Time Zone Location
        Public TimeZoneName As String
        Public EnableDST As Boolean
        Public DSTFixedType As Integer
        Public SNTPTimeout As Integer
        Public DSTMinOffset As Integer
        Public DSTStartMon As Integer
        Public DSTStartWeek As Integer
        Public DSTStartWday As Integer
        Public DSTStartHour As Integer
        Public DSTEndMon As Integer
        Public DSTEndWeek As Integer
        Public DSTEndWday As Integer
        Public DSTEndHour As Integer
        Public Language As Integer
        Public InputMethod As Integer
        Public PushXMLIP As String
        Public EnableCallHistory As Boolean
        Public ActiveUriIP As String
        ''' <summary>
        ''' The event URL fields from here to BusytoIdleUrl all start as empty strings in the
        ''' constructor.
        ''' </summary>
        Public BootCompletedUrl As String                '开机
        Public RegOnUrl As String                        '注册  On
        Public RegOffUrl As String                       '注册  Off
        Public RegFailedUrl As String
        Public OffhookUrl As String
        Public OnhookUrl As String
        Public IncomingCallUrl As String
        Public OutgoingCallUrl As String
        Public CallActiveUrl As String
        Public CallStopUrl As String
        Public DNDOnUrl As String
        Public DNDOffUrl As String
        Public AlwaysFWDOnUrl As String
        Public AlwaysFWDOffUrl As String
        Public BusyFWDOnUrl As String
        Public BusyFWDOffUrl As String
        Public NoAnsFWDOnUrl As String
        Public NoAnsFWDOffUrl As String
        Public TransferUrl As String
        Public BTransferUrl As String
        Public ATransferUrl As String
        Public HoldUrl As String
        Public UnholdUrl As String
        Public MuteUrl As String
        Public UnmuteUrl As String
        Public MissedcallUrl As String
        Public IPChangeUrl As String
        Public IdletoBusyUrl As String
        Public BusytoIdleUrl As String
        Public ATEID As String
        Public AllPswdEncryption As Integer

        ''' <summary>
        ''' Fills every field with a default, then overwrites WANIP with ClientIP as the last step.
        ''' The address literal assigned earlier therefore never survives construction, while the
        ''' mask, gateway and DNS keep their defaults. ClientIP is stored as passed, even if it is
        ''' empty or Nothing.
        ''' </summary>
        Public Sub New(ByVal ClientIP As String)
            WANMode = "DHCP"
            WANIP = "192.168.50.129"
            WANSubnetMask = "255.255.255.0"
            WANGateway = "192.168.50.20"
            PrimaryDNS = "10.0.16.200"
            SecondaryDNS = "10.0.16.201"
            EnableDHCP = True
            UseVendorClassID = 0
            VendorClassID = "Fanvil X4"
            DHCPAutoDNS = 1
            DHCPAutoTime = 0
            DHCPOption100To101 = 1
            ARPCacheLife = 2
            EnablePPPoE = False
            EnablePortMirror = False
            RTPInitialPort = 10000
            RTPPortQuantity = 2
            SNTPServer = "time.nist.gov"
            SecondSNTPServer = "pool.ntp.org"
            EnableSNTP = True
            TimeZone = 4
            Location = 11
            TimeZoneName = "UTC+1"
            EnableDST = True
            DSTFixedType = 2
            SNTPTimeout = 60
            DSTMinOffset = 60
            DSTStartMon = 3
            DSTStartWeek = 5
            DSTStartWday = 0
            DSTStartHour = 2
            DSTEndMon = 10
            DSTEndWeek = 5
            DSTEndWday = 0
            DSTEndHour = 2
            Language = 16
            InputMethod = 0
            PushXMLIP = ""
            EnableCallHistory = True
            ActiveUriIP = ""
            BootCompletedUrl = ""
            RegOnUrl = ""
            RegOffUrl = ""
            RegFailedUrl = ""
            OffhookUrl = ""
            OnhookUrl = ""
            IncomingCallUrl = ""
            OutgoingCallUrl = ""
            CallActiveUrl = ""
            CallStopUrl = ""
            DNDOnUrl = ""
            DNDOffUrl = ""
            AlwaysFWDOnUrl = ""
            AlwaysFWDOffUrl = ""
            BusyFWDOnUrl = ""
            BusyFWDOffUrl = ""
            NoAnsFWDOnUrl = ""
            NoAnsFWDOffUrl = ""
            TransferUrl = ""
            BTransferUrl = ""
            ATransferUrl = ""
            HoldUrl = ""
            UnholdUrl = ""
            MuteUrl = ""
            UnmuteUrl = ""
            MissedcallUrl = ""
            IPChangeUrl = ""
            IdletoBusyUrl = ""
            BusytoIdleUrl = ""
            ATEID = ""
            AllPswdEncryption = 0
            ' Must stay after the earlier WANIP assignment; if moved above it, the default literal
            ' would replace the caller's address.
            WANIP = ClientIP
        End Sub

        ''' <summary>
        ''' Every field is a String, Integer or Boolean, so nothing needs extra copying after
        ''' MemberwiseClone. Assigning a new string on the copy leaves the original unchanged.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            ' A field-by-field copy; lists and nested settings are copied too.
            Return MemberwiseClone()
        End Function
    End Class

#End Region

#End Region

End Class
