' Groups data classes for postal-code streets, counties and county pairings, government districts,
' bank codes, bonus templates and bonuses, sale-help links and object-agent assignments; each
' holds one database row plus nested related records. Every class copies itself through
' ICloneable.Clone, cloning nested objects through their own Clone while strings and, where
' present, the Icon byte array are shared. Most classes also build SQL fragments:
' getSqlFieldsString lists aliased columns, getSqlBlockFieldsString adds the columns of related
' records under fixed aliases, and the join builders produce LEFT JOIN chains that must introduce
' those same aliases. Each column entry ends with ", " and each join with a space, so callers
' splice them into a larger SELECT and must close the column list themselves.
Partial Public Class CSStructure

#Region "clsPostCodeStreet"
    Partial Public Class clsPostCodeStreet
        Implements ICloneable

#Region "Public Classes"

        Public IdKey As Long = -1
        Public Street As String = ""
        'Zusatzinfo für die Straße
        Public AddOn As String = ""
        Public Alort As String = ""
        Public AGS As String = ""
        Public City As String = ""
        Public District As String = ""
        Public PostCode As String = ""
        ''' <summary>
        ''' Created eagerly so Clone can call clsState.Clone without a Nothing check; if this field
        ''' is set to Nothing, Clone throws a NullReferenceException.
        ''' </summary>
        Public clsState As New clsState
        Public clsFederalState As New clsFederalState
        Public clsDataRecords As New clsDataRecords

#End Region

#Region "Function"

        ''' <summary>
        ''' Strings are immutable, so copying their references is enough; the state, federal-state
        ''' and data-record objects are cloned so that edits to the copy do not reach the original.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            ' The fresh instance builds its own default nested objects, which the assignments
            ' below then replace with clones of this instance's objects.
            Dim tmp As New clsPostCodeStreet
            tmp.IdKey = IdKey
            tmp.Street = Street
            tmp.AddOn = AddOn
            tmp.Alort = Alort
            tmp.AGS = AGS
            tmp.City = City
            tmp.District = District
            tmp.PostCode = PostCode

            tmp.clsState = DirectCast(clsState.Clone, clsState)
            tmp.clsFederalState = DirectCast(clsFederalState.Clone, clsFederalState)
            ' Arrays are reference types, so the copy and the original share one Icon byte array:
            ' assigning a new array to either side is independent, but changing its bytes is seen
            ' by both.
            tmp.Icon = Icon
            tmp.clsDataRecords = DirectCast(clsDataRecords.Clone, clsDataRecords)
            ' clsSaveInfo has no default instance, so it is cloned only when present and otherwise
            ' stays Nothing in the copy.
            tmp.clsSaveInfo = If(clsSaveInfo Is Nothing, Nothing, DirectCast(clsSaveInfo.Clone, clsSaveInfo))


            Return tmp
        End Function

#End Region

#Region "table"
        ''' <summary>
        ''' Declared without an As clause, so the property is typed Object; callers receive the
        ''' table name as Object and must convert it where a String is required.
        ''' </summary>
        Public ReadOnly Property dbTableName()
            Get
                Return "D_PLZStrasse"
            End Get
        End Property

        Public ReadOnly Property dbPrimaryFieldName()
            Get
                Return "PlzStr_IdKey"
            End Get
        End Property
#End Region

    End Class
#End Region

#Region "clsPostCodeCounties"
    Public Class clsPostCodeCounties
        Implements ICloneable

#Region "Public Classes"

        Public IdKey As Long = -1
        Public AGS As String = ""
        Public Counties As String = ""
        Public clsFederalState As New clsFederalState
        Public clsState As New clsState
        Public Icon() As Byte
        Public clsDataRecords As New clsDataRecords
        Public clsSaveInfo As clsSaveInfo
        ''' <summary>
        ''' Has no default value and stays Nothing until filled; Clone keeps Nothing in that case.
        ''' </summary>
        Public clsAssociatedCounties() As clsAssociatedPostCodeCounties

#End Region

