' Defines add-on records that hang off a main record (user, association, object), off a contact
' person, and a set of three focus bonus amounts. Each record is an ICloneable holding public
' fields that mirror database columns, with nested lookup objects for type, group, cost centre,
' department and the like. The user, object and contact-person records also have shared builders
' that emit SQL column lists, and the user and object records also emit LEFT JOIN clauses for
' their own table and those lookups. A caller builds the SELECT list and the FROM additions from
' the same prefix, so that each aliased column matches a joined table alias.
Imports System.Drawing.Color
Imports CSDB
Imports CSMam
Imports CSMam.Converter.JSON

Partial Public Class CSStructure


    Partial Public Class clsMainAgentAdditionalInfo_ELTADEXFocusBoni
        Implements ICloneable

        Public Sub New()


        End Sub

        ''' <summary>
        ''' Builds a new instance and copies every field; the three bonus amounts are value types,
        ''' so the copy shares nothing with the source.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpClone As clsMainAgentAdditionalInfo_ELTADEXFocusBoni

            tmpClone = New clsMainAgentAdditionalInfo_ELTADEXFocusBoni


            tmpClone.IdKey = Me.IdKey
            tmpClone.MainIdKey = Me.MainIdKey
            tmpClone.Active = Me.Active

            tmpClone.Boni_Agent = Me.Boni_Agent
            tmpClone.Boni_TeamLeader = Me.Boni_TeamLeader
            tmpClone.Boni_TeamLeaderDivision = Me.Boni_TeamLeaderDivision

            ' The save info can be Nothing on a fresh record, so it is only cloned when present;
            ' otherwise the copy's save info also stays Nothing.
            If Me.clsSaveInfo IsNot Nothing Then
                tmpClone.clsSaveInfo = DirectCast(Me.clsSaveInfo.Clone, clsSaveInfo)
            End If

            Return tmpClone

        End Function

#Region "Datenbank"

        ''' <summary>
        ''' Declared without a type, so it returns Object; it gives the table name and primary key
        ''' column used when this record is read or written.
        ''' </summary>
        Public ReadOnly Property dbTableName()
            Get
                Return "C_HauptVertreterFocusBoni_ELTADEX"
            End Get
        End Property

        Public ReadOnly Property dbPrimaryFieldName()
            Get
                Return "HptVtFocusBoniELTADEX_IdKey"
            End Get
        End Property

        ''' <summary>
        ''' Both keys start at -1 until a stored row's keys are assigned; MainIdKey is the key of
        ''' the owning main record.
        ''' </summary>
        Public IdKey As Long = -1
        Public MainIdKey As Long = -1

        Public Active As Boolean = False

        ''' <summary>
        ''' Decimal amounts default to 0, so a record that was never filled in contributes no bonus.
        ''' </summary>
        Public Boni_Agent As Decimal = 0
        Public Boni_TeamLeader As Decimal = 0
        Public Boni_TeamLeaderDivision As Decimal = 0

