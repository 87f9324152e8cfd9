' Defines three VoIP records nested in CSStructure: a provider connection, an account that points
' to a connection and an assigned user, and a phone configuration that points to an account. Each
' record has a Clone and shared builders for SQL text. The builders nest: the phone
' configuration's join adds the account's complete join, which adds the connection's join and the
' user's join. Nested aliases are made by adding "VKto", "VAnAn" or "HptUser" to the caller's
' prefix. The field builders follow the same nesting, so a caller must pass one prefix to both the
' field and the join builders for the aliases to line up.
Imports System
Imports System.Xml.Serialization
Imports System.Text
Imports System.Drawing

Imports Newtonsoft
Imports Newtonsoft.Json

Imports CSMail

Partial Public Class CSStructure


#Region "Shared Interfaces"


#End Region


#Region "Shared Classes"

#Region "VoIP"


    Partial Public Class clsVoIPConnection
        Implements ICloneable, iTableSettings

        ''' <summary>
        ''' Backing fields for plain get/set properties; setting a value runs no validation,
        ''' trimming or conversion.
        ''' </summary>
        Private _Proxy As String
        Private _STUN As String
        ''' <summary>
        ''' Stored and cloned as is, with no range check, so zero or negative values pass through
        ''' unchanged.
        ''' </summary>
        Private _Timeout As Long
        Private _UserName As String
        Private _Password As String
        Private _PhoneNumber As String
        Private _PhoneNumberMaster As String
        Private _PhoneNumberBlockFrom As String
        Private _PhoneNumberBlockTo As String
        ''' <summary>
        ''' May be Nothing; Clone and the save-info SQL parts both treat it as optional.
        ''' </summary>
        Private _clsSaveInfo As clsSaveInfo
        ''' <summary>
        ''' Raw bytes; assigning a Byte() copies only the reference, so a clone shares this array
        ''' with its source.
        ''' </summary>
        Private _Icon As Byte()

        Public Property Proxy As String
            Get
                Return _Proxy
            End Get
            Set(value As String)
                _Proxy = value
            End Set
        End Property

        Public Property STUN As String
            Get
                Return _STUN
            End Get
            Set(value As String)
                _STUN = value
            End Set
        End Property

        Public Property Timeout As Long
            Get
                Return _Timeout
            End Get
            Set(value As Long)
                _Timeout = value
            End Set
        End Property

        Public Property UserName As String
            Get
                Return _UserName
            End Get
            Set(value As String)
                _UserName = value
            End Set
        End Property

        Public Property Password As String
            Get
                Return _Password
            End Get
            Set(value As String)
                _Password = value
            End Set
        End Property

        Public Property PhoneNumber As String
            Get
                Return _PhoneNumber
            End Get
            Set(value As String)
                _PhoneNumber = value
            End Set
        End Property

        Public Property PhoneNumberMaster As String
            Get
                Return _PhoneNumberMaster
            End Get
            Set(value As String)
                _PhoneNumberMaster = value
            End Set
        End Property

        Public Property PhoneNumberBlockFrom As String
            Get
                Return _PhoneNumberBlockFrom
            End Get
            Set(value As String)
                _PhoneNumberBlockFrom = value
            End Set
        End Property

        Public Property PhoneNumberBlockTo As String
            Get
                Return _PhoneNumberBlockTo
            End Get
            Set(value As String)
                _PhoneNumberBlockTo = value
            End Set
        End Property

        ''' <summary>
        ''' Holds save metadata; when Nothing, Clone leaves the copy's value as Nothing rather than
        ''' failing.
        ''' </summary>
        Public Property clsSaveInfo As clsSaveInfo
            Get
                Return _clsSaveInfo
            End Get
            Set(value As clsSaveInfo)
                _clsSaveInfo = value
            End Set
        End Property


        Public Property Icon As Byte()
            Get
                Return _Icon
            End Get
            Set(value As Byte())
                _Icon = value
            End Set
        End Property

#Region "ICloneable Support"
        ''' <summary>
        ''' Copies every value into a new instance; strings are immutable, so sharing them is
        ''' harmless, but Icon stays the same array in both objects and clsSaveInfo gets its own
        ''' copy through its Clone.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim ret = New clsVoIPConnection

            ret.IdKey = Me.IdKey
            ret.Description = Me.Description
            ret.Server = Me.Server
            ret.Proxy = Me.Proxy
            ret.STUN = Me.STUN
            ret.Timeout = Me.Timeout
            ret.UserName = Me.UserName
            ret.Password = Me.Password
            ret.PhoneNumber = Me.PhoneNumber

            ret.PhoneNumberMaster = Me.PhoneNumberMaster
            ret.PhoneNumberBlockFrom = Me.PhoneNumberBlockFrom
            ret.PhoneNumberBlockTo = Me.PhoneNumberBlockTo

            ret.Icon = Me.Icon

            ' The ?. operator yields Nothing when there is no save info, so a connection without
            ' one can still be cloned.
            ret.clsSaveInfo = Me.clsSaveInfo?.Clone

            Return ret

        End Function
#End Region

#Region "Shared Asp Sql Functions"


        ''' <summary>
        ''' Returns a select-list fragment in which each column is aliased as the bracketed text
        ''' "prefix.Column"; with prefix "t1" the first entry reads "t1.VAnAn_IdKey As
        ''' [t1.VAnAn_IdKey], ", so readers can find values by their prefixed name.
        ''' </summary>
        Public Shared Function getSqlFieldsString(ByVal prefix As String) As String
            Dim result = New StringBuilder

            result.Append(prefix & ".VAnAn_IdKey As [" & prefix & ".VAnAn_IdKey], ")
            result.Append(prefix & ".VAnAn_Bezeichnung As [" & prefix & ".VAnAn_Bezeichnung], ")

            result.Append(prefix & ".VAnAn_Server As [" & prefix & ".VAnAn_Server], ")
            result.Append(prefix & ".VAnAn_Proxi As [" & prefix & ".VAnAn_Proxi], ")
            result.Append(prefix & ".VAnAn_Stun As [" & prefix & ".VAnAn_Stun], ")
            result.Append(prefix & ".VAnAn_Timeout As [" & prefix & ".VAnAn_Timeout], ")
            result.Append(prefix & ".VAnAn_Benutzername As [" & prefix & ".VAnAn_Benutzername], ")
            result.Append(prefix & ".VAnAn_Passwort As [" & prefix & ".VAnAn_Passwort], ")
            result.Append(prefix & ".VAnAn_Rufnummer As [" & prefix & ".VAnAn_Rufnummer], ")
            result.Append(prefix & ".VAnAn_RufnummerStamm As [" & prefix & ".VAnAn_RufnummerStamm], ")
            result.Append(prefix & ".VAnAn_RufnummerBlockVon As [" & prefix & ".VAnAn_RufnummerBlockVon], ")
            result.Append(prefix & ".VAnAn_RufnummerBlockBis As [" & prefix & ".VAnAn_RufnummerBlockBis], ")

            ' The list ends with ", ", and callers concatenate further fragments directly onto it,
            ' so whoever ends the select list has to deal with that trailing comma.
            result.Append(prefix & ".VAnAn_Icon As [" & prefix & ".VAnAn_Icon], ")

            Return result.ToString
        End Function

        ''' <summary>
        ''' Own columns plus, when getSaveInfo is True, the save-info columns under the same prefix;
        ''' these columns only resolve if the matching join string was built with getSaveInfo True
        ''' as well.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(ByVal prefix As String,
                                                        ByVal getSaveInfo As Boolean) As String
            Dim result = New StringBuilder

            result.Append(getSqlFieldsString(prefix))

            result.Append(If(getSaveInfo, clsSaveInfo.getSqlFieldsString(prefix), ""))

            Return result.ToString
        End Function

        ''' <summary>
        ''' Builds a LEFT JOIN keyed on a column expression supplied by the caller; for prefix
        ''' "kVAnAn" and source "k.VKto_VAnAnIdKey" it yields "LEFT JOIN A_VoIPAnbieterAnschluss AS
        ''' kVAnAn ON k.VKto_VAnAnIdKey = kVAnAn.VAnAn_IdKey AND kVAnAn.LoeschDat IS NULL ".
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(ByVal prefix As String,
                                                              ByVal tmpSourceIdField As String,
                                                              ByVal getSaveInfo As Boolean) As String
            Dim result = New StringBuilder

            result.Append("LEFT JOIN A_VoIPAnbieterAnschluss" & " AS " & prefix & " ON ")
            result.Append(tmpSourceIdField & " = " & prefix & ".VAnAn_IdKey" & " AND ")
            ' The deleted-row test sits in the ON clause, not in WHERE, so a missing or deleted
            ' connection gives NULL columns and keeps the outer row.
            result.Append(prefix & ".LoeschDat IS NULL ")
            ' Secondary joins go after this one because they refer to the alias it defines.
            result.Append(getSqlBlockJoinString(prefix, getSaveInfo))

            Return result.ToString
        End Function

        ''' <summary>
        ''' Returns an empty string when getSaveInfo is False; otherwise it joins A_Haupt twice, as
        ''' prefix &amp; "Neu" on NeuHptUserIdKey and as prefix &amp; "Ae" on AeHptUserIdKey, so
        ''' prefix "c" gives aliases cNeu and cAe, each limited to rows that are not deleted.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(ByVal prefix As String,
                                                      ByVal getSaveInfo As Boolean) As String
            Dim result = New StringBuilder

            result.Append(If(getSaveInfo, "LEFT JOIN A_Haupt" & " AS " & prefix & "Neu" & " ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL " _
                              & "LEFT JOIN A_Haupt" & " AS " & prefix & "Ae" & " ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae" & ".Hpt_IdKey AND " & prefix & "Ae" & ".LoeschDat IS NULL ", ""))

            Return result.ToString
        End Function

