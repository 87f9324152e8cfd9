' Plain data holders for VoIP settings and records: a device with its server connection data, a
' call record, an audio file with its table mapping, database and server settings, server network
' configuration, ten category flags and an Outlook colour choice. Each Clone method here creates a
' new instance with New and copies the properties one by one. Numbers, dates, enums, GUIDs and
' strings carry over as values. A clsSaveInfo object is cloned through its own Clone method when
' one is present. The copy can be changed without touching the source, except where arrays are
' shared.
Partial Public Class CSStructure

    Partial Public Class clsVoIPDevice
        Implements ICloneable

        Private _StatusText As String
        Private _IP As String
        Private _Port As Integer
        Private _LoginEntryExists As Boolean

        Public Property StatusText As String
            Get
                Return _StatusText
            End Get
            Set(value As String)
                _StatusText = value
            End Set
        End Property

        Public Property IP As String
            Get
                Return _IP
            End Get
            Set(value As String)
                _IP = value
            End Set
        End Property

        Public Property Port As Integer
            Get
                Return _Port
            End Get
            Set(value As Integer)
                _Port = value
            End Set
        End Property

        Public Property LoginEntryExists As Boolean
            Get
                Return _LoginEntryExists
            End Get
            Set(value As Boolean)
                _LoginEntryExists = value
            End Set
        End Property

        ''' <summary>
        ''' Builds the copy with a With block on a fresh instance, copying the identity and status
        ''' fields first and then the server connection fields. Any property left out of this list
        ''' keeps its default value in the copy.
        ''' </summary>
        Public Overloads Function Clone() As Object Implements ICloneable.Clone

            Dim cCopy As New clsVoIPDevice

            With cCopy
                .IdKey = Me.IdKey
                .Username = Me.Username
                .DeviceNumber = Me.DeviceNumber
                .Status = Me.Status

                'Server-Config
                .IP = Me.IP
                .LoginEntryExists = Me.LoginEntryExists
                .Port = Me.Port

                ' StatusText is copied as well, so the display text goes with the copy even though
                ' it sits outside the server-config group.
                .StatusText = Me.StatusText

                ' If returns Object, so CType turns it back into clsSaveInfo. A missing save info
                ' stays Nothing instead of raising an error, and a present one is cloned rather
                ' than shared, so saving one copy does not alter the other's save state.
                .clsSaveInfo = CType(If(Me.clsSaveInfo Is Nothing, Nothing, Me.clsSaveInfo.Clone()), clsSaveInfo)

            End With

            Return cCopy

        End Function


    End Class

    ''' <summary>
    ''' Holds one call record: the line, queue, device and user keys on each side, both numbers, SIP
    ''' tags, a GUID and the start and end times. Most of the keys are nullable, so a missing key
    ''' stays distinct from the key 0.
    ''' </summary>
    Public Class clsVoIPCallEntry
        Implements ICloneable

#Region "Properties"
        Public Property IdKey As Long
        Public Property LineIdKey As Long? ' Leitung über welche der Anruf geführt wird bzw. wurde, kann Leer sein
        Public Property AcdGroupIdKey As Long? ' Queue / ACD Group der Verbindung
        Public Property DeviceIdKey As Long? ' Device welches das Telefonat führt
        Public Property DeviceUserIdKey As Long? ' User was am Device als Telefonat angezeigt wird
        Public property CallerNumber As String ' Anrufendnummer, kann zB auch G-xyz sein (&Number)
        Public Property CalledDeviceIdKey As Long? ' Device wenn Angerufener ein Device ist
        Public Property CalledUserIdKey As Long? ' Angerufener Benutzer
        Public Property CalledAddressIdKey As Long? ' Ziel ist eine Tel.-Nr.
        Public Property CalledNumber As String ' Angrufene Nummer
        Public Property Direction As enumTypeOfCall

        Public Property CallTagFrom As String
        Public Property CallTagTo As String
        Public Property CallTagCallId As String

        Public Property GUID As Guid

        Public Property CallStartTime As Date?
        Public Property CallEndTime As Date?


