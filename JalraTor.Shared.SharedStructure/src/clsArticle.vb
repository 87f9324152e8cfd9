' Holds article records and the memos, images, distributor links and filters attached to them as
' plain field objects. Each of them can be deep-copied through ICloneable, and the classes also
' build the SQL text used to read them. Most record types offer getSqlFieldsString for their own
' columns, getSqlBlockFieldsString to add columns of joined records, and join builders that emit
' the matching JOIN clauses. The clsArticle builders call the memo, image and other record
' builders with derived aliases such as prefix & "ArtMemo". A caller must therefore pass the same
' prefix and flags to the field builder and the join builder, so that each selected column finds
' its table alias. Column fragments built in this file end each column with a comma and a space,
' which leaves the last separator to the caller.
Imports System.ComponentModel
Imports Newtonsoft.Json
Imports System.Text

Partial Public Class CSStructure


    Partial Public Class clsArticle

        Implements ICloneable

        ''' <summary>
        ''' Optional. When it is present, Clone copies it element by element through CloneList;
        ''' otherwise the clone's array stays Nothing.
        ''' </summary>
        Public clsRecordSelection As clsRecordSelection()
        ''' <summary>
        ''' These four decimals are copied by value in Clone. None of the Shared SQL builders in
        ''' this class reads or fills them.
        ''' </summary>
        Public MinimumStock As Decimal
        Public PreferentialOrderSize As Decimal
        Public ActualAmountSum As Decimal
        Public OrderQuantity As Decimal

        ''' <summary>
        ''' May be Nothing. Every Clone in this file checks it before copying, so a record that was
        ''' never saved can still be cloned.
        ''' </summary>
        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Builds a deep copy. Scalars and strings are assigned directly, and each nested record is
        ''' copied through its own Clone, so edits to the copy's sub-objects do not reach the
        ''' original. The nested records from clsMain_Distributor through clsArticleImageStandard
        ''' are cloned without a Nothing check, apart from clsRecordSelection, so all of them must
        ''' be set before calling.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone

            Dim myClone As New clsArticle

            myClone.IdKey = Me.IdKey
            myClone.Matchcode = Me.Matchcode
            myClone.Description1 = Me.Description1
            myClone.Description2 = Me.Description2
            myClone.Description3 = Me.Description3
            myClone.Description4 = Me.Description4
            myClone.Description5 = Me.Description5
            myClone.clsMain_Distributor = DirectCast(Me.clsMain_Distributor.Clone, clsMain)
            myClone.ArticleNumber = Me.ArticleNumber
            myClone.DistributorArticleNumber = Me.DistributorArticleNumber
            myClone.ArticleCode = Me.ArticleCode
            myClone.EAN = Me.EAN
            myClone.clsMainType_Article = DirectCast(Me.clsMainType_Article.Clone, clsMainType)
            myClone.clsProductType = DirectCast(Me.clsProductType.Clone, clsProductType)
            myClone.clsArticleAdditionalInfo = DirectCast(Me.clsArticleAdditionalInfo.Clone, clsArticleAdditionalInfo)
            myClone.clsArticleAdditionalInternetInfo = DirectCast(Me.clsArticleAdditionalInternetInfo.Clone, clsArticleAdditionalInternetInfo)
            myClone.clsArticleBaseInfo = DirectCast(Me.clsArticleBaseInfo.Clone, clsArticleBaseInfo)
            myClone.clsArticleSalesInfo = DirectCast(Me.clsArticleSalesInfo.Clone, clsArticleSalesInfo)
            ' CloneList yields a list, so ToArray turns it back into the array type of the field.
            myClone.clsRecordSelection = If(Me.clsRecordSelection Is Nothing, Nothing, CloneList(Of clsRecordSelection)(Me.clsRecordSelection).ToArray)
            myClone.clsArticleLongtext = DirectCast(Me.clsArticleLongtext.Clone, clsArticleMemo)
            myClone.clsArticleOfferingText = DirectCast(Me.clsArticleOfferingText.Clone, clsArticleMemo)
            myClone.clsArticleDetailInfo = DirectCast(Me.clsArticleDetailInfo.Clone, clsArticleMemo)
            myClone.clsArticleProductInfo = DirectCast(Me.clsArticleProductInfo.Clone, clsArticleMemo)
            myClone.clsArticleCatalogDescription = DirectCast(Me.clsArticleCatalogDescription.Clone, clsArticleMemo)
            myClone.clsArticleVariant = DirectCast(Me.clsArticleVariant.Clone, clsArticleVariant)
            myClone.clsArticleImageStandard = DirectCast(Me.clsArticleImageStandard.Clone, clsArticleImage)
            myClone.lstArticleSets = Me.lstArticleSets.CloneListOrNull
            myClone.Marking = Me.Marking
            myClone.GroupKey = Me.GroupKey
            myClone.IdKeyExtern = Me.IdKeyExtern
            myClone.MinimumStock = Me.MinimumStock
            myClone.PreferentialOrderSize = Me.PreferentialOrderSize
            myClone.ActualAmountSum = Me.ActualAmountSum
            myClone.OrderQuantity = Me.OrderQuantity
            ' DirectCast is needed because Clone returns Object. The If keeps a Nothing save info
            ' as Nothing instead of calling Clone on it.
            myClone.clsSaveInfo = DirectCast(If(Me.clsSaveInfo IsNot Nothing, Me.clsSaveInfo.Clone, Nothing), clsSaveInfo)

            Return myClone

        End Function

        ''' <summary>
        ''' Returns the base B_Artikel columns for table alias prefix. Each column is aliased as
        ''' [prefix.Column], so rows read from a query that joins several blocks can be looked up by
        ''' alias-qualified names. Example for prefix "Art": the first entry is Art.Art_IdKey AS
        ''' [Art.Art_IdKey] followed by a comma and a space.
        ''' </summary>
        Public Shared Function getSqlFieldsString(ByVal prefix As String) As String

            Dim sb As New Text.StringBuilder

            sb.Append(prefix & ".Art_IdKey AS [" & prefix & ".Art_IdKey], ")
            sb.Append(prefix & ".Art_MatchCode AS [" & prefix & ".Art_MatchCode], ")
            sb.Append(prefix & ".Art_Bezeichnung1 AS [" & prefix & ".Art_Bezeichnung1], ")
            sb.Append(prefix & ".Art_Bezeichnung2 AS [" & prefix & ".Art_Bezeichnung2], ")
            sb.Append(prefix & ".Art_Bezeichnung3 AS [" & prefix & ".Art_Bezeichnung3], ")
            sb.Append(prefix & ".Art_Bezeichnung4 AS [" & prefix & ".Art_Bezeichnung4], ")
            sb.Append(prefix & ".Art_Bezeichnung5 AS [" & prefix & ".Art_Bezeichnung5], ")
            sb.Append(prefix & ".Art_HptLfIdKey AS [" & prefix & ".Art_HptLfIdKey], ")
            sb.Append(prefix & ".Art_ArtNr AS [" & prefix & ".Art_ArtNr], ")
            sb.Append(prefix & ".Art_LfArtNr AS [" & prefix & ".Art_LfArtNr], ")
            sb.Append(prefix & ".Art_ArtCode AS [" & prefix & ".Art_ArtCode], ")
            sb.Append(prefix & ".Art_EAN AS [" & prefix & ".Art_EAN], ")
            sb.Append(prefix & ".Art_HptArtIdKey AS [" & prefix & ".Art_HptArtIdKey], ")
            sb.Append(prefix & ".Art_WareArtIdKey AS [" & prefix & ".Art_WareArtIdKey], ")
            sb.Append(prefix & ".Art_Markierung AS [" & prefix & ".Art_Markierung], ")
            sb.Append(prefix & ".Art_GrpKey AS [" & prefix & ".Art_GrpKey], ")
            sb.Append(prefix & ".Art_IdKey_Extern AS [" & prefix & ".Art_IdKey_Extern], ")

            Return sb.ToString

        End Function

        ''' <summary>
        ''' Adds four correlated subqueries that total quantities per article over its
        ''' C_ArtikelSubLager and D_ArtikelBestand rows whose Loeschdat is NULL. The result aliases
        ''' are fixed names, not prefixed, so adding this fragment for two article aliases in one
        ''' select produces duplicate column names. SUM returns NULL for an article without matching
        ''' rows, so readers must expect NULL rather than zero.
        ''' </summary>
        Public Shared Function getSqlFieldsStockSumString(ByVal prefix As String) As String

            Dim sb As New Text.StringBuilder

            ' Each subquery is correlated to the outer row through prefix.Art_IdKey, so prefix
            ' must be the alias under which B_Artikel appears in the query.
            sb.Append("( SELECT SUM([ArtSubLag_BestandMelde]) FROM C_ArtikelSubLager WHERE ArtSubLag_ArtIdKey = " & prefix & ".Art_IdKey AND Loeschdat IS NULL ) AS Meldemenge, ")
            sb.Append("( SELECT SUM([ArtSubLag_BestellMenge]) FROM C_ArtikelSubLager WHERE ArtSubLag_ArtIdKey = " & prefix & ".Art_IdKey AND Loeschdat IS NULL ) AS Bestellmenge, ")
            sb.Append("( SELECT SUM([ArtBst_Ist_Mg]) FROM D_ArtikelBestand WHERE ArtBst_ArtIdKey = " & prefix & ".Art_IdKey AND Loeschdat IS NULL ) AS MgIst, ")
            sb.Append("( SELECT SUM([ArtBst_Bst_Mg]) FROM D_ArtikelBestand WHERE ArtBst_ArtIdKey = " & prefix & ".Art_IdKey AND Loeschdat IS NULL ) AS MgBestellt, ")

            Return sb.ToString

        End Function

        ''' <summary>
        ''' Assembles the select list for an article block. Base columns and stock sums are always
        ''' included, followed by the columns of each joined record whose flag is set. The aliases
        ''' used here (prefix plus ArtZ, HptArt, WareArt, ArtEkI, ArtVkI, the five memo suffixes,
        ''' ArtBld, ArtWg and HptLf) are the ones getSqlBlockJoinString assigns. Both methods must
        ''' therefore get the same prefix and flags, because a selected column without its join
        ''' makes the statement fail. The cost centre, tariff, tax, unit and producer flags reach
        ''' only the additional info builder.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(ByVal prefix As String, ByVal getAdditionalInfo As Boolean, ByVal getCostCentre As Boolean, ByVal getCustomsTariffNumber As Boolean, ByVal getSalesTax As Boolean, ByVal getQuantityUnit As Boolean, ByVal getProducer As Boolean, ByVal getProducerState As Boolean, ByVal getMainType As Boolean, ByVal getProductType As Boolean, ByVal getBaseInfo As Boolean, ByVal getSalesInfo As Boolean, ByVal getMemo As Boolean, ByVal getStandardImage As Boolean, ByVal getMaterialGroup As Boolean, ByVal getDistributor As Boolean, ByVal getSaveInfo As Boolean) As String

            Dim sb As New Text.StringBuilder

            sb.Append(getSqlFieldsString(prefix))
            sb.Append(getSqlFieldsStockSumString(prefix))
            sb.Append(If(getAdditionalInfo, clsArticleAdditionalInfo.getSqlBlockFieldsString(prefix & "ArtZ", getCostCentre, getCustomsTariffNumber, getSalesTax, getQuantityUnit, getProducer, getProducerState, False), ""))
            sb.Append(If(getMainType, clsMainType.getSqlBlockFieldsString(prefix & "HptArt", False), ""))
            sb.Append(If(getProductType, clsProductType.getSqlBlockFieldsString(prefix & "WareArt", False), ""))
            sb.Append(If(getBaseInfo, clsArticleBaseInfo.getSqlBlockFieldsString(prefix & "ArtEkI", False), ""))
            sb.Append(If(getSalesInfo, clsArticleSalesInfo.getSqlBlockFieldsString(prefix & "ArtVkI", False), ""))
            ' The five memo column blocks pair one to one with the five memo joins in
            ' getSqlBlockJoinString. Each of those joins is filtered to a different
            ' enumAdditionalInfoDisplay kind.
            If getMemo Then
                sb.Append(clsArticleMemo.getSqlBlockFieldsString(prefix & "ArtMemo", False))
                sb.Append(clsArticleMemo.getSqlBlockFieldsString(prefix & "ArtMemoAng", False))
                sb.Append(clsArticleMemo.getSqlBlockFieldsString(prefix & "ArtMemoDetailInf", False))
                sb.Append(clsArticleMemo.getSqlBlockFieldsString(prefix & "ArtMemoProInf", False))
                sb.Append(clsArticleMemo.getSqlBlockFieldsString(prefix & "ArtMemoKat", False))
            End If
            ' Image columns are added without a flag, matching the image join that
            ' getSqlBlockJoinString adds on every call. getStandardImage only decides whether the
            ' original and shop image byte columns are included; with False, the icon is the only
            ' image data fetched.
            sb.Append(clsArticleImage.getSqlBlockFieldsString(prefix & "ArtBld", getStandardImage, False))
            sb.Append(If(getMaterialGroup, clsArticleMaterialGroup.getSqlBlockFieldsString(prefix & "ArtWg", True, False), ""))
            ' Uses the alias prefix & "HptLf", which is the alias the join builder gives to the
            ' distributor joined on Art_HptLfIdKey.
            sb.Append(If(getDistributor, clsMain.getSqlBlockFieldsString(prefix & "HptLf", enumAddressIdentifier.None, False, False, False, False, False, False, False), ""))
            ' Under the same flag, getSqlBlockJoinString adds the A_Haupt joins aliased prefix &
            ' "Neu" and prefix & "Ae".
            sb.Append(If(getSaveInfo, clsSaveInfo.getSqlFieldsString(prefix), ""))

            Return sb.ToString

        End Function

        ''' <summary>
        ''' Joins B_Artikel itself under alias prefix on tmpSourceIdField, then appends every
        ''' dependent join. enumJOIN.InnerJoin drops source rows that have no matching article; any
        ''' other value gives LEFT JOIN, which keeps them with NULL article columns.
        ''' getStandardImage is passed on as getImage. No distributor key is passed, so the purchase
        ''' info join uses the article's own Art_HptLfIdKey.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(ByVal tmpJOIN As enumJOIN, ByVal prefix As String, ByVal tmpSourceIdField As String, ByVal getAdditionalInfo As Boolean, ByVal getCostCentre As Boolean, ByVal getCustomsTariffNumber As Boolean, ByVal getSalesTax As Boolean, ByVal getQuantityUnit As Boolean, ByVal getProducer As Boolean, ByVal getProducerState As Boolean, ByVal getMainType As Boolean, ByVal getProductType As Boolean, ByVal getBaseInfo As Boolean, ByVal getSalesInfo As Boolean, ByVal getMemo As Boolean, ByVal getStandardImage As Boolean, ByVal getMaterialGroup As Boolean, ByVal getDistributor As Boolean, ByVal LanguageIdentifier As String, ByVal getSaveInfo As Boolean) As String

            Dim sb As New Text.StringBuilder

            ' Example: InnerJoin, prefix "Art" and source "Pos.ArtIdKey" give INNER JOIN B_Artikel
            ' AS Art ON Pos.ArtIdKey = Art.Art_IdKey AND Art.LoeschDat IS NULL. The LoeschDat test
            ' sits in the ON clause, so under LEFT JOIN a row whose article has a LoeschDat stays
            ' in the result with NULL article columns.
            sb.Append(If(tmpJOIN = enumJOIN.InnerJoin, "INNER JOIN", "LEFT JOIN") & " B_Artikel AS " & prefix & " ON " & tmpSourceIdField & " = " & prefix & ".Art_IdKey AND " & prefix & ".LoeschDat IS NULL ")
            sb.Append(getSqlBlockJoinString(prefix, tmpSourceIdField, getAdditionalInfo, getCostCentre, getCustomsTariffNumber, getSalesTax, getQuantityUnit, getProducer, getProducerState, getMainType, getProductType, getBaseInfo, getSalesInfo, getMemo, getStandardImage, getMaterialGroup, getDistributor, LanguageIdentifier, getSaveInfo))

            Return sb.ToString

        End Function

        ''' <summary>
        ''' Emits only the joins that hang off an article alias that is already in the query, so it
        ''' also serves when B_Artikel is the FROM table. Each dependent table gets its own derived
        ''' alias, matching the alias getSqlBlockFieldsString reads from.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(ByVal prefix As String, ByVal tmpSourceIdField As String, ByVal getAdditionalInfo As Boolean, ByVal getCostCentre As Boolean, ByVal getCustomsTariffNumber As Boolean, ByVal getSalesTax As Boolean, ByVal getQuantityUnit As Boolean, ByVal getProducer As Boolean, ByVal getProducerState As Boolean, ByVal getMainType As Boolean, ByVal getProductType As Boolean, ByVal getBaseInfo As Boolean, ByVal getSalesInfo As Boolean, ByVal getMemo As Boolean, ByVal getImage As Boolean, ByVal getMaterialGroup As Boolean, ByVal getDistributor As Boolean, ByVal LanguageIdentifier As String, ByVal getSaveInfo As Boolean, Optional ByVal tmpDistributorIdKey As Long = -1) As String

            Dim sb As New Text.StringBuilder

            ' This join uses tmpSourceIdField, while the later joins use prefix.Art_IdKey. Both
            ' refer to the same article only when tmpSourceIdField holds the article key, as
            ' getSqlBlockCompleteJoinString guarantees through its own ON clause.
            sb.Append(If(getAdditionalInfo, clsArticleAdditionalInfo.getSqlBlockCompleteJoinString(prefix & "ArtZ", tmpSourceIdField, getCostCentre, getCustomsTariffNumber, getSalesTax, getQuantityUnit, getProducer, getProducerState, False), ""))
            sb.Append(If(getMainType, clsMainType.getSqlBlockCompleteJoinString(prefix & "HptArt", prefix & ".Art_HptArtIdKey", False, False, False, False, False, False, False, True, False), ""))
            sb.Append(If(getProductType, clsProductType.getSqlBlockCompleteJoinString(prefix & "WareArt", prefix & ".Art_WareArtIdKey", False), ""))
            ' When tmpDistributorIdKey is above zero, purchase info is joined for that fixed
            ' distributor; otherwise it is joined for the article's main distributor column. CObj
            ' boxes the Long so both branches of If share the type Object before CStr. For 42 the
            ' argument is "42"; for the default -1 with prefix "Art" it is "Art.Art_HptLfIdKey".
            sb.Append(If(getBaseInfo, clsArticleBaseInfo.getSqlBlockCompleteJoinString(prefix & "ArtEkI", prefix & ".Art_IdKey", CStr(If(tmpDistributorIdKey > 0, CObj(tmpDistributorIdKey), prefix & ".Art_HptLfIdKey")), False), ""))
            sb.Append(If(getSalesInfo, clsArticleSalesInfo.getSqlBlockCompleteJoinString(prefix & "ArtVkI", prefix & ".Art_IdKey", False), ""))
            ' Each memo kind gets its own alias and is filtered by its enumAdditionalInfoDisplay
            ' value and by LanguageIdentifier, so the five memo joins never share an alias.
            sb.Append(If(getMemo, clsArticleMemo.getSqlBlockCompleteJoinString(prefix & "ArtMemo", prefix & ".Art_IdKey", enumAdditionalInfoDisplay.AdditionalInfo_ArticleLongtext, LanguageIdentifier, False), ""))
            sb.Append(If(getMemo, clsArticleMemo.getSqlBlockCompleteJoinString(prefix & "ArtMemoAng", prefix & ".Art_IdKey", enumAdditionalInfoDisplay.AdditionalInfo_ArticleOfferingText, LanguageIdentifier, False), ""))
            sb.Append(If(getMemo, clsArticleMemo.getSqlBlockCompleteJoinString(prefix & "ArtMemoDetailInf", prefix & ".Art_IdKey", enumAdditionalInfoDisplay.AdditionalInfo_ArticleDetailInfo, LanguageIdentifier, False), ""))
            sb.Append(If(getMemo, clsArticleMemo.getSqlBlockCompleteJoinString(prefix & "ArtMemoProInf", prefix & ".Art_IdKey", enumAdditionalInfoDisplay.AdditionalInfo_ArticleProductInfo, LanguageIdentifier, False), ""))
            sb.Append(If(getMemo, clsArticleMemo.getSqlBlockCompleteJoinString(prefix & "ArtMemoKat", prefix & ".Art_IdKey", enumAdditionalInfoDisplay.AdditionalInfo_ArticleCatalogDescription, LanguageIdentifier, False), ""))
            ' Added regardless of flags, because getSqlBlockFieldsString always selects columns
            ' from the ArtBld alias.
            sb.Append(clsArticleImage.getSqlBlockCompleteJoinString(prefix & "ArtBld", prefix & ".Art_IdKey", False))
            sb.Append(If(getMaterialGroup, clsArticleMaterialGroup.getSqlBlockCompleteJoinString(prefix & "ArtWg", prefix & ".Art_IdKey", True, False), ""))
            sb.Append(If(getDistributor, clsMain.getSqlBlockCompleteJoinString(prefix & "HptLf", prefix & ".Art_HptLfIdKey", enumAddressIdentifier.None, False, False, False, False, False, False, False), ""))
            ' Joins A_Haupt twice: as prefix & "Neu" on NeuHptUserIdKey and as prefix & "Ae" on
            ' AeHptUserIdKey. Both are LEFT JOINs, so an article whose key columns find no live
            ' A_Haupt row keeps its row with NULL columns there.
            sb.Append(If(getSaveInfo, "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ", ""))

            Return sb.ToString

        End Function

        ''' <summary>
        ''' Typed Object but returns the table name string. The primary key property below follows
        ''' the same pattern, and the other record types repeat both.
        ''' </summary>
        Public ReadOnly Property dbTableName As Object
            Get
                Return "B_Artikel"
            End Get
        End Property

        Public ReadOnly Property dbPrimaryFieldName As Object
            Get
                Return "Art_IdKey"
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Holds one text memo attached to an article, tagged by memo kind and language, and builds the
    ''' SQL that reads memos of one kind in one language.
    ''' </summary>
    Public Class clsArticleMemo

        Implements ICloneable

        Public IdKey As Int64
        Public ArticleIdKey As Int64
        Public clsLanguage As clsLanguage
        ''' <summary>
        ''' The join filter writes this as the enum's integer value against ArtMemo_Art.
        ''' </summary>
        Public MemoCharacter As enumAdditionalInfoDisplay
        Public Memo As String
        Public PopUpActive As Boolean
        Public PopUpActive_Position As Boolean
        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Sets the keys to -1 and creates an empty clsLanguage, which lets Clone call
        ''' clsLanguage.Clone without a check. clsSaveInfo stays Nothing.
        ''' </summary>
        Public Sub New()
            IdKey = -1
            ArticleIdKey = -1
            clsLanguage = New clsLanguage
            MemoCharacter = enumAdditionalInfoDisplay.None
            Memo = ""
            PopUpActive = False
            PopUpActive_Position = False
        End Sub

        Public Function Clone() As Object Implements System.ICloneable.Clone

            Dim myClone As New clsArticleMemo

            myClone.IdKey = Me.IdKey
            myClone.ArticleIdKey = Me.ArticleIdKey
            ' Throws if clsLanguage has been set to Nothing after construction.
            myClone.clsLanguage = DirectCast(Me.clsLanguage.Clone, clsLanguage)
            myClone.MemoCharacter = Me.MemoCharacter
            myClone.Memo = Me.Memo
            myClone.PopUpActive = Me.PopUpActive
            myClone.PopUpActive_Position = Me.PopUpActive_Position
            myClone.clsSaveInfo = DirectCast(If(Me.clsSaveInfo IsNot Nothing, Me.clsSaveInfo.Clone, Nothing), clsSaveInfo)

            Return myClone

        End Function

        Public Shared Function getSqlFieldsString(ByVal prefix As String) As String

            Dim sb As New Text.StringBuilder

            sb.Append(prefix & ".ArtMemo_IdKey AS [" & prefix & ".ArtMemo_IdKey], ")
            sb.Append(prefix & ".ArtMemo_ArtIdKey AS [" & prefix & ".ArtMemo_ArtIdKey], ")
            sb.Append(prefix & ".ArtMemo_SprachIdKey AS [" & prefix & ".ArtMemo_SprachIdKey], ")
            sb.Append(prefix & ".ArtMemo_Art AS [" & prefix & ".ArtMemo_Art], ")
            sb.Append(prefix & ".ArtMemo_Text AS [" & prefix & ".ArtMemo_Text], ")
            sb.Append(prefix & ".ArtMemo_PopUpAktiv AS [" & prefix & ".ArtMemo_PopUpAktiv], ")
            sb.Append(prefix & ".ArtMemo_PopUpAktivPosInput AS [" & prefix & ".ArtMemo_PopUpAktivPosInput], ")

            Return sb.ToString

        End Function

        ''' <summary>
        ''' Adds the language columns under alias prefix &amp; "Sprach", which is the alias
        ''' getSqlBlockJoinString gives to A_Sprache.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(ByVal prefix As String, ByVal getSaveInfo As Boolean) As String

            Dim sb As New Text.StringBuilder

            sb.Append(getSqlFieldsString(prefix))
            sb.Append(clsLanguage.getSqlFieldsString(prefix & "Sprach"))
            sb.Append(If(getSaveInfo, clsSaveInfo.getSqlFieldsString(prefix), ""))

            Return sb.ToString

        End Function

        ''' <summary>
        ''' Left-joins the C_ArtikelMemo rows of one memo kind in one language. The language key
        ''' comes from a TOP 1 subquery on vi_A_Sprache by Sprach_Kennung. When no language matches,
        ''' the subquery yields NULL and the equality is never true, so the memo columns come back
        ''' NULL while the source row remains.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(ByVal prefix As String, ByVal tmpSourceIdField As String, ByVal MemoType As enumAdditionalInfoDisplay, ByVal LanguageIdentifier As String, ByVal getSaveInfo As Boolean) As String

            Dim sb As New Text.StringBuilder

            ' Single quotes in LanguageIdentifier are doubled so the value stays a single SQL
            ' string literal; for example, the input a'b is written as 'a''b'. CInt writes the
            ' memo kind as its integer.
            sb.Append("LEFT JOIN C_ArtikelMemo AS " & prefix & " ON " & tmpSourceIdField & " = " & prefix & ".ArtMemo_ArtIdKey AND " & prefix & ".ArtMemo_Art = " & CInt(MemoType) & " AND " & prefix & ".ArtMemo_SprachIdKey = (SELECT TOP 1 [Sprach_IdKey] FROM [vi_A_Sprache] where [Sprach_Kennung] = '" & Replace(LanguageIdentifier, "'", "''") & "') AND " & prefix & ".LoeschDat IS NULL ")
            sb.Append(getSqlBlockJoinString(prefix, getSaveInfo))

            Return sb.ToString

        End Function

        ''' <summary>
        ''' Joins the language of the memo row, so it must follow the C_ArtikelMemo join that
        ''' defines the alias prefix.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(ByVal prefix As String, ByVal getSaveInfo As Boolean) As String

            Dim sb As New Text.StringBuilder

            sb.Append("LEFT JOIN A_Sprache AS " & prefix & "Sprach ON " & prefix & ".ArtMemo_SprachIdKey = " & prefix & "Sprach.Sprach_IdKey AND " & prefix & "Sprach.LoeschDat IS NULL ")
            sb.Append(If(getSaveInfo, "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ", ""))

            Return sb.ToString

        End Function

        Public ReadOnly Property dbTableName As Object
            Get
                Return "C_ArtikelMemo"
            End Get
        End Property

        Public ReadOnly Property dbPrimaryFieldName As Object
            Get
                Return "ArtMemo_IdKey"
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Holds one article image with its original, icon and shop variants as byte arrays plus
    ''' display flags, and builds SQL that reads the image flagged as standard.
    ''' </summary>
    Public Class clsArticleImage

        Implements ICloneable

        Public IdKey As Int64
        Public ArticleIdKey As Int64
        Public ImageName As String
        Public ImageDescription As String
        Public ImageOrder As Int64
        ''' <summary>
        ''' The byte arrays start as Nothing. Input, InputOk and Clone each check for Nothing before
        ''' using one.
        ''' </summary>
        Public ImageOriginal As Byte()
        Public ImageIcon As Byte()
        Public Standard As Boolean
        Public ShopActive As Boolean
        Public ShopIcon As Boolean
        Public ShopGallery As Boolean
        Public ShopPrint As Boolean

        Public ImageIconShop1 As Byte()
        Public ImageIconShop2 As Byte()
        Public ImageIconShop3 As Byte()
        Public ImageIconShop4 As Byte()
        Public ImageIconShop5 As Byte()
        Public ImageShopNormal As Byte()

        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' ImageName and ImageDescription start as empty strings because Input calls Trim on them.
        ''' The byte arrays and clsSaveInfo stay Nothing.
        ''' </summary>
        Sub New()
            IdKey = -1
            ArticleIdKey = -1
            ImageName = ""
            ImageDescription = ""
            ImageOrder = 0
            Standard = False
            ShopActive = False
            ShopIcon = False
            ShopGallery = False
            ShopPrint = False
        End Sub

        ''' <summary>
        ''' True when anything differs from the constructor defaults: a key above 0 (so the initial
        ''' -1 counts as none), a non-blank name or description, any flag set, or any non-empty byte
        ''' array. ImageOrder and ArticleIdKey are not considered. Because Or evaluates every
        ''' operand, ImageName and ImageDescription must not be Nothing. Example: a new image with
        ''' only ShopPrint set returns True.
        ''' </summary>
        Public ReadOnly Property Input As Boolean
            Get
                Return IdKey > 0 Or ImageName.Trim.Length > 0 Or ImageDescription.Trim.Length > 0 Or Standard Or ShopActive Or ShopIcon Or ShopGallery Or ShopPrint Or (ImageOriginal IsNot Nothing AndAlso ImageOriginal.Length > 0) Or (ImageIconShop1 IsNot Nothing AndAlso ImageIconShop1.Length > 0) Or (ImageIconShop2 IsNot Nothing AndAlso ImageIconShop2.Length > 0) Or (ImageIconShop3 IsNot Nothing AndAlso ImageIconShop3.Length > 0) Or (ImageIconShop4 IsNot Nothing AndAlso ImageIconShop4.Length > 0) Or (ImageIconShop5 IsNot Nothing AndAlso ImageIconShop5.Length > 0) Or (ImageShopNormal IsNot Nothing AndAlso ImageShopNormal.Length > 0) Or (ImageIcon IsNot Nothing AndAlso ImageIcon.Length > 0)
            End Get
        End Property
        ''' <summary>
        ''' Only the original image bytes count here. An image with only icons, text or flags
        ''' returns False even though Input is True.
        ''' </summary>
        Public ReadOnly Property InputOk As Boolean
            Get
                Return ImageOriginal IsNot Nothing AndAlso ImageOriginal.Length > 0
            End Get
        End Property

        ''' <summary>
        ''' Copies each byte array with Array.Clone, so the clone owns separate arrays and changing
        ''' a byte in one copy leaves the other unchanged.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone

            Dim myClone As New clsArticleImage
            myClone.IdKey = Me.IdKey
            myClone.ArticleIdKey = Me.ArticleIdKey
            myClone.ImageName = ImageName
            myClone.ImageDescription = ImageDescription
            myClone.ImageOrder = ImageOrder
            myClone.ImageOriginal = If(Me.ImageOriginal IsNot Nothing, Me.ImageOriginal.Clone, Nothing)
            myClone.ImageIcon = If(Me.ImageIcon IsNot Nothing, Me.ImageIcon.Clone, Nothing)
            myClone.Standard = Me.Standard
            myClone.ShopActive = Me.ShopActive
            myClone.ShopIcon = Me.ShopIcon
            myClone.ShopGallery = Me.ShopGallery
            myClone.ShopPrint = Me.ShopPrint
            myClone.ImageIconShop1 = If(Me.ImageIconShop1 IsNot Nothing, Me.ImageIconShop1.Clone, Nothing)
            myClone.ImageIconShop2 = If(Me.ImageIconShop2 IsNot Nothing, Me.ImageIconShop2.Clone, Nothing)
            myClone.ImageIconShop3 = If(Me.ImageIconShop3 IsNot Nothing, Me.ImageIconShop3.Clone, Nothing)
            myClone.ImageIconShop4 = If(Me.ImageIconShop4 IsNot Nothing, Me.ImageIconShop4.Clone, Nothing)
            myClone.ImageIconShop5 = If(Me.ImageIconShop5 IsNot Nothing, Me.ImageIconShop5.Clone, Nothing)
            myClone.ImageShopNormal = If(Me.ImageShopNormal IsNot Nothing, Me.ImageShopNormal.Clone, Nothing)
            myClone.clsSaveInfo = DirectCast(If(Me.clsSaveInfo IsNot Nothing, Me.clsSaveInfo.Clone, Nothing), clsSaveInfo)
            Return myClone

        End Function

        ''' <summary>
        ''' Always selects the keys, descriptive fields, flags and the icon. The original and the
        ''' shop image columns are added only when tmpGetShopImages is True, so callers passing
        ''' False do not fetch those byte columns.
        ''' </summary>
        Public Shared Function getSqlFieldsString(ByVal prefix As String, ByVal tmpGetShopImages As Boolean) As String

            Dim sb As New Text.StringBuilder

            sb.Append(prefix & ".ArtBld_IdKey AS [" & prefix & ".ArtBld_IdKey], ")
            sb.Append(prefix & ".ArtBld_ArtIdKey AS [" & prefix & ".ArtBld_ArtIdKey], ")
            sb.Append(prefix & ".ArtBld_ImageName AS [" & prefix & ".ArtBld_ImageName], ")
            sb.Append(prefix & ".ArtBld_ImageBeschreibung AS [" & prefix & ".ArtBld_ImageBeschreibung], ")
            sb.Append(prefix & ".ArtBld_ImageReihenfolge AS [" & prefix & ".ArtBld_ImageReihenfolge], ")
            sb.Append(prefix & ".ArtBld_Standard AS [" & prefix & ".ArtBld_Standard], ")
            sb.Append(prefix & ".ArtBld_ShopAktiv AS [" & prefix & ".ArtBld_ShopAktiv], ")
            sb.Append(prefix & ".ArtBld_ShopIcon AS [" & prefix & ".ArtBld_ShopIcon], ")
            sb.Append(prefix & ".ArtBld_ShopGalerie AS [" & prefix & ".ArtBld_ShopGalerie], ")
            sb.Append(prefix & ".ArtBld_ShopDruck AS [" & prefix & ".ArtBld_ShopDruck], ")

            sb.Append(prefix & ".ArtBld_ImageIcon AS [" & prefix & ".ArtBld_ImageIcon], ")

            If tmpGetShopImages Then


                sb.Append(prefix & ".ArtBld_ImageOriginal AS [" & prefix & ".ArtBld_ImageOriginal], ")
                sb.Append(prefix & ".ArtBld_ImageShop1Icon AS [" & prefix & ".ArtBld_ImageShop1Icon], ")
                sb.Append(prefix & ".ArtBld_ImageShop2Icon AS [" & prefix & ".ArtBld_ImageShop2Icon], ")
                sb.Append(prefix & ".ArtBld_ImageShop3Icon AS [" & prefix & ".ArtBld_ImageShop3Icon], ")
                sb.Append(prefix & ".ArtBld_ImageShop4Icon AS [" & prefix & ".ArtBld_ImageShop4Icon], ")
                sb.Append(prefix & ".ArtBld_ImageShop5Icon AS [" & prefix & ".ArtBld_ImageShop5Icon], ")
                sb.Append(prefix & ".ArtBld_ImageShopNormal AS [" & prefix & ".ArtBld_ImageShopNormal], ")

            End If

            Return sb.ToString


        End Function

        Public Shared Function getSqlBlockFieldsString(ByVal prefix As String, ByVal tmpGetShopImages As Boolean, ByVal getSaveInfo As Boolean) As String

            Dim sb As New Text.StringBuilder

            sb.Append(getSqlFieldsString(prefix, tmpGetShopImages))
            sb.Append(If(getSaveInfo, clsSaveInfo.getSqlFieldsString(prefix), ""))

            Return sb.ToString

        End Function

        ''' <summary>
        ''' Restricts the join to rows with ArtBld_Standard = 1, so an article without a standard
        ''' image gets NULL image columns. If several rows for one article carry the flag, each of
        ''' them produces its own result row.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(ByVal prefix As String, ByVal tmpSourceIdField As String, ByVal getSaveInfo As Boolean) As String

            Dim sb As New Text.StringBuilder

            sb.Append("LEFT JOIN C_ArtikelBilder AS " & prefix & " ON " & tmpSourceIdField & " = " & prefix & ".ArtBld_ArtIdKey AND " & prefix & ".ArtBld_Standard = 1 AND " & prefix & ".LoeschDat IS NULL ")
            sb.Append(getSqlBlockJoinString(prefix, getSaveInfo))

            Return sb.ToString

        End Function

        ''' <summary>
        ''' Adds only the optional save info user joins; getSqlBlockCompleteJoinString joins the
        ''' image table itself.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(ByVal prefix As String, ByVal getSaveInfo As Boolean) As String

            Dim sb As New Text.StringBuilder

            sb.Append(If(getSaveInfo, "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ", ""))

            Return sb.ToString

        End Function

        Public ReadOnly Property dbTableName As Object
            Get
                Return "C_ArtikelBilder"
            End Get
        End Property

        Public ReadOnly Property dbPrimaryFieldName As Object
            Get
                Return "ArtBld_IdKey"
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Links an article to a distributor together with that distributor's article number, as stored
    ''' in C_ArtikelSubHauptLieferant.
    ''' </summary>
    Public Class clsArticleDistributor

        Implements ICloneable

        Public IdKey As Int64

        Public ArticleIdKey As Int64
        Public clsMain_Distributor As clsMain
        Public DistributorArticleNumber As String

        Public clsSaveInfo As clsSaveInfo

        Public Sub New()
            IdKey = -1
            ArticleIdKey = -1
            ' Created here so that Clone can call clsMain_Distributor.Clone without a check.
            clsMain_Distributor = New clsMain
            DistributorArticleNumber = ""
        End Sub

        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim Article As New clsArticleDistributor()
            Article.IdKey = Me.IdKey
            Article.ArticleIdKey = Me.ArticleIdKey
            Article.clsMain_Distributor = DirectCast(Me.clsMain_Distributor.Clone, clsMain)
            Article.DistributorArticleNumber = Me.DistributorArticleNumber
            Article.clsSaveInfo = DirectCast(If(Me.clsSaveInfo IsNot Nothing, Me.clsSaveInfo.Clone, Nothing), clsSaveInfo)
            Return Article
        End Function

        ''' <summary>
        ''' Example with prefix "Sub": the last entry is Sub.ArtSubHptLf_LfArtNr AS
        ''' [Sub.ArtSubHptLf_LfArtNr] followed by a comma and a space.
        ''' </summary>
        Public Shared Function getSqlFieldsString(ByVal prefix As String) As String

            Dim sb As New Text.StringBuilder

            sb.Append(prefix & ".ArtSubHptLf_IdKey AS [" & prefix & ".ArtSubHptLf_IdKey], ")
            sb.Append(prefix & ".ArtSubHptLf_ArtIdKey AS [" & prefix & ".ArtSubHptLf_ArtIdKey], ")
            sb.Append(prefix & ".ArtSubHptLf_HptIdKeyLf AS [" & prefix & ".ArtSubHptLf_HptIdKeyLf], ")
            sb.Append(prefix & ".ArtSubHptLf_LfArtNr AS [" & prefix & ".ArtSubHptLf_LfArtNr], ")

            Return sb.ToString

        End Function

        ''' <summary>
        ''' The distributor columns use the fixed alias HptLf rather than one derived from prefix.
        ''' This is the same alias getSqlBlockJoinString assigns, so a query can hold this block
        ''' only once.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(ByVal prefix As String, ByVal getSaveInfo As Boolean) As String

            Dim sb As New Text.StringBuilder

            sb.Append(getSqlFieldsString(prefix))
            sb.Append(clsMain.getSqlBlockFieldsString("HptLf", enumAddressIdentifier.None, False, False, False, False, False, False, False))
            sb.Append(If(getSaveInfo, clsSaveInfo.getSqlFieldsString(prefix), ""))

            Return sb.ToString

        End Function

        ''' <summary>
        ''' Expects C_ArtikelSubHauptLieferant to be joined already under alias prefix. It then adds
        ''' the distributor join on ArtSubHptLf_HptIdKeyLf and, optionally, the save info user
        ''' joins.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(ByVal prefix As String, ByVal getSaveInfo As Boolean) As String

            Dim sb As New Text.StringBuilder

            sb.Append(clsMain.getSqlBlockCompleteJoinString("HptLf", prefix & ".ArtSubHptLf_HptIdKeyLf", enumAddressIdentifier.None, False, False, False, False, False, False, False))
            sb.Append(If(getSaveInfo, "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ", ""))

            Return sb.ToString

        End Function

        Public ReadOnly Property dbTableName As Object
            Get
                Return "C_ArtikelSubHauptLieferant"
            End Get
        End Property

        Public ReadOnly Property dbPrimaryFieldName As Object
            Get
                Return "ArtSubHptLf_IdKey"
            End Get
        End Property

    End Class

    Partial Public Class clsArticleAdditionalFilter

        Implements ICloneable

        Public IdKey As Int64
        Public ArticleIdKey As Int64
        Public AdditionalFilter As String
        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Sets the keys to -1 and the filter text to an empty string. clsSaveInfo stays Nothing,
        ''' which Clone allows for.
        ''' </summary>
        Public Sub New()
            IdKey = -1
            ArticleIdKey = -1
            AdditionalFilter = ""
        End Sub

        ''' <summary>
        ''' Strings are immutable in .NET, so sharing AdditionalFilter between the original and the
        ''' copy cannot pass edits from one to the other.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone

            Dim myClone As New clsArticleAdditionalFilter
            myClone.IdKey = Me.IdKey
            myClone.ArticleIdKey = Me.ArticleIdKey
            myClone.AdditionalFilter = Me.AdditionalFilter
            myClone.clsSaveInfo = DirectCast(If(Me.clsSaveInfo IsNot Nothing, Me.clsSaveInfo.Clone, Nothing), clsSaveInfo)
            Return myClone

        End Function

    End Class

End Class