#End Region

    End Class


    Public Class clsMainUserAdditionalInfo
        Implements ICloneable


        Public Sub New()
        End Sub

        ''' <summary>
        ''' Deep copy: nested lookup and date objects are cloned through their own Clone, so editing
        ''' the copy does not change the source. Strings and Booleans are copied directly.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpClone As clsMainUserAdditionalInfo
            tmpClone = New clsMainUserAdditionalInfo

            tmpClone.IdKey = Me.IdKey
            tmpClone.MainIdKey = Me.MainIdKey

            tmpClone.Number = Me.Number
            tmpClone.ExternLoginName = Me.ExternLoginName

            ' These nested objects are created at declaration and are cloned without a null check,
            ' so they must never be set to Nothing before Clone is called, or Clone throws.
            tmpClone.clsMainType = DirectCast(Me.clsMainType.Clone, clsMainType)
            tmpClone.clsGroup = DirectCast(Me.clsGroup.Clone, clsGroup)

            tmpClone.clsCSDate_DateEntry = DirectCast(Me.clsCSDate_DateEntry.Clone, clsCSDate)
            tmpClone.clsCSDate_DateExit = DirectCast(Me.clsCSDate_DateExit.Clone, clsCSDate)

            tmpClone.PassWord = Me.PassWord
            tmpClone.PassWordToUpdate = Me.PassWordToUpdate

            tmpClone.PassWordMobile = Me.PassWordMobile
            tmpClone.TFAMailAddress = Me.TFAMailAddress
            tmpClone.PIN = Me.PIN

            tmpClone.OtherInfo1 = Me.OtherInfo1
            tmpClone.OtherInfo2 = Me.OtherInfo2
            tmpClone.OtherInfo3 = Me.OtherInfo3

            tmpClone.clsCostCentre = DirectCast(Me.clsCostCentre.Clone, clsCostCentre)

            tmpClone.SoftwareUser = Me.SoftwareUser
            tmpClone.SoftwareAdmin = Me.SoftwareAdmin
            tmpClone.SoftwareAgreementAdmin = Me.SoftwareAgreementAdmin

            tmpClone.SoftwareBackofficeUser = Me.SoftwareBackofficeUser
            tmpClone.SoftwareBackofficeAdmin = Me.SoftwareBackofficeAdmin
            tmpClone.SoftwareBackofficeCollectiveAdmin = Me.SoftwareBackofficeCollectiveAdmin

            tmpClone.CtiUser = Me.CtiUser
            tmpClone.CtiGroupDailOut = Me.CtiGroupDailOut
            tmpClone.CtiAdmin = Me.CtiAdmin

            tmpClone.SyviBex_AppType = Me.SyviBex_AppType

            tmpClone.SyviBex_MaterialGroup = Me.SyviBex_MaterialGroup

            tmpClone.ELTADEX_BillingThrough = Me.ELTADEX_BillingThrough
            tmpClone.ELTADEX_Department = Me.ELTADEX_Department

            ' Only the save info may be Nothing; it is left Nothing on the copy in that case.
            If Me.clsSaveInfo IsNot Nothing Then
                tmpClone.clsSaveInfo = DirectCast(Me.clsSaveInfo.Clone, clsSaveInfo)
            End If

            Return tmpClone

        End Function

        ''' <summary>
        ''' Emits one "prefix.column AS [prefix.column], " entry per stored column, so the result
        ''' set keeps the table alias in each column name and columns from several joined blocks
        ''' stay distinct. For example, with prefix "HptUserZ" the number column becomes
        ''' "HptUserZ.HptUserZ_Nr AS [HptUserZ.HptUserZ_Nr], ". Every entry, the last included, ends
        ''' with a comma, so the caller must follow it with more columns or trim it.
        ''' </summary>
        Public Shared Function getSqlFieldsString(prefix As String) As String
            Dim Ergebnis As New Text.StringBuilder

            Ergebnis.Append(prefix & ".HptUserZ_IdKey AS [" & prefix & ".HptUserZ_IdKey], ")
            Ergebnis.Append(prefix & ".HptUserZ_HptIdKey AS [" & prefix & ".HptUserZ_HptIdKey], ")
            Ergebnis.Append(prefix & ".HptUserZ_HptArtIdKey AS [" & prefix & ".HptUserZ_HptArtIdKey], ")
            Ergebnis.Append(prefix & ".HptUserZ_Nr AS [" & prefix & ".HptUserZ_Nr], ")
            Ergebnis.Append(prefix & ".HptUserZ_GrpIdKey AS [" & prefix & ".HptUserZ_GrpIdKey], ")
            Ergebnis.Append(prefix & ".HptUserZ_ExtBenutzerName AS [" & prefix & ".HptUserZ_ExtBenutzerName], ")

            Ergebnis.Append(prefix & ".HptUserZ_Passwort AS [" & prefix & ".HptUserZ_Passwort], ")
            Ergebnis.Append(prefix & ".HptUserZ_PasswortAktualisieren AS [" & prefix & ".HptUserZ_PasswortAktualisieren], ")

            Ergebnis.Append(prefix & ".HptUserZ_ZFAMailAdresse AS [" & prefix & ".HptUserZ_ZFAMailAdresse], ")
            Ergebnis.Append(prefix & ".HptUserZ_PIN AS [" & prefix & ".HptUserZ_PIN], ")

            Ergebnis.Append(prefix & ".HptUserZ_EintrittDat AS [" & prefix & ".HptUserZ_EintrittDat], ")
            Ergebnis.Append(prefix & ".HptUserZ_AustrittDat AS [" & prefix & ".HptUserZ_AustrittDat], ")

            Ergebnis.Append(prefix & ".HptUserZ_InfoSonstiges1 AS [" & prefix & ".HptUserZ_InfoSonstiges1], ")
            Ergebnis.Append(prefix & ".HptUserZ_InfoSonstiges2 AS [" & prefix & ".HptUserZ_InfoSonstiges2], ")
            Ergebnis.Append(prefix & ".HptUserZ_InfoSonstiges3 AS [" & prefix & ".HptUserZ_InfoSonstiges3], ")

            Ergebnis.Append(prefix & ".HptUserZ_KostIdKey AS [" & prefix & ".HptUserZ_KostIdKey], ")

            Ergebnis.Append(prefix & ".HptUserZ_SoftwareUser AS [" & prefix & ".HptUserZ_SoftwareUser], ")
            Ergebnis.Append(prefix & ".HptUserZ_SoftwareAdminUser AS [" & prefix & ".HptUserZ_SoftwareAdminUser], ")
            Ergebnis.Append(prefix & ".HptUserZ_SoftwareVertragAdminUser AS [" & prefix & ".HptUserZ_SoftwareVertragAdminUser], ")

            Ergebnis.Append(prefix & ".HptUserZ_SoftwareBackofficeUser AS [" & prefix & ".HptUserZ_SoftwareBackofficeUser], ")
            Ergebnis.Append(prefix & ".HptUserZ_SoftwareBackofficeAdminUser AS [" & prefix & ".HptUserZ_SoftwareBackofficeAdminUser], ")
            Ergebnis.Append(prefix & ".HptUserZ_SoftwareBackofficeSammelAdminUser AS [" & prefix & ".HptUserZ_SoftwareBackofficeSammelAdminUser], ")

            Ergebnis.Append(prefix & ".HptUserZ_App_UserArt AS [" & prefix & ".HptUserZ_App_UserArt], ")

            Ergebnis.Append(prefix & ".HptUserZ_WgGrp AS [" & prefix & ".HptUserZ_WgGrp], ")

            Ergebnis.Append(prefix & ".HptUserZ_ELTADEX_AbrechnungDurch AS [" & prefix & ".HptUserZ_ELTADEX_AbrechnungDurch], ")
            Ergebnis.Append(prefix & ".HptUserZ_ELTADEX_Abteilung AS [" & prefix & ".HptUserZ_ELTADEX_Abteilung], ")

            Return Ergebnis.ToString
        End Function

        ''' <summary>
        ''' Concatenates this record's columns with those of its main type, group and cost centre,
        ''' and optionally the save info columns. The lookup blocks use the fixed aliases HptArt,
        ''' Grp and Kost, not values derived from prefix.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(prefix As String, getSaveInfo As Boolean) As String

            Dim Ergebnis As New Text.StringBuilder

            Ergebnis.Append(clsMainUserAdditionalInfo.getSqlFieldsString(prefix))
            ' The alias passed here must match the one used for the same table in
            ' getSqlBlockJoinString, or the selected columns would not resolve.
            Ergebnis.Append(clsMainType.getSqlBlockFieldsString("HptArt", False))
            Ergebnis.Append(clsGroup.getSqlBlockFieldsString("Grp", False))
            Ergebnis.Append(clsCostCentre.getSqlBlockFieldsString("Kost", False))


            ' With getSaveInfo False an empty string is appended, so the column list ends at the
            ' cost centre block.
            Ergebnis.Append(If(getSaveInfo,
                              clsSaveInfo.getSqlFieldsString(prefix),
                              ""))

            Return Ergebnis.ToString

        End Function

        ''' <summary>
        ''' Joins C_HauptUserZusatz onto the caller's source key column, then appends the joins for
        ''' its lookups. tmpSourceIdField is a qualified column of the outer query that holds the
        ''' main record key.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(prefix As String, tmpSourceIdField As String, getSaveInfo As Boolean) As String

            Dim Ergebnis As New Text.StringBuilder

            ' LEFT JOIN with the LoeschDat IS NULL test inside ON: a main row with no live add-on
            ' row still appears, with NULL add-on columns, instead of being dropped as a WHERE
            ' filter would do.
            Ergebnis.Append("LEFT JOIN C_HauptUserZusatz AS " & prefix & " ON " & tmpSourceIdField & " = " & prefix & ".HptUserZ_HptIdKey AND " & prefix & ".LoeschDat IS NULL ")

            Ergebnis.Append(clsMainUserAdditionalInfo.getSqlBlockJoinString(prefix, getSaveInfo))

            Return Ergebnis.ToString

        End Function

        ''' <summary>
        ''' Appends only the lookup joins, for callers that have already joined the add-on table
        ''' themselves. Their ON clauses read columns through the literal alias HptUserZ, so the
        ''' add-on table has to be joined under that alias.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(prefix As String, getSaveInfo As Boolean) As String

            Dim Ergebnis As New Text.StringBuilder

            ' The long row of Boolean arguments selects which sub-blocks clsMainType joins in;
            ' only the seventh is True here.
            Ergebnis.Append(clsMainType.getSqlBlockCompleteJoinString("HptArt", "HptUserZ.HptUserZ_HptArtIdKey", False, False, False, False, True, False, False, False, False))

            Ergebnis.Append(clsGroup.getSqlBlockCompleteJoinString("Grp", "HptUserZ.HptUserZ_GrpIdKey", False))

            Ergebnis.Append(clsCostCentre.getSqlBlockCompleteJoinString("Kost", "HptUserZ.HptUserZ_KostIdKey", False))


            ' When save info is wanted, A_Haupt is joined twice, under prefix&"Neu" and
            ' prefix&"Ae", on the add-on row's NeuHptUserIdKey and AeHptUserIdKey columns, each
            ' excluding rows with LoeschDat set. With getSaveInfo False nothing is added.
            Ergebnis.Append(If(getSaveInfo,
                               "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL " &
                               "LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ",
                              ""))

            Return Ergebnis.ToString

        End Function