#End Region

#Region "Database interface functions (iTableSettings)"

        ''' <summary>
        ''' Must name the same table and key column that getSqlBlockCompleteJoinString uses in its
        ''' join.
        ''' </summary>
        Public ReadOnly Property TableName As String Implements iTableSettings.TableName
            Get
                Return "A_VoIPAnbieterAnschluss"
            End Get
        End Property

        Public ReadOnly Property PrimaryFieldName As String Implements iTableSettings.PrimaryFieldName
            Get
                Return "VAnAn_IdKey"
            End Get
        End Property

#End Region

    End Class

    ''' <summary>
    ''' Account record: IdKey starts at -1 and the strings start empty, and both nested objects are
    ''' created at construction so that Clone can call Clone on them without a null check.
    ''' </summary>
    Public Class clsVoIPAccount
        Implements ICloneable

        Public Property IdKey As Long = -1

        ''' <summary>
        ''' Each new account gets its own connection instance; if a caller assigns Nothing here,
        ''' Clone throws when it reaches this member.
        ''' </summary>
        Public Property clsVoIPConnection As New clsVoIPConnection

        Public Property Name As String = ""
        Public Property Password As String = ""
        Public Property PasswordResume As String = ""
        Public Property PhoneNumber As String = ""

        Public Property enumVoIPAccountType As enumVoIPAccountType = enumVoIPAccountType.None

        Public Property clsVoIPAssignedUser As New clsMain ' User der dem Account zugeordnet ist

        Public Property clsSaveInfo As clsSaveInfo

        Public Property Icon As Byte()

