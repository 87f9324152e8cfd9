' Builds SQL text for reading article records and defines the in-memory records that hold them.
' For the article additional-info table and the purchase-info table, a fields method emits every
' column as prefix.Column aliased to the literal name [prefix.Column]. A block-fields method adds
' the columns of related tables under aliases derived from the same prefix, and a join method
' emits the matching LEFT JOINs. A caller must pass one prefix and one set of flags to both the
' fields and the join builders of a block, since the select list refers to aliases that only the
' joins define. The record classes copy themselves through Clone and report their table and key
' column names.
Partial Public Class CSStructure
    Partial Public Class clsArticleAdditionalInfo
        Implements ICloneable

        ''' <summary>
        ''' Lists each C_ArtikelZusatz column qualified by the table alias and renamed to the
        ''' bracketed text prefix.Column, so a reader can fetch it under that exact name; with
        ''' prefix "AZ" the first entry reads AZ.ArtZ_IdKey AS [AZ.ArtZ_IdKey]. The prefix must be
        ''' the alias under which the table is joined, which is what getSqlBlockCompleteJoinString
        ''' creates.
        ''' </summary>
        Overloads Shared Function getSqlFieldsString(ByVal prefix As String) As String
            Dim sbSql As System.Text.StringBuilder = New System.Text.StringBuilder

            '*** fields ***
            'ArtZ_IdKey
            sbSql.Append(prefix & ".ArtZ_IdKey AS [" & prefix & ".ArtZ_IdKey], ")
            'ArtZ_ArtIdKey
            sbSql.Append(prefix & ".ArtZ_ArtIdKey AS [" & prefix & ".ArtZ_ArtIdKey], ")
            'ArtZ_Kat
            sbSql.Append(prefix & ".ArtZ_Kat AS [" & prefix & ".ArtZ_Kat], ")
            'ArtZ_SeitDat
            sbSql.Append(prefix & ".ArtZ_SeitDat AS [" & prefix & ".ArtZ_SeitDat], ")
            'ArtZ_LieferZuschlagSum
            sbSql.Append(prefix & ".ArtZ_LieferZuschlagSum AS [" & prefix & ".ArtZ_LieferZuschlagSum], ")
            'ArtZ_LieferZuschlagSumBrutto
            sbSql.Append(prefix & ".ArtZ_LieferZuschlagSumBrutto AS [" & prefix & ".ArtZ_LieferZuschlagSumBrutto], ")
            'ArtZ_LieferZuschlagBruttoEingabe
            sbSql.Append(prefix & ".ArtZ_LieferZuschlagBruttoEingabe AS [" & prefix & ".ArtZ_LieferZuschlagBruttoEingabe], ")
            'ArtZ_LieferZuschlagAuslandSum
            sbSql.Append(prefix & ".ArtZ_LieferZuschlagAuslandSum AS [" & prefix & ".ArtZ_LieferZuschlagAuslandSum], ")
            'ArtZ_LieferZuschlagAuslandSumBrutto
            sbSql.Append(prefix & ".ArtZ_LieferZuschlagAuslandSumBrutto AS [" & prefix & ".ArtZ_LieferZuschlagAuslandSumBrutto], ")
            'ArtZ_LieferZuschlagAuslandBruttoEingabe
            sbSql.Append(prefix & ".ArtZ_LieferZuschlagAuslandBruttoEingabe AS [" & prefix & ".ArtZ_LieferZuschlagAuslandBruttoEingabe], ")
            'ArtZ_ArtikelLieferArt
            sbSql.Append(prefix & ".ArtZ_ArtikelLieferArt AS [" & prefix & ".ArtZ_ArtikelLieferArt], ")
            'ArtZ_Skonto 
            sbSql.Append(prefix & ".ArtZ_Skonto AS [" & prefix & ".ArtZ_Skonto], ")
            'ArtZ_Abschlag 
            sbSql.Append(prefix & ".ArtZ_Abschlag AS [" & prefix & ".ArtZ_Abschlag], ")
            'ArtZ_Zuschlag 
            sbSql.Append(prefix & ".ArtZ_Zuschlag AS [" & prefix & ".ArtZ_Zuschlag], ")
            'ArtZ_Favorit 
            sbSql.Append(prefix & ".ArtZ_Favorit AS [" & prefix & ".ArtZ_Favorit], ")
            'ArtZ_Inland_FiBuKtIdKey
            sbSql.Append(prefix & ".ArtZ_Inland_FiBuKtIdKey AS [" & prefix & ".ArtZ_Inland_FiBuKtIdKey], ")
            'ArtZ_EgAusland_FiBuKtIdKey
            sbSql.Append(prefix & ".ArtZ_EgAusland_FiBuKtIdKey AS [" & prefix & ".ArtZ_EgAusland_FiBuKtIdKey], ")
            'ArtZ_Ausland_FiBuKtIdKey
            sbSql.Append(prefix & ".ArtZ_Ausland_FiBuKtIdKey AS [" & prefix & ".ArtZ_Ausland_FiBuKtIdKey], ")
            'ArtZ_SetArtikel 
            sbSql.Append(prefix & ".ArtZ_SetArtikel AS [" & prefix & ".ArtZ_SetArtikel], ")
            'ArtZ_SetArtikelEigenstaendig  
            sbSql.Append(prefix & ".ArtZ_SetArtikelEigenstaendig AS [" & prefix & ".ArtZ_SetArtikelEigenstaendig], ")
            'ArtZ_SetArtikelWieNormalPosition   
            sbSql.Append(prefix & ".ArtZ_SetArtikelWieNormalPosition AS [" & prefix & ".ArtZ_SetArtikelWieNormalPosition], ")
            'ArtZ_SetArtikelWieNormalPosition_SetBuchung
            sbSql.Append(prefix & ".ArtZ_SetArtikelWieNormalPosition_SetBuchung AS [" & prefix & ".ArtZ_SetArtikelWieNormalPosition_SetBuchung], ")
            'ArtZ_SetArtikelEigenstaendigPlusPosition  
            sbSql.Append(prefix & ".ArtZ_SetArtikelEigenstaendigPlusPosition AS [" & prefix & ".ArtZ_SetArtikelEigenstaendigPlusPosition], ")
            'ArtZ_SeriennummerVerwaltung
            sbSql.Append(prefix & ".ArtZ_SeriennummerVerwaltung AS [" & prefix & ".ArtZ_SeriennummerVerwaltung], ")
            'ArtZ_SeriennummerAutomatik
            sbSql.Append(prefix & ".ArtZ_SeriennummerAutomatik AS [" & prefix & ".ArtZ_SeriennummerAutomatik], ")
            'ArtZ_SeriennummerAutomatikProduktion
            sbSql.Append(prefix & ".ArtZ_SeriennummerAutomatikProduktion AS [" & prefix & ".ArtZ_SeriennummerAutomatikProduktion], ")
            'ArtZ_SeriennummerPrefix
            sbSql.Append(prefix & ".ArtZ_SeriennummerPrefix AS [" & prefix & ".ArtZ_SeriennummerPrefix], ")
            'ArtZ_SeriennummerWert
            sbSql.Append(prefix & ".ArtZ_SeriennummerWert AS [" & prefix & ".ArtZ_SeriennummerWert], ")
            'ArtZ_LizenzZuschlag
            sbSql.Append(prefix & ".ArtZ_LizenzZuschlag AS [" & prefix & ".ArtZ_LizenzZuschlag], ")
            'ArtZ_ZollZuschlagProz
            sbSql.Append(prefix & ".ArtZ_ZollZuschlagProz AS [" & prefix & ".ArtZ_ZollZuschlagProz], ")
            'ArtZ_TeuerungZuschlagProz
            sbSql.Append(prefix & ".ArtZ_TeuerungZuschlagProz AS [" & prefix & ".ArtZ_TeuerungZuschlagProz], ")
            'ArtZ_VariantenArtikel 
            sbSql.Append(prefix & ".ArtZ_VariantenArtikel AS [" & prefix & ".ArtZ_VariantenArtikel], ")
            'ArtZ_BelPosEtkDruck 
            sbSql.Append(prefix & ".ArtZ_BelPosEtkDruck AS [" & prefix & ".ArtZ_BelPosEtkDruck], ")
            'ArtZ_BelPosEtkDruckBelegArt 
            sbSql.Append(prefix & ".ArtZ_BelPosEtkDruckBelegArt AS [" & prefix & ".ArtZ_BelPosEtkDruckBelegArt], ")
            'ArtZ_BelPosEtkRepIdKey
            sbSql.Append(prefix & ".ArtZ_BelPosEtkRepIdKey AS [" & prefix & ".ArtZ_BelPosEtkRepIdKey], ")
            'ArtZ_BelPosEtkAbfrage 
            sbSql.Append(prefix & ".ArtZ_BelPosEtkAbfrage AS [" & prefix & ".ArtZ_BelPosEtkAbfrage], ")
            'ArtZ_BelPosSerieEtkDruck 
            sbSql.Append(prefix & ".ArtZ_BelPosSerieEtkDruck AS [" & prefix & ".ArtZ_BelPosSerieEtkDruck], ")
            'ArtZ_BelPosSerieEtkDruckBelegArt 
            sbSql.Append(prefix & ".ArtZ_BelPosSerieEtkDruckBelegArt AS [" & prefix & ".ArtZ_BelPosSerieEtkDruckBelegArt], ")
            'ArtZ_BelPosSerieEtkRepIdKey 
            sbSql.Append(prefix & ".ArtZ_BelPosSerieEtkRepIdKey AS [" & prefix & ".ArtZ_BelPosSerieEtkRepIdKey], ")
            'ArtZ_BelPosSerieEtkAbfrage 
            sbSql.Append(prefix & ".ArtZ_BelPosSerieEtkAbfrage AS [" & prefix & ".ArtZ_BelPosSerieEtkAbfrage], ")
            'ArtZ_QM_Wzg 
            sbSql.Append(prefix & ".ArtZ_QM_Wzg AS [" & prefix & ".ArtZ_QM_Wzg], ")
            'ArtZ_BeiSetErstellungBuchen 
            sbSql.Append(prefix & ".ArtZ_BeiSetErstellungBuchen AS [" & prefix & ".ArtZ_BeiSetErstellungBuchen], ")
            'ArtZ_Produktion_EtkDruck 
            sbSql.Append(prefix & ".ArtZ_Produktion_EtkDruck AS [" & prefix & ".ArtZ_Produktion_EtkDruck], ")
            'ArtZ_Produktion_EtkRepIdKey 
            sbSql.Append(prefix & ".ArtZ_Produktion_EtkRepIdKey AS [" & prefix & ".ArtZ_Produktion_EtkRepIdKey], ")
            'ArtZ_Produktion_BelPosSerieEtkAbfrage 
            sbSql.Append(prefix & ".ArtZ_Produktion_BelPosSerieEtkAbfrage AS [" & prefix & ".ArtZ_Produktion_BelPosSerieEtkAbfrage], ")
            'ArtZ_Produktion_Serie1EtkDruck 
            sbSql.Append(prefix & ".ArtZ_Produktion_Serie1EtkDruck AS [" & prefix & ".ArtZ_Produktion_Serie1EtkDruck], ")
            'ArtZ_Produktion_Serie1EtkRepIdKey 
            sbSql.Append(prefix & ".ArtZ_Produktion_Serie1EtkRepIdKey AS [" & prefix & ".ArtZ_Produktion_Serie1EtkRepIdKey], ")
            'ArtZ_Produktion_Serie1EtkAbfrage 
            sbSql.Append(prefix & ".ArtZ_Produktion_Serie1EtkAbfrage AS [" & prefix & ".ArtZ_Produktion_Serie1EtkAbfrage], ")
            'ArtZ_Produktion_Serie2EtkDruck 
            sbSql.Append(prefix & ".ArtZ_Produktion_Serie2EtkDruck AS [" & prefix & ".ArtZ_Produktion_Serie2EtkDruck], ")
            'ArtZ_Produktion_Serie2EtkRepIdKey 
            sbSql.Append(prefix & ".ArtZ_Produktion_Serie2EtkRepIdKey AS [" & prefix & ".ArtZ_Produktion_Serie2EtkRepIdKey], ")
            'ArtZ_Produktion_Serie2EtkAbfrage 
            sbSql.Append(prefix & ".ArtZ_Produktion_Serie2EtkAbfrage AS [" & prefix & ".ArtZ_Produktion_Serie2EtkAbfrage], ")
            'ArtZ_PasswortAbfrage 
            sbSql.Append(prefix & ".ArtZ_PasswortAbfrage AS [" & prefix & ".ArtZ_PasswortAbfrage], ")

            ' Every entry above ends with a comma and a space, the last one included, so the
            ' result cannot close a select list as it stands; it must be followed by more columns
            ' or have that separator removed before FROM.
            Return sbSql.ToString
        End Function

        ''' <summary>
        ''' The explicit numbers fix each member's integer value, so reordering or inserting members
        ''' does not shift existing values; None is 0, the value an unassigned variable of this type
        ''' holds.
        ''' </summary>
        Public Enum enumSetArticleType As Integer
            None = 0
            Normal = 1
            [Set] = 2
            SetAsNormal = 3
            SetPlus = 4
        End Enum
        ''' <summary>
        ''' Builds the select list for an additional-info row together with its related tables. Each
        ''' related block gets an alias made by appending a fixed suffix to prefix; prefix "AZ"
        ''' gives AZFiBuKtIn, AZKost or AZRepDocAutoPos, and these must equal the aliases
        ''' getSqlBlockJoinString creates. The three account blocks and the five report blocks are
        ''' always included, while cost centre, customs tariff number, sales tax, quantity unit,
        ''' producer, producer state and save info appear only when their flag is True.
        ''' </summary>
        Overloads Shared Function getSqlBlockFieldsString(ByVal prefix As String, ByVal getCostCentre As Boolean,
                                                          ByVal getCustomsTariffNumber As Boolean, ByVal getSalesTax As Boolean,
                                                          ByVal getQuantityUnit As Boolean, ByVal getProducer As Boolean,
                                                          ByVal getProducerState As Boolean, ByVal getSaveInfo As Boolean) As String
            Dim sbSql As System.Text.StringBuilder = New System.Text.StringBuilder

            '*** fields ***
            sbSql.Append(getSqlFieldsString(prefix))

            '*** FiBuKtIn ***
            sbSql.Append(clsFASAccount.getSqlBlockFieldsString(prefix & "FiBuKtIn", False))

            '*** FiBuKtAus ***
            sbSql.Append(clsFASAccount.getSqlBlockFieldsString(prefix & "FiBuKtAus", False))

            '*** FiBuKtEg ***
            sbSql.Append(clsFASAccount.getSqlBlockFieldsString(prefix & "FiBuKtEg", False))

            '*** KostSt ***
            sbSql.Append(If(getCostCentre, clsCostCentre.getSqlBlockFieldsString(prefix & "Kost", False), ""))

            '*** ZtNr ***
            sbSql.Append(If(getCustomsTariffNumber, clsCustomsTariffNumber.getSqlBlockFieldsString(prefix & "ZtNr", False), ""))

            '*** MwSt ***
            sbSql.Append(If(getSalesTax, clsSalesTax.getSqlBlockFieldsString(prefix & "MwSt", False), ""))

            '*** MgE ***
            sbSql.Append(If(getQuantityUnit, clsQuantityUnit.getSqlBlockFieldsString(prefix & "MgE", False), ""))

            '*** Hst ***
            sbSql.Append(If(getProducer, clsMain.getSqlBlockFieldsString(prefix & "Hst", enumAddressIdentifier.None, False, False, False, False, False, False, False), ""))

            '*** Hst Lnd***
            sbSql.Append(If(getProducerState, clsState.getSqlBlockFieldsString(prefix & "HstLnd", False), ""))

            ' The report blocks take no flag, so their joins in getSqlBlockJoinString are likewise
            ' emitted every time; dropping one of those joins while keeping these columns would
            ' make the select list name an undefined alias.
            sbSql.Append(clsReport.getSqlBlockFieldsString(prefix & "RepDocAutoPos", True, False))
            sbSql.Append(clsReport.getSqlBlockFieldsString(prefix & "RepDocAutoPosSerial", True, False))

            ' The three production report blocks follow the same suffix rule, e.g.
            ' AZRepDocProductionAutoPosSerial1 for prefix "AZ".
            sbSql.Append(clsReport.getSqlBlockFieldsString(prefix & "RepDocProductionAutoPos", True, False))
            sbSql.Append(clsReport.getSqlBlockFieldsString(prefix & "RepDocProductionAutoPosSerial1", True, False))
            sbSql.Append(clsReport.getSqlBlockFieldsString(prefix & "RepDocProductionAutoPosSerial2", True, False))

            '*** save info ***
            sbSql.Append(If(getSaveInfo, clsSaveInfo.getSqlFieldsString(prefix), ""))

            Return sbSql.ToString
        End Function

        ''' <summary>
        ''' Joins C_ArtikelZusatz under the alias prefix onto the caller's article key column
        ''' tmpSourceIdField, then appends the joins of the related tables. Because it is a LEFT
        ''' JOIN, a source row with no matching additional-info row is still returned, with NULL in
        ''' every prefixed column.
        ''' </summary>
        Overloads Shared Function getSqlBlockCompleteJoinString(ByVal prefix As String, ByVal tmpSourceIdField As String,
                                                                ByVal getCostCentre As Boolean, ByVal getCustomsTariffNumber As Boolean,
                                                                ByVal getSalesTax As Boolean, ByVal getQuantityUnit As Boolean,
                                                                ByVal getProducer As Boolean, ByVal getProducerState As Boolean,
                                                                ByVal getSaveInfo As Boolean) As String
            Dim sbSql As System.Text.StringBuilder = New System.Text.StringBuilder

            ' The LoeschDat IS NULL test sits in the ON clause rather than in a WHERE, so a source
            ' row whose additional-info row has LoeschDat set is kept and only receives NULL
            ' columns instead of vanishing from the result.
            sbSql.Append("LEFT JOIN C_ArtikelZusatz AS " & prefix & " ON " & _
                         tmpSourceIdField & " = " & prefix & ".ArtZ_ArtIdKey AND " & _
                         prefix & ".LoeschDat IS NULL ")
            '*** join tables ***
            sbSql.Append(getSqlBlockJoinString(prefix, tmpSourceIdField, getCostCentre, getCustomsTariffNumber, getSalesTax, getQuantityUnit, getProducer, getProducerState, getSaveInfo))

            Return sbSql.ToString
        End Function

        ''' <summary>
        ''' Emits the LEFT JOINs for the related blocks, each keyed on a column of the prefix alias,
        ''' so the main table must already be joined as prefix earlier in the FROM clause;
        ''' getSqlBlockCompleteJoinString appends this after its own join for that reason. The flags
        ''' must match those given to getSqlBlockFieldsString: a block selected there but not joined
        ''' here leaves the select list naming an alias the query never defines.
        ''' </summary>
        Overloads Shared Function getSqlBlockJoinString(ByVal prefix As String, ByVal tmpSourceIdField As String,
                                                                ByVal getCostCentre As Boolean, ByVal getCustomsTariffNumber As Boolean,
                                                                ByVal getSalesTax As Boolean, ByVal getQuantityUnit As Boolean,
                                                                ByVal getProducer As Boolean, ByVal getProducerState As Boolean,
                                                                ByVal getSaveInfo As Boolean) As String
            Dim sbSql As System.Text.StringBuilder = New System.Text.StringBuilder

            '*** FiBuKtIn ***
            sbSql.Append(clsFASAccount.getSqlBlockCompleteJoinString(prefix & "FiBuKtIn", prefix & ".ArtZ_Inland_FiBuKtIdKey", False))

            '*** FiBuKtEg ***
            sbSql.Append(clsFASAccount.getSqlBlockCompleteJoinString(prefix & "FiBuKtEg", prefix & ".ArtZ_EgAusland_FiBuKtIdKey", False))

            '*** FiBuKtAus ***
            sbSql.Append(clsFASAccount.getSqlBlockCompleteJoinString(prefix & "FiBuKtAus", prefix & ".ArtZ_Ausland_FiBuKtIdKey", False))

            '*** KostSt ***
            sbSql.Append(If(getCostCentre, clsCostCentre.getSqlBlockCompleteJoinString(prefix & "Kost", prefix & ".ArtZ_KostIdKey", False), ""))

            '*** ZtNr ***
            sbSql.Append(If(getCustomsTariffNumber, clsCustomsTariffNumber.getSqlBlockCompleteJoinString(prefix & "ZtNr", prefix & ".ArtZ_ZtNrIdKey", False), ""))

            '*** MwSt ***
            sbSql.Append(If(getSalesTax, clsSalesTax.getSqlBlockCompleteJoinString(prefix & "MwSt", prefix & ".ArtZ_MwStIdKey", False), ""))

            '*** MgE ***
            sbSql.Append(If(getQuantityUnit, clsQuantityUnit.getSqlBlockCompleteJoinString(prefix & "MgE", prefix & ".ArtZ_MgEIdKey", False), ""))

            '*** Hst ***
            sbSql.Append(If(getProducer, clsMain.getSqlBlockCompleteJoinString(prefix & "Hst", prefix & ".ArtZ_HptHstIdKey", enumAddressIdentifier.None, False, False, False, False, False, False, False), ""))

            '*** Hst Lnd***
            sbSql.Append(If(getProducerState, clsState.getSqlBlockCompleteJoinString(prefix & "HstLnd", prefix & ".ArtZ_HerstellerLndIdKey", False), ""))

            ' Report joins are emitted regardless of flags, matching the report blocks that
            ' getSqlBlockFieldsString always selects.
            sbSql.Append(clsReport.getSqlBlockCompleteJoinString(prefix & "RepDocAutoPos", prefix & ".ArtZ_BelPosEtkRepIdKey", True, False))
            sbSql.Append(clsReport.getSqlBlockCompleteJoinString(prefix & "RepDocAutoPosSerial", prefix & ".ArtZ_BelPosSerieEtkRepIdKey", True, False))

            ' The production report aliases built here must be spelled exactly as in
            ' getSqlBlockFieldsString, since the selected columns refer to them by name.
            sbSql.Append(clsReport.getSqlBlockCompleteJoinString(prefix & "RepDocProductionAutoPos", prefix & ".ArtZ_Produktion_BelPosEtkRepIdKey", True, False))
            sbSql.Append(clsReport.getSqlBlockCompleteJoinString(prefix & "RepDocProductionAutoPosSerial1", prefix & ".ArtZ_Produktion_Serie1EtkRepIdKey", True, False))
            sbSql.Append(clsReport.getSqlBlockCompleteJoinString(prefix & "RepDocProductionAutoPosSerial2", prefix & ".ArtZ_Produktion_Serie2EtkRepIdKey", True, False))

            '*** save info ***
            sbSql.Append(If(getSaveInfo, "LEFT JOIN A_Haupt AS " & prefix &
                                         "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix &
                                         "Neu.Hpt_IdKey AND " & prefix &
                                         "Neu.LoeschDat IS NULL " &
                                         "LEFT JOIN A_Haupt AS " & prefix &
                                         "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix &
                                         "Ae.Hpt_IdKey AND " & prefix &
                                         "Ae.LoeschDat IS NULL ", ""))

            ' With getSaveInfo the string ends with two joins of A_Haupt, aliased prefix plus
            ' "Neu" and prefix plus "Ae", keyed on NeuHptUserIdKey and AeHptUserIdKey of the
            ' prefix alias; with prefix "AZ" they are AZNeu and AZAe. Each join text ends in a
            ' space, like the main join, so further joins can be appended directly.
            Return sbSql.ToString
        End Function

        ''' <summary>
        ''' Names the same table that getSqlBlockCompleteJoinString joins; it is typed as Object, so
        ''' a caller needing a String has to convert it.
        ''' </summary>
        Public ReadOnly Property dbTableName() As Object
            Get
                Return "C_ArtikelZusatz"
            End Get
        End Property

        ''' <summary>
        ''' Key column name, matching the first column that getSqlFieldsString emits.
        ''' </summary>
        Public ReadOnly Property dbPrimaryFieldName() As Object
            Get
                Return "ArtZ_IdKey"
            End Get
        End Property

    End Class
    ''' <summary>
    ''' Holds one article's shop-related settings. The five shop activation objects and the eBay
    ''' category are created with the instance, so Clone can call their Clone without a null test;
    ''' clsSaveInfo alone starts as Nothing.
    ''' </summary>
    Public Class clsArticleAdditionalInternetInfo
        Implements ICloneable

        Public IdKey As Long = -1
        Public ArticleIdKey As Long = -1

        ''' <summary>
        ''' Delivery range in working days; both start at 0, and nothing in this class checks that
        ''' Min stays at or below Max.
        ''' </summary>
        Public Delivery_WorkingDays_Min As Integer = 0
        Public Delivery_WorkingDays_Max As Integer = 0
        Public DescriptionShort As String = ""
        Public DescriptionLong As String = ""

        ''' <summary>
        ''' One activation object per numbered shop slot; each is cloned on its own in Clone, so the
        ''' copy gets its own five instances.
        ''' </summary>
        Public clsShopActive1 As New clsActive
        Public clsShopActive2 As New clsActive
        Public clsShopActive3 As New clsActive
        Public clsShopActive4 As New clsActive
        Public clsShopActive5 As New clsActive

        Public clsEbayCategory As New clsEbayCategory

        Public ShowStockInShop As Boolean = False
        Public ShopShow As Boolean = False
        Public ShowPriceAttribute As enumShopPriceAttribute = enumShopPriceAttribute.None
        Public AdditionalQuery As Boolean = False
        Public AdditionalQueryDescription As String = ""
        Public AdditionalQueryDescriptionLong As String = ""

        ''' <summary>
        ''' Not initialised, so it stays Nothing until assigned; Clone copies it only when present.
        ''' </summary>
        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Returns a new instance carrying every field of this one. Numbers, flags, strings and the
        ''' enum are assigned directly, while the five activation objects and the eBay category are
        ''' replaced by the results of their own Clone. Those six nested fields must not be Nothing,
        ''' because Clone is called on each without a check.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim objClone As New clsArticleAdditionalInternetInfo

            objClone.IdKey = Me.IdKey
            objClone.ArticleIdKey = Me.ArticleIdKey
            objClone.DescriptionShort = Me.DescriptionShort
            objClone.Delivery_WorkingDays_Min = Me.Delivery_WorkingDays_Min
            objClone.Delivery_WorkingDays_Max = Me.Delivery_WorkingDays_Max
            objClone.DescriptionLong = Me.DescriptionLong
            objClone.clsShopActive1 = CType(Me.clsShopActive1.Clone, clsActive)
            objClone.clsShopActive2 = CType(Me.clsShopActive2.Clone, clsActive)
            objClone.clsShopActive3 = CType(Me.clsShopActive3.Clone, clsActive)
            objClone.clsShopActive4 = CType(Me.clsShopActive4.Clone, clsActive)
            objClone.clsShopActive5 = CType(Me.clsShopActive5.Clone, clsActive)
            objClone.clsEbayCategory = CType(Me.clsEbayCategory.Clone, clsEbayCategory)

            objClone.ShowStockInShop = Me.ShowStockInShop
            objClone.ShopShow = Me.ShopShow
            objClone.ShowPriceAttribute = Me.ShowPriceAttribute

            objClone.AdditionalQuery = Me.AdditionalQuery
            objClone.AdditionalQueryDescription = Me.AdditionalQueryDescription
            objClone.AdditionalQueryDescriptionLong = Me.AdditionalQueryDescriptionLong

            ' A missing save info stays Nothing in the copy instead of raising an error.
            objClone.clsSaveInfo = If(Me.clsSaveInfo IsNot Nothing, CType(Me.clsSaveInfo.Clone, clsSaveInfo), Nothing)

            Return objClone
        End Function

        ''' <summary>
        ''' Table name for these records, returned as Object like the other table-name properties in
        ''' this class.
        ''' </summary>
        Public ReadOnly Property dbTableName() As Object
            Get
                Return "C_ArtikelInternetZusatz"
            End Get
        End Property

        Public ReadOnly Property dbPrimaryFieldName() As Object
            Get
                Return "ArtIntZ_IdKey"
            End Get
        End Property
    End Class
    ''' <summary>
    ''' Holds purchase data for an article: supplier, net and cost price, packing units, weights,
    ''' volumes, packaging texts and dimensions. Unit fields start at 1 and the remaining values at
    ''' 0 or empty, and Input treats any departure from these starting values as entered data.
    ''' </summary>
    Public Class clsArticleBaseInfo
        Implements ICloneable

        Public IdKey As Long = -1
        Public ArticleIdKey As Long = -1
        Public clsMain_Distributor As clsMain = New clsMain
        Public NetPrice As Decimal = 0
        Public CostPrice As Decimal = 0
        ''' <summary>
        ''' Unit, LotUnit and PriceUnit default to 1, which Input treats as unchanged, while the
        ''' other numbers default to 0.
        ''' </summary>
        Public Unit As Decimal = 1
        Public LotUnit As Decimal = 1
        Public WeightUnit As Decimal = 0
        Public WeightArticle As Decimal = 0
        Public VolumeUnit As Decimal = 0
        Public VolumeArticle As Decimal = 0
        Public PriceUnit As Decimal = 1
        Public CoveringBox As String = ""
        Public WeightCoveringBox As Decimal = 0
        Public InnerPackages1 As String = ""
        Public WeightInnerPackages1 As Decimal = 0
        Public InnerPackages2 As String = ""
        Public WeightInnerPackages2 As Decimal = 0
        Public InnerPackages3 As String = ""
        Public WeightInnerPackages3 As Decimal = 0
        Public PackageCode As String = ""
        Public PriceInfo As String = ""
        ''' <summary>
        ''' Created with the instance; both Clone and Input call into it without a null test, so it
        ''' must stay assigned.
        ''' </summary>
        Public clsDimensions As clsDimensions = New clsDimensions

        ''' <summary>
        ''' Copies each field into a new instance; clsDimensions goes through its own Clone, and
        ''' clsSaveInfo does too when it is not Nothing.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim objClone As New clsArticleBaseInfo

            objClone.IdKey = Me.IdKey
            objClone.ArticleIdKey = Me.ArticleIdKey
            ' The distributor is assigned as is rather than passed through Clone, unlike
            ' clsDimensions below.
            objClone.clsMain_Distributor = Me.clsMain_Distributor
            objClone.NetPrice = Me.NetPrice
            objClone.CostPrice = Me.CostPrice
            objClone.Unit = Me.Unit
            objClone.LotUnit = Me.LotUnit
            objClone.WeightUnit = Me.WeightUnit
            objClone.WeightArticle = Me.WeightArticle
            objClone.VolumeUnit = Me.VolumeUnit
            objClone.VolumeArticle = Me.VolumeArticle
            objClone.PriceUnit = Me.PriceUnit
            objClone.CoveringBox = Me.CoveringBox
            objClone.WeightCoveringBox = Me.WeightCoveringBox
            objClone.InnerPackages1 = Me.InnerPackages1
            objClone.WeightInnerPackages1 = Me.WeightInnerPackages1
            objClone.InnerPackages2 = Me.InnerPackages2
            objClone.WeightInnerPackages2 = Me.WeightInnerPackages2
            objClone.InnerPackages3 = Me.InnerPackages3
            objClone.WeightInnerPackages3 = Me.WeightInnerPackages3
            objClone.PackageCode = Me.PackageCode
            objClone.PriceInfo = Me.PriceInfo
            objClone.clsDimensions = CType(Me.clsDimensions.Clone, clsDimensions)

            objClone.clsSaveInfo = If(Me.clsSaveInfo IsNot Nothing, CType(Me.clsSaveInfo.Clone, clsSaveInfo), Nothing)

            Return objClone
        End Function

        ''' <summary>
        ''' True when IdKey is above 0 or any other field differs from its starting value; the
        ''' default IdKey of -1 and a key of 0 both count as no key. Example: a new instance gives
        ''' False, since the units are 1 and the rest 0 or empty; setting WeightUnit to 0.5 gives
        ''' True, while setting CoveringBox to three spaces still gives False, because strings count
        ''' only after Trim. Or rather than OrElse evaluates every operand, so all string fields and
        ''' clsDimensions must be non-Nothing or the property throws NullReferenceException.
        ''' </summary>
        Public ReadOnly Property Input As Boolean
            Get
                Return IdKey > 0 Or _
                       NetPrice <> 0 Or _
                       CostPrice <> 0 Or _
                       Unit <> 1 Or _
                       LotUnit <> 1 Or _
                       WeightUnit <> 0 Or _
                       WeightArticle <> 0 Or _
                       VolumeUnit <> 0 Or _
                       VolumeArticle <> 0 Or _
                       PriceUnit <> 1 Or _
                       CoveringBox.Trim.Length > 0 Or _
                       WeightCoveringBox <> 0 Or _
                       InnerPackages1.Trim.Length > 0 Or _
                       WeightInnerPackages1 <> 0 Or _
                       InnerPackages2.Trim.Length > 0 Or _
                       WeightInnerPackages2 <> 0 Or _
                       InnerPackages3.Trim.Length > 0 Or _
                       WeightInnerPackages3 <> 0 Or _
                       PackageCode.Trim.Length > 0 Or _
                       PriceInfo.Trim.Length > 0 Or _
                       clsDimensions.Input
            End Get
        End Property

        ''' <summary>
        ''' Same pattern as the additional-info list: each C_ArtikelEkInfo column is qualified by
        ''' prefix and aliased to the bracketed text prefix.Column, and every entry, the last
        ''' included, ends with a comma and a space.
        ''' </summary>
        Overloads Shared Function getSqlFieldsString(ByVal prefix As String) As String
            Dim sbSql As System.Text.StringBuilder = New System.Text.StringBuilder

            '*** fields ***
            'ArtEkI_IdKey
            sbSql.Append(prefix & ".ArtEkI_IdKey AS [" & prefix & ".ArtEkI_IdKey], ")
            'ArtEkI_ArtIdKey
            sbSql.Append(prefix & ".ArtEkI_ArtIdKey AS [" & prefix & ".ArtEkI_ArtIdKey], ")
            'ArtEkI_PreisEinheit
            sbSql.Append(prefix & ".ArtEkI_PreisEinheit AS [" & prefix & ".ArtEkI_PreisEinheit], ")
            'ArtEkI_NettoPreis
            sbSql.Append(prefix & ".ArtEkI_NettoPreis AS [" & prefix & ".ArtEkI_NettoPreis], ")
            'ArtEkI_EinstandPreis
            sbSql.Append(prefix & ".ArtEkI_EinstandPreis AS [" & prefix & ".ArtEkI_EinstandPreis], ")
            'ArtEkI_Ve
            sbSql.Append(prefix & ".ArtEkI_Ve AS [" & prefix & ".ArtEkI_Ve], ")
            'ArtEkI_MengeVe
            sbSql.Append(prefix & ".ArtEkI_MengeVe AS [" & prefix & ".ArtEkI_MengeVe], ")
            'ArtEkI_GewichtVe
            sbSql.Append(prefix & ".ArtEkI_GewichtVe AS [" & prefix & ".ArtEkI_GewichtVe], ")
            'ArtEkI_GewichtArt
            sbSql.Append(prefix & ".ArtEkI_GewichtArt AS [" & prefix & ".ArtEkI_GewichtArt], ")
            'ArtEkI_VolumenVe
            sbSql.Append(prefix & ".ArtEkI_VolumenVe AS [" & prefix & ".ArtEkI_VolumenVe], ")
            'ArtEkI_VolumenArt
            sbSql.Append(prefix & ".ArtEkI_VolumenArt AS [" & prefix & ".ArtEkI_VolumenArt], ")
            'ArtEkI_MassEinheit
            sbSql.Append(prefix & ".ArtEkI_MassEinheit AS [" & prefix & ".ArtEkI_MassEinheit], ")
            'ArtEkI_MassLaenge
            sbSql.Append(prefix & ".ArtEkI_MassLaenge AS [" & prefix & ".ArtEkI_MassLaenge], ")
            'ArtEkI_MassBreite
            sbSql.Append(prefix & ".ArtEkI_MassBreite AS [" & prefix & ".ArtEkI_MassBreite], ")
            'ArtEkI_MassHoehe
            sbSql.Append(prefix & ".ArtEkI_MassHoehe AS [" & prefix & ".ArtEkI_MassHoehe], ")
            'ArtEkI_Umkarton
            sbSql.Append(prefix & ".ArtEkI_Umkarton AS [" & prefix & ".ArtEkI_Umkarton], ")
            'ArtEkI_GewichtUmkarton
            sbSql.Append(prefix & ".ArtEkI_GewichtUmkarton AS [" & prefix & ".ArtEkI_GewichtUmkarton], ")
            'ArtEkI_InnenVp1
            sbSql.Append(prefix & ".ArtEkI_InnenVp1 AS [" & prefix & ".ArtEkI_InnenVp1], ")
            'ArtEkI_GewichtInnenVp1
            sbSql.Append(prefix & ".ArtEkI_GewichtInnenVp1 AS [" & prefix & ".ArtEkI_GewichtInnenVp1], ")
            'ArtEkI_InnenVp2
            sbSql.Append(prefix & ".ArtEkI_InnenVp2 AS [" & prefix & ".ArtEkI_InnenVp2], ")
            'ArtEkI_GewichtInnenVp2
            sbSql.Append(prefix & ".ArtEkI_GewichtInnenVp2 AS [" & prefix & ".ArtEkI_GewichtInnenVp2], ")
            'ArtEkI_InnenVp3
            sbSql.Append(prefix & ".ArtEkI_InnenVp3 AS [" & prefix & ".ArtEkI_InnenVp3], ")
            'ArtEkI_GewichtInnenVp3
            sbSql.Append(prefix & ".ArtEkI_GewichtInnenVp3 AS [" & prefix & ".ArtEkI_GewichtInnenVp3], ")
            'ArtEkI_VpCode
            sbSql.Append(prefix & ".ArtEkI_VpCode AS [" & prefix & ".ArtEkI_VpCode], ")
            'ArtEkI_Info
            sbSql.Append(prefix & ".ArtEkI_Info AS [" & prefix & ".ArtEkI_Info], ")

            Return sbSql.ToString
        End Function

        ''' <summary>
        ''' Adds the supplier's address columns and, optionally, the save-info columns after the
        ''' purchase-info columns. The supplier block uses the fixed alias HptLf rather than one
        ''' derived from prefix, and getSqlBlockJoinString joins under that same name; renaming it
        ''' means changing both builders together.
        ''' </summary>
        Overloads Shared Function getSqlBlockFieldsString(ByVal prefix As String, getSaveInfo As Boolean) As String
            Dim sbSql As System.Text.StringBuilder = New System.Text.StringBuilder

            '*** fields ***
            sbSql.Append(getSqlFieldsString(prefix))

            '*** Hpt Lf ***
            sbSql.Append(clsMain.getSqlBlockFieldsString("HptLf", enumAddressIdentifier.None, False, False, False, False, False, False, False))

            '*** save info ***
            sbSql.Append(If(getSaveInfo, clsSaveInfo.getSqlFieldsString(prefix), ""))

            Return sbSql.ToString
        End Function

        ''' <summary>
        ''' Left-joins C_ArtikelEkInfo under prefix on the caller's article key and on the supplier
        ''' key in tmpSourceLfIdField. A row matches when its ArtEkI_HptIdKeyLf equals that supplier
        ''' key or is NULL. If an article has both a row for that supplier and a row with a NULL
        ''' supplier, both match and the source row is returned twice; if neither exists, it is
        ''' returned once with NULL purchase columns. A NULL supplier key in the source never
        ''' satisfies the equality, so then only rows with a NULL supplier match.
        ''' </summary>
        Overloads Shared Function getSqlBlockCompleteJoinString(ByVal prefix As String, ByVal tmpSourceIdField As String,
                                                                ByVal tmpSourceLfIdField As String, getSaveInfo As Boolean) As String
            Dim sbSql As System.Text.StringBuilder = New System.Text.StringBuilder

            ' The supplier test is wrapped in brackets so its OR stays inside the surrounding
            ' ANDs; without them, any row with a NULL supplier and no LoeschDat would match
            ' regardless of article.
            sbSql.Append("LEFT JOIN C_ArtikelEkInfo AS " & prefix & " ON " & _
                         tmpSourceIdField & " = " & prefix & ".ArtEkI_ArtIdKey AND (" & _
                         tmpSourceLfIdField & " = " & prefix & ".ArtEkI_HptIdKeyLf OR " & _
                         prefix & ".ArtEkI_HptIdKeyLf IS NULL) AND " & _
                         prefix & ".LoeschDat IS NULL ")

            '*** join tables ***
            sbSql.Append(getSqlBlockJoinString(prefix, tmpSourceIdField, getSaveInfo))

            Return sbSql.ToString
        End Function

        ''' <summary>
        ''' Joins the supplier address under HptLf on ArtEkI_HptIdKeyLf of the prefix alias, so it
        ''' must come after the C_ArtikelEkInfo join; a row with a NULL supplier key yields NULL
        ''' HptLf columns. With getSaveInfo it adds the two A_Haupt joins, aliased prefix plus "Neu"
        ''' and prefix plus "Ae", as the additional-info block does.
        ''' </summary>
        Overloads Shared Function getSqlBlockJoinString(ByVal prefix As String, ByVal tmpSourceIdField As String, getSaveInfo As Boolean) As String
            Dim sbSql As System.Text.StringBuilder = New System.Text.StringBuilder

            '*** Hpt Lf ***
            sbSql.Append(clsMain.getSqlBlockCompleteJoinString("HptLf", prefix & ".ArtEkI_HptIdKeyLf", enumAddressIdentifier.None, False, False, False, False, False, False, False))

            '*** save info ***
            sbSql.Append(If(getSaveInfo, "LEFT JOIN A_Haupt AS " & prefix & _
                                         "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & _
                                         "Neu.Hpt_IdKey AND " & prefix & _
                                         "Neu.LoeschDat IS NULL " & _
                                         "LEFT JOIN A_Haupt AS " & prefix & _
                                         "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & _
                                         "Ae.Hpt_IdKey AND " & prefix & _
                                         "Ae.LoeschDat IS NULL ", ""))

            Return sbSql.ToString
        End Function

        ''' <summary>
        ''' Matches the table joined in getSqlBlockCompleteJoinString.
        ''' </summary>
        Public ReadOnly Property dbTableName() As Object
            Get
                Return "C_ArtikelEkInfo"
            End Get
        End Property

        ''' <summary>
        ''' Key column name, matching the first column that getSqlFieldsString emits.
        ''' </summary>
        Public ReadOnly Property dbPrimaryFieldName() As Object
            Get
                Return "ArtEkI_IdKey"
            End Get
        End Property

        ''' <summary>
        ''' Starts as Nothing; Clone checks for that before cloning it, and Input does not read it.
        ''' </summary>
        Public clsSaveInfo As clsSaveInfo
    End Class
    Partial Public Class clsArticleSalesInfo
        Implements ICloneable

        ''' <summary>
        ''' Sales-side record with the same packing, weight, volume and dimension fields as
        ''' clsArticleBaseInfo, plus gross and recommended retail prices, a sales tax object and a
        ''' minimum margin.
        ''' </summary>
        Public IdKey As Long = -1
        Public ArticleIdKey As Long = -1
        Public CostPrice As Decimal = 0
        ''' <summary>
        ''' Each gross amount has its own Boolean flag, GrossPriceInput and
        ''' RecommendedRetailGrossPriceInput, both False by default and held apart from the amounts,
        ''' like the Brutto and BruttoEingabe column pairs in C_ArtikelZusatz.
        ''' </summary>
        Public GrossPrice As Decimal = 0
        Public GrossPriceInput As Boolean = False
        ''' <summary>
        ''' As in clsArticleBaseInfo, Unit, LotUnit and PriceUnit start at 1 and the other
        ''' quantities at 0.
        ''' </summary>
        Public Unit As Decimal = 1
        Public LotUnit As Decimal = 1
        Public WeightUnit As Decimal = 0
        Public WeightArticle As Decimal = 0
        Public VolumeUnit As Decimal = 0
        Public VolumeArticle As Decimal = 0
        Public PriceUnit As Decimal = 1
        Public CoveringBox As String = ""
        Public WeightCoveringBox As Decimal = 0
        Public InnerPackages1 As String = ""
        Public WeightInnerPackages1 As Decimal = 0
        Public InnerPackages2 As String = ""
        Public WeightInnerPackages2 As Decimal = 0
        Public InnerPackages3 As String = ""
        Public WeightInnerPackages3 As Decimal = 0
        Public PackageCode As String = ""
        Public RecommendedRetailPrice As Decimal = 0
        Public RecommendedRetailGrossPrice As Decimal = 0
        Public RecommendedRetailGrossPriceInput As Boolean = False
        ''' <summary>
        ''' clsSalesTax and clsDimensions are created with the instance, while clsSaveInfo starts as
        ''' Nothing.
        ''' </summary>
        Public clsSalesTax As clsSalesTax = New clsSalesTax
        Public PriceInfo As String = ""
        Public MinimumMargin As Decimal = 0
        Public clsDimensions As clsDimensions = New clsDimensions
        Public clsSaveInfo As clsSaveInfo

    End Class
End Class
