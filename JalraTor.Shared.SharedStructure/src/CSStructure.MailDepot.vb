' Data holders for stored mails and newsletters: a stored mail with its sender details, recipient
' rows, per-recipient replacement values, and a yearly commission record, all nested in the
' partial class CSStructure. The classes with a Clone copy plain values directly and call Clone on
' nested objects, so a copy can be changed without touching the source. Several classes also build
' SQL select lists in which every column is aliased as a bracketed "prefix.column" name, and
' expose their table and key column names. Option Strict Off lets the Object results of Clone be
' assigned to typed fields, and lets the untyped name properties be read, without explicit casts.
Option Strict Off
Option Explicit On
Imports JalraTor.Shared.Databases
Imports JalraTor.Classes.CSMail
Imports JalraTor.Classes.UI.CSGrid
Imports JalraTor.Classes.CSDocument
Imports System.IO.Compression
Imports JalraTor.FS.Serialization.JSon
Imports System.Drawing
Imports System.ComponentModel
Imports JalraTor.Shared.Extensions
Imports JalraTor.Shared.JsonStructure

Partial Public Class CSStructure

#Region "Stammdaten"

    ''' <summary>
    ''' One recipient row of a stored newsletter, kept in table B_NewsletterAblageAdressen; the key
    ''' fields below start at -1 until a value is assigned.
    ''' </summary>
    Public Class clsNewsletterAddressDepot
        Implements ICloneable

        Public IdKey As Int64 = -1
        Public NewsletterIdKey As Int64 = -1
        Public CommunicationIdKey As Int64 = -1
        Public MainIdKey As Int64 = -1
        Public DisplayNameRecipient As String = ""
        Public AddressIdKey As Int64 = -1
        Public EMail As String = ""
        Public Customer_Number As String = ""
        Public Customer_DebitorNumber As String = ""
        Public Customer_Other1 As String = ""
        Public Customer_Other2 As String = ""
        Public Customer_Other3 As String = ""
        Public Customer_OnlineAccess As Boolean = False
        Public Customer_OnlinePassword As String = ""
        Public Customer_OnlineEMail As String = ""

        ''' <summary>
        ''' Each instance gets its own personalized output and sent date, so Clone can call Clone on
        ''' both without checking for Nothing while they keep these initial values.
        ''' </summary>
        Public clsPersonalizedOutput As New clsPersonalizedOutput

        Public clsCSDate_Sent As New clsCSDate

        Public Status As enumStatus
        ''' <summary>
        ''' Unlike the other strings here, ErrorText defaults to Nothing rather than "", so readers
        ''' must allow for Nothing as well as empty.
        ''' </summary>
        Public ErrorText As String = Nothing

#Region "Clone"

        ''' <summary>
        ''' Strings, numbers, booleans and the enum are copied directly, and strings cannot be
        ''' changed in place, so sharing them is harmless; the personalized output and the sent date
        ''' are cloned, so changing them on the copy leaves the source untouched.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone

            Dim tmp_clsNewsletterAddressDepot As New clsNewsletterAddressDepot
            tmp_clsNewsletterAddressDepot.IdKey = IdKey
            tmp_clsNewsletterAddressDepot.NewsletterIdKey = NewsletterIdKey
            tmp_clsNewsletterAddressDepot.CommunicationIdKey = CommunicationIdKey
            tmp_clsNewsletterAddressDepot.MainIdKey = MainIdKey
            tmp_clsNewsletterAddressDepot.DisplayNameRecipient = DisplayNameRecipient
            tmp_clsNewsletterAddressDepot.AddressIdKey = AddressIdKey
            tmp_clsNewsletterAddressDepot.EMail = EMail
            tmp_clsNewsletterAddressDepot.Customer_Number = Customer_Number
            tmp_clsNewsletterAddressDepot.Customer_DebitorNumber = Customer_DebitorNumber
            tmp_clsNewsletterAddressDepot.Customer_Other1 = Customer_Other1
            tmp_clsNewsletterAddressDepot.Customer_Other2 = Customer_Other2
            tmp_clsNewsletterAddressDepot.Customer_Other3 = Customer_Other3
            tmp_clsNewsletterAddressDepot.Customer_OnlineAccess = Customer_OnlineAccess
            tmp_clsNewsletterAddressDepot.Customer_OnlinePassword = Customer_OnlinePassword
            tmp_clsNewsletterAddressDepot.Customer_OnlineEMail = Customer_OnlineEMail
            ' Both calls require these fields to be non-Nothing; no null check is done here,
            ' unlike the clsSaveInfo copy in clsMediaLicenceProvision.
            tmp_clsNewsletterAddressDepot.clsPersonalizedOutput = clsPersonalizedOutput.Clone
            tmp_clsNewsletterAddressDepot.clsCSDate_Sent = clsCSDate_Sent.Clone
            tmp_clsNewsletterAddressDepot.Status = Status
            tmp_clsNewsletterAddressDepot.ErrorText = ErrorText

            Return tmp_clsNewsletterAddressDepot
        End Function