#Region "Function"

        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmp As New clsPostCodeCounties
            tmp.IdKey = IdKey
            tmp.AGS = AGS
            tmp.Counties = Counties
            tmp.clsFederalState = DirectCast(clsFederalState.Clone, clsFederalState)
            tmp.clsState = DirectCast(clsState.Clone, clsState)
            tmp.Icon = Icon
            tmp.clsDataRecords = DirectCast(clsDataRecords.Clone, clsDataRecords)
            ' Array.Clone is shallow: the copy gets its own array, but its elements are the same
            ' clsAssociatedPostCodeCounties instances as the original's, so changing an element's
            ' fields, such as Delete, shows through both.
            tmp.clsAssociatedCounties = If(clsAssociatedCounties Is Nothing, Nothing, DirectCast(clsAssociatedCounties.Clone, clsAssociatedPostCodeCounties()))
            tmp.clsSaveInfo = If(clsSaveInfo Is Nothing, Nothing, DirectCast(clsSaveInfo.Clone, clsSaveInfo))

            Return tmp
        End Function

        ''' <summary>
        ''' Each column is aliased with its prefixed name in brackets so columns of several joined
        ''' tables stay distinct in the result. Example: prefix "LK" gives "LK.PlzLK_IdKey As
        ''' [LK.PlzLK_IdKey], " as the first entry. All six entries, including the last, end with ",
        ''' ", so this string cannot end a SELECT list on its own.
        ''' </summary>
        Public Shared Function getSqlFieldsString(ByVal prefix As String) As String
            Dim stb As New System.Text.StringBuilder

            'clsPostCodeCounties
            stb.Append(prefix & ".PlzLK_IdKey As [" & prefix & ".PlzLK_IdKey], ")
            stb.Append(prefix & ".PlzLK_AGS As [" & prefix & ".PlzLK_AGS], ")
            stb.Append(prefix & ".PlzLK_Landkreis As [" & prefix & ".PlzLK_Landkreis], ")
            stb.Append(prefix & ".PlzLK_LndIdKey As [" & prefix & ".PlzLK_LndIdKey], ")
            stb.Append(prefix & ".PlzLK_BlIdKey As [" & prefix & ".PlzLK_BlIdKey], ")
            stb.Append(prefix & ".PlzLK_Icon As [" & prefix & ".PlzLK_Icon], ")


            Return stb.ToString
        End Function

#End Region

#Region "table"
        Public ReadOnly Property dbTableName()
            Get
                Return "B_PLZLandkreis"
            End Get
        End Property

        Public ReadOnly Property dbPrimaryFieldName()
            Get
                Return "PlzLK_IdKey"
            End Get
        End Property
#End Region

    End Class
#End Region

#Region "clsAssociatedPostCodeCounties"
    Public Class clsAssociatedPostCodeCounties
        Implements ICloneable

#Region "Public Classes"

        Public IdKey As Long = -1
        ''' <summary>
        ''' AGS1 and AGS2 are stored apart from the two county objects; nothing in this class keeps
        ''' them equal to those objects' AGS values.
        ''' </summary>
        Public AGS1 As String = ""
        Public AGS2 As String = ""
        Public clsSaveInfo As clsSaveInfo
        Public clsPostCodeCounties1 As clsPostCodeCounties
        Public clsPostCodeCounties2 As clsPostCodeCounties


        Public Delete As Boolean = False

#End Region

#Region "Function"

        ''' <summary>
        ''' Unlike clsSaveInfo, the two county references have no default instance and are not
        ''' checked for Nothing here, so both must be set before Clone is called; each is copied
        ''' through clsPostCodeCounties.Clone, which shares its clsAssociatedCounties elements.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmp As New clsAssociatedPostCodeCounties
            tmp.IdKey = IdKey
            tmp.AGS1 = AGS1
            tmp.AGS2 = AGS2
            tmp.Delete = Delete
            tmp.clsPostCodeCounties1 = DirectCast(clsPostCodeCounties1.Clone, clsPostCodeCounties)
            tmp.clsPostCodeCounties2 = DirectCast(clsPostCodeCounties2.Clone, clsPostCodeCounties)
            tmp.clsSaveInfo = If(clsSaveInfo Is Nothing, Nothing, DirectCast(clsSaveInfo.Clone, clsSaveInfo))
            Return tmp
        End Function

        ''' <summary>
        ''' Three columns under the same aliasing and trailing-comma rule; prefix must be the alias
        ''' the caller gave C_PLZLandkreisSubPLZLandkreis in its join.
        ''' </summary>
        Public Shared Function getSqlFieldsString(ByVal prefix As String) As String
            Dim stb As New System.Text.StringBuilder

            stb.Append(prefix & ".PlzLKSubPlzLK_IdKey As [" & prefix & ".PlzLKSubPlzLK_IdKey], ")
            stb.Append(prefix & ".PlzLKSubPlzLK_AGS1 As [" & prefix & ".PlzLKSubPlzLK_AGS1], ")
            stb.Append(prefix & ".PlzLKSubPlzLK_AGS2 As [" & prefix & ".PlzLKSubPlzLK_AGS2], ")

            Return stb.ToString
        End Function

#End Region

#Region "table"
        Public ReadOnly Property dbTableName()
            Get
                Return "C_PLZLandkreisSubPLZLandkreis"
            End Get
        End Property

        Public ReadOnly Property dbPrimaryFieldName()
            Get
                Return "PlzLKSubPlzLK_IdKey"
            End Get
        End Property
#End Region

    End Class
#End Region

#Region "clsPostCodeGovernmentDistrict"
    Public Class clsPostCodeGovernmentDistrict
        Implements ICloneable