#End Region

        ''' <summary>
        ''' Not nullable, unlike the call times, so it reads Date.MinValue until it is assigned.
        ''' </summary>
        Public Property LastCheckDate As Date

        ''' <summary>
        ''' Copies all eighteen properties of the class. Every one is a value type, a nullable
        ''' value, an enum or an immutable string, so the copy is fully independent of its source. A
        ''' property added to the class must also be added here, or the copy will silently keep that
        ''' property's default.
        ''' </summary>
        Public Overloads Function Clone() As Object Implements System.ICloneable.Clone
            Return New clsVoIPCallEntry With {.AcdGroupIdKey = Me.AcdGroupIdKey,
                                                .CalledAddressIdKey = Me.CalledAddressIdKey,
                                                .CalledDeviceIdKey = Me.CalledDeviceIdKey,
                                                .CalledNumber = Me.CalledNumber,
                                                .CalledUserIdKey = Me.CalledUserIdKey,
                                                .CallEndTime = Me.CallEndTime,
                                                .CallerNumber = Me.CallerNumber,
                                                    .CallStartTime = Me.CallStartTime,
                                                    .CallTagCallId = Me.CallTagCallId,
                                                    .CallTagFrom = Me.CallTagFrom,
                                                    .CallTagTo = Me.CallTagTo,
                                                .DeviceIdKey = Me.DeviceIdKey,
                                                .DeviceUserIdKey = Me.DeviceUserIdKey,
                                                .Direction = Me.Direction,
                                                .GUID = Me.GUID,
                                                .IdKey = Me.IdKey,
                                                .LineIdKey = Me.LineIdKey,
                                                    .LastCheckDate = Me.LastCheckDate}
        End Function

        ''' <summary>
        ''' Produces a multi-line dump, one "Name : value" line per property, in declaration order,
        ''' with LastCheckDate last. The values are turned into text by the &amp; operator.
        ''' Appending an empty string ends each concatenation and changes nothing.
        ''' </summary>
        Public Overrides Function ToString() As String
            Dim sb As New Text.StringBuilder
            sb.AppendLine("IdKey : " & Me.IdKey & "")
            sb.AppendLine("LineIdKey : " & Me.LineIdKey & "")
            sb.AppendLine("AcdGroupIdKey : " & Me.AcdGroupIdKey & "")
            sb.AppendLine("DeviceIdKey : " & Me.DeviceIdKey & "")
            sb.AppendLine("DeviceUserIdKey : " & Me.DeviceUserIdKey & "")
            sb.AppendLine("CallerNumber : " & Me.CallerNumber & "")
            sb.AppendLine("CalledDeviceIdKey : " & Me.CalledDeviceIdKey & "")
            sb.AppendLine("CalledUserIdKey : " & Me.CalledUserIdKey & "")
            sb.AppendLine("CalledAddressIdKey : " & Me.CalledAddressIdKey & "")
            sb.AppendLine("CalledNumber : " & Me.CalledNumber & "")
            sb.AppendLine("Direction : " & Me.Direction & "")
            sb.AppendLine("CallTagFrom : " & Me.CallTagFrom & "")
            sb.AppendLine("CallTagTo : " & Me.CallTagTo & "")
            sb.AppendLine("CallTagCallId : " & Me.CallTagCallId & "")

            ' Guid is a structure, so ToString is always available here and prints the default
            ' all-zero form when no GUID was assigned.
            sb.AppendLine("GUID : " & Me.GUID.ToString & "")


            sb.AppendLine("CallStartTime : " & Me.CallStartTime & "")
            sb.AppendLine("CallEndTime : " & Me.CallEndTime & "")

            sb.AppendLine("LastCheckDate : " & Me.LastCheckDate & "")

            Return sb.ToString
        End Function

    End Class

    ''' <summary>
    ''' Holds one sound entry with its name, kind and raw bytes, and reports the table and key
    ''' column it is stored under.
    ''' </summary>
    Public Class clsVoIPAudioFile
        Implements ICloneable

        Public Property clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Both mapping properties return fixed strings typed as Object. Every instance therefore
        ''' reports the same table and primary-key column whatever its data.
        ''' </summary>
        Public ReadOnly Property dbTableName As Object
            Get
                Return "A_AcdSoundFile"
            End Get
        End Property

        Public ReadOnly Property dbPrimaryFieldName As Object
            Get
                Return "AcdSnd_IdKey"
            End Get
        End Property

        ''' <summary>
        ''' The defaults make a new entry start with key 0, an empty name and kind 0, while both
        ''' byte arrays stay Nothing until set.
        ''' </summary>
        Public Property IdKey As Long = 0
        Public Property Bezeichnung As String = ""
        Public Property SoundArt As Short = 0

        Public Property SoundData As Byte()
        Public Property SoundIcon As Byte()


        Public Overloads Function Clone() As Object Implements System.ICloneable.Clone

            Dim cCopy As New clsVoIPAudioFile
            With cCopy
                .IdKey = Me.IdKey
                .Bezeichnung = Me.Bezeichnung
                .SoundArt = Me.SoundArt
                ' Assigning an array copies only the reference, so the clone and the source point
                ' at the same sound and icon bytes. Writing into an element of one is visible in
                ' the other, whereas assigning a new array to either property is not.
                .SoundData = Me.SoundData
                .SoundIcon = Me.SoundIcon
                .clsSaveInfo = CType(If(Me.clsSaveInfo Is Nothing, Nothing, Me.clsSaveInfo.Clone()), clsSaveInfo)
            End With

            Return cCopy

        End Function
    End Class

    ''' <summary>
    ''' Marked Serializable, so a serializer that honours the attribute writes every property,
    ''' Password included. Serializing needs the clsSaveInfo value, when set, to be serializable
    ''' too.
    ''' </summary>
    <Serializable()>
    Public Class clsVoIPServerSettings
        Implements ICloneable

        Public Property DatabaseServerAddress As String
        Public Property Username As String
        Public Property Password As String
        Public Property DatabaseName As String
        Public Property VoIPServerAddress As String
        Public Property CountryPreDial As String
        Public Property ExchangeLinePreDial As String
        Public Property LastRouterAddress As String
        Public Property IsConfigured As Boolean
        Public Property UseRouterAddress As Boolean

        Public Property clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Copies the ten settings, including the router-address flag and the pre-dial strings, and
        ''' clones the save info the same way as the other classes.
        ''' </summary>
        Public Overloads Function Clone() As Object Implements ICloneable.Clone

            Dim cCopy As New clsVoIPServerSettings

            With cCopy
                .DatabaseName = DatabaseName
                .DatabaseServerAddress = DatabaseServerAddress
                .IsConfigured = IsConfigured
                .Password = Password
                .Username = Username
                .VoIPServerAddress = VoIPServerAddress
                .LastRouterAddress = LastRouterAddress
                .CountryPreDial = CountryPreDial
                .ExchangeLinePreDial = ExchangeLinePreDial
                .UseRouterAddress = UseRouterAddress
                .clsSaveInfo = CType(If(Me.clsSaveInfo Is Nothing, Nothing, Me.clsSaveInfo.Clone()), clsSaveInfo)
            End With

            Return cCopy

        End Function

    End Class

    ''' <summary>
    ''' Groups the internal and external server addresses and SIP ports with the provisioning, STUN
    ''' and proxy endpoints. Ports are plain Integers with no range check, and an unset port reads
    ''' 0.
    ''' </summary>
    Class clsVoIPServerConfigSettings
        Implements ICloneable

        Public Property InternalVoIPServerAddress As String
        Public Property ExternalVoIPServerAddress As String
        Public Property ProvisioningServerAddress As String
        Public Property STUNServerAddress As String
        Public Property ProxyServerAddress As String
        Public Property InternalSIPPort As Integer
        Public Property ExternalSIPPort As Integer
        Public Property STUNPort As Integer
        Public Property ProvisioningServerPort As Integer
        Public Property CtiExternPrefix As String

        Public Property clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Copies each address and port one to one. A setting added to this class has to be added
        ''' to this list to survive cloning.
        ''' </summary>
        Public Overloads Function Clone() As Object Implements ICloneable.Clone

            Dim cCopy As New clsVoIPServerConfigSettings

            With cCopy
                .InternalVoIPServerAddress = InternalVoIPServerAddress
                .ExternalVoIPServerAddress = ExternalVoIPServerAddress
                .ProvisioningServerAddress = ProvisioningServerAddress
                .STUNServerAddress = STUNServerAddress
                .ProxyServerAddress = ProxyServerAddress
                .InternalSIPPort = InternalSIPPort
                .ExternalSIPPort = ExternalSIPPort
                .STUNPort = STUNPort
                .ProvisioningServerPort = ProvisioningServerPort
                .CtiExternPrefix = CtiExternPrefix
                .clsSaveInfo = CType(If(Me.clsSaveInfo Is Nothing, Nothing, Me.clsSaveInfo.Clone()), clsSaveInfo)
            End With

            Return cCopy

        End Function
    End Class

    ''' <summary>
    ''' Ten independent on/off flags kept as public fields, all False on a new instance.
    ''' </summary>
    Class clsMORECategorySelection
        Public Category1 As Boolean = False
        Public Category2 As Boolean = False
        Public Category3 As Boolean = False
        Public Category4 As Boolean = False
        Public Category5 As Boolean = False
        Public Category6 As Boolean = False
        Public Category7 As Boolean = False
        Public Category8 As Boolean = False
        Public Category9 As Boolean = False
        Public Category10 As Boolean = False

        Public ReadOnly Property CategoryActiveSelet As Boolean
            Get
                ' True as soon as any flag is set. For example, only Category7 True gives True,
                ' and all ten False gives False. Or on Booleans evaluates every operand, which
                ' makes no difference here because reading fields has no side effects.
                Return (Category1 Or Category2 Or Category3 Or Category4 Or Category5 Or _
                        Category6 Or Category7 Or Category8 Or Category9 Or Category10)
            End Get
        End Property


    End Class

    Partial Class clsOutlookColors
        Implements System.ICloneable

#Region "PublicVariable"
        Public OutlookColors As enumOutlookColors = enumOutlookColors.Keine
#End Region

        ''' <summary>
        ''' The constructor sets the same value as the field initializer, so a new instance always
        ''' starts at Keine.
        ''' </summary>
        Public Sub New()
            OutlookColors = enumOutlookColors.Keine
        End Sub

    End Class

End Class