#End Region

#Region "Static Functions"
        ''' <summary>
        ''' Builds the select list for the newsletter address table under the alias given by the
        ''' prefix. Each column is aliased with the prefix inside brackets, so for prefix "NA" the
        ''' first entry is "NA.NltAblgAdr_IdKey AS [NA.NltAblgAdr_IdKey], ". This keeps columns from
        ''' different joined tables apart by qualified name. Every entry ends with ", ", so the
        ''' result always ends with a separator that the caller must follow with more columns or
        ''' remove.
        ''' </summary>
        Public Shared Function getSqlFieldsString(ByVal tmpPrefixNoPoint As String) As String

            Dim strSqlFields As String = ""
            strSqlFields &= tmpPrefixNoPoint & ".NltAblgAdr_IdKey AS [" & tmpPrefixNoPoint & ".NltAblgAdr_IdKey], "
            strSqlFields &= tmpPrefixNoPoint & ".NltAblgAdr_NltAblgIdKey AS [" & tmpPrefixNoPoint & ".NltAblgAdr_NltAblgIdKey], "
            strSqlFields &= tmpPrefixNoPoint & ".NltAblgAdr_HptIdKey AS [" & tmpPrefixNoPoint & ".NltAblgAdr_HptIdKey], "
            strSqlFields &= tmpPrefixNoPoint & ".NltAblgAdr_AdrIdKey AS [" & tmpPrefixNoPoint & ".NltAblgAdr_AdrIdKey], "
            strSqlFields &= tmpPrefixNoPoint & ".NltAblgAdr_KomIdKey AS [" & tmpPrefixNoPoint & ".NltAblgAdr_KomIdKey], "
            strSqlFields &= tmpPrefixNoPoint & ".NltAblgAdr_Name AS [" & tmpPrefixNoPoint & ".NltAblgAdr_Name], "
            strSqlFields &= tmpPrefixNoPoint & ".NltAblgAdr_EMail AS [" & tmpPrefixNoPoint & ".NltAblgAdr_EMail], "
            strSqlFields &= tmpPrefixNoPoint & ".NltAblgAdr_GesendetAm AS [" & tmpPrefixNoPoint & ".NltAblgAdr_GesendetAm], "
            strSqlFields &= tmpPrefixNoPoint & ".NltAblgAdr_FehlerText AS [" & tmpPrefixNoPoint & ".NltAblgAdr_FehlerText], "

            ' The columns from here on have no matching field in this class, so filling anything
            ' from them happens outside this class.
            strSqlFields &= tmpPrefixNoPoint & ".NltAblgAdr_Ap_Anrede AS [" & tmpPrefixNoPoint & ".NltAblgAdr_Ap_Anrede], "
            strSqlFields &= tmpPrefixNoPoint & ".NltAblgAdr_Ap_Titel AS [" & tmpPrefixNoPoint & ".NltAblgAdr_Ap_Titel], "
            strSqlFields &= tmpPrefixNoPoint & ".NltAblgAdr_Ap_Vorname AS [" & tmpPrefixNoPoint & ".NltAblgAdr_Ap_Vorname], "
            strSqlFields &= tmpPrefixNoPoint & ".NltAblgAdr_Ap_Nachname AS [" & tmpPrefixNoPoint & ".NltAblgAdr_Ap_Nachname], "
            strSqlFields &= tmpPrefixNoPoint & ".NltAblgAdr_Ap_BriefAnrede AS [" & tmpPrefixNoPoint & ".NltAblgAdr_Ap_BriefAnrede], "
            strSqlFields &= tmpPrefixNoPoint & ".NltAblgAdr_F_Firma1 AS [" & tmpPrefixNoPoint & ".NltAblgAdr_F_Firma1], "
            strSqlFields &= tmpPrefixNoPoint & ".NltAblgAdr_F_Firma2 AS [" & tmpPrefixNoPoint & ".NltAblgAdr_F_Firma2], "
            strSqlFields &= tmpPrefixNoPoint & ".NltAblgAdr_F_Firma3 AS [" & tmpPrefixNoPoint & ".NltAblgAdr_F_Firma3], "
            strSqlFields &= tmpPrefixNoPoint & ".NltAblgAdr_F_StrasseNrZ AS [" & tmpPrefixNoPoint & ".NltAblgAdr_F_StrasseNrZ], "
            strSqlFields &= tmpPrefixNoPoint & ".NltAblgAdr_F_PLZ AS [" & tmpPrefixNoPoint & ".NltAblgAdr_F_PLZ], "
            strSqlFields &= tmpPrefixNoPoint & ".NltAblgAdr_F_Ort AS [" & tmpPrefixNoPoint & ".NltAblgAdr_F_Ort], "
            strSqlFields &= tmpPrefixNoPoint & ".NltAblgAdr_Phone AS [" & tmpPrefixNoPoint & ".NltAblgAdr_Phone], "
            strSqlFields &= tmpPrefixNoPoint & ".NltAblgAdr_Fax AS [" & tmpPrefixNoPoint & ".NltAblgAdr_Fax], "
            strSqlFields &= tmpPrefixNoPoint & ".NltAblgAdr_Internet AS [" & tmpPrefixNoPoint & ".NltAblgAdr_Internet], "
            strSqlFields &= tmpPrefixNoPoint & ".NltAblgAdr_Mail AS [" & tmpPrefixNoPoint & ".NltAblgAdr_Mail], "
            strSqlFields &= tmpPrefixNoPoint & ".NltAblgAdr_Kd_KdNr AS [" & tmpPrefixNoPoint & ".NltAblgAdr_Kd_KdNr], "
            strSqlFields &= tmpPrefixNoPoint & ".NltAblgAdr_Kd_DebitorNr AS [" & tmpPrefixNoPoint & ".NltAblgAdr_Kd_DebitorNr], "
            strSqlFields &= tmpPrefixNoPoint & ".NltAblgAdr_Kd_Sonstiges1 AS [" & tmpPrefixNoPoint & ".NltAblgAdr_Kd_Sonstiges1], "
            strSqlFields &= tmpPrefixNoPoint & ".NltAblgAdr_Kd_Sonstiges2 AS [" & tmpPrefixNoPoint & ".NltAblgAdr_Kd_Sonstiges2], "
            strSqlFields &= tmpPrefixNoPoint & ".NltAblgAdr_Kd_Sonstiges3 AS [" & tmpPrefixNoPoint & ".NltAblgAdr_Kd_Sonstiges3], "
            strSqlFields &= tmpPrefixNoPoint & ".NltAblgAdr_Kd_OnlineZugang AS [" & tmpPrefixNoPoint & ".NltAblgAdr_Kd_OnlineZugang], "
            strSqlFields &= tmpPrefixNoPoint & ".NltAblgAdr_Kd_OnlinePasswort AS [" & tmpPrefixNoPoint & ".NltAblgAdr_Kd_OnlinePasswort], "
            strSqlFields &= tmpPrefixNoPoint & ".NltAblgAdr_Kd_OnlineMail AS [" & tmpPrefixNoPoint & ".NltAblgAdr_Kd_OnlineMail], "

            Return strSqlFields

        End Function

        ''' <summary>
        ''' Uses the function name as its result variable; the save-info columns are appended under
        ''' the same prefix, which works because the base list already ends with ", ".
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(ByVal tmpPrefixNoPoint As String, ByVal getSaveInfo As Boolean) As String
            getSqlBlockFieldsString = getSqlFieldsString(tmpPrefixNoPoint)
            If getSaveInfo Then getSqlBlockFieldsString &= clsSaveInfo.getSqlFieldsString(tmpPrefixNoPoint)
        End Function

#End Region

#Region "Properties"
        ''' <summary>
        ''' Declared without As, so the property returns Object; it is an instance member, so a
        ''' caller needs an object even though the value never changes.
        ''' </summary>
        Public ReadOnly Property dbTableName()
            Get
                Return "B_NewsletterAblageAdressen"
            End Get
        End Property

        Public ReadOnly Property dbPrimaryFieldName()
            Get
                Return "NltAblgAdr_IdKey"
            End Get
        End Property
#End Region

    End Class

    ''' <summary>
    ''' Groups one stored mail with its recipient rows and its file entries; the two arrays start as
    ''' Nothing until assigned.
    ''' </summary>
    Public Class clsMail
        Implements ICloneable

        Property IsReplaced As Boolean = False

        Public clsMailDepot As New clsMailDepot
        Public clsMailAddressDepot() As clsMailAddressDepot
        Public clsBriefcaseFile() As clsBriefcaseFile

#Region "Clone"
        ''' <summary>
        ''' The copy starts with IsReplaced at its default False whatever the source holds, because
        ''' only the three members below are copied.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone

            Dim tmp_clsMail As New clsMail
            ' clsMailDepot is cloned deeply here, but the arrays below are copied differently.
            tmp_clsMail.clsMailDepot = clsMailDepot.Clone

            ' Array.Clone makes a shallow copy: the new array holds the same clsMailAddressDepot
            ' objects, so changing a recipient through the copy also changes it in the source,
            ' while replacing an array slot does not. The ?. operator yields Nothing when the
            ' array is Nothing.
            tmp_clsMail.clsMailAddressDepot = clsMailAddressDepot?.Clone

            tmp_clsMail.clsBriefcaseFile = clsBriefcaseFile?.Clone

            Return tmp_clsMail
        End Function