#Region "Public Classes"

        Public IdKey As Long = -1
        Public AGS As String = ""
        Public GovernmentDistrict As String = ""
        Public clsFederalState As New clsFederalState
        Public clsState As New clsState
        Public Icon() As Byte
        Public clsDataRecords As New clsDataRecords
        Public clsSaveInfo As clsSaveInfo

#End Region

#Region "Function"

        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmp As New clsPostCodeGovernmentDistrict
            tmp.IdKey = IdKey
            tmp.AGS = AGS
            tmp.GovernmentDistrict = GovernmentDistrict
            tmp.clsFederalState = DirectCast(clsFederalState.Clone, clsFederalState)
            tmp.clsState = DirectCast(clsState.Clone, clsState)
            tmp.Icon = Icon
            tmp.clsDataRecords = DirectCast(clsDataRecords.Clone, clsDataRecords)
            tmp.clsSaveInfo = If(clsSaveInfo Is Nothing, Nothing, DirectCast(clsSaveInfo.Clone, clsSaveInfo))

            Return tmp
        End Function

        ''' <summary>
        ''' Six columns of B_PLZRegierungsbezirk, each written as prefix.Column As [prefix.Column]
        ''' followed by ", ".
        ''' </summary>
        Public Shared Function getSqlFieldsString(ByVal prefix As String) As String
            Dim stb As New System.Text.StringBuilder

            'clsPostCodeGovernmentDistrict
            stb.Append(prefix & ".PlzRB_IdKey As [" & prefix & ".PlzRB_IdKey], ")
            stb.Append(prefix & ".PlzRB_AGS As [" & prefix & ".PlzRB_AGS], ")
            stb.Append(prefix & ".PlzRB_Regierungsbezirk As [" & prefix & ".PlzRB_Regierungsbezirk], ")
            stb.Append(prefix & ".PlzRB_LndIdKey As [" & prefix & ".PlzRB_LndIdKey], ")
            stb.Append(prefix & ".PlzRB_BlIdKey As [" & prefix & ".PlzRB_BlIdKey], ")
            stb.Append(prefix & ".PlzRB_Icon As [" & prefix & ".PlzRB_Icon], ")


            Return stb.ToString
        End Function

#End Region

#Region "table"
        Public ReadOnly Property dbTableName()
            Get
                Return "B_PLZRegierungsbezirk"
            End Get
        End Property

        Public ReadOnly Property dbPrimaryFieldName()
            Get
                Return "PlzRB_IdKey"
            End Get
        End Property
#End Region

    End Class
#End Region

#Region "clsBank"
    Public Class clsBank
        Implements ICloneable

#Region "Public Classes"

        Public IdKey As Long = -1
        Public BankCode As String = "" 'Bankleitzahl
        Public BankName As String = "" 'Bankname
        Public Postcode As String = "" 'Postleitzahl
        Public City As String = "" 'Ort
        Public BIC As String = "" 'BIC = Bank Identifier Code (internationaler Name)
        Public clsState As New clsState
        Public Icon() As Byte
        Public clsDataRecords As New clsDataRecords
        Public clsSaveInfo As clsSaveInfo

#End Region

#Region "Function"

        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmp As New clsBank
            tmp.IdKey = IdKey
            tmp.BankCode = BankCode
            tmp.BankName = BankName
            tmp.Postcode = Postcode
            tmp.City = City
            tmp.BIC = BIC
            tmp.clsState = DirectCast(clsState.Clone, clsState)
            tmp.Icon = Icon
            tmp.clsDataRecords = DirectCast(clsDataRecords.Clone, clsDataRecords)
            tmp.clsSaveInfo = If(clsSaveInfo Is Nothing, Nothing, DirectCast(clsSaveInfo.Clone, clsSaveInfo))

            Return tmp
        End Function

#End Region

#Region "table"
        Public ReadOnly Property dbTableName()
            Get
                Return "A_BLZ"
            End Get
        End Property

        Public ReadOnly Property dbPrimaryFieldName()
            Get
                Return "Blz_IdKey"
            End Get
        End Property
#End Region

    End Class
#End Region

#Region "clsBonusBoilerplate"
    Public Class clsBonusBoilerplate
        Implements ICloneable

#Region "Public Classes"

        Public IdKey As Long = -1
        Public Name As String = ""
        Public Value As Decimal = 0
        Public Character As enumBonusCharacter = enumBonusCharacter.None
        Public Shop As Boolean = False
        Public Shop1 As Boolean = False
        Public Shop2 As Boolean = False
        Public Shop3 As Boolean = False
        Public Shop4 As Boolean = False
        Public Shop5 As Boolean = False
        Public Billing As Boolean = False
        ''' <summary>
        ''' Created eagerly and deep-cloned with the template; in SQL its columns are read through
        ''' the fixed alias HptLf.
        ''' </summary>
        Public clsMain_Distributor As New clsMain
        Public Icon() As Byte
        Public clsSaveInfo As clsSaveInfo

#End Region

