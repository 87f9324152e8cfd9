' Defines how four kinds of records attached to a main record are fetched with SQL: customer
' additional info, distributor additional info, the main-to-status link and distributor provision
' info. Each class offers shared builders that emit a SELECT column list and the LEFT JOIN clauses
' those columns need, both driven by one alias prefix. The column builder derives child aliases by
' appending fixed suffixes such as Grp or Tour, and the join builder declares those same suffixed
' aliases, so the two strings only fit together when built with the same prefix and getSaveInfo
' value. The instance classes hold loaded values, start keys at -1 and copy themselves through
' Clone, deep-copying nested objects.
Imports JalraTor.[Shared].SharedStructure.GoToClasses

Partial Public Class CSStructure

#Region "Haupt"
    Partial Public Class clsMainCustomerAdditionalInfo
        Implements ICloneable, iGoToMainSub

        ''' <summary>
        ''' Builds the customer additional-info column list for the table aliased as prefix. Each
        ''' entry has the form prefix.Column AS [prefix.Column] followed by a comma and a space, so
        ''' for prefix KdZ the first entry is KdZ.HptKdZ_IdKey AS [KdZ.HptKdZ_IdKey], and the whole
        ''' string also ends in a comma; callers must append more columns or trim the tail before
        ''' FROM. The bracketed dotted alias keeps result column names unique when several blocks
        ''' with equal column names are combined.
        ''' </summary>
        Public Shared Function getSqlFieldsString(ByVal prefix As String) As String
            Dim tmpstr As New System.Text.StringBuilder
            tmpstr.Append(prefix & ".HptKdZ_IdKey AS [" & prefix & ".HptKdZ_IdKey], ")
            tmpstr.Append(prefix & ".HptKdZ_HptIdKey AS [" & prefix & ".HptKdZ_HptIdKey], ")
            tmpstr.Append(prefix & ".HptKdZ_Nr AS [" & prefix & ".HptKdZ_Nr], ")
            tmpstr.Append(prefix & ".HptKdZ_DebitorNr AS [" & prefix & ".HptKdZ_DebitorNr], ")
            tmpstr.Append(prefix & ".HptKdZ_Kat AS [" & prefix & ".HptKdZ_Kat], ")
            tmpstr.Append(prefix & ".HptKdZ_HptArtIdKey AS [" & prefix & ".HptKdZ_HptArtIdKey], ")
            tmpstr.Append(prefix & ".HptKdZ_SeitDat AS [" & prefix & ".HptKdZ_SeitDat], ")
            tmpstr.Append(prefix & ".HptKdZ_GrpIdKey AS [" & prefix & ".HptKdZ_GrpIdKey], ")
            tmpstr.Append(prefix & ".HptKdZ_BraIdKey AS [" & prefix & ".HptKdZ_BraIdKey], ")
            tmpstr.Append(prefix & ".HptKdZ_TourIdKey AS [" & prefix & ".HptKdZ_TourIdKey], ")
            tmpstr.Append(prefix & ".HptKdZ_TourSort AS [" & prefix & ".HptKdZ_TourSort], ")
            tmpstr.Append(prefix & ".HptKdZ_Entfernung AS [" & prefix & ".HptKdZ_Entfernung], ")
            tmpstr.Append(prefix & ".HptKdZ_KontaktRhythmus AS [" & prefix & ".HptKdZ_KontaktRhythmus], ")
            tmpstr.Append(prefix & ".HptKdZ_KontaktInfo AS [" & prefix & ".HptKdZ_KontaktInfo], ")
            tmpstr.Append(prefix & ".HptKdZ_VerkaufsFlaeche AS [" & prefix & ".HptKdZ_VerkaufsFlaeche], ")
            tmpstr.Append(prefix & ".HptKdZ_PersonenEinzugGebiet AS [" & prefix & ".HptKdZ_PersonenEinzugGebiet], ")
            tmpstr.Append(prefix & ".HptKdZ_Sperre AS [" & prefix & ".HptKdZ_Sperre], ")
            tmpstr.Append(prefix & ".HptKdZ_SperrGrund AS [" & prefix & ".HptKdZ_SperrGrund], ")
            tmpstr.Append(prefix & ".HptKdZ_KontaktSperre AS [" & prefix & ".HptKdZ_KontaktSperre], ")
            tmpstr.Append(prefix & ".HptKdZ_KontaktSperrGrund AS [" & prefix & ".HptKdZ_KontaktSperrGrund], ")
            tmpstr.Append(prefix & ".HptKdZ_InfoSonstiges1 AS [" & prefix & ".HptKdZ_InfoSonstiges1], ")
            tmpstr.Append(prefix & ".HptKdZ_InfoSonstiges2 AS [" & prefix & ".HptKdZ_InfoSonstiges2], ")
            tmpstr.Append(prefix & ".HptKdZ_InfoSonstiges3 AS [" & prefix & ".HptKdZ_InfoSonstiges3], ")
            tmpstr.Append(prefix & ".HptKdZ_Referenz AS [" & prefix & ".HptKdZ_Referenz], ")
            tmpstr.Append(prefix & ".HptKdZ_BackofficeUserHptIdKey AS [" & prefix & ".HptKdZ_BackofficeUserHptIdKey], ")
            tmpstr.Append(prefix & ".HptKdZ_BackofficeStatus AS [" & prefix & ".HptKdZ_BackofficeStatus], ")
            tmpstr.Append(prefix & ".HptKdZ_BelKopfTxtBauIdKey AS [" & prefix & ".HptKdZ_BelKopfTxtBauIdKey], ")
            tmpstr.Append(prefix & ".HptKdZ_BelFussTxtBauIdKey AS [" & prefix & ".HptKdZ_BelFussTxtBauIdKey], ")
            tmpstr.Append(prefix & ".HptKdZ_Kng AS [" & prefix & ".HptKdZ_Kng], ")
            tmpstr.Append(prefix & ".HptKdZ_OnlineZugang AS [" & prefix & ".HptKdZ_OnlineZugang], ")
            tmpstr.Append(prefix & ".HptKdZ_OnlinePasswort AS [" & prefix & ".HptKdZ_OnlinePasswort], ")
            tmpstr.Append(prefix & ".HptKdZ_OnlinePasswortCrypt AS [" & prefix & ".HptKdZ_OnlinePasswortCrypt], ")
            tmpstr.Append(prefix & ".HptKdZ_OnlineEMail AS [" & prefix & ".HptKdZ_OnlineEMail], ")
            tmpstr.Append(prefix & ".HptKdZ_OnlineZugriffIP AS [" & prefix & ".HptKdZ_OnlineZugriffIP], ")
            tmpstr.Append(prefix & ".HptKdZ_OnlineZugriffDat AS [" & prefix & ".HptKdZ_OnlineZugriffDat], ")
            tmpstr.Append(prefix & ".HptKdZ_OnlineZugriffRechte AS [" & prefix & ".HptKdZ_OnlineZugriffRechte], ")
            tmpstr.Append(prefix & ".HptKdZ_OnlineRegistrierungBestaetigt AS [" & prefix & ".HptKdZ_OnlineRegistrierungBestaetigt], ")
            tmpstr.Append(prefix & ".HptKdZ_EDIKng AS [" & prefix & ".HptKdZ_EDIKng], ")
            tmpstr.Append(prefix & ".HptKdZ_EDIVersionRg AS [" & prefix & ".HptKdZ_EDIVersionRg], ")
            tmpstr.Append(prefix & ".HptKdZ_EDIVersionBst AS [" & prefix & ".HptKdZ_EDIVersionBst], ")
            tmpstr.Append(prefix & ".HptKdZ_EDIVersionBstBst AS [" & prefix & ".HptKdZ_EDIVersionBstBst], ")
            tmpstr.Append(prefix & ".HptKdZ_EDI_VersandArt AS [" & prefix & ".HptKdZ_EDI_VersandArt], ")
            tmpstr.Append(prefix & ".HptKdZ_EDI_EmpfaengerMailAdresse AS [" & prefix & ".HptKdZ_EDI_EmpfaengerMailAdresse], ")
            tmpstr.Append(prefix & ".HptKdZ_EbayKauferId AS [" & prefix & ".HptKdZ_EbayKauferId], ")
            tmpstr.Append(prefix & ".HptKdZ_XRg_LeitwegID AS [" & prefix & ".HptKdZ_XRg_LeitwegID], ")
            tmpstr.Append(prefix & ".HptKdZ_PreisInKdSonderExtraSave AS [" & prefix & ".HptKdZ_PreisInKdSonderExtraSave], ")
            tmpstr.Append(prefix & ".HptKdZ_DatenWeitergabeVersandUeberShop AS [" & prefix & ".HptKdZ_DatenWeitergabeVersandUeberShop], ")
            tmpstr.Append(prefix & ".HptKdZ_Shop_Gastzugang AS [" & prefix & ".HptKdZ_Shop_Gastzugang], ")
            tmpstr.Append(prefix & ".HptKdZ_EroeffnungDat AS [" & prefix & ".HptKdZ_EroeffnungDat], ")
            tmpstr.Append(prefix & ".HptKdZ_VerkaufsFlaecheUeberdacht AS [" & prefix & ".HptKdZ_VerkaufsFlaecheUeberdacht], ")
            tmpstr.Append(prefix & ".HptKdZ_VerkaufsFlaecheSonstiges1 AS [" & prefix & ".HptKdZ_VerkaufsFlaecheSonstiges1], ")
            tmpstr.Append(prefix & ".HptKdZ_VerkaufsFlaecheSonstiges2 AS [" & prefix & ".HptKdZ_VerkaufsFlaecheSonstiges2], ")
            tmpstr.Append(prefix & ".HptKdZ_EPIC_ID AS [" & prefix & ".HptKdZ_EPIC_ID], ")
            tmpstr.Append(prefix & ".HptKdZ_KeyAccount AS [" & prefix & ".HptKdZ_KeyAccount], ")
            Return tmpstr.ToString
        End Function
        ''' <summary>
        ''' Combines this table's columns with those of every table joined in
        ''' getSqlBlockCompleteJoinString. Child prefixes are formed by appending Grp, HptArt, Bra,
        ''' Tour, BelKopfTxtBau, BelFussTxtBau and HptBackofficeUser to prefix, exactly the aliases
        ''' the join builder declares; with prefix KdZ the group columns are selected from alias
        ''' KdZGrp. Renaming a suffix here but not there produces a reference to an alias that does
        ''' not exist.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(ByVal prefix As String, ByVal getSaveInfo As Boolean) As String
            Dim tmpstr As New System.Text.StringBuilder
            tmpstr.Append(getSqlFieldsString(prefix))
            tmpstr.Append(clsGroup.getSqlFieldsString(prefix & "Grp"))
            tmpstr.Append(clsMainType.getSqlFieldsString(prefix & "HptArt"))
            tmpstr.Append(clsTrade.getSqlFieldsString(prefix & "Bra"))
            tmpstr.Append(clsTour.getSqlFieldsString(prefix & "Tour"))
            tmpstr.Append(CSStructure.clsBoilerPlate.getSqlFieldsString(prefix & "BelKopfTxtBau"))
            tmpstr.Append(CSStructure.clsBoilerPlate.getSqlFieldsString(prefix & "BelFussTxtBau"))
            tmpstr.Append(CSStructure.clsMain.getSqlFieldsString(prefix & "HptBackofficeUser"))
            ' Save-info columns are requested with the bare prefix; pass the same getSaveInfo to
            ' the join builder so these columns and the Neu and Ae joins appear together.
            tmpstr.Append(If(getSaveInfo, CSStructure.clsSaveInfo.getSqlFieldsString(prefix), ""))
            Return tmpstr.ToString
        End Function
        ''' <summary>
        ''' Builds the join chain these columns depend on. tmpSourceIdField is the already qualified
        ''' key of the outer row, for example Hpt.Hpt_IdKey, and is matched against HptKdZ_HptIdKey.
        ''' Every join is LEFT and keeps its LoeschDat IS NULL test in the ON clause, so a missing
        ''' or soft-deleted row only turns its columns into NULL instead of dropping the outer row,
        ''' as the same test in WHERE would. The first join must stay first because every later join
        ''' references its alias.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(ByVal prefix As String, ByVal tmpSourceIdField As String, ByVal getSaveInfo As Boolean) As String
            Dim tmpstr As New System.Text.StringBuilder
            tmpstr.Append("LEFT JOIN C_HauptKundeZusatz AS " & prefix & " ON " & tmpSourceIdField & " = " & prefix & ".HptKdZ_HptIdKey AND " & prefix & ".LoeschDat IS NULL ")
            tmpstr.Append("LEFT JOIN A_Tour AS " & prefix & "Tour ON " & prefix & ".HptKdZ_TourIdKey = " & prefix & "Tour.Tour_IdKey AND " & prefix & "Tour.LoeschDat IS NULL ")
            ' Only main types with HptArt_KngKd = 1 are matched; a key pointing at a type without
            ' that flag yields NULL type columns, not an error.
            tmpstr.Append("LEFT JOIN A_HauptArt AS " & prefix & "HptArt ON " & prefix & ".HptKdZ_HptArtIdKey = " & prefix & "HptArt.HptArt_IdKey AND " & prefix & "HptArt.HptArt_KngKd = 1 AND " & prefix & "HptArt.LoeschDat IS NULL ")
            tmpstr.Append("LEFT JOIN A_Branche AS " & prefix & "Bra ON " & prefix & ".HptKdZ_BraIdKey = " & prefix & "Bra.Bra_IdKey AND " & prefix & "Bra.LoeschDat IS NULL ")
            tmpstr.Append("LEFT JOIN A_Gruppe AS " & prefix & "Grp ON " & prefix & ".HptKdZ_GrpIdKey = " & prefix & "Grp.Grp_IdKey AND " & prefix & "Grp.LoeschDat IS NULL ")
            ' A_Textbaustein is joined twice, once for the header key and once for the footer key,
            ' so the two distinct aliases are required for SQL to tell the copies apart.
            tmpstr.Append("LEFT JOIN A_Textbaustein AS " & prefix & "BelKopfTxtBau ON " & prefix & ".HptKdZ_BelKopfTxtBauIdKey = " & prefix & "BelKopfTxtBau.TxtBau_IdKey AND " & prefix & "BelKopfTxtBau.LoeschDat IS NULL ")
            tmpstr.Append("LEFT JOIN A_Textbaustein AS " & prefix & "BelFussTxtBau ON " & prefix & ".HptKdZ_BelFussTxtBauIdKey = " & prefix & "BelFussTxtBau.TxtBau_IdKey AND " & prefix & "BelFussTxtBau.LoeschDat IS NULL ")
            tmpstr.Append("LEFT JOIN A_Haupt AS " & prefix & "HptBackofficeUser ON " & prefix & ".HptKdZ_BackofficeUserHptIdKey = " & prefix & "HptBackofficeUser.Hpt_IdKey AND " & prefix & "HptBackofficeUser.LoeschDat IS NULL ")
            ' With getSaveInfo the creating and changing users are resolved through two further
            ' A_Haupt joins aliased Neu and Ae; without it an empty string is appended, leaving
            ' the chain valid.
            tmpstr.Append(If(getSaveInfo, "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ", ""))
            Return tmpstr.ToString
        End Function

        ''' <summary>
        ''' Literal table name of this block; it must stay in step with the FROM text in
        ''' getSqlBlockCompleteJoinString.
        ''' </summary>
        Public ReadOnly Property dbTableName
            Get
                Return "C_HauptKundeZusatz"
            End Get
        End Property
        ''' <summary>
        ''' Key column of that table, also the first entry produced by getSqlFieldsString.
        ''' </summary>
        Public ReadOnly Property dbPrimaryFieldName
            Get
                Return "HptKdZ_IdKey"
            End Get
        End Property

        ''' <summary>
        ''' Both interface members are implemented as Private, so they are reachable only through a
        ''' variable typed as the interface, not through this class.
        ''' </summary>
        Private Property iGoToMain_Main_DisplayKey As enumMainDisplayKey Implements iGoToMain.Main_DisplayKey

        Private Property iGoToMainSub_Sub_DisplayKey As enumAdditionalInfoDisplay Implements iGoToMainSub.Sub_DisplayKey

        ''' <summary>
        ''' Members take the values 0, 1 and 2 in declaration order, so inserting a member ahead of
        ''' others changes the numbers of those behind it.
        ''' </summary>
        Public Enum enumSetSpecialCondition
            No
            YesWithRequest
            YesWithOutRequest
        End Enum
    End Class
    ''' <summary>
    ''' Holds one distributor additional-info row from C_HauptLieferantZusatz together with its
    ''' lookups as nested objects. Unlike the customer block, its join builder is split, so the
    ''' dependent joins can be appended to a query that already contains the main table under
    ''' prefix.
    ''' </summary>
    Public Class clsMainDistributorAdditionalInfo
        Implements ICloneable

        ''' <summary>
        ''' Both keys start at -1 until filled from a row.
        ''' </summary>
        Public IdKey As Long = -1
        Public MainIdKey As Long = -1
        Public DistributorNumber As String = ""
        Public CreditorNumber As String = ""
        Public Category As String = ""
        ''' <summary>
        ''' Nested lookups are created eagerly, which lets Clone call their Clone without null
        ''' checks; setting any of them to Nothing makes Clone throw a NullReferenceException.
        ''' </summary>
        Public clsMainType As New CSStructure.clsMainType
        Public clsCSDate_DistributorSince As New CSStructure.clsCSDate
        Public clsGroup As New CSStructure.clsGroup
        Public clsTrade As New CSStructure.clsTrade
        Public clsTour As New CSStructure.clsTour
        Public Distance As Decimal = 0
        '--------------------
        Public ContactFrequency As Long = 0
        Public ContactInfo As String = ""
        '--------------------
        Public Lock As Boolean = False
        Public LockInfo As String = ""
        Public OtherInfo1 As String = ""
        Public OtherInfo2 As String = ""
        Public OtherInfo3 As String = ""
        ''' <summary>
        ''' clsSaveInfo alone starts as Nothing, which is why Clone copies it only when present and
        ''' otherwise leaves the copy's value as Nothing.
        ''' </summary>
        Public clsSaveInfo As CSStructure.clsSaveInfo
        '--------------------
        Public clsCostCentre As New CSStructure.clsCostCentre
        '--------------------
        Public enumMORE_API_VisitReports As enumMORE_API_VisitReports = enumMORE_API_VisitReports.none
        '--------------------
        Public DocumentProvisionLinking As String = ""
        Public clsArticle_DocumentProvisionLinking As New CSStructure.clsArticle
        '--------------------
        Public clsLogo As New CSStructure.clsMainImage

        ''' <summary>
        ''' Returns a deep copy: numbers, enums and strings are assigned directly, strings being
        ''' immutable, while each nested object is copied through its own Clone and cast back, so
        ''' editing the copy's group or tour leaves this instance unchanged. A field added to the
        ''' class must be added here as well, or the copy silently keeps its default value.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim tmp As New CSStructure.clsMainDistributorAdditionalInfo
            tmp.IdKey = Me.IdKey
            tmp.MainIdKey = Me.MainIdKey
            tmp.DistributorNumber = Me.DistributorNumber
            tmp.CreditorNumber = Me.CreditorNumber
            tmp.Category = Me.Category
            ' CType raises InvalidCastException if a nested Clone ever returns an object of
            ' another type.
            tmp.clsMainType = CType(clsMainType.Clone, CSStructure.clsMainType)
            tmp.clsCSDate_DistributorSince = CType(clsCSDate_DistributorSince.Clone, CSStructure.clsCSDate)
            tmp.clsGroup = CType(clsGroup.Clone, CSStructure.clsGroup)
            tmp.clsTrade = CType(clsTrade.Clone, CSStructure.clsTrade)
            tmp.clsTour = CType(clsTour.Clone, CSStructure.clsTour)
            tmp.Distance = Me.Distance
            '--------------------
            tmp.ContactFrequency = Me.ContactFrequency
            tmp.ContactInfo = Me.ContactInfo
            '--------------------
            tmp.Lock = Me.Lock
            tmp.LockInfo = Me.LockInfo
            tmp.OtherInfo1 = Me.OtherInfo1
            tmp.OtherInfo2 = Me.OtherInfo2
            tmp.OtherInfo3 = Me.OtherInfo3
            '--------------------
            tmp.clsCostCentre = CType(clsCostCentre.Clone, CSStructure.clsCostCentre)
            '--------------------
            tmp.enumMORE_API_VisitReports = Me.enumMORE_API_VisitReports
            '--------------------
            tmp.DocumentProvisionLinking = Me.DocumentProvisionLinking
            tmp.clsArticle_DocumentProvisionLinking = CType(Me.clsArticle_DocumentProvisionLinking.Clone, CSStructure.clsArticle)
            '--------------------
            tmp.clsLogo = CType(Me.clsLogo.Clone, CSStructure.clsMainImage)
            '--------------------

            tmp.clsSaveInfo = If(Me.clsSaveInfo IsNot Nothing, CType(Me.clsSaveInfo.Clone, CSStructure.clsSaveInfo), Nothing)
            Return tmp
        End Function
        ''' <summary>
        ''' Distributor column list in the same entry format, trailing comma included, over HptLfZ_
        ''' columns; it contains the cost-centre key and the article key on which the Kost and
        ''' HvProvFktArt joins depend.
        ''' </summary>
        Public Shared Function getSqlFieldsString(ByVal prefix As String) As String
            Dim tmpstr As New System.Text.StringBuilder
            tmpstr.Append(prefix & ".HptLfZ_IdKey AS [" & prefix & ".HptLfZ_IdKey], ")
            tmpstr.Append(prefix & ".HptLfZ_HptIdKey AS [" & prefix & ".HptLfZ_HptIdKey], ")
            tmpstr.Append(prefix & ".HptLfZ_Nr AS [" & prefix & ".HptLfZ_Nr], ")
            tmpstr.Append(prefix & ".HptLfZ_KreditorNr AS [" & prefix & ".HptLfZ_KreditorNr], ")
            tmpstr.Append(prefix & ".HptLfZ_Kat AS [" & prefix & ".HptLfZ_Kat], ")
            tmpstr.Append(prefix & ".HptLfZ_HptArtIdKey AS [" & prefix & ".HptLfZ_HptArtIdKey], ")
            tmpstr.Append(prefix & ".HptLfZ_SeitDat AS [" & prefix & ".HptLfZ_SeitDat], ")
            tmpstr.Append(prefix & ".HptLfZ_GrpIdKey AS [" & prefix & ".HptLfZ_GrpIdKey], ")
            tmpstr.Append(prefix & ".HptLfZ_BraIdKey AS [" & prefix & ".HptLfZ_BraIdKey], ")
            tmpstr.Append(prefix & ".HptLfZ_TourIdKey AS [" & prefix & ".HptLfZ_TourIdKey], ")
            tmpstr.Append(prefix & ".HptLfZ_TourSort AS [" & prefix & ".HptLfZ_TourSort], ")
            tmpstr.Append(prefix & ".HptLfZ_Entfernung AS [" & prefix & ".HptLfZ_Entfernung], ")
            tmpstr.Append(prefix & ".HptLfZ_KontaktRhythmus AS [" & prefix & ".HptLfZ_KontaktRhythmus], ")
            tmpstr.Append(prefix & ".HptLfZ_KontaktInfo AS [" & prefix & ".HptLfZ_KontaktInfo], ")
            tmpstr.Append(prefix & ".HptLfZ_Sperre AS [" & prefix & ".HptLfZ_Sperre], ")
            tmpstr.Append(prefix & ".HptLfZ_SperrGrund AS [" & prefix & ".HptLfZ_SperrGrund], ")
            tmpstr.Append(prefix & ".HptLfZ_InfoSonstiges1 AS [" & prefix & ".HptLfZ_InfoSonstiges1], ")
            tmpstr.Append(prefix & ".HptLfZ_InfoSonstiges2 AS [" & prefix & ".HptLfZ_InfoSonstiges2], ")
            tmpstr.Append(prefix & ".HptLfZ_InfoSonstiges3 AS [" & prefix & ".HptLfZ_InfoSonstiges3], ")
            tmpstr.Append(prefix & ".HptLfZ_KostIdKey AS [" & prefix & ".HptLfZ_KostIdKey], ")
            tmpstr.Append(prefix & ".HptLfZ_MORE_API_Bericht AS [" & prefix & ".HptLfZ_MORE_API_Bericht], ")
            tmpstr.Append(prefix & ".HptLfZ_UEHVProv_FktRg_BelegArt AS [" & prefix & ".HptLfZ_UEHVProv_FktRg_BelegArt], ")
            tmpstr.Append(prefix & ".HptLfZ_UEHVProv_FktRg_ArtIdKey AS [" & prefix & ".HptLfZ_UEHVProv_FktRg_ArtIdKey], ")
            Return tmpstr.ToString
        End Function
        ''' <summary>
        ''' Child aliases Grp, HptArt, Bra, Tour, Kost and HvProvFktArt must equal those created in
        ''' getSqlBlockJoinString. The article block is requested with a fixed run of flags whose
        ''' first fifteen equal the flags of the article join call, and both calls use prefix
        ''' followed by HvProvFktArt, so changing which article sub-blocks are read means editing
        ''' both calls together.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(ByVal prefix As String, ByVal getSaveInfo As Boolean) As String
            Dim tmpstr As New System.Text.StringBuilder
            tmpstr.Append(getSqlFieldsString(prefix))
            tmpstr.Append(clsGroup.getSqlFieldsString(prefix & "Grp"))
            tmpstr.Append(clsMainType.getSqlFieldsString(prefix & "HptArt"))
            tmpstr.Append(clsTrade.getSqlFieldsString(prefix & "Bra"))
            tmpstr.Append(clsTour.getSqlFieldsString(prefix & "Tour"))
            tmpstr.Append(CSStructure.clsCostCentre.getSqlFieldsString(prefix & "Kost"))
            tmpstr.Append(CSStructure.clsArticle.getSqlBlockFieldsString(prefix & "HvProvFktArt", False, False, False, False, False, False, False, True, True, False, False, False, False, False, True, False))
            tmpstr.Append(If(getSaveInfo, CSStructure.clsSaveInfo.getSqlFieldsString(prefix), ""))
            Return tmpstr.ToString
        End Function
        ''' <summary>
        ''' Joins C_HauptLieferantZusatz itself on HptLfZ_HptIdKey before delegating the dependent
        ''' joins; the order matters because those joins reference prefix as an existing alias.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(ByVal prefix As String, ByVal tmpSourceIdField As String, ByVal getSaveInfo As Boolean) As String
            Dim tmpstr As New System.Text.StringBuilder
            tmpstr.Append("LEFT JOIN C_HauptLieferantZusatz AS " & prefix & " ON " & tmpSourceIdField & " = " & prefix & ".HptLfZ_HptIdKey AND " & prefix & ".LoeschDat IS NULL ")
            tmpstr.Append(getSqlBlockJoinString(prefix, getSaveInfo))
            Return tmpstr.ToString
        End Function
        ''' <summary>
        ''' Emits only the joins that hang off an existing prefix alias, so a caller whose FROM
        ''' already names C_HauptLieferantZusatz as prefix can use it directly. Soft-deleted lookup
        ''' rows are filtered in each ON clause, leaving the distributor row with NULL lookup
        ''' columns.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(ByVal prefix As String, ByVal getSaveInfo As Boolean) As String
            Dim tmpstr As New System.Text.StringBuilder
            tmpstr.Append("LEFT JOIN A_Tour AS " & prefix & "Tour ON " & prefix & ".HptLfZ_TourIdKey = " & prefix & "Tour.Tour_IdKey AND " & prefix & "Tour.LoeschDat IS NULL ")
            ' Distributor variant of the main-type filter: HptArt_KngLf = 1 must hold, otherwise
            ' the type columns come back NULL.
            tmpstr.Append("LEFT JOIN A_HauptArt AS " & prefix & "HptArt ON " & prefix & ".HptLfZ_HptArtIdKey = " & prefix & "HptArt.HptArt_IdKey AND " & prefix & "HptArt.HptArt_KngLf = 1 AND " & prefix & "HptArt.LoeschDat IS NULL ")
            tmpstr.Append("LEFT JOIN A_Branche AS " & prefix & "Bra ON " & prefix & ".HptLfZ_BraIdKey = " & prefix & "Bra.Bra_IdKey AND " & prefix & "Bra.LoeschDat IS NULL ")
            tmpstr.Append("LEFT JOIN A_Gruppe AS " & prefix & "Grp ON " & prefix & ".HptLfZ_GrpIdKey = " & prefix & "Grp.Grp_IdKey AND " & prefix & "Grp.LoeschDat IS NULL ")
            tmpstr.Append("LEFT JOIN A_Kostenstelle AS " & prefix & "Kost ON " & prefix & ".HptLfZ_KostIdKey = " & prefix & "Kost.Kost_IdKey AND " & prefix & "Kost.LoeschDat IS NULL ")
            ' The article join is requested in LeftJoin mode, with the distributor's
            ' HptLfZ_UEHVProv_FktRg_ArtIdKey as source key and prefix followed by HvProvFktArt as
            ' alias.
            tmpstr.Append(CSStructure.clsArticle.getSqlBlockCompleteJoinString(enumJOIN.LeftJoin, prefix & "HvProvFktArt", prefix & ".HptLfZ_UEHVProv_FktRg_ArtIdKey", False, False, False, False, False, False, False, True, True, False, False, False, False, False, True, "de", False))
            ' Same optional Neu and Ae user joins as in the customer block; use the getSaveInfo
            ' value given to the column builder.
            tmpstr.Append(If(getSaveInfo, "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ", ""))
            Return tmpstr.ToString
        End Function
        ''' <summary>
        ''' Literal table name; must agree with the FROM text in getSqlBlockCompleteJoinString.
        ''' </summary>
        Public ReadOnly Property dbTableName
            Get
                Return "C_HauptLieferantZusatz"
            End Get
        End Property
        ''' <summary>
        ''' Primary key column, also the first column emitted by getSqlFieldsString.
        ''' </summary>
        Public ReadOnly Property dbPrimaryFieldName
            Get
                Return "HptLfZ_IdKey"
            End Get
        End Property
    End Class
    ''' <summary>
    ''' Links a main record to a status in A_HauptStatus through B_HauptSubHauptStatus. Because the
    ''' join matches on the main key, a main record with several live link rows appears once per
    ''' link in the result.
    ''' </summary>
    Public Class clsMainSubMainStatus
        Implements ICloneable

        Public IdKey As Long = -1
        Public MainIdKey As Long = -1
        ''' <summary>
        ''' Created eagerly so Clone can copy it unchecked; clsSaveInfo below may be Nothing.
        ''' </summary>
        Public clsMainStatus As New CSStructure.clsMainStatus
        Public clsSaveInfo As CSStructure.clsSaveInfo

        ''' <summary>
        ''' Deep copy: the status is copied through its own Clone, save info only when present.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim tmp As New CSStructure.clsMainSubMainStatus
            tmp.IdKey = Me.IdKey
            tmp.MainIdKey = Me.MainIdKey
            tmp.clsMainStatus = CType(Me.clsMainStatus.Clone, CSStructure.clsMainStatus)
            tmp.clsSaveInfo = If(Me.clsSaveInfo IsNot Nothing, CType(Me.clsSaveInfo.Clone, CSStructure.clsSaveInfo), Nothing)
            Return tmp
        End Function
        ''' <summary>
        ''' The link's own key, the main key it hangs on and the status key used by the HSt join.
        ''' </summary>
        Public Shared Function getSqlFieldsString(ByVal prefix As String) As String
            Dim tmpstr As New System.Text.StringBuilder
            tmpstr.Append(prefix & ".HptSubHSt_IdKey AS [" & prefix & ".HptSubHSt_IdKey], ")
            tmpstr.Append(prefix & ".HptSubHSt_HptIdKey AS [" & prefix & ".HptSubHSt_HptIdKey], ")
            tmpstr.Append(prefix & ".HptSubHSt_HStIdKey AS [" & prefix & ".HptSubHSt_HStIdKey], ")
            Return tmpstr.ToString
        End Function
        ''' <summary>
        ''' Status columns are read from prefix followed by HSt, the alias created in
        ''' getSqlBlockJoinString; prefix S gives alias SHSt.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(ByVal prefix As String, ByVal getSaveInfo As Boolean) As String
            Dim tmpstr As New System.Text.StringBuilder
            tmpstr.Append(getSqlFieldsString(prefix))
            tmpstr.Append(CSStructure.clsMainStatus.getSqlFieldsString(prefix & "HSt"))
            tmpstr.Append(If(getSaveInfo, CSStructure.clsSaveInfo.getSqlFieldsString(prefix), ""))
            Return tmpstr.ToString
        End Function
        Public Shared Function getSqlBlockCompleteJoinString(ByVal prefix As String, ByVal tmpSourceIdField As String, ByVal getSaveInfo As Boolean) As String
            Dim tmpstr As New System.Text.StringBuilder
            ' The soft-delete test sits in the ON clause, so a main record without a live link row
            ' is kept, with NULL link columns.
            tmpstr.Append("LEFT JOIN B_HauptSubHauptStatus AS " & prefix & " ON " & tmpSourceIdField & " = " & prefix & ".HptSubHSt_HptIdKey AND " & prefix & ".LoeschDat IS NULL ")
            tmpstr.Append(getSqlBlockJoinString(prefix, getSaveInfo))
            Return tmpstr.ToString
        End Function
        Public Shared Function getSqlBlockJoinString(ByVal prefix As String, ByVal getSaveInfo As Boolean) As String
            Dim tmpstr As New System.Text.StringBuilder
            ' Resolves the status row; a link whose status is deleted still appears, with NULL
            ' status columns.
            tmpstr.Append("LEFT JOIN A_HauptStatus AS " & prefix & "HSt ON " & prefix & ".HptSubHSt_HStIdKey = " & prefix & "HSt.HSt_IdKey AND " & prefix & "HSt.LoeschDat IS NULL ")
            tmpstr.Append(If(getSaveInfo, "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ", ""))
            Return tmpstr.ToString
        End Function
        ''' <summary>
        ''' Literal table name matching the FROM text of the complete join.
        ''' </summary>
        Public ReadOnly Property dbTableName
            Get
                Return "B_HauptSubHauptStatus"
            End Get
        End Property
        ''' <summary>
        ''' Primary key column, first in getSqlFieldsString.
        ''' </summary>
        Public ReadOnly Property dbPrimaryFieldName
            Get
                Return "HptSubHSt_IdKey"
            End Get
        End Property
    End Class
    Partial Public Class clsMainDistributorProvisionInfo
        Implements ICloneable

        ''' <summary>
        ''' Provision settings of a distributor: one provision type plus a separate amount and
        ''' calculation type for agency and for agent. Enums start at None, amounts at 0 and
        ''' clsSaveInfo as Nothing.
        ''' </summary>
        Public IdKey As Long = -1
        Public MainIdKey As Long = -1
        Public ProvisionType As enumProvisionType = enumProvisionType.None
        Public AgencyProvision As Decimal = 0
        Public AgencyCalculationType As enumCalculationType = enumCalculationType.None
        Public AgentProvision As Decimal = 0
        Public AgentCalculationType As enumCalculationType = enumCalculationType.None
        Public clsSaveInfo As CSStructure.clsSaveInfo

        ''' <summary>
        ''' Every field except clsSaveInfo is a number or enum, so only that one needs its own Clone
        ''' and a null check.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmp As New CSStructure.clsMainDistributorProvisionInfo
            tmp.IdKey = Me.IdKey
            tmp.MainIdKey = Me.MainIdKey
            tmp.ProvisionType = Me.ProvisionType
            tmp.AgencyProvision = Me.AgencyProvision
            tmp.AgencyCalculationType = Me.AgencyCalculationType
            tmp.AgentProvision = Me.AgentProvision
            tmp.AgentCalculationType = Me.AgentCalculationType
            tmp.clsSaveInfo = If(Me.clsSaveInfo IsNot Nothing, CType(Me.clsSaveInfo.Clone, CSStructure.clsSaveInfo), Nothing)
            Return tmp
        End Function
        ''' <summary>
        ''' Seven columns from C_HauptLieferantProvisionInfo in the usual aliased form with a
        ''' trailing comma.
        ''' </summary>
        Public Shared Function getSqlFieldsString(ByVal prefix As String) As String
            Dim tmpstr As New System.Text.StringBuilder
            tmpstr.Append(prefix & ".HptLfProvI_IdKey AS [" & prefix & ".HptLfProvI_IdKey], ")
            tmpstr.Append(prefix & ".HptLfProvI_HptIdKey AS [" & prefix & ".HptLfProvI_HptIdKey], ")
            tmpstr.Append(prefix & ".HptLfProvI_ProvArt AS [" & prefix & ".HptLfProvI_ProvArt], ")
            tmpstr.Append(prefix & ".HptLfProvI_AgProv AS [" & prefix & ".HptLfProvI_AgProv], ")
            tmpstr.Append(prefix & ".HptLfProvI_AgProvGrund AS [" & prefix & ".HptLfProvI_AgProvGrund], ")
            tmpstr.Append(prefix & ".HptLfProvI_VtProv AS [" & prefix & ".HptLfProvI_VtProv], ")
            tmpstr.Append(prefix & ".HptLfProvI_VtProvGrund AS [" & prefix & ".HptLfProvI_VtProvGrund], ")
            Return tmpstr.ToString
        End Function
        ''' <summary>
        ''' No lookup tables are involved, so the block is the own columns plus optional save info.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(ByVal prefix As String, ByVal getSaveInfo As Boolean) As String
            Dim tmpstr As New System.Text.StringBuilder
            tmpstr.Append(getSqlFieldsString(prefix))
            tmpstr.Append(If(getSaveInfo, CSStructure.clsSaveInfo.getSqlFieldsString(prefix), ""))
            Return tmpstr.ToString
        End Function
        ''' <summary>
        ''' LEFT JOIN on HptLfProvI_HptIdKey with soft-delete filtering in ON; a distributor without
        ''' a live provision row keeps NULL provision columns, and several live rows for one main
        ''' key repeat the outer row.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(ByVal prefix As String, ByVal tmpSourceIdField As String, ByVal getSaveInfo As Boolean) As String
            Dim tmpstr As New System.Text.StringBuilder
            tmpstr.Append("LEFT JOIN C_HauptLieferantProvisionInfo AS " & prefix & " ON " & tmpSourceIdField & " = " & prefix & ".HptLfProvI_HptIdKey AND " & prefix & ".LoeschDat IS NULL ")
            tmpstr.Append(getSqlBlockJoinString(prefix, getSaveInfo))
            Return tmpstr.ToString
        End Function
        ''' <summary>
        ''' Returns an empty string when getSaveInfo is False, as this table has no other dependent
        ''' joins; callers appending it unconditionally get nothing extra.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(ByVal prefix As String, ByVal getSaveInfo As Boolean) As String
            Dim tmpstr As New System.Text.StringBuilder
            tmpstr.Append(If(getSaveInfo, "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ", ""))
            Return tmpstr.ToString
        End Function
        ''' <summary>
        ''' Literal table name matching the FROM text in getSqlBlockCompleteJoinString.
        ''' </summary>
        Public ReadOnly Property dbTableName
            Get
                Return "C_HauptLieferantProvisionInfo"
            End Get
        End Property
    End Class
#End Region

End Class
