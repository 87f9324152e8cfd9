' Holds mail account settings: an outgoing SMTP account base class, two variants of it, an
' incoming POP3/IMAP account class, and a container of newsletter input values that owns an SMTP
' account. One SMTP variant adds a single target address and the other adds a list of targets. The
' account classes expose their values through the CSMail server and address interfaces, so the
' same object can be handed to mail client code. Each account class has a Clone that builds a new
' instance and copies the settings field by field. Shared helpers build SQL column lists and
' optional LEFT JOIN clauses for a caller-given table alias, and add the save-info columns and
' joins when asked. Constructors set most string fields to empty text, so readers see empty
' strings rather than Nothing until a caller assigns Nothing.
Imports System.Xml.Serialization
Imports System.Text


Partial Public Class CSStructure

    Partial Public Class clsSMTPMailAdjustmentAdvMultiTargetes
        Inherits clsSMTPMailAdjustment

        Public Property TargetsString As String
            Get
                ' Empty text is returned both when Targets is Nothing and when it has no items.
                Dim tmpRet As String = String.Empty

                If (Me.Targets IsNot Nothing AndAlso Me.Targets.Any) Then

                    tmpRet = String.Join(",", (From tmpItm2 In Me.Targets Select tmpItm2.MailAddress).ToArray)

                End If

                Return tmpRet
            End Get
            Set(value As String)

                ' Empty or whitespace-only input sets Targets to Nothing, not to an empty list.
                If (Not String.IsNullOrWhiteSpace(value)) Then

                    Dim tmpTargets As String() =
                        value.Split(New String() {","},
                                    StringSplitOptions.RemoveEmptyEntries)

                    ' ToList materialises the result, so the query is not re-run each time Targets
                    ' is enumerated.
                    Me.Targets = (From tmpItm In tmpTargets Select New Classes.CSMail.Classes.clsSmtpMailAddress(tmpItm)).ToList

                Else

                    Me.Targets = Nothing

                End If

            End Set
        End Property

        ''' <summary>
        ''' XML and SOAP serialization skip Targets; the public TargetsString property carries the
        ''' same addresses as comma-separated text.
        ''' </summary>
        <XmlIgnore()>
        <SoapIgnore()>
        Public Property Targets As IEnumerable(Of JalraTor.Classes.CSMail.Classes.iSmtpMailAddress)

        ''' <summary>
        ''' Builds a new instance and copies each setting. Targets and clsSaveInfo go through the
        ''' CloneOrNull helpers, while strings, numbers and enums are assigned directly. This
        ''' override does not call the base Clone, so any field added to the base class must also be
        ''' copied here.
        ''' </summary>
        Public Overrides Function Clone() As Object
            Dim tmpRetObj As New clsSMTPMailAdjustmentAdvMultiTargetes

            tmpRetObj.SmtpMailAddress = Me.SmtpMailAddress
            tmpRetObj.Server = Me.Server
            tmpRetObj.Port = Me.Port
            tmpRetObj.SmtpDisplayName = Me.SmtpDisplayName
            tmpRetObj.UserName = Me.UserName
            tmpRetObj.UserPassword = Me.UserPassword
            tmpRetObj.WithSSL = Me.WithSSL
            ' Targets can be Nothing at this point, for example after TargetsString was set to
            ' empty text.
            tmpRetObj.Targets = Me.Targets.CloneListOrNull
            tmpRetObj.AccountActive = Me.AccountActive
            tmpRetObj.CheckCertificateRevocation = Me.CheckCertificateRevocation
            tmpRetObj.clsSaveInfo = Me.clsSaveInfo.CloneOrNull
            ' The copy addresses are strings, which are immutable, so later changes to the
            ' original cannot alter the copy.
            tmpRetObj.CCAddresses = Me.CCAddresses
            tmpRetObj.BCCAddresses = Me.BCCAddresses
            tmpRetObj.DeliveryStatusNotificationType = Me.DeliveryStatusNotificationType

            tmpRetObj.IdKey = Me.IdKey
            tmpRetObj.MailSource = Me.MailSource

            Return tmpRetObj
        End Function

    End Class

    ''' <summary>
    ''' clsSMTPMailAdjustmentAdv pairs an SMTP account with a single target address. It implements
    ''' iSmtpMailAddress itself, so the whole object can be passed wherever one recipient address is
    ''' expected.
    ''' </summary>
    Public Class clsSMTPMailAdjustmentAdv
        Inherits clsSMTPMailAdjustment
        Implements Classes.CSMail.Classes.iSmtpMailAddress

        <DebuggerBrowsable(DebuggerBrowsableState.Never)>
        Private _TargetMail_Address As String
        <DebuggerBrowsable(DebuggerBrowsableState.Never)>
        Private _TargetMail_DisplayName As String

        ''' <summary>
        ''' The base constructor runs first and sets the account defaults; this constructor then
        ''' adds an empty target address and no display name.
        ''' </summary>
        Public Sub New()
            Me.MailAddress = ""
            Me.DisplayName = Nothing
        End Sub

        ''' <summary>
        ''' IsSettingOkay is True only for an active account whose target address, sender address,
        ''' server, user name and password are all non-blank. Port and WithSSL are not checked, so
        ''' Port 0 still passes.
        ''' </summary>
        Public ReadOnly Property IsSettingOkay As Boolean
            Get
                Dim tmpRet As Boolean = False

                ' Any exception while reading the properties is caught here. If a debugger is
                ' attached it breaks at this point, and the property reports False.
                Try
                    tmpRet =
                        Me.AccountActive AndAlso
                        (Not String.IsNullOrWhiteSpace(Me.MailAddress)) AndAlso
                        (Not String.IsNullOrWhiteSpace(Me.SmtpMailAddress)) AndAlso
                        (Not String.IsNullOrWhiteSpace(Me.Server)) AndAlso
                        (Not String.IsNullOrWhiteSpace(Me.UserName)) AndAlso
                        (Not String.IsNullOrWhiteSpace(Me.UserPassword))

                Catch ex As Exception
                    If System.Diagnostics.Debugger.IsAttached Then System.Diagnostics.Debugger.Break()
                    tmpRet = False

                End Try

                Return tmpRet
            End Get
        End Property

        ''' <summary>
        ''' MailAddress and DisplayName back the iSmtpMailAddress members and are the storage behind
        ''' TargetMail.
        ''' </summary>
        Public Property MailAddress As String Implements Classes.CSMail.Classes.iSmtpMailAddress.MailAddress
            Get
                Return Me._TargetMail_Address
            End Get
            Set(value As String)
                Me._TargetMail_Address = value
            End Set
        End Property

        Public Property DisplayName As String Implements Classes.CSMail.Classes.iSmtpMailAddress.DisplayName
            Get
                Return Me._TargetMail_DisplayName
            End Get
            Set(value As String)
                Me._TargetMail_DisplayName = value
            End Set
        End Property

        ''' <summary>
        ''' TargetMail converts between the stored strings and a System.Net.Mail.MailAddress. The
        ''' getter creates a new object on every read, so edits made to the returned object do not
        ''' change this instance.
        ''' </summary>
        Public Property TargetMail As Net.Mail.MailAddress
            Get
                ' A blank address gives Nothing. Otherwise the display name is passed only when it
                ' is not blank, so a whitespace-only display name is dropped. MailAddress throws
                ' FormatException for text it cannot parse, so an invalid stored address makes
                ' this getter throw.
                If (Not String.IsNullOrWhiteSpace(Me.MailAddress)) Then
                    If (String.IsNullOrWhiteSpace(Me.DisplayName)) Then
                        Return New Net.Mail.MailAddress(Me.MailAddress)
                    Else
                        Return New Net.Mail.MailAddress(Me.MailAddress, Me.DisplayName)
                    End If
                Else
                    Return Nothing
                End If
            End Get
            Set(value As Net.Mail.MailAddress)
                ' Assigning Nothing clears both the address and the display name; any other value
                ' stores its Address and DisplayName.
                If (value Is Nothing) Then
                    Me.MailAddress = Nothing
                    Me.DisplayName = Nothing
                Else
                    Me.MailAddress = value.Address
                    Me.DisplayName = value.DisplayName
                End If
            End Set
        End Property

        ''' <summary>
        ''' Copies the base settings plus the target address and display name. clsSaveInfo is cloned
        ''' and the other values are assigned directly; the base Clone is not called.
        ''' </summary>
        Public Overrides Function Clone() As Object
            Dim tmpRetObj As New clsSMTPMailAdjustmentAdv

            tmpRetObj.SmtpMailAddress = Me.SmtpMailAddress
            tmpRetObj.Server = Me.Server
            tmpRetObj.Port = Me.Port
            tmpRetObj.SmtpDisplayName = Me.SmtpDisplayName
            tmpRetObj.UserName = Me.UserName
            tmpRetObj.UserPassword = Me.UserPassword
            tmpRetObj.WithSSL = Me.WithSSL
            tmpRetObj._TargetMail_Address = Me._TargetMail_Address
            tmpRetObj.AccountActive = Me.AccountActive
            tmpRetObj.CheckCertificateRevocation = Me.CheckCertificateRevocation
            tmpRetObj.clsSaveInfo = Me.clsSaveInfo.CloneOrNull
            tmpRetObj.DeliveryStatusNotificationType = Me.DeliveryStatusNotificationType

            tmpRetObj.IdKey = Me.IdKey
            tmpRetObj.MailSource = Me.MailSource

            tmpRetObj.CCAddresses = Me.CCAddresses
            tmpRetObj.BCCAddresses = Me.BCCAddresses

            tmpRetObj.MailAddress = Me.MailAddress
            tmpRetObj.DisplayName = Me.DisplayName

            Return tmpRetObj
        End Function

    End Class


    ''' <summary>
    ''' clsSMTPMailAdjustment is the serializable SMTP account record. It holds the sender address
    ''' and display name, the server connection and login, the copy addresses, the notification type
    ''' and the save info, and exposes them through iSmtpServer.
    ''' </summary>
    <Serializable>
    Public Class clsSMTPMailAdjustment
        Implements ICloneable
        Implements Classes.CSMail.Classes.iSmtpServer

        ''' <summary>
        ''' DebuggerBrowsable Never hides these backing fields from debugger variable windows. The
        ''' properties below read and write them without any checks.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)>
        Private _SmtpServer As String
        <DebuggerBrowsable(DebuggerBrowsableState.Never)>
        Private _SmtpPort As Integer
        <DebuggerBrowsable(DebuggerBrowsableState.Never)>
        Private _SmtpUserName As String
        <DebuggerBrowsable(DebuggerBrowsableState.Never)>
        Private _SmtpPassword As String
        <DebuggerBrowsable(DebuggerBrowsableState.Never)>
        Private _SSL As Boolean
        <DebuggerBrowsable(DebuggerBrowsableState.Never)>
        Private _MailCopy_CC As String
        <DebuggerBrowsable(DebuggerBrowsableState.Never)>
        Private _MailCopy_BCC As String

        ''' <summary>
        ''' The defaults are IdKey -1, no mail source, an inactive account, empty strings, Port 0,
        ''' no SSL, and certificate revocation checking switched on.
        ''' </summary>
        Public Sub New()
            Me.IdKey = -1
            Me.MailSource = enumMailSource.None
            Me.AccountActive = False

            Me.SmtpMailAddress = ""
            Me.Server = ""
            Me.Port = 0
            Me.SmtpDisplayName = ""
            Me.UserName = ""
            Me.UserPassword = ""
            Me.WithSSL = False

            Me.CCAddresses = ""
            Me.BCCAddresses = ""

            ' Zero is assigned directly to the enum-typed property here.
            DeliveryStatusNotificationType = 0

            Me.CheckCertificateRevocation = True

        End Sub

        Public Property IdKey As Long
        Public Property MailSource As enumMailSource
        Public Property AccountActive As Boolean

        Public Property SmtpMailAddress As String

        Public Property Server As String Implements Classes.CSMail.Classes.iSmtpServer.Server
            Get
                Return Me._SmtpServer
            End Get
            Set(value As String)
                Me._SmtpServer = value
            End Set
        End Property

        Public Property Port As Integer Implements Classes.CSMail.Classes.iSmtpServer.Port
            Get
                Return Me._SmtpPort
            End Get
            Set(value As Integer)
                Me._SmtpPort = value
            End Set
        End Property

        Public Property SmtpDisplayName As String

        Public Property UserName As String Implements Classes.CSMail.Classes.iSmtpServer.UserName
            Get
                Return Me._SmtpUserName
            End Get
            Set(value As String)
                Me._SmtpUserName = value
            End Set
        End Property

        Public Property UserPassword As String Implements Classes.CSMail.Classes.iSmtpServer.UserPassword
            Get
                Return Me._SmtpPassword
            End Get
            Set(value As String)
                Me._SmtpPassword = value
            End Set
        End Property

        Public Property WithSSL As Boolean Implements Classes.CSMail.Classes.iSmtpServer.WithSSL
            Get
                Return Me._SSL
            End Get
            Set(value As Boolean)
                Me._SSL = value
            End Set
        End Property

        ''' <summary>
        ''' The copy addresses are held as one string each; they are neither split nor validated in
        ''' this class.
        ''' </summary>
        Public Property CCAddresses As String Implements Classes.CSMail.Classes.iSmtpServer.CCAddresses
            Get
                Return Me._MailCopy_CC
            End Get
            Set(value As String)
                Me._MailCopy_CC = value
            End Set
        End Property

        Public Property BCCAddresses As String Implements Classes.CSMail.Classes.iSmtpServer.BCCAddresses
            Get
                Return Me._MailCopy_BCC
            End Get
            Set(value As String)
                Me._MailCopy_BCC = value
            End Set
        End Property

        ''' <summary>
        ''' clsSaveInfo may be Nothing; every Clone in this file checks for that before copying it.
        ''' </summary>
        Public Property clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Clone is Overridable so that the derived classes return their own type. Each override
        ''' builds its own instance instead of calling this version, so a field added here must also
        ''' be copied in both overrides.
        ''' </summary>
        Public Overridable Function Clone() As Object Implements ICloneable.Clone
            Dim tmpRetObj As New clsSMTPMailAdjustment

            tmpRetObj.IdKey = Me.IdKey

            tmpRetObj.AccountActive = Me.AccountActive

            tmpRetObj.MailSource = Me.MailSource

            tmpRetObj.SmtpMailAddress = Me.SmtpMailAddress
            tmpRetObj.Server = Me.Server
            tmpRetObj.Port = Me.Port
            tmpRetObj.SmtpDisplayName = Me.SmtpDisplayName
            tmpRetObj.UserName = Me.UserName
            tmpRetObj.UserPassword = Me.UserPassword
            tmpRetObj.WithSSL = Me.WithSSL

            tmpRetObj.CCAddresses = Me.CCAddresses
            tmpRetObj.BCCAddresses = Me.BCCAddresses

            tmpRetObj.CheckCertificateRevocation = Me.CheckCertificateRevocation
            tmpRetObj.DeliveryStatusNotificationType = Me.DeliveryStatusNotificationType

            ' When clsSaveInfo is Nothing, the copy gets Nothing. Otherwise the result of its
            ' Clone is cast back with DirectCast, which throws if Clone returns another type.
            tmpRetObj.clsSaveInfo = DirectCast(If(Me.clsSaveInfo IsNot Nothing, Me.clsSaveInfo.Clone(), Nothing), CSStructure.clsSaveInfo)

            Return tmpRetObj
        End Function

        ''' <summary>
        ''' Lists the A_SMTP columns for a table alias, each renamed to "alias.column" in brackets;
        ''' with "s" the first entry is "s.SMTP_IdKey AS [s.SMTP_IdKey], ". Every entry, the last
        ''' included, ends with a comma and a space, so the caller must follow it with more SQL. The
        ''' alias is inserted exactly as given.
        ''' </summary>
        Public Shared Function getSqlFieldsString(ByVal tmpPrefixNoPoint As String) As String
            Return "" &
                tmpPrefixNoPoint & ".SMTP_IdKey AS [" & tmpPrefixNoPoint & ".SMTP_IdKey], " &
                tmpPrefixNoPoint & ".SMTP_AccountAktiv AS [" & tmpPrefixNoPoint & ".SMTP_AccountAktiv], " &
                tmpPrefixNoPoint & ".SMTP_Quelle AS [" & tmpPrefixNoPoint & ".SMTP_Quelle], " &
                tmpPrefixNoPoint & ".SMTP_MailAdresse AS [" & tmpPrefixNoPoint & ".SMTP_MailAdresse], " &
                tmpPrefixNoPoint & ".SMTP_Server AS [" & tmpPrefixNoPoint & ".SMTP_Server], " &
                tmpPrefixNoPoint & ".SMTP_Port AS [" & tmpPrefixNoPoint & ".SMTP_Port], " &
                tmpPrefixNoPoint & ".SMTP_DisplayName AS [" & tmpPrefixNoPoint & ".SMTP_DisplayName], " &
                tmpPrefixNoPoint & ".SMTP_Benutzername AS [" & tmpPrefixNoPoint & ".SMTP_Benutzername], " &
                tmpPrefixNoPoint & ".SMTP_Passwort AS [" & tmpPrefixNoPoint & ".SMTP_Passwort], " &
                tmpPrefixNoPoint & ".SMTP_SSL AS [" & tmpPrefixNoPoint & ".SMTP_SSL], " &
                tmpPrefixNoPoint & ".SMTP_Kopie_CC AS [" & tmpPrefixNoPoint & ".SMTP_Kopie_CC], " &
                tmpPrefixNoPoint & ".SMTP_Kopie_BCC AS [" & tmpPrefixNoPoint & ".SMTP_Kopie_BCC], " &
                ""
        End Function

        ''' <summary>
        ''' When getSaveInfo is True, the save-info columns for the same alias are appended directly
        ''' after the SMTP list and follow on from its trailing comma.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(ByVal tmpPrefixNoPoint As String, ByVal getSaveInfo As Boolean) As String
            Return clsSMTPMailAdjustment.getSqlFieldsString(tmpPrefixNoPoint) &
                   If(getSaveInfo, CSStructure.clsSaveInfo.getSqlFieldsString(tmpPrefixNoPoint), "")
        End Function
        ''' <summary>
        ''' When getSaveInfo is True, returns two LEFT JOINs on A_Haupt, aliased as the prefix plus
        ''' "Neu" and the prefix plus "Ae". They match NeuHptUserIdKey and AeHptUserIdKey and take
        ''' only rows whose LoeschDat is NULL; for prefix "s" the aliases are "sNeu" and "sAe". When
        ''' False, it returns empty text.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(ByVal tmpPrefixNoPoint As String, ByVal getSaveInfo As Boolean) As String
            Dim tmpStrBld As New StringBuilder

            tmpStrBld.Append(
                If(getSaveInfo,
                   "LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "Neu ON " & tmpPrefixNoPoint & ".NeuHptUserIdKey = " & tmpPrefixNoPoint & "Neu.Hpt_IdKey AND " & tmpPrefixNoPoint & "Neu.LoeschDat IS NULL " &
                   "LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "Ae ON " & tmpPrefixNoPoint & ".AeHptUserIdKey = " & tmpPrefixNoPoint & "Ae.Hpt_IdKey AND " & tmpPrefixNoPoint & "Ae.LoeschDat IS NULL " &
                   "",
                   ""))

            Return tmpStrBld.ToString
        End Function

#Region "dbTableImplementation"


        ''' <summary>
        ''' The table name and the key column are returned as strings typed Object. They match the
        ''' column names used in getSqlFieldsString.
        ''' </summary>
        Public ReadOnly Property dbTableName As Object
            Get
                Return "A_SMTP"
            End Get
        End Property

        Public ReadOnly Property dbPrimaryFieldName As Object
            Get
                Return "SMTP_IdKey"
            End Get
        End Property

#End Region

#Region "ifSmtpMailAddress"

        ''' <summary>
        ''' The getter builds a new clsSmtpMailAddress from SmtpDisplayName and SmtpMailAddress on
        ''' every read. The sender must therefore be changed through the setter, not through the
        ''' returned object.
        ''' </summary>
        Public Property FromAddress As Classes.CSMail.Classes.iSmtpMailAddress Implements Classes.CSMail.Classes.iSmtpServer.FromAddress
            Get
                Dim tmpRet As New Classes.CSMail.Classes.clsSmtpMailAddress

                tmpRet.DisplayName = Me.SmtpDisplayName
                tmpRet.MailAddress = Me.SmtpMailAddress

                Return tmpRet
            End Get
            Set(value As Classes.CSMail.Classes.iSmtpMailAddress)

                ' A Nothing value sets both sender fields to Nothing, not to the empty strings the
                ' constructor sets.
                If (value IsNot Nothing) Then
                    Me.SmtpDisplayName = value.DisplayName
                    Me.SmtpMailAddress = value.MailAddress
                Else
                    Me.SmtpDisplayName = Nothing
                    Me.SmtpMailAddress = Nothing
                End If

            End Set
        End Property


        Public Property DeliveryStatusNotificationType As Classes.CSMail.Classes.enumDeliveryStatusNotificationType Implements Classes.CSMail.Classes.iSmtpServer.DeliveryStatusNotificationType