#Region "Function"

        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmp As New clsBonusBoilerplate
            tmp.IdKey = IdKey
            tmp.Name = Name
            tmp.Value = Value
            tmp.Character = Character
            tmp.Shop = Shop
            tmp.Shop1 = Shop1
            tmp.Shop2 = Shop2
            tmp.Shop3 = Shop3
            tmp.Shop4 = Shop4
            tmp.Shop5 = Shop5
            tmp.Billing = Billing
            tmp.clsMain_Distributor = DirectCast(clsMain_Distributor.Clone, clsMain)
            tmp.Icon = Icon
            tmp.clsSaveInfo = If(clsSaveInfo Is Nothing, Nothing, DirectCast(clsSaveInfo.Clone, clsSaveInfo))

            Return tmp
        End Function

        ''' <summary>
        ''' Thirteen columns of A_GutscheinVorlage; AS is written in upper case here, which SQL
        ''' treats the same as the As used in the postal-code lists.
        ''' </summary>
        Public Shared Function getSqlFieldsString(ByVal prefix As String) As String
            Dim stb As New System.Text.StringBuilder

            stb.Append(prefix & ".GutVor_IdKey AS [" & prefix & ".GutVor_IdKey], ")
            stb.Append(prefix & ".GutVor_Name AS [" & prefix & ".GutVor_Name], ")
            stb.Append(prefix & ".GutVor_HptIdKey AS [" & prefix & ".GutVor_HptIdKey], ")
            stb.Append(prefix & ".GutVor_GueltigShop AS [" & prefix & ".GutVor_GueltigShop], ")
            stb.Append(prefix & ".GutVor_GueltigWW AS [" & prefix & ".GutVor_GueltigWW], ")
            stb.Append(prefix & ".GutVor_Shop1 AS [" & prefix & ".GutVor_Shop1], ")
            stb.Append(prefix & ".GutVor_Shop2 AS [" & prefix & ".GutVor_Shop2], ")
            stb.Append(prefix & ".GutVor_Shop3 AS [" & prefix & ".GutVor_Shop3], ")
            stb.Append(prefix & ".GutVor_Shop4 AS [" & prefix & ".GutVor_Shop4], ")
            stb.Append(prefix & ".GutVor_Shop5 AS [" & prefix & ".GutVor_Shop5], ")
            stb.Append(prefix & ".GutVor_Wert AS [" & prefix & ".GutVor_Wert], ")
            stb.Append(prefix & ".GutVor_Art AS [" & prefix & ".GutVor_Art], ")
            stb.Append(prefix & ".GutVor_Icon AS [" & prefix & ".GutVor_Icon], ")

            Return stb.ToString
        End Function

        ''' <summary>
        ''' Combines this table's columns with the linked main record's columns under the fixed
        ''' alias HptLf, the same alias getSqlBlockJoinString creates, so the two must be used in
        ''' one query together. Save-info columns are added under the caller's prefix only when
        ''' getSaveInfo is True. Because HptLf is fixed, a second template block in the same query
        ''' would reuse that alias.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(ByVal prefix As String, ByVal getSaveInfo As Boolean) As String
            Dim stb As New System.Text.StringBuilder
            stb.Append(getSqlFieldsString(prefix))
            stb.Append(CSStructure.clsMain.getSqlFieldsString("HptLf"))
            stb.Append(If(getSaveInfo, CSStructure.clsSaveInfo.getSqlFieldsString(prefix), ""))
            Return stb.ToString
        End Function

        ''' <summary>
        ''' Joins A_GutscheinVorlage under prefix on tmpSourceIdField, then chains the dependent
        ''' joins. LoeschDat IS NULL sits in the ON clause rather than WHERE, so a template row with
        ''' LoeschDat set does not drop the outer row; its columns just come back NULL. Example:
        ''' prefix "GutVor" and source "Gut.GutVorSubGut_GutVorIdKey" give "LEFT JOIN
        ''' A_GutscheinVorlage AS GutVor ON Gut.GutVorSubGut_GutVorIdKey = GutVor.GutVor_IdKey AND
        ''' GutVor.LoeschDat IS NULL ".
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(ByVal prefix As String, ByVal tmpSourceIdField As String, ByVal getSaveInfo As Boolean) As String
            Dim stb As New System.Text.StringBuilder

            stb.Append("LEFT JOIN A_GutscheinVorlage AS " & prefix & " ON " & tmpSourceIdField & " = " & prefix & ".GutVor_IdKey AND " & prefix & ".LoeschDat IS NULL ")

            ' Must come after the template join, because the following joins refer to prefix
            ' columns, and an ON clause can only use aliases introduced earlier in the FROM list.
            stb.Append(getSqlBlockJoinString(prefix, getSaveInfo))

            Return stb.ToString
        End Function

        Public Shared Function getSqlBlockJoinString(ByVal prefix As String, ByVal getSaveInfo As Boolean) As String
            Dim stb As New System.Text.StringBuilder
            ' Joins the main record as HptLf on the template's GutVor_HptIdKey, with the address
            ' identifier None and all seven remaining flags False.
            stb.Append(CSStructure.clsMain.getSqlBlockCompleteJoinString("HptLf", prefix & ".GutVor_HptIdKey", CSStructure.enumAddressIdentifier.None, False, False, False, False, False, False, False))

            ' With getSaveInfo True, A_Haupt is joined twice more, as prefix & "Neu" on
            ' NeuHptUserIdKey and as prefix & "Ae" on AeHptUserIdKey, each ignoring rows with
            ' LoeschDat set; with False an empty string is appended and neither alias exists.
            stb.Append(If(getSaveInfo, "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL " & _
                       "LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ", ""))

            Return stb.ToString
        End Function
#End Region

#Region "table"
        Public ReadOnly Property dbTableName()
            Get
                Return "A_GutscheinVorlage"
            End Get
        End Property

        Public ReadOnly Property dbPrimaryFieldName()
            Get
                Return "GutVor_IdKey"
            End Get
        End Property
#End Region

    End Class
#End Region

#Region "clsBonus"
    Public Class clsBonus
        Implements ICloneable

#Region "Public Classes"

        Public IdKey As Long = -1
        Public Name As String = ""
        Public Value As Decimal = 0
        Public Shop As Boolean = False
        Public Billing As Boolean = False
        Public Code As String = ""
        Public clsCSDate_ReleasedDate As New clsCSDate
        Public ValidFrom As Boolean = False
        Public clsCSDate_ValidFromDate As New clsCSDate
        Public ValidTo As Boolean = False
        Public clsCSDate_ValidToDate As New clsCSDate
        Public ValidTime As Boolean = False
        Public ValidTimeValue As Long = 0
        Public clsCSDate_DisabledDate As New clsCSDate
        ''' <summary>
        ''' Deep-cloned together with the bonus, and that clone in turn clones the template's
        ''' clsMain_Distributor.
        ''' </summary>
        Public clsBonusBoilerplate As New clsBonusBoilerplate
        Public clsSaveInfo As clsSaveInfo

#End Region

#Region "Function"

        ''' <summary>
        ''' Each clsCSDate is cloned separately so the copy's dates can change without touching the
        ''' original; the Boolean flags, Value and ValidTimeValue are value types and copy directly.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmp As New clsBonus
            tmp.IdKey = IdKey
            tmp.Name = Name
            tmp.Value = Value
            tmp.Shop = Shop
            tmp.Billing = Billing
            tmp.Code = Code
            tmp.clsCSDate_ReleasedDate = DirectCast(clsCSDate_ReleasedDate.Clone, clsCSDate)
            tmp.ValidFrom = ValidFrom
            tmp.clsCSDate_ValidFromDate = DirectCast(clsCSDate_ValidFromDate.Clone, clsCSDate)
            tmp.ValidTo = ValidTo
            tmp.clsCSDate_ValidToDate = DirectCast(clsCSDate_ValidToDate.Clone, clsCSDate)
            tmp.ValidTime = ValidTime
            tmp.ValidTimeValue = ValidTimeValue
            tmp.clsCSDate_DisabledDate = DirectCast(clsCSDate_DisabledDate.Clone, clsCSDate)
            tmp.clsBonusBoilerplate = DirectCast(clsBonusBoilerplate.Clone, clsBonusBoilerplate)
            tmp.clsSaveInfo = If(clsSaveInfo Is Nothing, Nothing, DirectCast(clsSaveInfo.Clone, clsSaveInfo))

            Return tmp
        End Function
 
        ''' <summary>
        ''' Twelve columns of B_GutscheinVorlageSubGutschein, including GutVorSubGut_GutVorIdKey,
        ''' the column getSqlBlockJoinString uses to reach the template.
        ''' </summary>
        Public Shared Function getSqlFieldsString(ByVal prefix As String) As String
            Dim stb As New System.Text.StringBuilder

            stb.Append(prefix & ".GutVorSubGut_IdKey AS [" & prefix & ".GutVorSubGut_IdKey], ")
            stb.Append(prefix & ".GutVorSubGut_GutVorIdKey AS [" & prefix & ".GutVorSubGut_GutVorIdKey], ")
            stb.Append(prefix & ".GutVorSubGut_Name AS [" & prefix & ".GutVorSubGut_Name], ")
            stb.Append(prefix & ".GutVorSubGut_Wert AS [" & prefix & ".GutVorSubGut_Wert], ")
            stb.Append(prefix & ".GutVorSubGut_GueltigShop AS [" & prefix & ".GutVorSubGut_GueltigShop], ")
            stb.Append(prefix & ".GutVorSubGut_GueltigWW AS [" & prefix & ".GutVorSubGut_GueltigWW], ")
            stb.Append(prefix & ".GutVorSubGut_Code AS [" & prefix & ".GutVorSubGut_Code], ")
            stb.Append(prefix & ".GutVorSubGut_Freigeschaltet AS [" & prefix & ".GutVorSubGut_Freigeschaltet], ")
            stb.Append(prefix & ".GutVorSubGut_GueltigVon AS [" & prefix & ".GutVorSubGut_GueltigVon], ")
            stb.Append(prefix & ".GutVorSubGut_GueltigBis AS [" & prefix & ".GutVorSubGut_GueltigBis], ")
            stb.Append(prefix & ".GutVorSubGut_GueltigAbFreiTg AS [" & prefix & ".GutVorSubGut_GueltigAbFreiTg], ")
            stb.Append(prefix & ".GutVorSubGut_Deaktiviert AS [" & prefix & ".GutVorSubGut_Deaktiviert], ")
            Return stb.ToString
        End Function

        ''' <summary>
        ''' Appends the template block under the fixed alias GutVor with its save-info columns off,
        ''' and that block appends main-record columns as HptLf. Example: prefix "Gut" yields Gut.*
        ''' columns, then GutVor.* columns, then HptLf.* columns, matching the aliases of the join
        ''' chain built below.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(ByVal prefix As String, ByVal getSaveInfo As Boolean) As String
            Dim stb As New System.Text.StringBuilder
            stb.Append(getSqlFieldsString(prefix))
            stb.Append(CSStructure.clsBonusBoilerplate.getSqlBlockFieldsString("GutVor", False))
            stb.Append(If(getSaveInfo, CSStructure.clsSaveInfo.getSqlFieldsString(prefix), ""))
            Return stb.ToString
        End Function

        ''' <summary>
        ''' Joins the bonus table on its own key GutVorSubGut_IdKey, so tmpSourceIdField must hold a
        ''' bonus id rather than a template id.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(ByVal prefix As String, ByVal tmpSourceIdField As String, ByVal getSaveInfo As Boolean) As String
            Dim stb As New System.Text.StringBuilder
            stb.Append("LEFT JOIN B_GutscheinVorlageSubGutschein AS " & prefix & " ON " & tmpSourceIdField & " = " & prefix & ".GutVorSubGut_IdKey AND " & prefix & ".LoeschDat IS NULL ")
            stb.Append(getSqlBlockJoinString(prefix, getSaveInfo))
            Return stb.ToString
        End Function

        Public Shared Function getSqlBlockJoinString(ByVal prefix As String, ByVal getSaveInfo As Boolean) As String
            Dim stb As New System.Text.StringBuilder
            ' For prefix "Gut" the chain becomes Gut, then GutVor on Gut.GutVorSubGut_GutVorIdKey,
            ' then HptLf on GutVor.GutVor_HptIdKey; the template's own save-info joins are off,
            ' and only this level's Neu and Ae joins may be added below.
            stb.Append(CSStructure.clsBonusBoilerplate.getSqlBlockCompleteJoinString("GutVor", prefix & ".GutVorSubGut_GutVorIdKey", False))

            stb.Append(If(getSaveInfo, "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL " & _
                       "LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ", ""))


            Return stb.ToString
        End Function