#Region "ICloneable Support"
        ''' <summary>
        ''' Deep-copies the nested connection and assigned user through their own Clone, copies save
        ''' info only when present, and leaves Icon as an array shared with the source.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim ret = New clsVoIPAccount

            ret.IdKey = Me.IdKey

            ' Clone returns Object, and this assignment converts it back to the property's type
            ' implicitly.
            ret.clsVoIPConnection = Me.clsVoIPConnection.Clone

            ret.Name = Me.Name
            ret.Password = Me.Password
            ret.PasswordResume = Me.PasswordResume
            ret.PhoneNumber = Me.PhoneNumber
            ret.enumVoIPAccountType = Me.enumVoIPAccountType
            ret.clsVoIPAssignedUser = Me.clsVoIPAssignedUser.Clone

            ret.Icon = Me.Icon

            ret.clsSaveInfo = Me.clsSaveInfo?.Clone

            Return ret

        End Function
#End Region

#Region "Shared Asp Sql Functions"

        ''' <summary>
        ''' The two foreign keys VKto_VAnAnIdKey and VKto_HptIdKey are the columns that
        ''' getSqlBlockJoinString joins on, so renaming either one has to be done in both places.
        ''' </summary>
        Public Shared Function getSqlFieldsString(ByVal prefix As String) As String
            Dim result = New StringBuilder

            result.Append(prefix & ".VKto_IdKey As [" & prefix & ".VKto_IdKey], ")
            result.Append(prefix & ".VKto_VAnAnIdKey As [" & prefix & ".VKto_VAnAnIdKey], ")
            result.Append(prefix & ".VKto_Name As [" & prefix & ".VKto_Name], ")
            result.Append(prefix & ".VKto_Passwort As [" & prefix & ".VKto_Passwort], ")
            result.Append(prefix & ".VKto_Rufnummer As [" & prefix & ".VKto_Rufnummer], ")
            result.Append(prefix & ".VKto_HptIdKey As [" & prefix & ".VKto_HptIdKey], ")
            result.Append(prefix & ".VKto_VKtoArt As [" & prefix & ".VKto_VKtoArt], ")

            result.Append(prefix & ".VKto_Icon As [" & prefix & ".VKto_Icon], ")

            Return result.ToString
        End Function
        ''' <summary>
        ''' Combines three column groups; for prefix "k" it selects from aliases k, kVAnAn and
        ''' kHptUser, and these suffixes must match the aliases built in getSqlBlockJoinString.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(prefix As String,
                                                        getSaveInfo As Boolean) As String
            Dim result = New StringBuilder

            result.Append(getSqlFieldsString(prefix))
            ' The nested connection's columns come without save info, matching the False passed
            ' when its join is built.
            result.Append(clsVoIPConnection.getSqlBlockFieldsString(prefix & "VAnAn", False))
            ' The enumAddressIdentifier.None and seven False arguments here match the ones passed
            ' to clsMain's join builder below, which keeps the selected user columns and the joins
            ' in step.
            result.Append(clsMain.getSqlBlockFieldsString(prefix & "HptUser",
                                                             enumAddressIdentifier.None,
                                                             False,
                                                             False,
                                                             False,
                                                             False,
                                                             False,
                                                             False,
                                                             False))
            ' Save-info columns use the account's own prefix, which matches the Neu/Ae joins added
            ' at the end of getSqlBlockJoinString.
            result.Append(If(getSaveInfo, clsSaveInfo.getSqlFieldsString(prefix), ""))

            Return result.ToString
        End Function

        ''' <summary>
        ''' Same shape as the connection's complete join, but for B_VoIPKonto keyed on VKto_IdKey,
        ''' with deleted rows filtered inside the ON clause.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(prefix As String,
                                                              tmpSourceIdField As String,
                                                              getSaveInfo As Boolean) As String
            Dim result = New StringBuilder

            result.Append("LEFT JOIN B_VoIPKonto" & " AS " & prefix & " ON ")
            result.Append(tmpSourceIdField & " = " & prefix & ".VKto_IdKey AND ")
            result.Append(prefix & ".LoeschDat IS NULL ")
            result.Append(getSqlBlockJoinString(prefix, getSaveInfo))

            Return result.ToString
        End Function
        ''' <summary>
        ''' The nested joins use columns of alias prefix (VKto_VAnAnIdKey, VKto_HptIdKey), so this
        ''' text only works after the join that defines prefix; for prefix "k" the first join reads
        ''' "ON k.VKto_VAnAnIdKey = kVAnAn.VAnAn_IdKey".
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(prefix As String,
                                                      getSaveInfo As Boolean) As String
            Dim result = New StringBuilder

            result.Append(clsVoIPConnection.getSqlBlockCompleteJoinString(prefix & "VAnAn",
                                                                          prefix & ".VKto_VAnAnIdKey",
                                                                          False))
            result.Append(clsMain.getSqlBlockCompleteJoinString(prefix & "HptUser",
                                                                 prefix & ".VKto_HptIdKey",
                                                                 enumAddressIdentifier.None,
                                                                 False,
                                                                 False,
                                                                 False,
                                                                 False,
                                                                 False,
                                                                 False,
                                                                 False))
            ' The same Neu/Ae join text appears in the other two classes' join builders, so
            ' changing that alias scheme means changing it in all three and in the save-info field
            ' list.
            result.Append(If(getSaveInfo,
                             "LEFT JOIN A_Haupt" & " AS " & prefix & "Neu" & " ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL " _
                             & "LEFT JOIN A_Haupt" & " AS " & prefix & "Ae" & " ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae" & ".Hpt_IdKey AND " & prefix & "Ae" & ".LoeschDat IS NULL ", ""))

            Return result.ToString
        End Function
#End Region

#Region "Database interface functions (iTableSettings)"

        ''' <summary>
        ''' Untyped read-only properties, so they return Object; this class implements only
        ''' ICloneable, and the values match the table and key column in its complete join.
        ''' </summary>
        Public ReadOnly Property dbTableName
            Get
                Return "B_VoIPKonto"
            End Get
        End Property

        Public ReadOnly Property dbPrimaryFieldName
            Get
                Return "VKto_IdKey"
            End Get
        End Property

#End Region

    End Class

    ''' <summary>
    ''' Phone configuration that holds an account; IdKey starts at -1, and the account is created at
    ''' construction because Clone calls its Clone without a null check.
    ''' </summary>
    Public Class clsVoIPPhoneConfig
        Implements ICloneable

        Public Property IdKey As Long = -1

        Public Property clsVoIPAccount As New clsVoIPAccount

        Public Property MacAddress As String = ""
        Public Property PhoneBookURL As String = ""
        Public Property enumVoIPPhoneDeviceType As enumVoIPPhoneDeviceType = enumVoIPPhoneDeviceType.None

        ''' <summary>
        ''' Nullable colours, so Nothing means no colour is stored, which differs from a black or
        ''' transparent value.
        ''' </summary>
        Public Property DesignBgColor_Top As Color?
        Public Property DesignFontColor_Top As Color?
        Public Property DesignBgColor_Bottom As Color?
        Public Property DesignFontColor_Bottom As Color?
        Public Property DesignBgColor_Block As Color?
        Public Property DesignFontColor_Block As Color?

        Public Property Picture As Byte()
        Public Property Icon As Byte()

        ''' <summary>
        ''' Public fields, not properties; Clone copies the keyboard configurations one by one, but
        ''' the Long array is shared by reference between source and copy.
        ''' </summary>
        Public clsVoIPKeyboardConfig As clsVoIPKeyboardConfig()
        Public VoIPKeyboardConfigKilled As Long() = Nothing

        Public Property clsSaveInfo As clsSaveInfo

#Region "ICloneable Support"
        ''' <summary>
        ''' Deep-copies the account, save info and keyboard configurations, and shares Picture, Icon
        ''' and VoIPKeyboardConfigKilled with the source, so changing bytes or elements in one
        ''' object shows in the other.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim ret As New clsVoIPPhoneConfig

            ret.IdKey = IdKey
            ret.clsVoIPAccount = clsVoIPAccount.Clone
            ret.MacAddress = MacAddress
            ret.PhoneBookURL = PhoneBookURL
            ret.enumVoIPPhoneDeviceType = enumVoIPPhoneDeviceType

            ret.DesignBgColor_Top = DesignBgColor_Top
            ret.DesignFontColor_Top = DesignFontColor_Top
            ret.DesignBgColor_Bottom = DesignBgColor_Bottom
            ret.DesignFontColor_Bottom = DesignFontColor_Bottom
            ret.DesignBgColor_Block = DesignBgColor_Block
            ret.DesignFontColor_Block = DesignFontColor_Block

            ret.Picture = Picture
            ret.Icon = Icon
            ' The If keeps Nothing as Nothing instead of passing it to CloneList, and the list
            ' that CloneList returns is turned back into an array to fit the field's type.
            ret.clsVoIPKeyboardConfig = If(clsVoIPKeyboardConfig IsNot Nothing, CloneList(Of clsVoIPKeyboardConfig)(clsVoIPKeyboardConfig).ToArray, Nothing)
            ret.VoIPKeyboardConfigKilled = VoIPKeyboardConfigKilled

            ret.clsSaveInfo = clsSaveInfo?.Clone

            Return ret
        End Function
#End Region

#Region "Shared Asp Sql Functions"
        ''' <summary>
        ''' VTelKon_VKtoIdKey is the foreign key used in getSqlBlockJoinString; the six colour
        ''' columns and the two image columns come after it, and the list ends with ", " like the
        ''' other field builders.
        ''' </summary>
        Public Shared Function getSqlFieldsString(prefix As String) As String
            Dim result As New StringBuilder
            result.Append(prefix & ".VTelKon_IdKey As [" & prefix & ".VTelKon_IdKey], ")
            result.Append(prefix & ".VTelKon_MacAdresse As [" & prefix & ".VTelKon_MacAdresse], ")
            result.Append(prefix & ".VTelKon_VKtoIdKey As [" & prefix & ".VTelKon_VKtoIdKey], ")
            result.Append(prefix & ".VTelKon_TelefonBuchUrl As [" & prefix & ".VTelKon_TelefonBuchUrl], ")
            result.Append(prefix & ".VTelKon_GeraeteTyp As [" & prefix & ".VTelKon_GeraeteTyp], ")

            result.Append(prefix & ".VTelKon_HintergrundFarbeBildOben As [" & prefix & ".VTelKon_HintergrundFarbeBildOben], ")
            result.Append(prefix & ".VTelKon_SchriftFarbeBildOben As [" & prefix & ".VTelKon_SchriftFarbeBildOben], ")
            result.Append(prefix & ".VTelKon_HintergrundFarbeBildUnten As [" & prefix & ".VTelKon_HintergrundFarbeBildUnten], ")
            result.Append(prefix & ".VTelKon_SchriftFarbeBildUnten As [" & prefix & ".VTelKon_SchriftFarbeBildUnten], ")
            result.Append(prefix & ".VTelKon_HintergrundFarbeBlock As [" & prefix & ".VTelKon_HintergrundFarbeBlock], ")
            result.Append(prefix & ".VTelKon_SchriftFarbeBlock As [" & prefix & ".VTelKon_SchriftFarbeBlock], ")


            result.Append(prefix & ".VTelKon_Bild As [" & prefix & ".VTelKon_Bild], ")
            result.Append(prefix & ".VTelKon_Icon As [" & prefix & ".VTelKon_Icon], ")
            Return result.ToString
        End Function
        ''' <summary>
        ''' For prefix "p" the selected aliases are p, pVKto, pVKtoVAnAn and pVKtoHptUser, because
        ''' the account builder adds its own suffixes to the prefix passed here.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(ByVal prefix As String,
                                                        ByVal getSaveInfo As Boolean) As String
            Dim result = New StringBuilder

            result.Append(getSqlFieldsString(prefix))
            result.Append(clsVoIPAccount.getSqlBlockFieldsString(prefix & "VKto", False))
            result.Append(If(getSaveInfo, clsSaveInfo.getSqlFieldsString(prefix), ""))

            Return result.ToString
        End Function

        ''' <summary>
        ''' Joins C_VoIPTelefonKonfiguration on VTelKon_IdKey, filtering deleted rows in the ON
        ''' clause so the outer row is kept when there is no match.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(ByVal prefix As String,
                                                              ByVal tmpSourceIdField As String,
                                                              ByVal getSaveInfo As Boolean) As String
            Dim result = New StringBuilder

            result.Append("LEFT JOIN C_VoIPTelefonKonfiguration" & " AS " & prefix & " ON ")
            result.Append(tmpSourceIdField & " = " & prefix & ".VTelKon_IdKey" & " AND ")
            result.Append(prefix & ".LoeschDat IS NULL ")
            result.Append(getSqlBlockJoinString(prefix, getSaveInfo))

            Return result.ToString
        End Function

        ''' <summary>
        ''' Adds the account's complete join, which brings the connection and user joins, with
        ''' getSaveInfo False, so only the phone configuration's own save-info joins depend on the
        ''' caller's flag.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(ByVal prefix As String,
                                                      ByVal getSaveInfo As Boolean) As String
            Dim result = New StringBuilder

            result.Append(clsVoIPAccount.getSqlBlockCompleteJoinString(prefix & "VKto",
                                                                       prefix & ".VTelKon_VKtoIdKey",
                                                                       False))
            result.Append(If(getSaveInfo,
                             "LEFT JOIN A_Haupt" & " AS " & prefix & "Neu" & " ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL " _
                            & "LEFT JOIN A_Haupt" & " AS " & prefix & "Ae" & " ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae" & ".Hpt_IdKey AND " & prefix & "Ae" & ".LoeschDat IS NULL ", ""))

            Return result.ToString
        End Function

#End Region

#Region "Database interface functions (iTableSettings)"

        ''' <summary>
        ''' Returns Object like the account's version; the values must stay in step with the table
        ''' and key column in getSqlBlockCompleteJoinString.
        ''' </summary>
        Public ReadOnly Property dbTableName
            Get
                Return "C_VoIPTelefonKonfiguration"
            End Get
        End Property

        Public ReadOnly Property dbPrimaryFieldName
            Get
                Return "VTelKon_IdKey"
            End Get
        End Property

#End Region

    End Class

    Partial Public Class clsVoIPKeyboardConfig
        Implements ICloneable

    End Class


#End Region

#End Region

End Class