#End Region

    End Class

    ''' <summary>
    ''' Pairs one stored mail with one recipient row; both start as new instances, and Clone copies
    ''' each one in depth.
    ''' </summary>
    Public Class clsMailDepotAddress
        Implements ICloneable

        Public clsMailDepot As New clsMailDepot
        Public clsMailAddressDepot As New clsMailAddressDepot

#Region "Clone"
        Public Function Clone() As Object Implements System.ICloneable.Clone

            Dim tmp_clsMailDepotAddress As New clsMailDepotAddress
            tmp_clsMailDepotAddress.clsMailDepot = clsMailDepot.Clone
            tmp_clsMailDepotAddress.clsMailAddressDepot = clsMailAddressDepot.Clone

            Return tmp_clsMailDepotAddress
        End Function

#End Region

    End Class

    ''' <summary>
    ''' A stored mail, kept in table B_MailAblage: its title and text, its source, priority and
    ''' filter, dates, and the sending user's contact and signature details.
    ''' </summary>
    Public Class clsMailDepot
        Implements ICloneable

        Public IdKey As Int64 = -1
        Public clsMain_User As New clsMain
        Public Source As enumMailSource = enumMailSource.None
        Public Title As String = ""
        Public IsHtmlText As Boolean = False
        Public Text As String = ""
        Public clsCSDate_AdjustedAt As New clsCSDate
        Public clsCSDate_StartFrom As New clsCSDate
        Public User_Salutation As String = ""
        Public User_Title As String = ""
        Public User_Firstname As String = ""
        Public User_Lastname As String = ""
        Public User_Phone As String = ""
        Public User_Fax As String = ""
        Public User_Mail As String = ""
        Public User_SignatureTag As String = ""
        Public TestMail As Boolean = False
        Property OriginatorDeliveryReportRequested As Boolean = False
        Public Priority As enumMailPriority = enumMailPriority.Normal
        Public Filter As enumMailFilter = enumMailFilter.None
        Public MailCopy_Event As Boolean = False
        Public MailCopy_EventTypeIdKey As Int64 = -1

