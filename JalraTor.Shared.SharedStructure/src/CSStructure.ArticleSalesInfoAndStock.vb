' Holds article data for sales, price history, stock movements, storage locations and stock
' inventory as classes nested in CSStructure, each with a Clone that deep-copies its nested
' objects. Sales info, price history and stock info also build SQL text: a select list whose
' columns are aliased as "[prefix.Column]", and LEFT JOIN clauses that add related tables under
' aliases made by appending a fixed suffix to the same prefix. A caller must pass the same prefix
' and the same flags to the field builder and the join builder of a class. Otherwise the select
' list names aliases that no join created. Every field fragment ends in ", ", so the caller must
' append further columns or strip the trailing comma before adding FROM.
Imports Newtonsoft.Json

Partial Public Class CSStructure


#Region "Article"


    ''' <summary>
    ''' Beinhaltet Verkaufsrelevante Artikel Daten
    ''' </summary>
    Partial Public Class clsArticleSalesInfo
        Implements ICloneable


        ''' <summary>
        ''' True as soon as any listed value differs from its neutral default: a key above zero, a
        ''' non-zero amount, weight or volume, a unit other than 1, a non-blank text after trimming,
        ''' the retail gross flag set, or dimensions that report their own input. A fresh record
        ''' with every unit at 1 and all else zero or empty gives False; setting only PriceUnit to
        ''' 100 gives True. ArticleIdKey, GrossPriceInput, PriceInfo, MinimumMargin and the sales
        ''' tax are not examined. Because Or does not short-circuit, every operand is evaluated, so
        ''' each package text and clsDimensions must be non-Nothing.
        ''' </summary>
        Public ReadOnly Property Input As Boolean
            Get
                Return (IdKey > 0 Or
                    CostPrice <> 0 Or
                    GrossPrice <> 0 Or
                    Unit <> 1 Or
                    LotUnit <> 1 Or
                    WeightUnit <> 0 Or
                    WeightArticle <> 0 Or
                    VolumeUnit <> 0 Or
                    VolumeArticle <> 0 Or
                    PriceUnit <> 1 Or
                    CoveringBox.Trim.Length > 0 Or
                    WeightCoveringBox <> 0 Or
                    InnerPackages1.Trim.Length > 0 Or
                    WeightInnerPackages1 <> 0 Or
                    InnerPackages2.Trim.Length > 0 Or
                    WeightInnerPackages2 <> 0 Or
                    InnerPackages3.Trim.Length > 0 Or
                    WeightInnerPackages3 <> 0 Or
                    PackageCode.Trim.Length > 0 Or
                    RecommendedRetailPrice <> 0 Or
                    RecommendedRetailGrossPrice <> 0 Or
                    RecommendedRetailGrossPriceInput <> False Or
                    clsDimensions.Input)
            End Get
        End Property

        ''' <summary>
        ''' Plain values are copied one by one, while clsSalesTax and clsDimensions are cloned, so
        ''' editing the copy does not change the original's tax or dimensions. Both must be
        ''' non-Nothing. clsSaveInfo may be Nothing and then stays Nothing in the copy through the
        ''' null-conditional call.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim clsTmp As New clsArticleSalesInfo
            clsTmp.IdKey = IdKey
            clsTmp.ArticleIdKey = ArticleIdKey
            clsTmp.CostPrice = CostPrice
            clsTmp.GrossPrice = GrossPrice
            clsTmp.GrossPriceInput = GrossPriceInput
            clsTmp.Unit = Unit
            clsTmp.LotUnit = LotUnit
            clsTmp.WeightUnit = WeightUnit
            clsTmp.WeightArticle = WeightArticle
            clsTmp.VolumeUnit = VolumeUnit
            clsTmp.VolumeArticle = VolumeArticle
            clsTmp.PriceUnit = PriceUnit
            clsTmp.CoveringBox = CoveringBox
            clsTmp.WeightCoveringBox = WeightCoveringBox
            clsTmp.InnerPackages1 = InnerPackages1
            clsTmp.WeightInnerPackages1 = WeightInnerPackages1
            clsTmp.InnerPackages2 = InnerPackages2
            clsTmp.WeightInnerPackages2 = WeightInnerPackages2
            clsTmp.InnerPackages3 = InnerPackages3
            clsTmp.WeightInnerPackages3 = WeightInnerPackages3
            clsTmp.PackageCode = PackageCode
            clsTmp.RecommendedRetailPrice = RecommendedRetailPrice
            clsTmp.RecommendedRetailGrossPrice = RecommendedRetailGrossPrice
            clsTmp.RecommendedRetailGrossPriceInput = RecommendedRetailGrossPriceInput
            clsTmp.clsSalesTax = clsSalesTax.Clone
            clsTmp.PriceInfo = PriceInfo
            clsTmp.MinimumMargin = MinimumMargin
            clsTmp.clsDimensions = clsDimensions.Clone
            clsTmp.clsSaveInfo = clsSaveInfo?.Clone
            Return clsTmp
        End Function

        ''' <summary>
        ''' Each column is aliased with its qualified name in brackets, so rows from several joined
        ''' tables stay distinct when read back by name. For example, prefix "VkI" yields
        ''' "VkI.ArtVkI_IdKey AS [VkI.ArtVkI_IdKey], ". The last entry also ends with ", ".
        ''' </summary>
        Public Shared Function getSqlFieldsString(prefix As String) As String

            Dim sb As New Text.StringBuilder

            sb.Append(prefix & ".ArtVkI_IdKey AS [" & prefix & ".ArtVkI_IdKey], ")
            sb.Append(prefix & ".ArtVkI_ArtIdKey AS [" & prefix & ".ArtVkI_ArtIdKey], ")
            sb.Append(prefix & ".ArtVkI_PreisEinheit AS [" & prefix & ".ArtVkI_PreisEinheit], ")
            sb.Append(prefix & ".ArtVkI_EinstandPreis AS [" & prefix & ".ArtVkI_EinstandPreis], ")
            sb.Append(prefix & ".ArtVkI_EinstandPreisBrutto AS [" & prefix & ".ArtVkI_EinstandPreisBrutto], ")
            sb.Append(prefix & ".ArtVkI_BruttoEingabe AS [" & prefix & ".ArtVkI_BruttoEingabe], ")
            sb.Append(prefix & ".ArtVkI_Ve AS [" & prefix & ".ArtVkI_Ve], ")
            sb.Append(prefix & ".ArtVkI_MengeVe AS [" & prefix & ".ArtVkI_MengeVe], ")

            sb.Append(prefix & ".ArtVkI_GewichtVe AS [" & prefix & ".ArtVkI_GewichtVe], ")
            sb.Append(prefix & ".ArtVkI_GewichtArt AS [" & prefix & ".ArtVkI_GewichtArt], ")
            sb.Append(prefix & ".ArtVkI_VolumenVe AS [" & prefix & ".ArtVkI_VolumenVe], ")
            sb.Append(prefix & ".ArtVkI_VolumenArt AS [" & prefix & ".ArtVkI_VolumenArt], ")
            sb.Append(prefix & ".ArtVkI_MassEinheit AS [" & prefix & ".ArtVkI_MassEinheit], ")

            sb.Append(prefix & ".ArtVkI_MassLaenge AS [" & prefix & ".ArtVkI_MassLaenge], ")
            sb.Append(prefix & ".ArtVkI_MassBreite AS [" & prefix & ".ArtVkI_MassBreite], ")
            sb.Append(prefix & ".ArtVkI_MassHoehe AS [" & prefix & ".ArtVkI_MassHoehe], ")

            sb.Append(prefix & ".ArtVkI_Umkarton AS [" & prefix & ".ArtVkI_Umkarton], ")
            sb.Append(prefix & ".ArtVkI_GewichtUmkarton AS [" & prefix & ".ArtVkI_GewichtUmkarton], ")

            sb.Append(prefix & ".ArtVkI_InnenVp1 AS [" & prefix & ".ArtVkI_InnenVp1], ")
            sb.Append(prefix & ".ArtVkI_GewichtInnenVp1 AS [" & prefix & ".ArtVkI_GewichtInnenVp1], ")

            sb.Append(prefix & ".ArtVkI_InnenVp2 AS [" & prefix & ".ArtVkI_InnenVp2], ")
            sb.Append(prefix & ".ArtVkI_GewichtInnenVp2 AS [" & prefix & ".ArtVkI_GewichtInnenVp2], ")

            sb.Append(prefix & ".ArtVkI_InnenVp3 AS [" & prefix & ".ArtVkI_InnenVp3], ")
            sb.Append(prefix & ".ArtVkI_GewichtInnenVp3 AS [" & prefix & ".ArtVkI_GewichtInnenVp3], ")

            sb.Append(prefix & ".ArtVkI_VpCode AS [" & prefix & ".ArtVkI_VpCode], ")
            sb.Append(prefix & ".ArtVkI_UVP AS [" & prefix & ".ArtVkI_UVP], ")
            sb.Append(prefix & ".ArtVkI_UVPBrutto AS [" & prefix & ".ArtVkI_UVPBrutto], ")
            sb.Append(prefix & ".ArtVkI_UVPBruttoEingabe AS [" & prefix & ".ArtVkI_UVPBruttoEingabe], ")

            sb.Append(prefix & ".ArtVkI_Info AS [" & prefix & ".ArtVkI_Info], ")
            sb.Append(prefix & ".ArtVkI_MindestMarge AS [" & prefix & ".ArtVkI_MindestMarge], ")


            Return sb.ToString

        End Function

        Public Shared Function getSqlBlockFieldsString(prefix As String, ByVal getSaveInfo As Boolean) As String
            Dim sb As New Text.StringBuilder

            ' Own columns come first, then the tax rate columns under the alias prefix &
            ' "ArtZMwSt". That is the same alias getSqlBlockJoinString gives the A_MwSt join, e.g.
            ' "VkIArtZMwSt" for prefix "VkI".
            sb.Append(getSqlFieldsString(prefix))

            sb.Append(clsSalesTax.getSqlBlockFieldsString(prefix & "ArtZMwSt", False))

            ' Save-info columns are read from the prefix alias itself. The matching user joins are
            ' added only when the join builder receives the same flag.
            sb.Append(If(getSaveInfo = True, clsSaveInfo.getSqlFieldsString(prefix), ""))

            Return sb.ToString
        End Function


        ''' <summary>
        ''' Joins C_ArtikelVkInfo under the alias prefix, matching the caller's article key column
        ''' against ArtVkI_ArtIdKey. Rows with a LoeschDat value are skipped. Because that test sits
        ''' in the ON clause of a LEFT JOIN, an article without a live sales-info row still appears,
        ''' with NULL sales columns.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(prefix As String, tmpSourceIdField As String, ByVal getSaveInfo As Boolean) As String
            Dim sb As New Text.StringBuilder

            sb.Append("LEFT JOIN C_ArtikelVkInfo AS " & prefix & " ON " & tmpSourceIdField & " = " & prefix & ".ArtVkI_ArtIdKey AND " & prefix & ".LoeschDat IS NULL ")


            ' The dependent joins refer to the prefix alias, so they must follow the join that
            ' defines it.
            sb.Append(getSqlBlockJoinString(prefix, tmpSourceIdField, getSaveInfo))

            Return sb.ToString
        End Function

        ''' <summary>
        ''' Expects the alias prefix to exist already in the query and chains from it: prefix to
        ''' prefix &amp; "ArtZ" (C_ArtikelZusatz, by article key) to prefix &amp; "ArtZMwSt"
        ''' (A_MwSt, by ArtZ_MwStIdKey). Each step ignores rows with LoeschDat set. A missing extra
        ''' row therefore leaves the tax columns NULL and does not drop the article.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(prefix As String, tmpSourceIdField As String, ByVal getSaveInfo As Boolean) As String
            Dim sb As New Text.StringBuilder

            sb.Append("LEFT JOIN C_ArtikelZusatz As " & prefix & "ArtZ On " & prefix & ".ArtVkI_ArtIdKey = " & prefix & "ArtZ.ArtZ_ArtIdKey And " & prefix & "ArtZ.LoeschDat Is NULL " &
                      "LEFT JOIN A_MwSt As " & prefix & "ArtZMwSt On " & prefix & "ArtZ.ArtZ_MwStIdKey = " & prefix & "ArtZMwSt.MwSt_IdKey And " & prefix & "ArtZMwSt.LoeschDat Is NULL ")

            ' With save info requested, A_Haupt is joined twice, as prefix & "Neu" on
            ' NeuHptUserIdKey and as prefix & "Ae" on AeHptUserIdKey, so both user references can
            ' be resolved in one query.
            sb.Append(If(getSaveInfo = True, "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL " & "LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL " _
                                                , ""))

            Return sb.ToString
        End Function

        ''' <summary>
        ''' Table and key column matching the columns listed in getSqlFieldsString. Having no As
        ''' clause, these two properties are typed Object.
        ''' </summary>
        Public ReadOnly Property dbTableName
            Get
                Return "C_ArtikelVkInfo"
            End Get
        End Property
        Public ReadOnly Property dbPrimaryFieldName
            Get
                Return "ArtVkI_IdKey"
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Hier könne alte Preise angeguckt werden, die z.B. bei einer Bestellung von einem selber oder einem Geschäftspartner noch galten, als die Bestellung angelegt wurde
    ''' Vielen Dank der Verwendungsvielfalt eines Datums als Versionierung. Vielleicht sollte man daraus auch mal eine schöne Kurzgeschichte machen.
    ''' </summary>
    <DebuggerStepThrough()>
    Public Class clsArticlePriceHistory
        Implements ICloneable

        Public IdKey As Long = -1
        Public ArticleIdKey As Long = -1

        ''' <summary>
        ''' Filled from the A_Haupt join that the SQL helpers below add under the fixed alias
        ''' "HptLf".
        ''' </summary>
        Public clsMain_Distributor As New clsMain
        Public PriceIdentifier As enumPriceIdentifier = enumPriceIdentifier.BasePrice
        Public clsCSDate_ValidFrom As New clsCSDate
        Public NetPrice As Decimal = 0
        Public CostPrice As Decimal = 0

        Public Info As String = ""

        Public AutoSet As Boolean = False
        Public AutoSetDone As New clsCSDate

        ''' <summary>
        ''' Unlike the other object fields, this is not created on construction and may be Nothing,
        ''' which is why Clone uses a null-conditional call.
        ''' </summary>
        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' The distributor, the validity date and AutoSetDone are cloned, so the copy shares no
        ''' mutable object with the original. Those three must be non-Nothing.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim clsTmp As New clsArticlePriceHistory
            clsTmp.IdKey = IdKey
            clsTmp.PriceIdentifier = PriceIdentifier
            clsTmp.ArticleIdKey = ArticleIdKey
            clsTmp.clsMain_Distributor = clsMain_Distributor.Clone
            clsTmp.clsCSDate_ValidFrom = clsCSDate_ValidFrom.Clone
            clsTmp.NetPrice = NetPrice
            clsTmp.CostPrice = CostPrice
            clsTmp.Info = Info
            clsTmp.AutoSet = AutoSet
            clsTmp.AutoSetDone = AutoSetDone.Clone

            clsTmp.clsSaveInfo = clsSaveInfo?.Clone
            Return clsTmp
        End Function


        ''' <summary>
        ''' Lists the price-history columns under the caller's alias, each ending in ", ". The
        ''' distributor key ArtPreisHist_HptIdKeyLf is used only in the join and is not selected
        ''' here.
        ''' </summary>
        Public Shared Function getSqlFieldsString(prefix As String) As String
            Dim sb As New Text.StringBuilder

            sb.Append(prefix & ".ArtPreisHist_IdKey As [" & prefix & ".ArtPreisHist_IdKey], ")
            sb.Append(prefix & ".ArtPreisHist_ArtIdKey As [" & prefix & ".ArtPreisHist_ArtIdKey], ")
            sb.Append(prefix & ".ArtPreisHist_PreisKng As [" & prefix & ".ArtPreisHist_PreisKng], ")
            sb.Append(prefix & ".ArtPreisHist_GueltigAb As [" & prefix & ".ArtPreisHist_GueltigAb], ")
            sb.Append(prefix & ".ArtPreisHist_NettoPreis As [" & prefix & ".ArtPreisHist_NettoPreis], ")
            sb.Append(prefix & ".ArtPreisHist_EinstandPreis As [" & prefix & ".ArtPreisHist_EinstandPreis], ")

            sb.Append(prefix & ".ArtPreisHist_Info As [" & prefix & ".ArtPreisHist_Info], ")

            sb.Append(prefix & ".ArtPreisHist_AutoSet As [" & prefix & ".ArtPreisHist_AutoSet], ")
            sb.Append(prefix & ".ArtPreisHist_AutoSetDone As [" & prefix & ".ArtPreisHist_AutoSetDone], ")

            Return sb.ToString
        End Function
        Public Shared Function getSqlBlockFieldsString(prefix As String, ByVal getSaveInfo As Boolean) As String
            Dim sb As New Text.StringBuilder
            sb.Append(getSqlFieldsString(prefix))
            ' The distributor columns use the fixed alias "HptLf", not one derived from prefix,
            ' and must stay equal to the alias in getSqlBlockJoinString. Every detail flag is
            ' False, so only the base columns of clsMain are requested.
            sb.Append(clsMain.getSqlBlockFieldsString("HptLf", enumAddressIdentifier.None, False, False, False, False, False, False, False))
            sb.Append(If(getSaveInfo = True, clsSaveInfo.getSqlFieldsString(prefix), ""))
            Return sb.ToString
        End Function


        ''' <summary>
        ''' Adds no join for C_ArtikelPreisHistorie itself: the caller must already have that table
        ''' in the query under the alias prefix. From it the distributor is joined through
        ''' prefix.ArtPreisHist_HptIdKeyLf under the alias "HptLf", with every optional part of
        ''' clsMain switched off.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(ByVal prefix As String, ByVal tmpSourceIdField As String, ByVal getSaveInfo As Boolean) As String
            Dim sb As New Text.StringBuilder

            sb.Append(clsMain.getSqlBlockCompleteJoinString("HptLf", prefix & ".ArtPreisHist_HptIdKeyLf", enumAddressIdentifier.None, False, False, False, False, False, False, False))

            ' Same pair of user joins as in the sales info, under prefix & "Neu" and prefix &
            ' "Ae".
            sb.Append(If(getSaveInfo = True, "LEFT JOIN A_Haupt As " & prefix & "Neu On " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey And " & prefix & "Neu.LoeschDat Is NULL " & "LEFT JOIN A_Haupt As " & prefix & "Ae On " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey And " & prefix & "Ae.LoeschDat Is NULL " _
                                                 , ""))

            Return sb.ToString
        End Function

        Public ReadOnly Property dbTableName
            Get
                Return "C_ArtikelPreisHistorie"
            End Get
        End Property
        Public ReadOnly Property dbPrimaryFieldName
            Get
                Return "ArtPreisHist_IdKey"
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Beinhaltet Bewegung des Bestands der Details
    ''' </summary>
    <DebuggerStepThrough()>
    Public Class clsArticleStockMovement
        Implements ICloneable
        ''' <summary>
        ''' IDKey des Datensatzes
        ''' </summary>
        Public IdKey As Long = -1
        ''' <summary>
        ''' This class builds no SQL. Its values are only held here and copied by Clone.
        ''' </summary>
        Public DocumentType As Integer = 0
        Public clsCSDate_DocumentDate As New clsCSDate
        Public DocumentNumber As String = ""
        Public ProcessNumber As String = ""
        Public FreeDocumentNumber As String = ""
        Public clsCSDate_EstimatedDeliveryDate As New clsCSDate

        Public Matchcode As String = ""
        Public ZNumber As String = ""
        Public Lot As Decimal = 0
        Public LotOnlyProduce As Decimal = 0
        Public Stock As Decimal = 0
        Public Difference As enumDifference = enumDifference.None
        Public QM As Boolean = False
        Public QM_LotOrigin As Decimal = 0
        Public QM_Execute As New clsCSDate
        Public QM_ArticleInClaim As Decimal = 0
        Public QM_InStock As New clsCSDate
        Public QM_ArticleInClaimInStock As Decimal = 0
        Public QM_Image_Count As Long = 0
        ''' <summary>
        ''' Copies each field declared above and clones the four clsCSDate fields, so date changes
        ''' on the copy stay local.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim clsTmp As New clsArticleStockMovement
            clsTmp.IdKey = IdKey
            clsTmp.DocumentType = DocumentType
            clsTmp.clsCSDate_DocumentDate = clsCSDate_DocumentDate.Clone
            clsTmp.DocumentNumber = DocumentNumber
            clsTmp.ProcessNumber = ProcessNumber
            clsTmp.FreeDocumentNumber = FreeDocumentNumber
            clsTmp.clsCSDate_EstimatedDeliveryDate = clsCSDate_EstimatedDeliveryDate.Clone
            clsTmp.Matchcode = Matchcode
            clsTmp.ZNumber = ZNumber
            clsTmp.Lot = Lot
            clsTmp.LotOnlyProduce = LotOnlyProduce
            clsTmp.Stock = Stock
            clsTmp.Difference = Difference
            clsTmp.QM = QM
            clsTmp.QM_LotOrigin = QM_LotOrigin
            clsTmp.QM_Execute = QM_Execute.Clone
            clsTmp.QM_ArticleInClaim = QM_ArticleInClaim
            clsTmp.QM_InStock = QM_InStock.Clone
            clsTmp.QM_ArticleInClaimInStock = QM_ArticleInClaimInStock
            clsTmp.QM_Image_Count = QM_Image_Count
            Return clsTmp
        End Function
    End Class

    ''' <summary>
    ''' Beinhaltet Bestandsrelevante Artikel Daten
    ''' </summary>
    <DebuggerStepThrough()>
    Public Class clsArticleStockInfo
        Implements ICloneable

        Public IdKey As Long = -1
        ''' <summary>
        ''' Schüssel des Artikels
        ''' </summary>
        Public ArticleIdKey As Long = 1

        ''' <summary>
        ''' Storage location record. Its columns are selected only when getSqlBlockFieldsString is
        ''' called with getStock set, under the alias prefix &amp; "Lag".
        ''' </summary>
        Public clsStock As New clsStock
        Public DeliveryTime As Long = 0 'Lieferzeit
        Public ReorderLevel As Long = 0   'Bestellmenge

        ''' <summary>
        ''' Running stock figures for this article and location, joined only when getStockInventory
        ''' is set, under the alias prefix &amp; "ArtBst".
        ''' </summary>
        Public clsArticleStockInventory As New clsArticleStockInventory

        Public PreferentialOrderSize As Long = 0


        Public StockGroundHall As String = "" 'Halle
        Public StockGroundCorridor As String = "" 'Gang
        Public ShelfSpace As String = "" 'Regalplatz

        Public MaximalInventory As Decimal = 0 'Max Bestand

        Public Standard As Boolean = False

        ''' <summary>
        ''' Variant of the article. Its columns and join are always added by the SQL helpers, under
        ''' prefix &amp; "ArtSubVari".
        ''' </summary>
        Public clsArticleVariant As New clsArticleVariant

        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' The nested stock, inventory and variant objects are cloned, so they must be non-Nothing.
        ''' clsSaveInfo is carried over only when present.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim clsTmp As New clsArticleStockInfo
            clsTmp.IdKey = IdKey
            clsTmp.ArticleIdKey = ArticleIdKey
            clsTmp.clsStock = clsStock.Clone
            clsTmp.DeliveryTime = DeliveryTime
            clsTmp.ReorderLevel = ReorderLevel
            clsTmp.clsArticleStockInventory = clsArticleStockInventory.Clone
            clsTmp.PreferentialOrderSize = PreferentialOrderSize
            clsTmp.StockGroundHall = StockGroundHall
            clsTmp.StockGroundCorridor = StockGroundCorridor
            clsTmp.ShelfSpace = ShelfSpace
            clsTmp.MaximalInventory = MaximalInventory
            clsTmp.Standard = Standard
            clsTmp.clsArticleVariant = clsArticleVariant.Clone
            clsTmp.clsSaveInfo = clsSaveInfo?.Clone


            Return clsTmp
        End Function

        ''' <summary>
        ''' Selects the location columns of C_ArtikelSubLager, including the variant and stock keys
        ''' that link a row to one article variant in one storage location.
        ''' </summary>
        Public Shared Function getSqlFieldsString(prefix As String) As String
            Dim sb As New Text.StringBuilder
            sb.Append(prefix & ".ArtSubLag_IdKey As [" & prefix & ".ArtSubLag_IdKey], ")
            sb.Append(prefix & ".ArtSubLag_ArtIdKey As [" & prefix & ".ArtSubLag_ArtIdKey], ")
            sb.Append(prefix & ".ArtSubLag_ArtSubVariIdKey As [" & prefix & ".ArtSubLag_ArtSubVariIdKey], ")
            sb.Append(prefix & ".ArtSubLag_LagIdKey As [" & prefix & ".ArtSubLag_LagIdKey], ")

            sb.Append(prefix & ".ArtSubLag_Lieferzeit As [" & prefix & ".ArtSubLag_Lieferzeit], ")
            sb.Append(prefix & ".ArtSubLag_BestandMelde As [" & prefix & ".ArtSubLag_BestandMelde], ")

            sb.Append(prefix & ".ArtSubLag_BestellMenge As [" & prefix & ".ArtSubLag_BestellMenge], ")
            sb.Append(prefix & ".ArtSubLag_Standard As [" & prefix & ".ArtSubLag_Standard], ")


            sb.Append(prefix & ".ArtSubLag_Halle As [" & prefix & ".ArtSubLag_Halle], ")
            sb.Append(prefix & ".ArtSubLag_Gang As [" & prefix & ".ArtSubLag_Gang], ")
            sb.Append(prefix & ".ArtSubLag_Regalplatz As [" & prefix & ".ArtSubLag_Regalplatz], ")

            sb.Append(prefix & ".ArtSubLag_MaxBestand As [" & prefix & ".ArtSubLag_MaxBestand], ")

            Return sb.ToString
        End Function

        ''' <summary>
        ''' The variant block is always appended, while stock and inventory depend on their flags.
        ''' The flags must match those passed to the join builder, or the select list would name
        ''' aliases such as prefix &amp; "Lag" that no join creates. For prefix "ASL" the aliases
        ''' are "ASLArtSubVari", "ASLLag" and "ASLArtBst".
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(prefix As String, ByVal getStock As Boolean, ByVal getStockInventory As Boolean, ByVal getSaveInfo As Boolean) As String
            Dim sb As New Text.StringBuilder
            sb.Append(getSqlFieldsString(prefix))

            ' Nested blocks get False for save info, so only this level's save-info columns can be
            ' selected.
            sb.Append(clsArticleVariant.getSqlBlockFieldsString(prefix & "ArtSubVari", False))
            sb.Append(If(getStock = True, clsStock.getSqlBlockFieldsString(prefix & "Lag", False), ""))
            sb.Append(If(getStockInventory = True, clsArticleStockInventory.getSqlBlockFieldsString(prefix & "ArtBst", False), ""))

            sb.Append(If(getSaveInfo = True, clsSaveInfo.getSqlFieldsString(prefix), ""))
            Return sb.ToString
        End Function
        ''' <summary>
        ''' A C_ArtikelSubLager row matches only when article, variant and stock all equal the
        ''' caller's key columns and the row has no LoeschDat. With onlyStandard, ArtSubLag_Standard
        ''' = 1 is added inside the ON clause, so non-standard rows yield NULL columns and do not
        ''' remove the outer row.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(ByVal prefix As String, ByVal tmpSourceIdField_Article As String, ByVal tmpSourceIdField_Vari As String, ByVal tmpSourceIdField_Stock As String, ByVal tmpSourceIdField_ArticleVariant As String, ByVal getStock As Boolean, ByVal getStockInventory As Boolean, ByVal onlyStandard As Boolean, ByVal getSaveInfo As Boolean) As String
            Dim sb As New Text.StringBuilder

            sb.Append("LEFT JOIN C_ArtikelSubLager As " & prefix & " On " & tmpSourceIdField_Article & " = " & prefix & ".ArtSubLag_ArtIdKey And " & tmpSourceIdField_Vari & " = " & prefix & ".ArtSubLag_ArtSubVariIdKey And " & tmpSourceIdField_Stock & " = " & prefix & ".ArtSubLag_LagIdKey And " & prefix & ".LoeschDat Is NULL " & If(onlyStandard = True, "And " & prefix & ".ArtSubLag_Standard = 1 ", ""))

            ' The dependent joins receive tmpSourceIdField_ArticleVariant, not
            ' tmpSourceIdField_Vari, so the variant table and inventory are keyed by that column,
            ' not by the sublocation's own variant key.
            sb.Append(getSqlBlockJoinString(prefix, tmpSourceIdField_Article, tmpSourceIdField_Stock, tmpSourceIdField_ArticleVariant, getStock, getStockInventory, getSaveInfo))

            Return sb.ToString
        End Function

        ''' <summary>
        ''' Expects the alias prefix to be defined earlier. The variant, stock and inventory joins
        ''' are keyed by the caller's source columns, not by columns of prefix, so they can also be
        ''' used without joining C_ArtikelSubLager first.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(ByVal prefix As String, ByVal tmpSourceIdField_Article As String, ByVal tmpSourceIdField_Stock As String, ByVal tmpSourceIdField_ArticleVariant As String, ByVal getStock As Boolean, ByVal getStockInventory As Boolean, ByVal getSaveInfo As Boolean) As String
            Dim sb As New Text.StringBuilder

            sb.Append(clsArticleVariant.getSqlBlockCompleteJoinString(prefix & "ArtSubVari", tmpSourceIdField_ArticleVariant, False))
            sb.Append(If(getStock = True, clsStock.getSqlBlockCompleteJoinString(prefix & "Lag", tmpSourceIdField_Stock, False), ""))
            ' The inventory is matched on article, stock and variant together, mirroring the
            ' three-part key of the sublocation row.
            sb.Append(If(getStockInventory = True, clsArticleStockInventory.getSqlBlockCompleteJoinString(prefix & "ArtBst", tmpSourceIdField_Article, tmpSourceIdField_Stock, tmpSourceIdField_ArticleVariant, False), ""))


            sb.Append(If(getSaveInfo = True, "LEFT JOIN A_Haupt As " & prefix & "Neu On " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey And " & prefix & "Neu.LoeschDat Is NULL " & "LEFT JOIN A_Haupt As " & prefix & "Ae On " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey And " & prefix & "Ae.LoeschDat Is NULL " _
                         , ""))

            Return sb.ToString
        End Function

        ''' <summary>
        ''' Typed as String here, unlike the untyped properties of the two classes above.
        ''' </summary>
        Public ReadOnly Property dbTableName As String
            Get
                Return "C_ArtikelSubLager"
            End Get
        End Property
        Public ReadOnly Property dbPrimaryFieldName As String
            Get
                Return "ArtSubLag_IdKey"
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Beinhaltet Inventurbezogene Artikel Unterlager Daten
    ''' </summary>
    <DebuggerStepThrough()>
    Partial Public Class clsArticleStockInventory
        Implements ICloneable

        ''' <summary>
        ''' All four keys start at -1. ArticleIdKey, StockIdKey and ArticleVariantIdKey together
        ''' identify the article variant and location these totals describe.
        ''' </summary>
        Public IdKey As Long = -1

        Public ArticleIdKey As Long = -1
        Public StockIdKey As Long = -1
        Public ArticleVariantIdKey As Long = -1
        ''' <summary>
        ''' Bestand aus der letzten Inventur: kann Edatum = NULL oder Bdatum und Edatum 
        ''' = date.now haben.
        ''' </summary>
        Public OpeningStock As Decimal = 0 'Anfangsbestand

        ''' <summary>
        ''' Each movement kind keeps its own clsStockSum, from bookings through credits, so the
        ''' sources of a stock change stay separate.
        ''' </summary>
        Public clsStockSum_Booking As New clsStockSum 'Buchungen(Chargen/Fertigmeldungen)
        Public clsStockSum_InwardGoodsMovement As New clsStockSum 'Wareneingang
        ''' <summary>
        ''' Bestellte Menge, welche bereits an Geschäftspartner bestellt wurde
        ''' </summary>
        Public clsStockSum_Order As New clsStockSum 'Bestellung
        ''' <summary>
        ''' Lieferschein
        ''' </summary>
        Public clsStockSum_Delivery As New clsStockSum 'Versandt
        Public clsStockSum_Billing As New clsStockSum 'Abverkauf
        Public clsStockSum_Credit As New clsStockSum 'Gutschrift
        ''' <summary>
        ''' The four sums marked as computed are held like the others. The shown code does not fill
        ''' them.
        ''' </summary>
        Public clsStockSum_Actual As New clsStockSum 'Berechnender Wert
        Public clsStockSum_Available As New clsStockSum 'Berechnender Wert
        Public clsStockSum_Difference As New clsStockSum 'Berechnender Wert
        Public clsStockSum_DifferenceProduce As New clsStockSum 'Berechnender Wert
        Public clsStockSum_OnlyProduce As New clsStockSum  'Es wird eine Menge produziert, sei es in mehreren Produktionen auch nur notwendiges

        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Clones each clsStockSum declared here, so changing a total on the copy leaves the
        ''' original's totals unchanged. Every one of them must be non-Nothing, while clsSaveInfo
        ''' may be Nothing.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim clsTmp As New clsArticleStockInventory
            clsTmp.IdKey = IdKey
            clsTmp.ArticleIdKey = ArticleIdKey
            clsTmp.StockIdKey = StockIdKey
            clsTmp.ArticleVariantIdKey = ArticleVariantIdKey
            clsTmp.OpeningStock = OpeningStock
            clsTmp.clsStockSum_Booking = clsStockSum_Booking.Clone
            clsTmp.clsStockSum_InwardGoodsMovement = clsStockSum_InwardGoodsMovement.Clone
            clsTmp.clsStockSum_Order = clsStockSum_Order.Clone
            clsTmp.clsStockSum_Delivery = clsStockSum_Delivery.Clone
            clsTmp.clsStockSum_Billing = clsStockSum_Billing.Clone
            clsTmp.clsStockSum_Credit = clsStockSum_Credit.Clone
            clsTmp.clsStockSum_Actual = clsStockSum_Actual.Clone
            clsTmp.clsStockSum_Available = clsStockSum_Available.Clone
            clsTmp.clsStockSum_Difference = clsStockSum_Difference.Clone
            clsTmp.clsStockSum_DifferenceProduce = clsStockSum_DifferenceProduce.Clone
            clsTmp.clsStockSum_OnlyProduce = clsStockSum_OnlyProduce.Clone

            clsTmp.clsSaveInfo = clsSaveInfo?.Clone
            Return clsTmp
        End Function
    End Class
#End Region

End Class
