Option Explicit On
Option Strict On
Option Infer Off

Imports System.ComponentModel
Imports System.Drawing
Imports System.Net.Mail

Imports System.Text
Imports Newtonsoft.Json
Imports System.Runtime.CompilerServices
Imports System.Reflection

Partial Public Class CSStructure
    Partial Public Class clsTicketSubText
        Implements ICloneable

        ''' <summary>
        ''' The clone starts from a new instance, and every field is copied explicitly. A field
        ''' added to the class but not copied here keeps its default value in the clone.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim retValue As New clsTicketSubText

            retValue.IdKey = IdKey
            retValue.TicketId = TicketId
            ' clsCSDate_Created, clsCSDate_Send and clsBriefcase are cloned without a Nothing
            ' check, so all three must be set before Clone is called, or a
            ' NullReferenceException is thrown. Only clsSaveInfo may be Nothing.
            retValue.clsCSDate_Created = CType(clsCSDate_Created.Clone, clsCSDate)
            retValue.Text = Text
            retValue.isExternText = isExternText
            retValue.clsCSDate_Send = CType(clsCSDate_Send.Clone, clsCSDate)
            retValue.ErrorText = ErrorText
            retValue.enumTicketState = enumTicketState
            retValue.clsBriefcase = CType(clsBriefcase.Clone, clsBriefcase)
            retValue.CountBriefCase = CountBriefCase
            ' The If operator yields Object, so CType brings it back to clsSaveInfo. When
            ' clsSaveInfo is Nothing, the copy stays Nothing instead of throwing.
            retValue.clsSaveInfo = CType(If(clsSaveInfo IsNot Nothing, clsSaveInfo.Clone, Nothing), clsSaveInfo)

            Return retValue
        End Function

        ''' <summary>
        ''' Each entry, including the last one, ends with ", ", so the caller must append at
        ''' least one more column or trim the trailing comma before the FROM clause. For
        ''' example, prefix "T" gives "T.TckSubTxt_IdKey AS [T.TckSubTxt_IdKey], ". The brackets
        ''' keep the dot inside the alias, so result columns are read by names like
        ''' "T.TckSubTxt_IdKey". Prefix is inserted into the SQL text as it is, so it must be a
        ''' valid table alias.
        ''' </summary>
        Public Shared Function getSqlFieldsString(prefix As String) As String
            Dim retStr As New StringBuilder

            retStr.Append(prefix & ".TckSubTxt_IdKey AS [" & prefix & ".TckSubTxt_IdKey], ")
            retStr.Append(prefix & ".TckSubTxt_TckIdKey AS [" & prefix & ".TckSubTxt_TckIdKey], ")
            retStr.Append(prefix & ".TckSubTxt_Datum AS [" & prefix & ".TckSubTxt_Datum], ")
            retStr.Append(prefix & ".TckSubTxt_Memo AS [" & prefix & ".TckSubTxt_Memo], ")
            retStr.Append(prefix & ".TckSubTxt_Extern AS [" & prefix & ".TckSubTxt_Extern], ")
            retStr.Append(prefix & ".TckSubTxt_Versendet AS [" & prefix & ".TckSubTxt_Versendet], ")
            retStr.Append(prefix & ".TckSubTxt_FehlerText AS [" & prefix & ".TckSubTxt_FehlerText], ")

            Return retStr.ToString
        End Function

        Public Shared Function getSqlBlockFieldsString(prefix As String, getSaveInfo As Boolean) As String
            Dim retStr As New StringBuilder

            ' The plain field list comes first so the block keeps the same column order as
            ' getSqlFieldsString, followed by CountDocument and then the optional save-info
            ' fields.
            retStr.Append(getSqlFieldsString(prefix))

            ' The subquery names the alias TckSubTxt directly instead of using prefix, so the
            ' outer query must expose the sub-text table under the alias TckSubTxt whatever
            ' prefix is passed. Only documents whose LoeschDat is NULL are counted, and the
            ' count is 0 when none match.
            retStr.Append("( SELECT COUNT(HptAktDat_IdKey) FROM C_HauptAktenkofferDatei WHERE HptAktDat_TckSubTxtIdKey = TckSubTxt.TckSubTxt_IdKey AND LoeschDat IS NULL ) AS CountDocument, ")

            ' When getSaveInfo is False, the string still ends with the ", " after
            ' CountDocument.
            retStr.Append(If(getSaveInfo, clsSaveInfo.getSqlFieldsString(prefix), ""))

            Return retStr.ToString
        End Function

        Public Shared Function getSqlBlockJoinString(prefix As String, getSaveInfo As Boolean) As String
            Dim retStr As New StringBuilder
            ' This adds the aliases prefix & "Neu" and prefix & "Ae" only when getSaveInfo is
            ' True, and returns an empty string otherwise. For prefix "T", rows from A_Haupt
            ' join as TNeu on T.NeuHptUserIdKey and as TAe on T.AeHptUserIdKey. LEFT JOIN
            ' keeps the sub-text row when the user is missing or deleted, in which case those
            ' columns are NULL.
            retStr.Append(If(getSaveInfo, "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL " &
         "LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ", ""))

            Return retStr.ToString
        End Function

        ''' <summary>
        ''' The value is declared as Object although it is always a String, so callers need a
        ''' cast to use it as text under Option Strict.
        ''' </summary>
        Public ReadOnly Property dbTableName As Object
            Get
                Return "D_TicketSubText"
            End Get
        End Property

        ''' <summary>
        ''' This is declared as Object like dbTableName, and the value is always the String
        ''' "TckSubTxt_IdKey".
        ''' </summary>
        Public ReadOnly Property dbPrimaryFieldName As Object
            Get
                Return "TckSubTxt_IdKey"
            End Get
        End Property

    End Class




    ''' <summary>
    ''' 'Statistik pro Besucher
    ''' </summary>
    Public Class clsShopStatisticEntry

        Public Property IdKey As Long = -1
        Public Property AdressIdKey As Long? = Nothing
        Public Property SID As String = ""
        Public Property VisitTime As clsCSDate = Nothing
        Public Property SearchTerm As String = ""
        Public Property ShopPageType As Integer = -1
        Public Property BrowserInfo As String = ""
        Public Property Ip As String = ""
        Public Property ArticleList_Index As Integer = 1
        Public Property ArticleList_Counter As Integer = 10

        Public Property MaterialGroupSubMaterialGroup_IdKey As Long? = Nothing
        Public Property Article_IdKey As Long? = Nothing

        '' 27.09.2021
        Public Property Main_IdKey As Long? = Nothing

        '' 19.09.2022
        Public Property ShopNumber As Long = 1

    End Class




    ''' <summary>
    ''' Represents one sip agent (caller) for the telephone system (Auerswald-system)
    ''' </summary>
    Public Class clsSIPAcdAgent
        Implements ICloneable

        Public Property MainIdKey As Long
        Public Property UserName As String
        Public Property AcdAdmin As Boolean
        Public Property UserState As CSStructure.enumCti_AcdUserState
        Public Property UserStatePointInTime As Date?
        Public Property UserStateConnectedPhoneCallIdKey As Long
        Public Property UserImage As Bitmap
        Public Property ComputerIdKey As Long
        Public Property ComputerName As String
        Public Property ServerTapiDeviceID As Long
        Public Property DirectDial As String
        Public Property RequestedAt As Date?
        Public Property VoIPDeviceList As List(Of clsVoIPDevice)

        Public Sub New()

        End Sub

        Public Function Clone() As Object Implements ICloneable.Clone
            ' This is a shallow copy. UserImage and VoIPDeviceList are reference types copied
            ' by reference, so the clone and the original share the same Bitmap and the same
            ' list. Adding a device or disposing the image through one of them affects the
            ' other.
            Return New clsSIPAcdAgent With {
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
                .RequestedAt = RequestedAt,
                .VoIPDeviceList = VoIPDeviceList
            }
        End Function

    End Class



    ''' <summary>
    ''' Represents a Automatic Call Distribution (ACD) call between a calling and a called party
    ''' </summary>
    Public Class clsAcdAnruf
        Implements ICloneable

        Property IdKey As Long

        Property TypeOfCall As CSStructure.enumCti_TypeOfCall


        Property CallingParty_AddrIdKey As Long
        Property CallingParty_Number As String

        Property CalledParty_AcdGroupIdKey As Long
        Property CalledParty_Number As String

        Property CreateTimeCall As Date

        Property StartTimeCall As Date?
        Property EndTimeCall As Date?

        Property RelatedEventIdKey As Long

        Property PLCI As Long

        Public Sub New()
            Me.IdKey = 0

            Me.TypeOfCall = CSStructure.enumCti_TypeOfCall.Unknown

            Me.CallingParty_AddrIdKey = 0
            Me.CallingParty_Number = ""

            Me.CalledParty_AcdGroupIdKey = 0
            Me.CalledParty_Number = ""

            ' Date.Now.Date drops the time of day, so the default is local midnight of the
            ' creation day. A call created at 14:35 gets 00:00 of that day until a real time
            ' is assigned.
            Me.CreateTimeCall = Date.Now.Date

            ' Nothing here means the call has not started or ended yet, which is different
            ' from a default Date value.
            Me.StartTimeCall = Nothing
            Me.EndTimeCall = Nothing

            Me.RelatedEventIdKey = 0

            Me.PLCI = 0
        End Sub

        'Represents a phone or acd call 
        'AcdAnruf = automatic call distribution call
        'E_AcdAnruf is the database table where these calls are stored
        Public ReadOnly Property dbTableName As Object
            Get
                Return "E_AcdAnruf"
            End Get
        End Property

        Public ReadOnly Property dbPrimaryFieldName As Object
            Get
                Return "AcdAnruf_IdKey"
            End Get
        End Property

        Public Function Clone() As Object Implements ICloneable.Clone
            ' Every property is a value type, a nullable value type or a String, so the clone
            ' shares no mutable state with the original.
            Return New clsAcdAnruf With {
                .IdKey = IdKey,
                .CalledParty_AcdGroupIdKey = CalledParty_AcdGroupIdKey,
                .CalledParty_Number = CalledParty_Number,
                .CallingParty_AddrIdKey = CallingParty_AddrIdKey,
                .CallingParty_Number = CallingParty_Number,
                .CreateTimeCall = CreateTimeCall,
                .EndTimeCall = EndTimeCall,
                .PLCI = PLCI,
                .RelatedEventIdKey = RelatedEventIdKey,
                .StartTimeCall = StartTimeCall,
                .TypeOfCall = TypeOfCall
            }
        End Function
    End Class

    ''' <summary>
    ''' This holds the connection data for one device: name, password, number, IP address and
    ''' port. Clone copies every field, including Password.
    ''' </summary>
    Public Class clsConnectedDevice
        Implements ICloneable

        Public Name As String = ""
        Public Password As String = ""

        Public Number As String = ""

        Public IP As String = ""

        Public Port As Integer = 0

        Public Property clsSaveInfo As clsSaveInfo

        Public Function Clone() As Object Implements ICloneable.Clone
            Dim retValue As New clsConnectedDevice
            retValue.Name = Name
            retValue.IP = IP
            retValue.Port = Port
            retValue.Password = Password
            retValue.Number = Number
            ' SaveInfo is cloned, or stays Nothing when it is not set. The string fields are
            ' immutable, so sharing them is enough for an independent copy.
            retValue.clsSaveInfo = CType(If(clsSaveInfo IsNot Nothing, clsSaveInfo.Clone, Nothing), clsSaveInfo)

            Return retValue
        End Function

    End Class

    ''' <summary>
    ''' Represents a server-side voip call via a tapi device
    ''' </summary>
    Public Class clsCtiServerVoIPCall
        Implements ICloneable

        ''' <summary>
        ''' SaveInfo
        ''' </summary>
        Public Property clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' ID Key of VoIPCallServer in database
        ''' </summary>
        Public IdKey As Long


        ''' <summary>
        ''' ID of the tapi device
        ''' </summary>
        Public DeviceID As Long

        ''' <summary>
        ''' Call Handle
        ''' </summary>
        Public Handle As Long

        ''' <summary>
        ''' Call ID 
        ''' </summary>
        Public CallID As Long

        ''' <summary>
        ''' time of the call
        ''' </summary>
        Public CreateTime As Date

        ''' <summary>
        ''' time of the start of call
        ''' </summary>
        Public StartTime As Date?

        ''' <summary>
        ''' time of the end of call
        ''' </summary>
        Public EndTime As Date?

        ''' <summary>
        ''' Call direction
        ''' </summary>
        Public CallDirection As CSStructure.TapiCallDirection

        ''' <summary>
        ''' Call type
        ''' </summary>
        Public CallType As CSStructure.TapiCallType

        ''' <summary>
        '''Calling device ID
        ''' </summary>
        Public CallingDeviceID As Long

        ''' <summary>
        ''' Calling party number
        ''' </summary>
        Public CallingNr As String

        ''' <summary>
        ''' Calling party type 
        ''' </summary>
        Public CallingPartnerType As CSStructure.TapiCallPartnerType

        ''' <summary>
        ''' Calling party Main Idkey 
        ''' </summary>
        Public CallingMainIdKey As Long

        ''' <summary>
        ''' Calling party Address Idkey
        ''' </summary>
        Public CallingAddressIdKey As Long

        ''' <summary>
        ''' Called Device ID
        ''' </summary>
        Public CalledDeviceID As Long

        ''' <summary>
        ''' Called party number
        ''' </summary>
        Public CalledNr As String

        ''' <summary>
        ''' Called party type 
        ''' </summary>
        Public CalledPartnerType As CSStructure.TapiCallPartnerType

        ''' <summary>
        ''' Called party Main Idkey 
        ''' </summary>
        Public CalledMainIdKey As Long

        ''' <summary>
        ''' Called party Address Idkey
        ''' </summary>
        Public CalledAddressIdKey As Long

        ''' <summary>
        ''' Call is on hold
        ''' </summary>
        Public OnHold As Boolean

        ''' <summary>
        ''' id of the related call
        ''' </summary>
        Public AcdCallID As Long?

        ''' <summary>
        ''' Call ended ? Call could have ended, yet when being added missing ended information is updated. This info is needed to decide whether the call is to be deleted, should it remain on the server
        ''' </summary>
        Public EndedValid As Boolean

        ''' <summary>
        ''' Own Ringback Idkey
        ''' </summary>
        Public OwnRingbackIdKey As Long?

        ''' <summary>
        ''' Own Transfer Idkey
        ''' </summary>
        Public OwnTransferIdKey As Long?


        ''' <summary>
        ''' Foreign Ringback Idkey
        ''' </summary>
        Public ForeignRingbackIdKey As Long?

        ''' <summary>
        ''' Foreign Transfer Idkey
        ''' </summary>
        Public ForeignTransferIdKey As Long?

        'Represents a phone call
        'VoIPKonto = voip account 
        'B_VoIPKonto is the database table where these calls are stored
        Public ReadOnly Property dbTableName As Object
            Get
                Return "B_VoIPKonto"
            End Get
        End Property

        Public ReadOnly Property dbPrimaryFieldName As Object
            Get
                Return "VKto_IdKey"
            End Get
        End Property

        ''' <summary>
        ''' Apart from clsSaveInfo, every field is a value type, a nullable value or a String,
        ''' so this copy is fully independent. A new field added to the class must also be added
        ''' here, or the clone will keep its default value.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim retval As New clsCtiServerVoIPCall

            retval.IdKey = Me.IdKey
            retval.DeviceID = Me.DeviceID
            retval.Handle = Me.Handle
            retval.CallID = Me.CallID
            retval.CreateTime = Me.CreateTime

            retval.AcdCallID = Me.AcdCallID

            retval.CallDirection = Me.CallDirection

            retval.CalledAddressIdKey = Me.CalledAddressIdKey
            retval.CalledDeviceID = Me.CalledDeviceID
            retval.CalledMainIdKey = Me.CalledMainIdKey
            retval.CalledNr = Me.CalledNr
            retval.CalledPartnerType = Me.CalledPartnerType

            retval.CallingAddressIdKey = Me.CallingAddressIdKey
            retval.CallingDeviceID = Me.CallingDeviceID
            retval.CallingMainIdKey = Me.CallingMainIdKey
            retval.CallingNr = Me.CallingNr
            retval.CallingPartnerType = Me.CallingPartnerType

            retval.CallType = Me.CallType

            retval.EndedValid = Me.EndedValid
            retval.EndTime = Me.EndTime

            ' SaveInfo is cloned rather than shared, so editing the copy's save data leaves
            ' the original unchanged. A Nothing value stays Nothing.
            retval.clsSaveInfo = CType(If(Me.clsSaveInfo IsNot Nothing, Me.clsSaveInfo.Clone, Nothing), clsSaveInfo)

            retval.ForeignRingbackIdKey = Me.ForeignRingbackIdKey
            retval.ForeignTransferIdKey = Me.ForeignTransferIdKey
            retval.OnHold = Me.OnHold
            retval.OwnRingbackIdKey = Me.OwnRingbackIdKey
            retval.OwnTransferIdKey = Me.OwnTransferIdKey
            retval.StartTime = Me.StartTime

            Return retval
        End Function

    End Class ' end of class clsCtiServerVoIPCall


    ''' <summary>
    ''' Represents a client-side voip device
    ''' </summary>
    Partial Public Class clsVoIPDevice
        Implements ICloneable
        ''' <summary>
        ''' SaveInfo
        ''' </summary>
        Public Property clsSaveInfo As clsSaveInfo

        'Represents a voip device linked to the voip account
        'VoIPKonto = voip account
        'C_VoIPKontoSubLogin is the database table where these devices are stored
        Public ReadOnly Property dbTableName As Object
            Get
                Return "C_VoIPKontoSubLogin"
            End Get
        End Property

        Public ReadOnly Property dbPrimaryFieldName As Object
            Get
                Return "VKtoSL_IdKey"
            End Get
        End Property

        Public Property IdKey As Long = 0

        ''' <summary>
        ''' represents the username eg sip1000
        ''' </summary>
        Public Property Username As String = ""

        ''' <summary>
        ''' represents the device number eg 1500
        ''' </summary>
        Public Property DeviceNumber As String = ""

        ''' <summary>
        ''' device status eg online, offline, login, not authorized
        ''' </summary>
        Public Property Status As CSStructure.DeviceStatus = DeviceStatus.Offline

    End Class

End Class