#Region "Clone"
        ''' <summary>
        ''' Every field is copied; the user object and both dates are cloned, so the copy shares no
        ''' changeable object with the source.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim tmp_clsMailDepot As New clsMailDepot
            tmp_clsMailDepot.IdKey = IdKey
            tmp_clsMailDepot.clsMain_User = clsMain_User.Clone
            tmp_clsMailDepot.Source = Source
            tmp_clsMailDepot.Title = Title
            tmp_clsMailDepot.IsHtmlText = IsHtmlText
            tmp_clsMailDepot.Text = Text
            tmp_clsMailDepot.clsCSDate_AdjustedAt = clsCSDate_AdjustedAt.Clone
            tmp_clsMailDepot.clsCSDate_StartFrom = clsCSDate_StartFrom.Clone
            tmp_clsMailDepot.User_Salutation = User_Salutation
            tmp_clsMailDepot.User_Title = User_Title
            tmp_clsMailDepot.User_Firstname = User_Firstname
            tmp_clsMailDepot.User_Lastname = User_Lastname
            tmp_clsMailDepot.User_Phone = User_Phone
            tmp_clsMailDepot.User_Fax = User_Fax
            tmp_clsMailDepot.User_Mail = User_Mail
            tmp_clsMailDepot.User_SignatureTag = User_SignatureTag
            tmp_clsMailDepot.TestMail = TestMail
            tmp_clsMailDepot.OriginatorDeliveryReportRequested = OriginatorDeliveryReportRequested
            tmp_clsMailDepot.Priority = Priority
            tmp_clsMailDepot.Filter = Filter
            tmp_clsMailDepot.MailCopy_Event = MailCopy_Event
            tmp_clsMailDepot.MailCopy_EventTypeIdKey = MailCopy_EventTypeIdKey

            Return tmp_clsMailDepot
        End Function
#End Region

        Public ReadOnly Property dbTableName()
            Get
                Return "B_MailAblage"
            End Get
        End Property

        Public ReadOnly Property dbPrimaryFieldName()
            Get
                Return "MailAblg_IdKey"
            End Get
        End Property

    End Class

    ''' <summary>
    ''' One typed replacement value that belongs to a recipient row, kept in table
    ''' D_MailAblageVariablen; ValueType says which kind of value Value holds.
    ''' </summary>
    Public Class clsMailAddressDepotReplace
        Implements ICloneable

        Public Property IdKey As Int64 = -1
        Public Property MailAdr_IdKey As Int64 = -1
        Public Property Value As String
        Public Property ValueType As enumReplaceValue = enumReplaceValue.None

        Public ReadOnly Property dbTableName()
            Get
                Return "D_MailAblageVariablen"
            End Get
        End Property

        Public ReadOnly Property dbPrimaryFieldName()
            Get
                Return "MailAblgVari_IdKey"
            End Get
        End Property

        Public Sub New()

        End Sub
        ''' <summary>
        ''' The parameters have the same names as the properties, so Me is needed to reach the
        ''' properties; the keys keep their -1 defaults.
        ''' </summary>
        Public Sub New(ByVal ValueType As enumReplaceValue, ByVal Value As String)
            Me.Value = Value
            Me.ValueType = ValueType
        End Sub

        ''' <summary>
        ''' Uses the enum name and the raw value, so New(enumReplaceValue.None, "abc").ToString()
        ''' gives "None - abc"; a Nothing Value gives "None - ".
        ''' </summary>
        Public Overrides Function ToString() As String
            Return $"{ValueType} - {Value}"
        End Function

        ''' <summary>
        ''' Only Value and ValueType are copied; IdKey and MailAdr_IdKey keep their -1 defaults in
        ''' the copy, so the copy carries no keys from the source.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim clonedrep As New clsMailAddressDepotReplace
            clonedrep.Value = Value
            clonedrep.ValueType = ValueType
            Return clonedrep
        End Function
    End Class

    ''' <summary>
    ''' A recipient row of a stored mail, kept in table C_MailAblageAdressen; it also implements
    ''' iSmtpMailAddress, so it can be passed wherever that interface is expected, supplying
    ''' MailAddress and DisplayName.
    ''' </summary>
    Public Class clsMailAddressDepot
        Implements ICloneable
        Implements JalraTor.Classes.CSMail.Classes.iSmtpMailAddress

        Public IdKey As Int64 = -1
        Public MailDepotIdKey As Int64 = -1
        Public CommunicationIdKey As Int64 = -1
        Public MainIdKey As Int64 = -1
        Public DisplayNameRecipient As String = ""
        Public AddressIdKey As Int64 = -1
        Public Property ContactPersonIdKey As Int64 = -1
        Public Property MailAddress As String = "" Implements JalraTor.Classes.CSMail.Classes.iSmtpMailAddress.MailAddress
        Public Property CombineSendType As enumCombineSendType = enumCombineSendType.None
        ''' <summary>
        ''' Private, so DisplayName can be reached from outside only through the iSmtpMailAddress
        ''' interface; Clone can copy it because it runs inside the class.
        ''' </summary>
        Private Property DisplayName As String Implements JalraTor.Classes.CSMail.Classes.iSmtpMailAddress.DisplayName
        ''' <summary>
        ''' Starts as Nothing rather than an empty list, so code that reads it must check for
        ''' Nothing first.
        ''' </summary>
        Public Property AdditonalToAdresses As List(Of String)

        Public clsPersonalizedOutput As New clsPersonalizedOutput
        ''' <summary>
        ''' Created empty for each instance; Clone relies on this by adding cloned items to the new
        ''' object's own empty list.
        ''' </summary>
        Public clsMailAddressDepotReplace As New List(Of clsMailAddressDepotReplace)

        Public clsCSDate_Sent As New clsCSDate

        Public Status As enumStatus
        Public ErrorText As String = Nothing

#Region "Clone"

        Public Function Clone() As Object Implements System.ICloneable.Clone

            Dim tmp_clsMailAddressDepot As New clsMailAddressDepot
            tmp_clsMailAddressDepot.IdKey = IdKey
            tmp_clsMailAddressDepot.MailDepotIdKey = MailDepotIdKey
            tmp_clsMailAddressDepot.CommunicationIdKey = CommunicationIdKey
            tmp_clsMailAddressDepot.MainIdKey = MainIdKey
            tmp_clsMailAddressDepot.DisplayNameRecipient = DisplayNameRecipient
            tmp_clsMailAddressDepot.AddressIdKey = AddressIdKey
            tmp_clsMailAddressDepot.ContactPersonIdKey = ContactPersonIdKey
            tmp_clsMailAddressDepot.MailAddress = MailAddress
            tmp_clsMailAddressDepot.CombineSendType = CombineSendType
            tmp_clsMailAddressDepot.DisplayName = DisplayName
            ' A new list is built so that adding or removing addresses on the copy does not affect
            ' the source; the strings themselves are shared, which is harmless because strings
            ' cannot change.
            tmp_clsMailAddressDepot.AdditonalToAdresses = If(AdditonalToAdresses IsNot Nothing, New List(Of String)(AdditonalToAdresses), Nothing)
            tmp_clsMailAddressDepot.clsPersonalizedOutput = clsPersonalizedOutput.Clone
            tmp_clsMailAddressDepot.clsCSDate_Sent = clsCSDate_Sent.Clone
            tmp_clsMailAddressDepot.Status = Status
            tmp_clsMailAddressDepot.ErrorText = ErrorText
            ' If the source list is Nothing, the copy's list is also set to Nothing instead of
            ' keeping its empty initial list, so the copy matches the source. Otherwise each
            ' replacement is cloned into the copy's list, and those clones drop their keys as
            ' described on clsMailAddressDepotReplace.Clone.
            If clsMailAddressDepotReplace IsNot Nothing Then
                For Each tmpReplace As clsMailAddressDepotReplace In clsMailAddressDepotReplace
                    tmp_clsMailAddressDepot.clsMailAddressDepotReplace.Add(tmpReplace.Clone)
                Next
            Else
                tmp_clsMailAddressDepot.clsMailAddressDepotReplace = Nothing
            End If

            Return tmp_clsMailAddressDepot
        End Function
#End Region

#Region "Static Functions"
        ''' <summary>
        ''' Ten columns of the mail address table, each aliased with the bracketed "prefix.column"
        ''' name and each followed by ", "; the result therefore ends with a separator.
        ''' </summary>
        Public Shared Function getSqlFieldsString(ByVal tmpPrefixNoPoint As String) As String

            Dim strSqlFields As String = ""
            strSqlFields &= tmpPrefixNoPoint & ".MailAblgAdr_IdKey AS [" & tmpPrefixNoPoint & ".MailAblgAdr_IdKey], "
            strSqlFields &= tmpPrefixNoPoint & ".MailAblgAdr_MailAblgIdKey AS [" & tmpPrefixNoPoint & ".MailAblgAdr_MailAblgIdKey], "
            strSqlFields &= tmpPrefixNoPoint & ".MailAblgAdr_HptIdKey AS [" & tmpPrefixNoPoint & ".MailAblgAdr_HptIdKey], "
            strSqlFields &= tmpPrefixNoPoint & ".MailAblgAdr_AdrIdKey AS [" & tmpPrefixNoPoint & ".MailAblgAdr_AdrIdKey], "
            strSqlFields &= tmpPrefixNoPoint & ".MailAblgAdr_AdrIdKey_AP AS [" & tmpPrefixNoPoint & ".MailAblgAdr_AdrIdKey_AP], "
            strSqlFields &= tmpPrefixNoPoint & ".MailAblgAdr_KomIdKey AS [" & tmpPrefixNoPoint & ".MailAblgAdr_KomIdKey], "
            strSqlFields &= tmpPrefixNoPoint & ".MailAblgAdr_Name AS [" & tmpPrefixNoPoint & ".MailAblgAdr_Name], "
            strSqlFields &= tmpPrefixNoPoint & ".MailAblgAdr_EMail AS [" & tmpPrefixNoPoint & ".MailAblgAdr_EMail], "
            strSqlFields &= tmpPrefixNoPoint & ".MailAblgAdr_GesendetAm AS [" & tmpPrefixNoPoint & ".MailAblgAdr_GesendetAm], "
            strSqlFields &= tmpPrefixNoPoint & ".MailAblgAdr_FehlerText AS [" & tmpPrefixNoPoint & ".MailAblgAdr_FehlerText], "

            Return strSqlFields

        End Function

        ''' <summary>
        ''' The same pattern as the newsletter version: the base columns, then the save-info columns
        ''' under the same prefix when getSaveInfo is True.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(ByVal tmpPrefixNoPoint As String, ByVal getSaveInfo As Boolean) As String
            getSqlBlockFieldsString = getSqlFieldsString(tmpPrefixNoPoint)
            If getSaveInfo Then getSqlBlockFieldsString &= clsSaveInfo.getSqlFieldsString(tmpPrefixNoPoint)
        End Function

