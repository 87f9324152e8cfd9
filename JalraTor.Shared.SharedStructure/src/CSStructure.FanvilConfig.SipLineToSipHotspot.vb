Option Explicit On
Imports System.Xml.Serialization
Imports System.Text

Partial Public Class CSStructure
    ''' <summary>
    ''' Module for Containig the SipLineConfig of one SIP Line
    ''' </summary>
    Partial Public Class clsSipLineConfig : Implements System.ICloneable
        ''' <summary>
        ''' This is an overload that takes the line's number. It does not override Object.ToString,
        ''' so a plain ToString() call still returns the default type name. Position is printed as
        ''' given with no range check, so 0 or a negative value appears unchanged in every label.
        ''' </summary>
        Public Function ToString(Position As Integer) As String
            ' Entries come out in the order of the calls below, so moving a call moves its entry
            ' in every dump built from this method.
            Dim myStringBuilder As New System.Text.StringBuilder
            ' Each entry is "SIP" plus Position, then a label padded or cut to fourteen
            ' characters, a colon and the value. For Position 2 this gives "SIP2 Phone Number  :"
            ' followed by the number. Keep new labels fourteen characters wide so the colons stay
            ' in one column. If a value is a String that is Nothing, the & operator treats it as
            ' empty text, so the entry shows only its label.
            myStringBuilder.AppendLine("SIP" & Position & " Phone Number  :" & Me.SIPPhoneNumber)
            ' Position is joined into each label as text, so a two-digit value such as 12 gives
            ' "SIP12 Display Name  :". That places the colon one column further right than for
            ' single-digit positions.
            myStringBuilder.AppendLine("SIP" & Position & " Display Name  :" & Me.SIPDisplayName)
            myStringBuilder.AppendLine("SIP" & Position & " Sip Name      :" & Me.SIPSipName)
            myStringBuilder.AppendLine("SIP" & Position & " Register Addr :" & Me.SIPRegisterAddr)
            myStringBuilder.AppendLine("SIP" & Position & " Register Port :" & Me.SIPRegisterPort)
            myStringBuilder.AppendLine("SIP" & Position & " Register User :" & Me.SIPRegisterUser)
            ' The value is appended exactly as held, with no masking. This entry and Proxy Pswd
            ' show the stored credential text in the dump.
            myStringBuilder.AppendLine("SIP" & Position & " Register Pswd :" & Me.SIPRegisterPswd)
            myStringBuilder.AppendLine("SIP" & Position & " Register TTL  :" & Me.SIPRegisterTTL)
            myStringBuilder.AppendLine("SIP" & Position & " Backup Addr   :" & Me.SIPBackupAddr)
            myStringBuilder.AppendLine("SIP" & Position & " Backup Port   :" & Me.SIPBackupPort)
            myStringBuilder.AppendLine("SIP" & Position & " Backup Transpo:" & Me.SIPBackupTranspo)
            myStringBuilder.AppendLine("SIP" & Position & " Backup TTL    :" & Me.SIPBackupTTL)
            myStringBuilder.AppendLine("SIP" & Position & " Backup Mode   :" & Me.SIPBackupMode)
            ' Unlike most entries, this value goes through Convert.ToInt32, so it prints as a
            ' number. A Boolean True prints as 1 and False as 0.
            myStringBuilder.AppendLine("SIP" & Position & " Enable Reg    :" & Convert.ToInt32(Me.SIPEnableReg))
            ' Proxy settings follow Enable Reg. Their order here comes only from the sequence of
            ' calls, not from any grouping in the class.
            myStringBuilder.AppendLine("SIP" & Position & " Proxy Addr    :" & Me.SIPProxyAddr)
            myStringBuilder.AppendLine("SIP" & Position & " Proxy Port    :" & Me.SIPProxyPort)
            myStringBuilder.AppendLine("SIP" & Position & " Proxy User    :" & Me.SIPProxyUser)
            myStringBuilder.AppendLine("SIP" & Position & " Proxy Pswd    :" & Me.SIPProxyPswd)
            myStringBuilder.AppendLine("SIP" & Position & " BakProxy Addr :" & Me.SIPBakProxyAddr)
            myStringBuilder.AppendLine("SIP" & Position & " BakProxy Port :" & Me.SIPBakProxyPort)
            ' Converted to an integer the same way as the Enable Reg entry, so it prints as a
            ' number rather than as text.
            myStringBuilder.AppendLine("SIP" & Position & " Enable Failbac:" & Convert.ToInt32(Me.SIPEnableFailbac))
            ' Failback Hold and Failback Inter go through & as they are, unlike Enable Failbac.
            ' Their text is whatever the value's own string conversion yields.
            myStringBuilder.AppendLine("SIP" & Position & " Failback Hold :" & Me.SIPFailbackHold)
            myStringBuilder.AppendLine("SIP" & Position & " Failback Inter:" & Me.SIPFailbackInter)
            myStringBuilder.AppendLine("SIP" & Position & " Signal Failbac:" & Me.SIPSignalFailbac)
            myStringBuilder.AppendLine("SIP" & Position & " Signal Retry C:" & Me.SIPSignalRetryC)
            ' Ena RFC5939 is not passed through Convert.ToInt32. If it holds a Boolean, it prints
            ' as True or False rather than 1 or 0.
            myStringBuilder.AppendLine("SIP" & Position & " Ena RFC5939   :" & Me.SIPEnaRFC5939)
            myStringBuilder.AppendLine("SIP" & Position & " Media Crypto  :" & Me.SIPMediaCrypto)
            ' The label reads Auth-Tag while the member is SIPSRTPAuthToTag. A search of the dump
            ' text by member name will not find this entry.
            myStringBuilder.AppendLine("SIP" & Position & " SRTP Auth-Tag :" & Me.SIPSRTPAuthToTag)
            myStringBuilder.AppendLine("SIP" & Position & " Local Domain  :" & Me.SIPLocalDomain)
            myStringBuilder.AppendLine("SIP" & Position & " Always FWD    :" & Me.SIPAlwaysFWD)
            myStringBuilder.AppendLine("SIP" & Position & " Busy FWD      :" & Me.SIPBusyFWD)
            myStringBuilder.AppendLine("SIP" & Position & " No Answer FWD :" & Me.SIPNoAnswerFWD)
            myStringBuilder.AppendLine("SIP" & Position & " Always FWD Num:" & Me.SIPAlwaysFWDNum)
            myStringBuilder.AppendLine("SIP" & Position & " Busy FWD Num  :" & Me.SIPBusyFWDNum)
            myStringBuilder.AppendLine("SIP" & Position & " NoAnswer FWD N:" & Me.SIPNoAnswerFWDN)
            myStringBuilder.AppendLine("SIP" & Position & " FWD Timer     :" & Me.SIPFWDTimer)
            myStringBuilder.AppendLine("SIP" & Position & " Ring Type     :" & Me.SIPRingType)
            myStringBuilder.AppendLine("SIP" & Position & " Hotline Num   :" & Me.SIPHotlineNum)
            ' Of all the Enable and Ena entries in this method, only Enable Reg and Enable Failbac
            ' pass through Convert.ToInt32. This one and every later one print through their own
            ' string conversion.
            myStringBuilder.AppendLine("SIP" & Position & " Enable Hotline:" & Me.SIPEnableHotline)
            myStringBuilder.AppendLine("SIP" & Position & " WarmLine Time :" & Me.SIPWarmLineTime)
            myStringBuilder.AppendLine("SIP" & Position & " Pickup Num    :" & Me.SIPPickupNum)
            myStringBuilder.AppendLine("SIP" & Position & " Join Num      :" & Me.SIPJoinNum)
            myStringBuilder.AppendLine("SIP" & Position & " NAT UDPUpdate :" & Me.SIPNATUDPUpdate)
            myStringBuilder.AppendLine("SIP" & Position & " UDPUpdate TTL :" & Me.SIPUDPUpdateTTL)
            myStringBuilder.AppendLine("SIP" & Position & " Server Type   :" & Me.SIPServerType)
            myStringBuilder.AppendLine("SIP" & Position & " User Agent    :" & Me.SIPUserAgent)
            myStringBuilder.AppendLine("SIP" & Position & " PRACK         :" & Me.SIPPRACK)
            myStringBuilder.AppendLine("SIP" & Position & " Keep AUTH     :" & Me.SIPKeepAUTH)
            myStringBuilder.AppendLine("SIP" & Position & " Session Timer :" & Me.SIPSessionTimer)
            ' The label is abbreviated to S.Timer so the text still fits fourteen characters
            ' before the colon.
            myStringBuilder.AppendLine("SIP" & Position & " S.Timer Expire:" & Me.SIPSTimerExpire)
            myStringBuilder.AppendLine("SIP" & Position & " Enable GRUU   :" & Me.SIPEnableGRUU)
            myStringBuilder.AppendLine("SIP" & Position & " DTMF Mode     :" & Me.SIPDTMFMode)
            myStringBuilder.AppendLine("SIP" & Position & " DTMF Info Mode:" & Me.SIPDTMFInfoMode)
            myStringBuilder.AppendLine("SIP" & Position & " NAT Type      :" & Me.SIPNATType)
            myStringBuilder.AppendLine("SIP" & Position & " Enable Rport  :" & Me.SIPEnableRport)
            myStringBuilder.AppendLine("SIP" & Position & " Subscribe     :" & Me.SIPSubscribe)
            myStringBuilder.AppendLine("SIP" & Position & " Sub Expire    :" & Me.SIPSubExpire)
            myStringBuilder.AppendLine("SIP" & Position & " Single Codec  :" & Me.SIPSingleCodec)
            myStringBuilder.AppendLine("SIP" & Position & " CLIR          :" & Me.SIPCLIR)
            myStringBuilder.AppendLine("SIP" & Position & " Strict Proxy  :" & Me.SIPStrictProxy)
            myStringBuilder.AppendLine("SIP" & Position & " Direct Contact:" & Me.SIPDirectContact)
            myStringBuilder.AppendLine("SIP" & Position & " History Info  :" & Me.SIPHistoryInfo)
            myStringBuilder.AppendLine("SIP" & Position & " DNS SRV       :" & Me.SIPDNSSRV)
            myStringBuilder.AppendLine("SIP" & Position & " DNS Mode      :" & Me.SIPDNSMode)
            myStringBuilder.AppendLine("SIP" & Position & " XFER Expire   :" & Me.SIPXFERExpire)
            myStringBuilder.AppendLine("SIP" & Position & " Ban Anonymous :" & Me.SIPBanAnonymous)
            myStringBuilder.AppendLine("SIP" & Position & " Dial Off Line :" & Me.SIPDialOffLine)
            myStringBuilder.AppendLine("SIP" & Position & " Quota Name    :" & Me.SIPQuotaName)
            myStringBuilder.AppendLine("SIP" & Position & " Presence Mode :" & Me.SIPPresenceMode)
            myStringBuilder.AppendLine("SIP" & Position & " RFC Ver       :" & Me.SIPRFCVer)
            myStringBuilder.AppendLine("SIP" & Position & " Signal Port   :" & Me.SIPSignalPort)
            myStringBuilder.AppendLine("SIP" & Position & " Transport     :" & Me.SIPTransport)
            myStringBuilder.AppendLine("SIP" & Position & " Enable ChgPort:" & Me.SIPEnableChgPort)
            myStringBuilder.AppendLine("SIP" & Position & " TLS Version   :" & Me.SIPTLSVersion)
            myStringBuilder.AppendLine("SIP" & Position & " Ena sips URI  :" & Me.SIPEnasipsURI)
            myStringBuilder.AppendLine("SIP" & Position & " Use SRV Mixer :" & Me.SIPUseSRVMixer)
            myStringBuilder.AppendLine("SIP" & Position & " SRV Mixer Uri :" & Me.SIPSRVMixerUri)
            myStringBuilder.AppendLine("SIP" & Position & " Long Contact  :" & Me.SIPLongContact)
            myStringBuilder.AppendLine("SIP" & Position & " Auto TCP      :" & Me.SIPAutoTCP)
            myStringBuilder.AppendLine("SIP" & Position & " Uri Escaped   :" & Me.SIPUriEscaped)
            myStringBuilder.AppendLine("SIP" & Position & " Click to Talk :" & Me.SIPClicktoTalk)
            myStringBuilder.AppendLine("SIP" & Position & " MWI Num       :" & Me.SIPMWINum)
            myStringBuilder.AppendLine("SIP" & Position & " CallPark Num  :" & Me.SIPCallParkNum)
            myStringBuilder.AppendLine("SIP" & Position & " Retrieve Num  :" & Me.SIPRetrieveNum)
            myStringBuilder.AppendLine("SIP" & Position & " MSRPHelp Num  :" & Me.SIPMSRPHelpNum)
            myStringBuilder.AppendLine("SIP" & Position & " User Is Phone :" & Me.SIPUserIsPhone)
            myStringBuilder.AppendLine("SIP" & Position & " Auto Answer   :" & Me.SIPAutoAnswer)
            myStringBuilder.AppendLine("SIP" & Position & " NoAnswerTime  :" & Me.SIPNoAnswerTime)
            myStringBuilder.AppendLine("SIP" & Position & " MissedCallLog :" & Me.SIPMissedCallLog)
            myStringBuilder.AppendLine("SIP" & Position & " SvcCode Mode  :" & Me.SIPSvcCodeMode)
            myStringBuilder.AppendLine("SIP" & Position & " DNDOn SvcCode :" & Me.SIPDNDOnSvcCode)
            myStringBuilder.AppendLine("SIP" & Position & " DNDOff SvcCode:" & Me.SIPDNDOffSvcCode)
            myStringBuilder.AppendLine("SIP" & Position & " CFUOn SvcCode :" & Me.SIPCFUOnSvcCode)
            myStringBuilder.AppendLine("SIP" & Position & " CFUOff SvcCode:" & Me.SIPCFUOffSvcCode)
            myStringBuilder.AppendLine("SIP" & Position & " CFBOn SvcCode :" & Me.SIPCFBOnSvcCode)
            myStringBuilder.AppendLine("SIP" & Position & " CFBOff SvcCode:" & Me.SIPCFBOffSvcCode)
            myStringBuilder.AppendLine("SIP" & Position & " CFNOn SvcCode :" & Me.SIPCFNOnSvcCode)
            myStringBuilder.AppendLine("SIP" & Position & " CFNOff SvcCode:" & Me.SIPCFNOffSvcCode)
            myStringBuilder.AppendLine("SIP" & Position & " ANCOn SvcCode :" & Me.SIPANCOnSvcCode)
            myStringBuilder.AppendLine("SIP" & Position & " ANCOff SvcCode:" & Me.SIPANCOffSvcCode)
            myStringBuilder.AppendLine("SIP" & Position & " Send ANOn Code:" & Me.SIPSendANOnCode)
            myStringBuilder.AppendLine("SIP" & Position & " Send ANOffCode:" & Me.SIPSendANOffCode)
            myStringBuilder.AppendLine("SIP" & Position & " CW On Code    :" & Me.SIPCWOnCode)
            myStringBuilder.AppendLine("SIP" & Position & " CW Off Code   :" & Me.SIPCWOffCode)
            ' The value is appended as one entry whatever its content. If its text held line
            ' breaks, the dump would gain lines without the SIP prefix.
            myStringBuilder.AppendLine("SIP" & Position & " VoiceCodecMap :" & Me.SIPVoiceCodecMap)
            myStringBuilder.AppendLine("SIP" & Position & " BLFList Uri   :" & Me.SIPBLFListUri)
            myStringBuilder.AppendLine("SIP" & Position & " BLF Server    :" & Me.SIPBLFServer)
            myStringBuilder.AppendLine("SIP" & Position & " Respond 182   :" & Me.SIPRespond182)
            myStringBuilder.AppendLine("SIP" & Position & " Enable BLFList:" & Me.SIPEnableBLFList)
            myStringBuilder.AppendLine("SIP" & Position & " Caller Id Type:" & Me.SIPCallerIdType)
            myStringBuilder.AppendLine("SIP" & Position & " Syn Clock Time:" & Me.SIPSynClockTime)
            myStringBuilder.AppendLine("SIP" & Position & " Use VPN       :" & Me.SIPUseVPN)
            myStringBuilder.AppendLine("SIP" & Position & " Enable DND    :" & Me.SIPEnableDND)
            myStringBuilder.AppendLine("SIP" & Position & " Inactive Hold :" & Me.SIPInactiveHold)
            myStringBuilder.AppendLine("SIP" & Position & " Enable SCA    :" & Me.SIPEnableSCA)
            myStringBuilder.AppendLine("SIP" & Position & " Sub CallPark  :" & Me.SIPSubCallPark)
            myStringBuilder.AppendLine("SIP" & Position & " Hoteling Event:" & Me.SIPHotelingEvent)
            myStringBuilder.AppendLine("SIP" & Position & " Sub CC Status :" & Me.SIPSubCCStatus)
            myStringBuilder.AppendLine("SIP" & Position & " CSTA Number   :" & Me.SIPCSTANumber)
            myStringBuilder.AppendLine("SIP" & Position & " Feature Sync  :" & Me.SIPFeatureSync)
            myStringBuilder.AppendLine("SIP" & Position & " Req With Port :" & Me.SIPReqWithPort)
            myStringBuilder.AppendLine("SIP" & Position & " Enable Mute   :" & Me.SIPEnableMute)
            myStringBuilder.AppendLine("SIP" & Position & " VQ Name       :" & Me.SIPVQName)
            myStringBuilder.AppendLine("SIP" & Position & " VQ Server     :" & Me.SIPVQServer)
            ' This label fills all fourteen characters, so the colon follows directly with no
            ' padding space.
            myStringBuilder.AppendLine("SIP" & Position & " VQ Server Port:" & Me.SIPVQServerPort)
            myStringBuilder.AppendLine("SIP" & Position & " VQ HTTP Server:" & Me.SIPVQHTTPServer)
            myStringBuilder.AppendLine("SIP" & Position & " Unreg Reboot  :" & Me.SIPUnregReboot)
            myStringBuilder.AppendLine("SIP" & Position & " Flash Mode    :" & Me.SIPFlashMode)
            myStringBuilder.AppendLine("SIP" & Position & " Use Tel Call  :" & Me.SIPUseTelCall)
            myStringBuilder.AppendLine("SIP" & Position & " Content Type  :" & Me.SIPContentType)
            ' Content Body is appended unaltered like every other entry. Any line breaks inside it
            ' would split the entry across several dump lines.
            myStringBuilder.AppendLine("SIP" & Position & " Content Body  :" & Me.SIPContentBody)
            myStringBuilder.AppendLine("SIP" & Position & " Deal 180      :" & Me.SIPDeal180)
            myStringBuilder.AppendLine("SIP" & Position & " Ena MAC Header:" & Me.SIPEnaMACHeader)
            myStringBuilder.AppendLine("SIP" & Position & " Ena REG MAC   :" & Me.SIPEnaREGMAC)
            myStringBuilder.AppendLine("SIP" & Position & " BLF dialog mat:" & Me.SIPBLFdialogmat)
            ' Ptime is the last entry. clsSipConfigModule.ToString appends this whole block once
            ' for each line in its list, so an entry added here appears once per line in that
            ' dump.
            myStringBuilder.AppendLine("SIP" & Position & " Ptime         :" & Me.SIPPtime)
            ' AppendLine ends every entry with Environment.NewLine, including the last one. Dumps
            ' of several lines can therefore be joined directly without adding separators.
            Return myStringBuilder.ToString
        End Function
        ''' <summary>
        ''' MemberwiseClone creates a new object of the same runtime type and copies each field into
        ''' it. Reference fields in the copy still point at the same objects as the original. The
        ''' result is typed Object, so callers cast it back with DirectCast.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Return MemberwiseClone()
        End Function
    End Class

    ''' <summary>
    ''' Holds one hotspot's settings as public fields with initial values. A new instance starts
    ''' from the defaults below, and each field can be changed on its own.
    ''' </summary>
    Public Class clsSipHotspotConfigModule : Implements System.ICloneable
        ''' <summary>
        ''' Master hotspot switch, off by default. In the dump it is the first value line, right
        ''' after the header.
        ''' </summary>
        Public EnableHotspot As Boolean = False
        ''' <summary>
        ''' Mode and ListenType are plain Integers printed as decimal numbers. Nothing in this class
        ''' restricts which values they may take.
        ''' </summary>
        Public Mode As Integer = 1
        Public ListenType As Integer = 0
        Public ListenIP As String = "224.0.2.0"
        ''' <summary>
        ''' ListenPort and RemotePort start at the same number but are separate fields. Changing one
        ''' leaves the other as it was.
        ''' </summary>
        Public ListenPort As Integer = 16360
        ''' <summary>
        ''' Both port fields are Integer, so nothing here keeps them within the 0 to 65535 port
        ''' range.
        ''' </summary>
        Public RemotePort As Integer = 16360
        ''' <summary>
        ''' The default name appears under Own Name. Assigning Nothing leaves that entry blank,
        ''' because &amp; treats it as empty text.
        ''' </summary>
        Public OwnName As String = "SIPHotspot"
        ''' <summary>
        ''' The four per-line flags start enabled, while EnableHotspot starts disabled.
        ''' </summary>
        Public Hs1Enable As Boolean = True
        Public Hs2Enable As Boolean = True
        Public Hs3Enable As Boolean = True
        Public Hs4Enable As Boolean = True

        ''' <summary>
        ''' Overrides Object.ToString, so this dump takes no position and starts with a fixed header
        ''' line. Labels are padded to nineteen characters before the colon.
        ''' </summary>
        Public Overrides Function ToString() As String
            ' The header, seven value lines, the list heading and four flag lines make thirteen
            ' lines in all. Fields appear in the same order as they are declared.
            Dim myStringBuilder As New System.Text.StringBuilder
            ' The angle-bracket header marks where this block begins when several module dumps are
            ' joined. clsSipLineConfig's dump has no header, only its SIP-prefixed entries.
            myStringBuilder.AppendLine("<SIP Hotspot MODULE>")
            ' Booleans print as 0 or 1 through Convert.ToInt32. With the defaults this line reads
            ' "Enable Hotspot     :0".
            myStringBuilder.AppendLine("Enable Hotspot     :" & Convert.ToInt32(Me.EnableHotspot))
            ' Mode prints as a decimal number, so the defaults give "Mode               :1".
            myStringBuilder.AppendLine("Mode               :" & Me.Mode)
            myStringBuilder.AppendLine("Listen Type        :" & Me.ListenType)
            myStringBuilder.AppendLine("Listen IP          :" & Me.ListenIP)
            ' With the defaults, Listen Port and Remote Port both print 16360. They only differ
            ' once one of them is assigned.
            myStringBuilder.AppendLine("Listen Port        :" & Me.ListenPort)
            myStringBuilder.AppendLine("Remote Port        :" & Me.RemotePort)
            myStringBuilder.AppendLine("Own Name           :" & Me.OwnName)
            ' Heading only. It carries no value, and the four per-line flags are listed under it.
            myStringBuilder.AppendLine("--Line Conf List-- :")
            ' With the defaults all four flags print 1, even though Enable Hotspot prints 0.
            myStringBuilder.AppendLine("HS1 Enable         :" & Convert.ToInt32(Me.Hs1Enable))
            ' HS2 to HS4 follow the same Convert.ToInt32 pattern as HS1, so each prints 1 when
            ' enabled and 0 when disabled.
            myStringBuilder.AppendLine("HS2 Enable         :" & Convert.ToInt32(Me.Hs2Enable))
            myStringBuilder.AppendLine("HS3 Enable         :" & Convert.ToInt32(Me.Hs3Enable))
            myStringBuilder.AppendLine("HS4 Enable         :" & Convert.ToInt32(Me.Hs4Enable))
            ' Every line, including the last HS4 entry, ends with Environment.NewLine. This block
            ' can be appended straight after another dump.
            Return myStringBuilder.ToString
        End Function
        ''' <summary>
        ''' Every field here is Boolean, Integer or String, so this shallow copy is enough for
        ''' independent edits. Assigning any field on the clone, including a String field, leaves
        ''' the original unchanged.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Return MemberwiseClone()
        End Function
    End Class

End Class