#End Region

        Public Property CheckCertificateRevocation As Boolean Implements Classes.CSMail.Classes.iBaseServerInfo.CheckCertificateRevocation
    End Class

    ''' <summary>
    ''' clsMailReceiptAdjustment describes an incoming mail account. A single set of Server, Port,
    ''' UserName and UserPassword properties satisfies both iPop3Server and iImapServer, and Mode
    ''' tells the caller which protocol applies.
    ''' </summary>
    <Serializable>
    Public Class clsMailReceiptAdjustment
        Implements ICloneable
        Implements Classes.CSMail.Classes.iPop3Server
        Implements Classes.CSMail.Classes.iImapServer
        Implements Classes.CSMail.Classes.iBaseServerInfo

        <DebuggerBrowsable(DebuggerBrowsableState.Never)>
        Private _Password As String
        <DebuggerBrowsable(DebuggerBrowsableState.Never)>
        Private _SSL As Boolean

        ''' <summary>
        ''' The defaults follow the SMTP class. ReceiptType starts at None, so Mode reports None
        ''' until a type is set.
        ''' </summary>
        Public Sub New()
            Me.IdKey = -1
            Me.MailSource = enumMailSource.None
            Me.AccountActive = False

            Me.ReceiptType = enumMailReceiptType.None

            Me.Server = ""
            Me.Port = 0

            Me.UserName = ""
            Me.UserPassword = ""
            Me.WithSSL = False

            Me.CheckCertificateRevocation = True

        End Sub

        Public Property IdKey As Long
        Public Property MailSource As enumMailSource
        Public Property AccountActive As Boolean

        Public Property ReceiptType As enumMailReceiptType

        Public Property Server As String Implements Classes.CSMail.Classes.iPop3Server.Server, Classes.CSMail.Classes.iImapServer.Server
        Public Property Port As Integer Implements Classes.CSMail.Classes.iImapServer.Port, Classes.CSMail.Classes.iPop3Server.Port
        Public Property UserName As String Implements Classes.CSMail.Classes.iImapServer.UserName, Classes.CSMail.Classes.iPop3Server.UserName

        Public Property UserPassword As String Implements Classes.CSMail.Classes.iImapServer.UserPassword, Classes.CSMail.Classes.iPop3Server.UserPassword
            Get
                Return Me._Password
            End Get
            Set(value As String)
                Me._Password = value
            End Set
        End Property

        ''' <summary>
        ''' Unlike the SMTP class, WithSSL here is not bound to an interface member.
        ''' </summary>
        Public Property WithSSL As Boolean
            Get
                Return Me._SSL
            End Get
            Set(value As Boolean)
                Me._SSL = value
            End Set
        End Property

        Public Property clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Copies every setting into a new instance; clsSaveInfo goes through CloneOrNull, so a
        ''' Nothing value stays Nothing.
        ''' </summary>
        Public Overridable Function Clone() As Object Implements ICloneable.Clone
            Dim tmpRetObj As New clsMailReceiptAdjustment

            tmpRetObj.IdKey = Me.IdKey

            tmpRetObj.AccountActive = Me.AccountActive

            tmpRetObj.ReceiptType = Me.ReceiptType
            tmpRetObj.MailSource = Me.MailSource

            tmpRetObj.Server = Me.Server
            tmpRetObj.Port = Me.Port

            tmpRetObj.UserName = Me.UserName
            tmpRetObj.UserPassword = Me.UserPassword
            tmpRetObj.WithSSL = Me.WithSSL

            tmpRetObj.clsSaveInfo = Me.clsSaveInfo.CloneOrNull
            tmpRetObj.CheckCertificateRevocation = Me.CheckCertificateRevocation

            Return tmpRetObj
        End Function

        ''' <summary>
        ''' Uses the same format as the SMTP version, over the MailE_ columns of A_MailEmpfang,
        ''' including the account type column. Each entry ends with a comma and a space, so more
        ''' columns or SQL must follow.
        ''' </summary>
        Public Shared Function getSqlFieldsString(ByVal tmpPrefixNoPoint As String) As String
            Return "" &
                tmpPrefixNoPoint & ".MailE_IdKey AS [" & tmpPrefixNoPoint & ".MailE_IdKey], " &
                tmpPrefixNoPoint & ".MailE_AccountAktiv AS [" & tmpPrefixNoPoint & ".MailE_AccountAktiv], " &
                tmpPrefixNoPoint & ".MailE_AccountArt AS [" & tmpPrefixNoPoint & ".MailE_AccountArt], " &
                tmpPrefixNoPoint & ".MailE_Quelle AS [" & tmpPrefixNoPoint & ".MailE_Quelle], " &
                tmpPrefixNoPoint & ".MailE_Server AS [" & tmpPrefixNoPoint & ".MailE_Server], " &
                tmpPrefixNoPoint & ".MailE_Port AS [" & tmpPrefixNoPoint & ".MailE_Port], " &
                tmpPrefixNoPoint & ".MailE_Benutzername AS [" & tmpPrefixNoPoint & ".MailE_Benutzername], " &
                tmpPrefixNoPoint & ".MailE_Passwort AS [" & tmpPrefixNoPoint & ".MailE_Passwort], " &
                tmpPrefixNoPoint & ".MailE_SSL AS [" & tmpPrefixNoPoint & ".MailE_SSL], " &
                ""

        End Function

        ''' <summary>
        ''' When getSaveInfo is True, the save-info columns are appended directly after the receipt
        ''' columns.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(ByVal tmpPrefixNoPoint As String, ByVal getSaveInfo As Boolean) As String
            Return clsMailReceiptAdjustment.getSqlFieldsString(tmpPrefixNoPoint) &
                   If(getSaveInfo, CSStructure.clsSaveInfo.getSqlFieldsString(tmpPrefixNoPoint), "")
        End Function
        ''' <summary>
        ''' Builds the same two A_Haupt joins as the SMTP version, keyed on the given alias, or
        ''' empty text when getSaveInfo is False.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(ByVal tmpPrefixNoPoint As String, ByVal getSaveInfo As Boolean) As String
            Dim tmpStrBld As New StringBuilder

            tmpStrBld.Append(
                If(getSaveInfo,
                   "LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "Neu ON " & tmpPrefixNoPoint & ".NeuHptUserIdKey = " & tmpPrefixNoPoint & "Neu.Hpt_IdKey AND " & tmpPrefixNoPoint & "Neu.LoeschDat IS NULL " &
                   "LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "Ae ON " & tmpPrefixNoPoint & ".AeHptUserIdKey = " & tmpPrefixNoPoint & "Ae.Hpt_IdKey AND " & tmpPrefixNoPoint & "Ae.LoeschDat IS NULL " &
                   "",
                   ""))

            Return tmpStrBld.ToString
        End Function

#Region "Implements ifDbTable"

        ''' <summary>
        ''' The table name matches the MailE_ columns listed by getSqlFieldsString.
        ''' </summary>
        Public ReadOnly Property dbTableName As Object
            Get
                Return "A_MailEmpfang"
            End Get
        End Property

        Public ReadOnly Property dbPrimaryFieldName As Object
            Get
                Return "MailE_IdKey"
            End Get
        End Property