#End Region

#Region "Properties"
        Public ReadOnly Property dbTableName()
            Get
                Return "C_MailAblageAdressen"
            End Get
        End Property

        Public ReadOnly Property dbPrimaryFieldName()
            Get
                Return "MailAblgAdr_IdKey"
            End Get
        End Property
#End Region

    End Class

#End Region

#Region "COMMUNICATION"
    ''' <summary>
    ''' Commission rates for the first year, the second year and the years after that, with a
    ''' payment practice and a billing mode, kept in table B_MediaProvision.
    ''' </summary>
    Public Class clsMediaLicenceProvision
        Implements ICloneable

        Public IdKey As Int64 = -1

        Public clsPaymentPractice As New clsPaymentPractice

        Public BillingMode As enumBillingMode = enumBillingMode.None

        Public Provision_FirstYear As Decimal = 0D
        Public Provision_SecondYear As Decimal = 0D
        Public Provision_FollowingYears As Decimal = 0D

        ''' <summary>
        ''' Not created on construction, so it can be Nothing; Clone checks for this before calling
        ''' Clone on it.
        ''' </summary>
        Public clsSaveInfo As clsSaveInfo

#Region "Clone"

        Public Function Clone() As Object Implements System.ICloneable.Clone

            Dim tmp_clsMediaLicenceProvision As New clsMediaLicenceProvision
            tmp_clsMediaLicenceProvision.IdKey = IdKey
            tmp_clsMediaLicenceProvision.clsPaymentPractice = clsPaymentPractice.Clone
            tmp_clsMediaLicenceProvision.BillingMode = BillingMode
            tmp_clsMediaLicenceProvision.Provision_FirstYear = Provision_FirstYear
            tmp_clsMediaLicenceProvision.Provision_SecondYear = Provision_SecondYear
            tmp_clsMediaLicenceProvision.Provision_FollowingYears = Provision_FollowingYears

            tmp_clsMediaLicenceProvision.clsSaveInfo = If(clsSaveInfo IsNot Nothing, clsSaveInfo.Clone, Nothing)

            Return tmp_clsMediaLicenceProvision

        End Function