#End Region

#Region "table"
        Public ReadOnly Property dbTableName()
            Get
                Return "B_GutscheinVorlageSubGutschein"
            End Get
        End Property

        Public ReadOnly Property dbPrimaryFieldName()
            Get
                Return "GutVorSubGut_IdKey"
            End Get
        End Property
#End Region

    End Class
#End Region

#Region "clsMainHelpForSale"
    Public Class clsMainHelpForSale
        Implements ICloneable

#Region "Public Classes"

        Public IdKey As Long = -1
        Public clsMain_Customer As New clsMain
        Public clsMain_Distributor As New clsMain
        Public clsHelpForSale As New clsHelpForSale
        Public clsCSDate_Date As New clsCSDate
        Public Count As Long = 0
        Public Info As String = ""
        Public UserAccess As String = ""
        Public UserAccess_UserName As String = ""
        Public UserAccess_Password As String = ""
        Public clsMainHelpForSaleMore As New clsMainHelpForSaleMore
        Public clsSaveInfo As clsSaveInfo

#End Region

#Region "Function"

        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmp As New clsMainHelpForSale
            tmp.IdKey = IdKey
            tmp.clsMain_Customer = DirectCast(clsMain_Customer.Clone, clsMain)
            tmp.clsMain_Distributor = DirectCast(clsMain_Distributor.Clone, clsMain)
            tmp.clsHelpForSale = DirectCast(clsHelpForSale.Clone, clsHelpForSale)
            tmp.clsCSDate_Date = DirectCast(clsCSDate_Date.Clone, clsCSDate)
            tmp.Count = Count
            tmp.Info = Info
            tmp.UserAccess = UserAccess
            tmp.UserAccess_UserName = UserAccess_UserName
            tmp.UserAccess_Password = UserAccess_Password
            tmp.clsMainHelpForSaleMore = DirectCast(clsMainHelpForSaleMore.Clone, clsMainHelpForSaleMore)
            tmp.clsSaveInfo = If(clsSaveInfo Is Nothing, Nothing, DirectCast(clsSaveInfo.Clone, clsSaveInfo))
            Return tmp
        End Function
 
        ''' <summary>
        ''' Ten columns of C_HauptKundeSubVkh, including the three key columns HptIdKey, HptLfIdKey
        ''' and VkhIdKey that getSqlBlockJoinString joins on.
        ''' </summary>
        Public Shared Function getSqlFieldsString(ByVal prefix As String) As String
            Dim stb As New System.Text.StringBuilder

            stb.Append(prefix & ".HptKdSubVkh_IdKey AS [" & prefix & ".HptKdSubVkh_IdKey], ")
            stb.Append(prefix & ".HptKdSubVkh_HptIdKey AS [" & prefix & ".HptKdSubVkh_HptIdKey], ")
            stb.Append(prefix & ".HptKdSubVkh_HptLfIdKey AS [" & prefix & ".HptKdSubVkh_HptLfIdKey], ")
            stb.Append(prefix & ".HptKdSubVkh_VkhIdKey AS [" & prefix & ".HptKdSubVkh_VkhIdKey], ")
            stb.Append(prefix & ".HptKdSubVkh_KontrollDat AS [" & prefix & ".HptKdSubVkh_KontrollDat], ")
            stb.Append(prefix & ".HptKdSubVkh_Anz AS [" & prefix & ".HptKdSubVkh_Anz], ")
            stb.Append(prefix & ".HptKdSubVkh_Info AS [" & prefix & ".HptKdSubVkh_Info], ")
            stb.Append(prefix & ".HptKdSubVkh_KatalogLink AS [" & prefix & ".HptKdSubVkh_KatalogLink], ")
            stb.Append(prefix & ".HptKdSubVkh_Benutzername AS [" & prefix & ".HptKdSubVkh_Benutzername], ")
            stb.Append(prefix & ".HptKdSubVkh_Passwort AS [" & prefix & ".HptKdSubVkh_Passwort], ")
            Return stb.ToString
        End Function

        ''' <summary>
        ''' Adds main-record columns twice, as Hpt and HptLf, plus sale-help columns as Vkh; these
        ''' fixed aliases are the ones getSqlBlockJoinString creates, so a second such block in the
        ''' same query would reuse the same aliases.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(ByVal prefix As String, ByVal getSaveInfo As Boolean) As String
            Dim stb As New System.Text.StringBuilder
            stb.Append(getSqlFieldsString(prefix))
            stb.Append(CSStructure.clsMain.getSqlFieldsString("Hpt"))
            stb.Append(CSStructure.clsMain.getSqlFieldsString("HptLf"))
            stb.Append(CSStructure.clsHelpForSale.getSqlFieldsString("Vkh"))
            stb.Append(If(getSaveInfo, CSStructure.clsSaveInfo.getSqlFieldsString(prefix), ""))
            Return stb.ToString
        End Function

        ''' <summary>
        ''' Joins on HptKdSubVkh_HptIdKey rather than the row's own key, so tmpSourceIdField holds a
        ''' main-record id and every linked row yields its own result row. Only prefix,
        ''' tmpSourceIdField and getSaveInfo reach the generated SQL; the six other Boolean
        ''' parameters are accepted but not passed on.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(ByVal prefix As String, ByVal tmpSourceIdField As String, ByVal getStandardAddress As Boolean, ByVal getMainAdditionalInfo As Boolean, ByVal getMainBankConnection As Boolean, ByVal getMainCustomerAdditionalInfo As Boolean, ByVal getMainCustomerBillingAdditionalInfo As Boolean, ByVal getMainDistributorAdditionalInfo As Boolean, ByVal getSaveInfo As Boolean) As String
            Dim stb As New System.Text.StringBuilder

            stb.Append("LEFT JOIN C_HauptKundeSubVkh AS " & prefix & " ON " & tmpSourceIdField & " = " & prefix & ".HptKdSubVkh_HptIdKey AND " & prefix & ".LoeschDat IS NULL ")

            stb.Append(getSqlBlockJoinString(prefix, getSaveInfo))

            Return stb.ToString
        End Function

        Public Shared Function getSqlBlockJoinString(ByVal prefix As String, ByVal getSaveInfo As Boolean) As String
            Dim stb As New System.Text.StringBuilder
            ' Hpt is joined on the same column the outer join matched, so it points at the same
            ' main record as tmpSourceIdField; HptLf uses the separate HptLfIdKey column.
            stb.Append(CSStructure.clsMain.getSqlBlockCompleteJoinString("Hpt", prefix & ".HptKdSubVkh_HptIdKey", CSStructure.enumAddressIdentifier.None, False, False, False, False, False, False, False))
            stb.Append(CSStructure.clsMain.getSqlBlockCompleteJoinString("HptLf", prefix & ".HptKdSubVkh_HptLfIdKey", CSStructure.enumAddressIdentifier.None, False, False, False, False, False, False, False))
            ' The sale-help block is joined as Vkh with its own save-info joins off.
            stb.Append(CSStructure.clsHelpForSale.getSqlBlockCompleteJoinString("Vkh", prefix & ".HptKdSubVkh_VkhIdKey", False))
            stb.Append(If(getSaveInfo, "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL " & _
                       "LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ", ""))

            Return stb.ToString
        End Function
#End Region

#Region "table"
        Public ReadOnly Property dbTableName()
            Get
                Return "C_HauptKundeSubVkh"
            End Get
        End Property

        Public ReadOnly Property dbPrimaryFieldName()
            Get
                Return "HptKdSubVkh_IdKey"
            End Get
        End Property
#End Region

    End Class
#End Region

#Region "clsMainObjectEditor"
    Partial Public Class clsMainObjectEditor
        Implements ICloneable

#Region "Public Classes"

        Public IdKey As Long = -1
        Public clsMain_Object As New clsMain
        Public clsMain_Agent1 As New clsMain
        Public clsMain_Agent2 As New clsMain
        Public clsCSDate_DateFrom As New clsCSDate
        Public clsCSDate_DateTo As New clsCSDate
        Public Info As String = ""
        Public clsSaveInfo As clsSaveInfo

#End Region

#Region "Function"

        ''' <summary>
        ''' All three clsMain members and both dates are cloned without a Nothing check, so none of
        ''' them may be Nothing; only clsSaveInfo is optional.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmp As New clsMainObjectEditor
            tmp.IdKey = IdKey
            tmp.clsMain_Object = DirectCast(clsMain_Object.Clone, clsMain)
            tmp.clsMain_Agent1 = DirectCast(clsMain_Agent1.Clone, clsMain)
            tmp.clsMain_Agent2 = DirectCast(clsMain_Agent2.Clone, clsMain)
            tmp.clsCSDate_DateFrom = DirectCast(clsCSDate_DateFrom.Clone, clsCSDate)
            tmp.clsCSDate_DateTo = DirectCast(clsCSDate_DateTo.Clone, clsCSDate)
            tmp.Info = Info
            tmp.clsSaveInfo = If(clsSaveInfo Is Nothing, Nothing, DirectCast(clsSaveInfo.Clone, clsSaveInfo))
            Return tmp
        End Function
 
        ''' <summary>
        ''' Seven columns, each written as prefix.Column AS [prefix.Column] followed by ", ".
        ''' </summary>
        Public Shared Function getSqlFieldsString(ByVal prefix As String) As String
            Dim stb As New System.Text.StringBuilder

            stb.Append(prefix & ".HptObjSubVt_IdKey AS [" & prefix & ".HptObjSubVt_IdKey], ")
            stb.Append(prefix & ".HptObjSubVt_HptIdKey AS [" & prefix & ".HptObjSubVt_HptIdKey], ")
            stb.Append(prefix & ".HptObjSubVt_HptIdKeyVt1 AS [" & prefix & ".HptObjSubVt_HptIdKeyVt1], ")
            stb.Append(prefix & ".HptObjSubVt_HptIdKeyVt2 AS [" & prefix & ".HptObjSubVt_HptIdKeyVt2], ")
            stb.Append(prefix & ".HptObjSubVt_StartDat AS [" & prefix & ".HptObjSubVt_StartDat], ")
            stb.Append(prefix & ".HptObjSubVt_EndDat AS [" & prefix & ".HptObjSubVt_EndDat], ")
            stb.Append(prefix & ".HptObjSubVt_Info AS [" & prefix & ".HptObjSubVt_Info], ")
            Return stb.ToString
        End Function

        ''' <summary>
        ''' Appends main-record columns under the fixed aliases HptObj, HptVt1 and HptVt2, so the
        ''' query's joins must introduce exactly those aliases; save-info columns follow under the
        ''' caller's prefix only when getSaveInfo is True.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(ByVal prefix As String, ByVal getSaveInfo As Boolean) As String
            Dim stb As New System.Text.StringBuilder
            stb.Append(getSqlFieldsString(prefix))
            stb.Append(CSStructure.clsMain.getSqlFieldsString("HptObj"))
            stb.Append(CSStructure.clsMain.getSqlFieldsString("HptVt1"))
            stb.Append(CSStructure.clsMain.getSqlFieldsString("HptVt2"))
            stb.Append(If(getSaveInfo, CSStructure.clsSaveInfo.getSqlFieldsString(prefix), ""))
            Return stb.ToString
        End Function
 
#End Region

    End Class
#End Region

End Class