#Region "Datenbank"

        Public ReadOnly Property dbTableName()
            Get
                Return "C_HauptUserZusatz"
            End Get
        End Property

        Public ReadOnly Property dbPrimaryFieldName()
            Get
                Return "HptUserZ_IdKey"
            End Get
        End Property

        Public IdKey As Long = -1
        Public MainIdKey As Long = -1

        Public Number As String = ""

        Public ExternLoginName As String = ""

        ''' <summary>
        ''' Nested lookup objects are created up front, so a new record can be cloned and read
        ''' without null checks on them.
        ''' </summary>
        Public clsMainType As clsMainType = New clsMainType
        Public clsGroup As clsGroup = New clsGroup

        Public clsCSDate_DateEntry As New clsCSDate
        Public clsCSDate_DateExit As New clsCSDate

        Public PassWord As String = ""
        Public PassWordToUpdate As Boolean = False

        Public PassWordMobile As String = ""
        Public TFAMailAddress As String = ""
        Public PIN As String = ""

        Public OtherInfo1 As String = ""
        Public OtherInfo2 As String = ""
        Public OtherInfo3 As String = ""

        Public clsCostCentre As clsCostCentre = New clsCostCentre

        Public SoftwareUser As Boolean = False
        Public SoftwareAdmin As Boolean = False
        Public SoftwareAgreementAdmin As Boolean = False

        Public SoftwareBackofficeUser As Boolean = False
        Public SoftwareBackofficeAdmin As Boolean = False
        Public SoftwareBackofficeCollectiveAdmin As Boolean = False

        Public CtiUser As Boolean = False
        Public CtiGroupDailOut As String = ""
        Public CtiAdmin As Boolean = False

        Public SyviBex_AppType As enumSyviBex_AppType = enumSyviBex_AppType.None

        Public SyviBex_MaterialGroup As String = ""

        Public ELTADEX_BillingThrough As String = ""
        Public ELTADEX_Department As String = ""

        ''' <summary>
        ''' Left Nothing by default; every Clone in this file checks it before cloning.
        ''' </summary>
        Public clsSaveInfo As clsSaveInfo

#End Region

    End Class

    Public Class clsMainAssociationAdditionalInfo
        Implements ICloneable

        Public Sub New()
        End Sub

        ''' <summary>
        ''' Deep copy of the association add-on: the main type, entry date and colour set are
        ''' cloned. The two MORE colour strings are copied as text, which is what the Color
        ''' properties read from.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpClone As clsMainAssociationAdditionalInfo
            tmpClone = New clsMainAssociationAdditionalInfo

            tmpClone.IdKey = Me.IdKey
            tmpClone.MainIdKey = Me.MainIdKey

            tmpClone.Number = Me.Number

            tmpClone.clsMainType = DirectCast(Me.clsMainType.Clone, clsMainType)

            tmpClone.clsCSDate_DateEntry = DirectCast(Me.clsCSDate_DateEntry.Clone, clsCSDate)

            tmpClone.OtherInfo1 = Me.OtherInfo1
            tmpClone.OtherInfo2 = Me.OtherInfo2
            tmpClone.OtherInfo3 = Me.OtherInfo3

            tmpClone.MOREAssociationCategory = Me.MOREAssociationCategory
            tmpClone.MOREBackgroundColor = Me.MOREBackgroundColor
            tmpClone.MOREForegroundColor = Me.MOREForegroundColor


            ' Cloned without a null check, so clsOutlookColors must stay non-null.
            tmpClone.clsOutlookColors = DirectCast(Me.clsOutlookColors.Clone, clsOutlookColors)

            If Me.clsSaveInfo IsNot Nothing Then
                tmpClone.clsSaveInfo = DirectCast(Me.clsSaveInfo.Clone, clsSaveInfo)
            End If

            Return tmpClone

        End Function

        ''' <summary>
        ''' Color view over the stored text. The getter parses MOREBackgroundColor with
        ''' ColorConverter and returns no value when the text is empty or whitespace; text the
        ''' converter cannot parse makes the getter throw.
        ''' </summary>
        Public Property MOREBackcolor() As System.Nullable(Of System.Drawing.Color)
            Get
                If Not String.IsNullOrWhiteSpace(MOREBackgroundColor) Then
                    Dim converter As New System.Drawing.ColorConverter
                    Return DirectCast(converter.ConvertFromString(MOREBackgroundColor), System.Drawing.Color)
                Else
                    Return Nothing
                End If
            End Get
            Set(ByVal newColor As System.Nullable(Of System.Drawing.Color))
                ' Stores the color as text through the ColorToHexString extension, so later reads
                ' go back through the getter's ColorConverter parse.
                MOREBackgroundColor = newColor.ColorToHexString
            End Set
        End Property

        ''' <summary>
        ''' The stored text form of the background color; it is what Clone copies and what
        ''' MOREBackcolor reads and writes.
        ''' </summary>
        Public Property MOREBackgroundColor() As String

        ''' <summary>
        ''' Same pattern as MOREBackcolor, backed by MOREForegroundColor.
        ''' </summary>
        Public Property MOREFontcolor() As System.Nullable(Of System.Drawing.Color)
            Get
                If Not String.IsNullOrWhiteSpace(MOREForegroundColor) Then
                    Dim converter As New System.Drawing.ColorConverter
                    Return DirectCast(converter.ConvertFromString(MOREForegroundColor), System.Drawing.Color)
                Else
                    Return Nothing
                End If
            End Get
            Set(ByVal newFontColor As System.Nullable(Of System.Drawing.Color))
                MOREForegroundColor = newFontColor.ColorToHexString
            End Set
        End Property

        Public Property MOREForegroundColor() As String

#Region "Datenbank"

        Public ReadOnly Property dbTableName()
            Get
                Return "C_HauptVerbandZusatz"
            End Get
        End Property

        Public ReadOnly Property dbPrimaryFieldName()
            Get
                Return "HptVbZ_IdKey"
            End Get
        End Property

        Public IdKey As Long = -1
        Public MainIdKey As Long = -1

        Public Number As String = ""

        Public clsMainType As clsMainType = New clsMainType

        Public clsCSDate_DateEntry As New clsCSDate

        Public OtherInfo1 As String = ""
        Public OtherInfo2 As String = ""
        Public OtherInfo3 As String = ""

        ''' <summary>
        ''' Short code copied as is by Clone; 0 is the value before one is set.
        ''' </summary>
        Public MOREAssociationCategory As Short = 0

        Public clsOutlookColors As clsOutlookColors = New clsOutlookColors

        Public clsSaveInfo As clsSaveInfo