#End Region

        Public Property CheckCertificateRevocation As Boolean Implements Classes.CSMail.Classes.iBaseServerInfo.CheckCertificateRevocation

        ''' <summary>
        ''' Mode has no setter: it is worked out from ReceiptType on every read and changes whenever
        ''' ReceiptType changes.
        ''' </summary>
        Public ReadOnly Property Mode As Classes.CSMail.Classes.enumClientMode Implements Classes.CSMail.Classes.iImapServer.Mode, Classes.CSMail.Classes.iPop3Server.Mode
            Get
                ' ReceiptType None, or any value other than IMAP and POP3, maps to None.
                Select Case Me.ReceiptType
                    Case enumMailReceiptType.IMAP : Return Classes.CSMail.Classes.enumClientMode.Imap
                    Case enumMailReceiptType.POP3 : Return Classes.CSMail.Classes.enumClientMode.Pop3
                    Case Else : Return Classes.CSMail.Classes.enumClientMode.None
                End Select
            End Get
        End Property

    End Class


    ''' <summary>
    ''' Sammel-Klasse für die Eingabewerte eines Newsletters. Will man neue Werte ergänzen, dann bitte hier und nicht bei clsNewsletter, damit die eingebundenen Projekte die nicht gleich alle Werte anpassen müssen.
    ''' </summary>
    Partial Public Class clsDefaultNewsletterInput
        Implements ICloneable

        Public Sending As Boolean
        Public clsCSDate_StartTime As clsCSDate 'Wann Email verschicken
        ''' <summary>
        ''' The field is typed as the base class, so either derived SMTP variant can also be stored
        ''' here.
        ''' </summary>
        Public clsSMTPMailAdjustment As clsSMTPMailAdjustment 'Verwendeter SMTP-Account
        Public DisplaynameRecipient As Int16

        Public AutoCheckOut_Active As Boolean
        Public AutoCheckOut_ConfirmationActive As Boolean
        Public AutoCheckOut_ConfirmationInternMailAddress As String
        Public AutoCheckOut_ServerIP As String
        ''' <summary>
        ''' The port is held as a string, unlike the integer Port of the account classes, and starts
        ''' as empty text.
        ''' </summary>
        Public AutoCheckOut_ServerPort As String

        ''' <summary>
        ''' The constructor creates a new clsCSDate and a default clsSMTPMailAdjustment. Both object
        ''' fields are therefore set after construction, and each instance owns its own account
        ''' object instead of sharing one.
        ''' </summary>
        Public Sub New()
            Me.Sending = False

            Me.clsCSDate_StartTime = New clsCSDate

            Me.clsSMTPMailAdjustment = New clsSMTPMailAdjustment

            Me.DisplaynameRecipient = 0

            Me.AutoCheckOut_Active = False
            Me.AutoCheckOut_ConfirmationActive = False
            Me.AutoCheckOut_ConfirmationInternMailAddress = ""
            Me.AutoCheckOut_ServerIP = ""
            Me.AutoCheckOut_ServerPort = ""

        End Sub

    End Class


End Class