#End Region

#Region "Static Functions"
        ''' <summary>
        ''' Six columns under the given prefix, collected with a StringBuilder; like the other
        ''' builders, every entry ends with ", ".
        ''' </summary>
        Public Shared Function getSqlFieldsString(ByVal prefix As String) As String
            Dim sql As New System.Text.StringBuilder

            sql.Append(prefix & ".MP_IdKey AS [" & prefix & ".MP_IdKey], ")
            sql.Append(prefix & ".MP_ZArtIdKey AS [" & prefix & ".MP_ZArtIdKey], ")
            sql.Append(prefix & ".Mp_RechnungStellung AS [" & prefix & ".Mp_RechnungStellung], ")
            sql.Append(prefix & ".MP_ProvJahr1 AS [" & prefix & ".MP_ProvJahr1], ")
            sql.Append(prefix & ".MP_ProvJahr2 AS [" & prefix & ".MP_ProvJahr2], ")
            sql.Append(prefix & ".MP_ProvJahr3 AS [" & prefix & ".MP_ProvJahr3], ")

            Return sql.ToString
        End Function

        ''' <summary>
        ''' The payment practice columns use the alias prefix &amp; "ZArt", which is the alias that
        ''' getSqlBlockJoinString gives the joined A_ZahlungArt table. Both must therefore be called
        ''' with the same prefix: for "MP" the fields name "MPZArt" and the join declares
        ''' "A_ZahlungArt AS MPZArt".
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(ByVal prefix As String, ByVal getSaveInfo As Boolean) As String
            Dim sql As New System.Text.StringBuilder

            sql.Append(getSqlFieldsString(prefix))
            sql.Append(clsPaymentPractice.getSqlFieldsString(prefix & "ZArt"))

            sql.Append(If(getSaveInfo, clsSaveInfo.getSqlFieldsString(prefix), ""))

            Return sql.ToString
        End Function

        ''' <summary>
        ''' Gives the joins that the block select list needs; the prefix must be the alias of the
        ''' B_MediaProvision table in the surrounding query.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(ByVal tmpPrefixNoPoint As String, ByVal getSaveInfo As Boolean) As String
            Dim sql As New System.Text.StringBuilder

            ' LEFT JOIN keeps the commission row when it has no payment practice; a payment row
            ' whose LoeschDat is set does not match, so its columns come back as NULL rather than
            ' the row being dropped.
            sql.Append("LEFT JOIN A_ZahlungArt AS " & tmpPrefixNoPoint & "ZArt ON " & tmpPrefixNoPoint & ".MP_ZArtIdKey = " & tmpPrefixNoPoint & "ZArt.ZArt_IdKey AND " & tmpPrefixNoPoint & "ZArt.LoeschDat IS NULL ")
            ' With getSaveInfo, A_Haupt is joined twice, as prefix & "Neu" on NeuHptUserIdKey and
            ' as prefix & "Ae" on AeHptUserIdKey, each also skipping rows whose LoeschDat is set;
            ' without it the join list adds nothing.
            sql.Append(If(getSaveInfo, "LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "Neu ON " & tmpPrefixNoPoint & ".NeuHptUserIdKey = " & tmpPrefixNoPoint & "Neu.Hpt_IdKey AND " & tmpPrefixNoPoint & "Neu.LoeschDat IS NULL " & "LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "Ae ON " & tmpPrefixNoPoint & ".AeHptUserIdKey = " & tmpPrefixNoPoint & "Ae.Hpt_IdKey AND " & tmpPrefixNoPoint & "Ae.LoeschDat IS NULL ", ""))

            Return sql.ToString
        End Function

#End Region

#Region "Properties"
        Public ReadOnly Property dbTableName()
            Get
                Return "B_MediaProvision"
            End Get
        End Property

        Public ReadOnly Property dbPrimaryFieldName()
            Get
                Return "MP_IdKey"
            End Get
        End Property
#End Region

    End Class
#End Region

    Partial Public Class clsVoIPConnection
        Implements ICloneable, iTableSettings

        ''' <summary>
        ''' As in the other classes here, the key starts at -1 and the two text settings start as
        ''' empty strings.
        ''' </summary>
        Public Property IdKey As Int64 = -1
        Public Property Description As String = ""
        Public Property Server As String = ""

    End Class

End Class