#End Region

    End Class

    Public Class clsMainObjectAdditionalInfo
        Implements ICloneable

        Public Sub New()
        End Sub

        ''' <summary>
        ''' Deep copy of the object add-on: type, partner type and all four dates are cloned, so
        ''' they must all be non-null; the save info is cloned only when present.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpClone As clsMainObjectAdditionalInfo
            tmpClone = New clsMainObjectAdditionalInfo

            tmpClone.IdKey = Me.IdKey
            tmpClone.MainIdKey = Me.MainIdKey

            tmpClone.clsMainType = DirectCast(Me.clsMainType.Clone, clsMainType)
            tmpClone.clsMainTypeObjectPartner = DirectCast(Me.clsMainTypeObjectPartner.Clone, clsMainTypeObjectPartner)

            tmpClone.Number = Me.Number
            tmpClone.clsCSDate_StartDate = DirectCast(Me.clsCSDate_StartDate.Clone, clsCSDate)
            tmpClone.clsCSDate_ExpectedOfDateEnd = DirectCast(Me.clsCSDate_ExpectedOfDateEnd.Clone, clsCSDate)
            tmpClone.Finished = Me.Finished
            tmpClone.clsCSDate_EndDate = DirectCast(Me.clsCSDate_EndDate.Clone, clsCSDate)

            tmpClone.SalesVolume = Me.SalesVolume

            tmpClone.OtherInfo1 = Me.OtherInfo1
            tmpClone.OtherInfo2 = Me.OtherInfo2
            tmpClone.OtherInfo3 = Me.OtherInfo3

            tmpClone.Favorite = Me.Favorite
            tmpClone.PeriodInMinute = Me.PeriodInMinute

            tmpClone.clsCSDate_MarketableStop = DirectCast(Me.clsCSDate_MarketableStop.Clone, clsCSDate)
            tmpClone.Distribution = Me.Distribution

            tmpClone.DIGOOH_PremiumLocation = Me.DIGOOH_PremiumLocation
            tmpClone.DIGOOH_Surcharge = Me.DIGOOH_Surcharge
            tmpClone.DIGOOH_DiscountLocation = Me.DIGOOH_DiscountLocation

            If Me.clsSaveInfo IsNot Nothing Then
                tmpClone.clsSaveInfo = DirectCast(Me.clsSaveInfo.Clone, clsSaveInfo)
            End If

            Return tmpClone

        End Function

        ''' <summary>
        ''' Same "prefix.column AS [prefix.column], " scheme as the user record, for
        ''' C_HauptObjektZusatz; the append order fixes the column order in the result set, and the
        ''' list ends with a trailing comma.
        ''' </summary>
        Public Shared Function getSqlFieldsString(prefix As String) As String
            Dim Ergebnis As New Text.StringBuilder

            Ergebnis.Append(prefix & ".HptObjZ_IdKey AS [" & prefix & ".HptObjZ_IdKey], ")
            Ergebnis.Append(prefix & ".HptObjZ_HptIdKey AS [" & prefix & ".HptObjZ_HptIdKey], ")
            Ergebnis.Append(prefix & ".HptObjZ_HptArtIdKey AS [" & prefix & ".HptObjZ_HptArtIdKey], ")
            Ergebnis.Append(prefix & ".HptObjZ_Nr AS [" & prefix & ".HptObjZ_Nr], ")
            Ergebnis.Append(prefix & ".HptObjZ_StartDat AS [" & prefix & ".HptObjZ_StartDat], ")
            Ergebnis.Append(prefix & ".HptObjZ_VorausEndDat AS [" & prefix & ".HptObjZ_VorausEndDat], ")
            Ergebnis.Append(prefix & ".HptObjZ_Beendet AS [" & prefix & ".HptObjZ_Beendet], ")
            Ergebnis.Append(prefix & ".HptObjZ_EndDat AS [" & prefix & ".HptObjZ_EndDat], ")
            Ergebnis.Append(prefix & ".HptObjZ_UmsatzPlan AS [" & prefix & ".HptObjZ_UmsatzPlan], ")
            Ergebnis.Append(prefix & ".HptObjZ_Favorit AS [" & prefix & ".HptObjZ_Favorit], ")
            Ergebnis.Append(prefix & ".HptObjZ_VorgabeMinuten AS [" & prefix & ".HptObjZ_VorgabeMinuten], ")

            Ergebnis.Append(prefix & ".HptObjZ_InfoSonstiges1 AS [" & prefix & ".HptObjZ_InfoSonstiges1], ")
            Ergebnis.Append(prefix & ".HptObjZ_InfoSonstiges2 AS [" & prefix & ".HptObjZ_InfoSonstiges2], ")
            Ergebnis.Append(prefix & ".HptObjZ_InfoSonstiges3 AS [" & prefix & ".HptObjZ_InfoSonstiges3], ")

            Ergebnis.Append(prefix & ".HptObjZ_VermarktungStop AS [" & prefix & ".HptObjZ_VermarktungStop], ")
            Ergebnis.Append(prefix & ".HptObjZ_Ausschuettung AS [" & prefix & ".HptObjZ_Ausschuettung], ")

            Ergebnis.Append(prefix & ".HptObjZ_Aktion AS [" & prefix & ".HptObjZ_Aktion], ")
            Ergebnis.Append(prefix & ".HptObjZ_Premium AS [" & prefix & ".HptObjZ_Premium], ")
            Ergebnis.Append(prefix & ".HptObjZ_Zuschlag AS [" & prefix & ".HptObjZ_Zuschlag], ")

            Ergebnis.Append(prefix & ".HptObjZ_HptArtSubPIdKey AS [" & prefix & ".HptObjZ_HptArtSubPIdKey], ")

            Return Ergebnis.ToString
        End Function

        ''' <summary>
        ''' Unlike the user record, the lookup aliases are derived from prefix (prefix&amp;"HptArt",
        ''' prefix&amp;"HptArtSubP"), so two object blocks with different prefixes can be selected
        ''' in one query without alias clashes.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(prefix As String, getSaveInfo As Boolean) As String

            Dim Ergebnis As New Text.StringBuilder

            Ergebnis.Append(getSqlFieldsString(prefix))
            ' Only the main type's own columns are selected, matching the single A_HauptArt join
            ' built in getSqlBlockJoinString.
            Ergebnis.Append(clsMainType.getSqlFieldsString(prefix & "HptArt"))
            Ergebnis.Append(clsMainTypeObjectPartner.getSqlBlockFieldsString(prefix & "HptArtSubP", False))

            Ergebnis.Append(If(getSaveInfo, clsSaveInfo.getSqlFieldsString(prefix), ""))

            Return Ergebnis.ToString

        End Function

        ''' <summary>
        ''' Joins C_HauptObjektZusatz on the caller's main key column as a LEFT JOIN, keeping main
        ''' rows without a live add-on row, then appends the lookup joins under the same prefix.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(prefix As String, tmpSourceIdField As String, getSaveInfo As Boolean) As String
            Dim Ergebnis As New Text.StringBuilder

            Ergebnis.Append("LEFT JOIN C_HauptObjektZusatz AS " & prefix & " ON " & tmpSourceIdField &
                            " = " & prefix & ".HptObjZ_HptIdKey AND " &
                            prefix & ".LoeschDat IS NULL ")

            Ergebnis.Append(getSqlBlockJoinString(prefix, getSaveInfo))

            Return Ergebnis.ToString
        End Function

        ''' <summary>
        ''' Appends the type, partner type and optional save info joins; all aliases derive from
        ''' prefix, so this must be called with the same prefix used for the field list.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(prefix As String, getSaveInfo As Boolean) As String

            Dim Ergebnis As New Text.StringBuilder

            ' The HptArt_KngObj = 1 test sits in the ON clause, so a type row without that flag
            ' yields NULL type columns rather than removing the object row.
            Ergebnis.Append("LEFT JOIN A_HauptArt AS " & prefix & "HptArt ON " & prefix & ".HptObjZ_HptArtIdKey = " & prefix & "HptArt.HptArt_IdKey AND " &
                            prefix & "HptArt.HptArt_KngObj = 1 AND " &
                            prefix & "HptArt.LoeschDat IS NULL ")
            ' The partner type is joined through the add-on's HptObjZ_HptArtSubPIdKey column.
            Ergebnis.Append(clsMainTypeObjectPartner.getSqlBlockCompleteJoinString(prefix & "HptArtSubP", prefix & ".HptObjZ_HptArtSubPIdKey", False))

            Ergebnis.Append(If(getSaveInfo,
                               "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL " &
                               "LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ",
                              ""))

            Return Ergebnis.ToString

        End Function


#Region "Datenbank"

        Public ReadOnly Property dbTableName()
            Get
                Return "C_HauptObjektZusatz"
            End Get
        End Property

        Public ReadOnly Property dbPrimaryFieldName()
            Get
                Return "HptObjZ_IdKey"
            End Get
        End Property

        Public IdKey As Long = -1
        Public MainIdKey As Long = -1

        Public clsMainType As clsMainType = New clsMainType
        Public clsMainTypeObjectPartner As New clsMainTypeObjectPartner

        Public Number As String = ""
        Public clsCSDate_StartDate As clsCSDate = New clsCSDate
        Public clsCSDate_ExpectedOfDateEnd As clsCSDate = New clsCSDate
        Public Finished As Boolean = False
        Public clsCSDate_EndDate As clsCSDate = New clsCSDate

        Public SalesVolume As Decimal = 0

        Public OtherInfo1 As String = ""
        Public OtherInfo2 As String = ""
        Public OtherInfo3 As String = ""

        Public Favorite As Boolean = False
        ''' <summary>
        ''' Stored duration in whole minutes; the Period_* properties split it into days, hours and
        ''' minutes on every read.
        ''' </summary>
        Public PeriodInMinute As Long = 0

        ''' <summary>
        ''' Scratch results of getPeriod; they are rewritten before each Period_* read and carry no
        ''' state of their own.
        ''' </summary>
        Private _minutes As Long
        Private _hours As Long
        Private _days As Long

        ''' <summary>
        ''' Folds the three parts into minutes: setPeriodInMinute(5, 2, 1) gives 5 + 2*60 + 1*1440 =
        ''' 1565. Parts above their usual range are not rejected; 90 minutes and 0 hours simply give
        ''' 90.
        ''' </summary>
        Public Sub setPeriodInMinute(min As Long, hour As Long, day As Long)
            PeriodInMinute = min + hour * 60 + day * 24 * 60
        End Sub

        ''' <summary>
        ''' Inverse of setPeriodInMinute. For 1565 minutes: days = Floor(1565/1440) = 1, hours =
        ''' Floor(125/60) = 2, minutes = 125 - 120 = 5. The / operator divides as Double, and Floor
        ''' rounds down, so -1 minute gives -1 days, 23 hours and 59 minutes.
        ''' </summary>
        Private Sub getPeriod()
            ' 60 * 24 = 1440 minutes per day.
            _days = CLng(Math.Floor(PeriodInMinute / (60 * 24)))
            _hours = CLng(Math.Floor((PeriodInMinute - _days * 24 * 60) / 60))
            ' Minutes are the remainder after whole days and whole hours, so they stay in 0 to 59
            ' when PeriodInMinute is not negative.
            _minutes = (PeriodInMinute - _days * 24 * 60) - (_hours * 60)
        End Sub

        ''' <summary>
        ''' Recomputes from PeriodInMinute on each read, so the value always follows the current
        ''' field even if it was set directly.
        ''' </summary>
        Public ReadOnly Property Period_Hours() As Long
            Get
                getPeriod()
                Return _hours
            End Get
        End Property

        Public ReadOnly Property Period_Minutes() As Long
            Get
                getPeriod()
                Return _minutes
            End Get
        End Property

        Public ReadOnly Property Period_Days() As Long
            Get
                getPeriod()
                Return _days
            End Get
        End Property

        Public clsCSDate_MarketableStop As clsCSDate = New clsCSDate

        Public Distribution As Decimal = 0

        Public DIGOOH_PremiumLocation As Boolean = False
        Public DIGOOH_Surcharge As Decimal = 0
        Public DIGOOH_DiscountLocation As Boolean = False

        Public clsSaveInfo As clsSaveInfo

#End Region

    End Class

    Partial Public Class clsCPAdditionalInfo
        Implements ICloneable


        Public Sub New()

        End Sub

        ''' <summary>
        ''' Deep copy of the contact person add-on; type, since date, department, function and birth
        ''' date are cloned and must be non-null, while the save info is cloned only when present.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpClone As clsCPAdditionalInfo
            tmpClone = New clsCPAdditionalInfo

            tmpClone.IdKey = Me.IdKey
            tmpClone.MainIdKey = Me.MainIdKey
            tmpClone.AddressIdKey = Me.AddressIdKey

            tmpClone.Category = Me.Category

            tmpClone.clsCPType = DirectCast(Me.clsCPType.Clone, clsCPType)
            tmpClone.clsCSDate_Since = DirectCast(Me.clsCSDate_Since.Clone, clsCSDate)

            tmpClone.clsDepartment = DirectCast(Me.clsDepartment.Clone, clsDepartment)
            tmpClone.clsFunction = DirectCast(Me.clsFunction.Clone, clsFunction)

            tmpClone.clsCSDate_DayOfBirth = DirectCast(Me.clsCSDate_DayOfBirth.Clone, clsCSDate)

            tmpClone.PassNumber = Me.PassNumber
            tmpClone.PassWord = Me.PassWord
            tmpClone.Other = Me.Other

            tmpClone.OnlineAccess = Me.OnlineAccess


            If Me.clsSaveInfo IsNot Nothing Then
                tmpClone.clsSaveInfo = DirectCast(Me.clsSaveInfo.Clone, clsSaveInfo)
            End If

            Return tmpClone

        End Function

        ''' <summary>
        ''' Lists the AdrApZ columns in the same aliased "prefix.column AS [prefix.column], " form,
        ''' each entry ending with a comma for the caller to continue the list.
        ''' </summary>
        Public Shared Function getSqlFieldsString(prefix As String) As String
            Dim Ergebnis As New Text.StringBuilder

            Ergebnis.Append(prefix & ".AdrApZ_IdKey AS [" & prefix & ".AdrApZ_IdKey], ")
            Ergebnis.Append(prefix & ".AdrApZ_AdrIdKey AS [" & prefix & ".AdrApZ_AdrIdKey], ")

            Ergebnis.Append(prefix & ".AdrApZ_ApArtIdKey AS [" & prefix & ".AdrApZ_ApArtIdKey], ")
            Ergebnis.Append(prefix & ".AdrApZ_Kat AS [" & prefix & ".AdrApZ_Kat], ")
            Ergebnis.Append(prefix & ".AdrApZ_ApSeit AS [" & prefix & ".AdrApZ_ApSeit], ")

            Ergebnis.Append(prefix & ".AdrApZ_AbtIdKey AS [" & prefix & ".AdrApZ_AbtIdKey], ")
            Ergebnis.Append(prefix & ".AdrApZ_FktIdKey AS [" & prefix & ".AdrApZ_FktIdKey], ")

            Ergebnis.Append(prefix & ".AdrApZ_GebDat AS [" & prefix & ".AdrApZ_GebDat], ")

            Ergebnis.Append(prefix & ".AdrApZ_PassNr AS [" & prefix & ".AdrApZ_PassNr], ")
            Ergebnis.Append(prefix & ".AdrApZ_PassWort AS [" & prefix & ".AdrApZ_PassWort], ")
            Ergebnis.Append(prefix & ".AdrApZ_ZugangFreiShop AS [" & prefix & ".AdrApZ_ZugangFreiShop], ")
            Ergebnis.Append(prefix & ".AdrApZ_AdrKngAdrIdKey AS [" & prefix & ".AdrApZ_AdrKngAdrIdKey], ")

            Ergebnis.Append(prefix & ".AdrApZ_Sonstiges AS [" & prefix & ".AdrApZ_Sonstiges], ")

            Return Ergebnis.ToString
        End Function

        ''' <summary>
        ''' Combines the add-on columns with the type, department and function columns under
        ''' prefix&amp;"ApArt", prefix&amp;"Abt" and prefix&amp;"Fkt", plus the save info columns
        ''' when getSaveInfo is True.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(prefix As String, getSaveInfo As Boolean) As String

            Dim Ergebnis As New Text.StringBuilder

            Ergebnis.Append(getSqlFieldsString(prefix))
            ' Each lookup alias is built from prefix, so the query's joins must use these same
            ' alias names for the columns to resolve.
            Ergebnis.Append(clsCPType.getSqlFieldsString(prefix & "ApArt"))

            Ergebnis.Append(clsDepartment.getSqlFieldsString(prefix & "Abt"))
            Ergebnis.Append(clsFunction.getSqlFieldsString(prefix & "Fkt"))


            Ergebnis.Append(If(getSaveInfo, clsSaveInfo.getSqlFieldsString(prefix), ""))

            Return Ergebnis.ToString
        End Function

#Region "Datenbank"

        ''' <summary>
        ''' AddressIdKey sits beside MainIdKey; all three keys start at -1 until set.
        ''' </summary>
        Public IdKey As Long = -1
        Public MainIdKey As Long = -1
        Public AddressIdKey As Long = -1

        Public Category As String = ""

        Public clsCPType As clsCPType = New clsCPType
        Public clsCSDate_Since As clsCSDate = New clsCSDate

        Public clsDepartment As clsDepartment = New clsDepartment
        Public clsFunction As clsFunction = New clsFunction

        Public clsCSDate_DayOfBirth As clsCSDate = New clsCSDate

        Public PassNumber As String = ""

        Public Other As String = ""

        Public OnlineAccess As Boolean = False

        Public PassWord As String = ""

        Public clsSaveInfo As clsSaveInfo

#End Region

    End Class

End Class
