' Describes article-related records (stock per article, stock location and variant; material group
' assignment; variants; prices with scale tiers; cross-selling links; a legacy bundle wrapper;
' variant notes) and builds the SQL text that loads them. Most classes pair public fields and a
' Clone with shared builders. A fields builder emits select-list entries aliased as
' "[prefix.column]". A block-fields builder adds nested classes' columns under derived or fixed
' prefixes. Join builders emit LEFT JOIN clauses that skip rows whose LoeschDat is set. A caller
' combines a fields string and a join string built with the same prefix so the column aliases
' refer to joined tables.
Option Strict Off
Option Explicit On

Imports System
Imports System.Text
Imports JalraTor.[Shared].SharedStructure.CSStructure.clsArticleStockInventory
Imports Newtonsoft.Json.Linq
Imports Newtonsoft.Json
Imports CSMail.CSMail
Partial Public Class CSStructure


#Region "clsArticleStockInventory"
    Partial Public Class clsArticleStockInventory
        Implements ICloneable

        ''' <summary>
        ''' Emits one "prefix.column As [prefix.column], " entry per D_ArtikelBestand column, so a
        ''' reader can address each value by its qualified name even when several tables share
        ''' column names. For prefix "Bst" the first entry is "Bst.ArtBst_IdKey As
        ''' [Bst.ArtBst_IdKey], ". Every entry ends with ", ", including the last, so the caller
        ''' must append more columns or trim the tail before the FROM clause.
        ''' </summary>
        Public Shared Function getSqlFieldsString(ByVal prefix As String) As String
            Dim tmpStr As New System.Text.StringBuilder

            tmpStr.Append(prefix & ".ArtBst_IdKey As [" & prefix & ".ArtBst_IdKey], ")
            tmpStr.Append(prefix & ".ArtBst_ArtIdKey As [" & prefix & ".ArtBst_ArtIdKey], ")

            tmpStr.Append(prefix & ".ArtBst_LagIdKey As [" & prefix & ".ArtBst_LagIdKey], ")
            tmpStr.Append(prefix & ".ArtBst_ArtSubVariIdKey As [" & prefix & ".ArtBst_ArtSubVariIdKey], ")
            tmpStr.Append(prefix & ".ArtBst_Anfang_Mg As [" & prefix & ".ArtBst_Anfang_Mg], ")
            tmpStr.Append(prefix & ".ArtBst_Anfang_Sum As [" & prefix & ".ArtBst_Anfang_Sum], ")
            tmpStr.Append(prefix & ".ArtBst_Bst_Mg As [" & prefix & ".ArtBst_Bst_Mg], ")
            tmpStr.Append(prefix & ".ArtBst_Bst_Sum As [" & prefix & ".ArtBst_Bst_Sum], ")
            tmpStr.Append(prefix & ".ArtBst_Bst_RabSum As [" & prefix & ".ArtBst_Bst_RabSum], ")
            tmpStr.Append(prefix & ".ArtBst_Wzg_Mg As [" & prefix & ".ArtBst_Wzg_Mg], ")
            tmpStr.Append(prefix & ".ArtBst_Wzg_Sum As [" & prefix & ".ArtBst_Wzg_Sum], ")
            tmpStr.Append(prefix & ".ArtBst_Wzg_RabSum As [" & prefix & ".ArtBst_Wzg_RabSum], ")

            tmpStr.Append(prefix & ".ArtBst_Auf_Mg As [" & prefix & ".ArtBst_Auf_Mg], ")
            tmpStr.Append(prefix & ".ArtBst_Auf_Sum As [" & prefix & ".ArtBst_Auf_Sum], ")
            tmpStr.Append(prefix & ".ArtBst_Auf_RabSum As [" & prefix & ".ArtBst_Auf_RabSum], ")

            tmpStr.Append(prefix & ".ArtBst_Auf_Diff_Mg As [" & prefix & ".ArtBst_Auf_Diff_Mg], ")
            tmpStr.Append(prefix & ".ArtBst_Auf_Diff_Sum As [" & prefix & ".ArtBst_Auf_Diff_Sum], ")
            tmpStr.Append(prefix & ".ArtBst_Auf_Diff_RabSum As [" & prefix & ".ArtBst_Auf_Diff_RabSum], ")

            tmpStr.Append(prefix & ".ArtBst_Lief_Mg As [" & prefix & ".ArtBst_Lief_Mg], ")
            tmpStr.Append(prefix & ".ArtBst_Lief_Sum As [" & prefix & ".ArtBst_Lief_Sum], ")
            tmpStr.Append(prefix & ".ArtBst_Lief_RabSum As [" & prefix & ".ArtBst_Lief_RabSum], ")

            tmpStr.Append(prefix & ".ArtBst_Lief_Diff_Mg As [" & prefix & ".ArtBst_Lief_Diff_Mg], ")
            tmpStr.Append(prefix & ".ArtBst_Lief_Diff_Sum As [" & prefix & ".ArtBst_Lief_Diff_Sum], ")
            tmpStr.Append(prefix & ".ArtBst_Lief_Diff_RabSum As [" & prefix & ".ArtBst_Lief_Diff_RabSum], ")

            tmpStr.Append(prefix & ".ArtBst_Rg_Mg As [" & prefix & ".ArtBst_Rg_Mg], ")
            tmpStr.Append(prefix & ".ArtBst_Rg_Sum As [" & prefix & ".ArtBst_Rg_Sum], ")
            tmpStr.Append(prefix & ".ArtBst_Rg_RabSum As [" & prefix & ".ArtBst_Rg_RabSum], ")

            tmpStr.Append(prefix & ".ArtBst_Gut_Mg As [" & prefix & ".ArtBst_Gut_Mg], ")
            tmpStr.Append(prefix & ".ArtBst_Gut_Sum As [" & prefix & ".ArtBst_Gut_Sum], ")
            tmpStr.Append(prefix & ".ArtBst_Gut_RabSum As [" & prefix & ".ArtBst_Gut_RabSum], ")

            tmpStr.Append(prefix & ".ArtBst_Soll_Mg As [" & prefix & ".ArtBst_Soll_Mg], ")

            tmpStr.Append(prefix & ".ArtBst_Soll_Sum_Ek As [" & prefix & ".ArtBst_Soll_Sum_Ek], ")
            tmpStr.Append(prefix & ".ArtBst_Soll_Sum_Vk As [" & prefix & ".ArtBst_Soll_Sum_Vk], ")

            tmpStr.Append(prefix & ".ArtBst_Ist_Mg As [" & prefix & ".ArtBst_Ist_Mg], ")
            tmpStr.Append(prefix & ".ArtBst_Ist_Sum_Ek As [" & prefix & ".ArtBst_Ist_Sum_Ek], ")
            tmpStr.Append(prefix & ".ArtBst_Ist_Sum_Vk As [" & prefix & ".ArtBst_Ist_Sum_Vk], ")

            tmpStr.Append(prefix & ".ArtBst_Vf_Mg As [" & prefix & ".ArtBst_Vf_Mg], ")

            tmpStr.Append(prefix & ".ArtBst_IstLf_Mg As [" & prefix & ".ArtBst_IstLf_Mg], ")
            tmpStr.Append(prefix & ".ArtBst_VfLf_Mg As [" & prefix & ".ArtBst_VfLf_Mg], ")


            Return tmpStr.ToString
        End Function

        ''' <summary>
        ''' Starts from the plain column list and adds clsSaveInfo columns under the same prefix
        ''' only when getSaveInfo is True. With False the result equals getSqlFieldsString(prefix).
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(ByVal prefix As String, ByVal getSaveInfo As Boolean) As String
            Dim tmpStr As New System.Text.StringBuilder

            tmpStr.Append(getSqlFieldsString(prefix))

            tmpStr.Append(If(getSaveInfo, clsSaveInfo.getSqlFieldsString(prefix), ""))

            Return tmpStr.ToString
        End Function

        ''' <summary>
        ''' Joins D_ArtikelBestand to the source row on three conditions: article, stock location
        ''' and variant. The three source parameters are pasted verbatim into the SQL, so they must
        ''' be valid column expressions in the caller's query. The LEFT JOIN keeps source rows that
        ''' have no stock record, and their stock columns come back as NULL.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(ByVal prefix As String, ByVal tmpSourceIdField_Article As String, ByVal tmpSourceIdField_Stock As String, ByVal tmpSourceIdField_ArticleVatiant As String, ByVal getSaveInfo As Boolean) As String
            Dim tmpStr As New System.Text.StringBuilder

            ' The variant test has a second branch because SQL equality is never true between two
            ' NULLs. A source row without a variant (NULL) matches the stock record whose
            ' ArtSubVariIdKey is also NULL. Without that branch such articles would never find
            ' their stock row.
            tmpStr.Append("LEFT JOIN D_ArtikelBestand As " & prefix & " On " & tmpSourceIdField_Article & " = " & prefix & ".ArtBst_ArtIdKey " &
                          "And " & tmpSourceIdField_Stock & " = " & prefix & ".ArtBst_LagIdKey " &
                          "And ( ( " & tmpSourceIdField_ArticleVatiant & " = " & prefix & ".ArtBst_ArtSubVariIdKey ) " &
                          "Or ( " & tmpSourceIdField_ArticleVatiant & " Is NULL And " & prefix & ".ArtBst_ArtSubVariIdKey Is NULL ) ) " &
                          "And " & prefix & ".LoeschDat Is NULL ")

            ' Appends the optional user joins after the stock join, because they refer to the
            ' prefix alias that the stock join has just introduced.
            tmpStr.Append(getSqlBlockJoinString(prefix, getSaveInfo))

            Return tmpStr.ToString
        End Function
        ''' <summary>
        ''' With getSaveInfo True, joins A_Haupt twice, as prefix &amp; "Neu" through
        ''' NeuHptUserIdKey and as prefix &amp; "Ae" through AeHptUserIdKey. Deleted user rows are
        ''' skipped. For prefix "Bst" the aliases are "BstNeu" and "BstAe". With False it returns an
        ''' empty string, so it can be appended unconditionally.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(ByVal prefix As String, ByVal getSaveInfo As Boolean) As String
            Dim tmpStr As New System.Text.StringBuilder

            tmpStr.Append(If(getSaveInfo, "LEFT JOIN A_Haupt As " & prefix & "Neu On " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey And " & prefix & "Neu.LoeschDat Is NULL " &
                                          "LEFT JOIN A_Haupt As " & prefix & "Ae On " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey And " & prefix & "Ae.LoeschDat Is NULL ", ""))

            Return tmpStr.ToString
        End Function

        ''' <summary>
        ''' Table name and key column are returned as Object; the key column equals the first column
        ''' that getSqlFieldsString emits.
        ''' </summary>
        Public ReadOnly Property dbTableName As Object
            Get
                Return "D_ArtikelBestand"
            End Get
        End Property

        Public ReadOnly Property dbPrimaryFieldName As Object
            Get
                Return "ArtBst_IdKey"
            End Get
        End Property
    End Class
#End Region

#Region "clsArticleMaterialGroup"
    ''' <summary>
    ''' Assigns an article to a material group and sub-group entry, together with hierarchy text and
    ''' a Standard flag. The nested group object is created on construction, so Clone and Input can
    ''' dereference it without a check.
    ''' </summary>
    Public Class clsArticleMaterialGroup
        Implements ICloneable

        ''' <summary>
        ''' Both keys start at -1 until the object is filled from a saved record.
        ''' </summary>
        Public IdKey As Long = -1
        Public ArticleIdkey As Long = -1
        Public clsMaterialGroupSubMaterialGroup As New clsMaterialGroupSubMaterialGroup
        Public HierarchyShow As String = ""
        Public HierarchyId As String = ""
        Public Standard As Boolean = False
        ''' <summary>
        ''' Starts as Nothing. Clone keeps Nothing rather than creating an empty instance.
        ''' </summary>
        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Reports input only through the nested sub-group. Changing HierarchyShow, HierarchyId or
        ''' Standard alone leaves this False.
        ''' </summary>
        ReadOnly Property Input As Boolean
            Get
                Return clsMaterialGroupSubMaterialGroup.Input
            End Get
        End Property

        ''' <summary>
        ''' Copies value fields and strings directly. Nested objects are copied through their own
        ''' Clone, so editing the copy's group does not alter this instance.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpArtMatGroup As New clsArticleMaterialGroup

            tmpArtMatGroup.IdKey = IdKey
            tmpArtMatGroup.ArticleIdkey = ArticleIdkey
            ' Clone returns Object. Option Strict Off lets the assignment convert it at run time,
            ' so a Clone returning another type would fail here rather than at compile time.
            tmpArtMatGroup.clsMaterialGroupSubMaterialGroup = clsMaterialGroupSubMaterialGroup.Clone
            tmpArtMatGroup.HierarchyShow = HierarchyShow
            tmpArtMatGroup.HierarchyId = HierarchyId
            tmpArtMatGroup.Standard = Standard

            tmpArtMatGroup.clsSaveInfo = If(clsSaveInfo Is Nothing, Nothing, clsSaveInfo.Clone)

            Return tmpArtMatGroup
        End Function

        ''' <summary>
        ''' Select-list entries for C_ArtikelSubWarengruppeSubWarengruppe, in the same aliased,
        ''' comma-terminated form as the other fields builders.
        ''' </summary>
        Public Shared Function getSqlFieldsString(ByVal prefix As String) As String
            Dim tmpStr As New System.Text.StringBuilder

            tmpStr.Append(prefix & ".ArtSubWgSubWg_IdKey As [" & prefix & ".ArtSubWgSubWg_IdKey], ")
            tmpStr.Append(prefix & ".ArtSubWgSubWg_WgSubWgIdKey As [" & prefix & ".ArtSubWgSubWg_WgSubWgIdKey], ")
            tmpStr.Append(prefix & ".ArtSubWgSubWg_WgIdKey As [" & prefix & ".ArtSubWgSubWg_WgIdKey], ")
            tmpStr.Append(prefix & ".ArtSubWgSubWg_ArtIdKey As [" & prefix & ".ArtSubWgSubWg_ArtIdKey], ")
            tmpStr.Append(prefix & ".ArtSubWgSubWg_Standard As [" & prefix & ".ArtSubWgSubWg_Standard], ")

            Return tmpStr.ToString
        End Function

        ''' <summary>
        ''' Material group columns use the derived prefix prefix &amp; "Wg" (for "ArtWg" this gives
        ''' "ArtWgWg"). getSqlBlockJoinString builds the material group join with the same derived
        ''' alias, so the flag must match in both calls.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(ByVal prefix As String, ByVal getMaterialGroup As Boolean, ByVal getSaveInfo As Boolean) As String
            Dim tmpStr As New System.Text.StringBuilder

            tmpStr.Append(getSqlFieldsString(prefix))
            tmpStr.Append(If(getMaterialGroup, clsMaterialGroup.getSqlBlockFieldsString(prefix & "Wg", False, False), ""))
            tmpStr.Append(If(getSaveInfo, clsSaveInfo.getSqlFieldsString(prefix), ""))

            Return tmpStr.ToString
        End Function

        ''' <summary>
        ''' Joins the assignment table to the source article. tmpSourceIdField is pasted into the
        ''' subquery and must name the article key column in the caller's query.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(ByVal prefix As String, ByVal tmpSourceIdField As String, ByVal getMaterialGroup As Boolean, ByVal getSaveInfo As Boolean) As String
            Dim tmpStr As New System.Text.StringBuilder

            ' The TOP 1 subquery picks a single assignment id per article and joins on that id. An
            ' article with several live assignments therefore still yields one outer row instead
            ' of one row per assignment. Deleted assignments are filtered inside the subquery.
            tmpStr.Append("LEFT JOIN C_ArtikelSubWarengruppeSubWarengruppe As " & prefix & " On " &
                          prefix & ".ArtSubWgSubWg_IdKey = ( Select TOP 1 ArtSubWgSubWg_IdKey FROM C_ArtikelSubWarengruppeSubWarengruppe WHERE " &
                          tmpSourceIdField & " = ArtSubWgSubWg_ArtIdKey And LoeschDat Is NULL ) ")

            tmpStr.Append(getSqlBlockJoinString(prefix, tmpSourceIdField, getMaterialGroup, getSaveInfo))

            Return tmpStr.ToString
        End Function

        Public Shared Function getSqlBlockJoinString(ByVal prefix As String, ByVal tmpSourceIdField As String, ByVal getMaterialGroup As Boolean, ByVal getSaveInfo As Boolean) As String
            Dim tmpStr As New System.Text.StringBuilder

            ' Chains the material group join off this table's ArtSubWgSubWg_WgIdKey under the
            ' alias prefix & "Wg". Both nested switches are False, so that join adds no further
            ' tables.
            tmpStr.Append(If(getMaterialGroup,
                clsMaterialGroup.getSqlBlockCompleteJoinString(prefix & "Wg", prefix & ".ArtSubWgSubWg_WgIdKey", False, False), ""))

            tmpStr.Append(If(getSaveInfo, "LEFT JOIN A_Haupt As " & prefix & "Neu On " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey And " & prefix & "Neu.LoeschDat Is NULL " &
                                          "LEFT JOIN A_Haupt As " & prefix & "Ae On " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey And " & prefix & "Ae.LoeschDat Is NULL ", ""))

            Return tmpStr.ToString
        End Function

        Public ReadOnly Property dbTableName As Object
            Get
                Return "C_ArtikelSubWarengruppeSubWarengruppe"
            End Get
        End Property

        Public ReadOnly Property dbPrimaryFieldName As Object
            Get
                Return "ArtSubWgSubWg_IdKey"
            End Get
        End Property
    End Class
#End Region

#Region "clsArticleVariant"
    ''' <summary>
    ''' One article variant row: identifiers, texts, purchase and sales prices with their
    ''' gross-entry flags, images, hierarchy keys, and the variant type and variant it belongs to.
    ''' </summary>
    Public Class clsArticleVariant
        Implements ICloneable


        Public IdKey As Long = -1
        Public SubIdKey As Long = -1
        Public ArticleIdkey As Long = -1

        Public Matchcode As String = ""
        Public Description As String = ""
        Public ArticleNumber As String = ""
        Public DistributorArticleNumber As String = ""
        Public ArticleCode As String = ""
        Public BasePriceNet As Decimal = 0.0
        Public BasePrice As Decimal = 0.0
        Public SalesPrice As Decimal = 0.0
        Public GrossPrice As Decimal = 0.0
        Public GrossPriceInput As Boolean = False
        Public RecommendedRetailPrice As Decimal = 0.0
        Public RecommendedRetailGrossPrice As Decimal = 0.0
        Public RecommendedRetailGrossPriceInput As Boolean = False
        Public Active As Boolean
        Public ImageName As String = ""
        ''' <summary>
        ''' Image and ImageIcon start as Nothing and stay Nothing in a clone when unset.
        ''' </summary>
        Public Image() As Byte
        Public ImageIcon() As Byte
        Public LastLevel As Boolean = False
        Public HirachieIdKey As String = ""
        Public HirachieVariIdKey As String = ""
        ''' <summary>
        ''' Both nested objects are created on construction because Clone calls their Clone without
        ''' a Nothing check. Assigning Nothing to either makes Clone throw a NullReferenceException.
        ''' </summary>
        Public clsVariantType As New clsVariantType
        Public clsVariant As New clsVariant
        Public clsSaveInfo As clsSaveInfo

        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpArtVariant As New clsArticleVariant

            tmpArtVariant.IdKey = IdKey
            tmpArtVariant.SubIdKey = SubIdKey
            tmpArtVariant.ArticleIdkey = ArticleIdkey

            tmpArtVariant.Matchcode = Matchcode
            tmpArtVariant.Description = Description
            tmpArtVariant.ArticleNumber = ArticleNumber
            tmpArtVariant.DistributorArticleNumber = DistributorArticleNumber
            tmpArtVariant.ArticleCode = ArticleCode
            tmpArtVariant.BasePriceNet = BasePriceNet
            tmpArtVariant.BasePrice = BasePrice
            tmpArtVariant.SalesPrice = SalesPrice
            tmpArtVariant.GrossPrice = GrossPrice
            tmpArtVariant.GrossPriceInput = GrossPriceInput
            tmpArtVariant.RecommendedRetailPrice = RecommendedRetailPrice
            tmpArtVariant.RecommendedRetailGrossPrice = RecommendedRetailGrossPrice
            tmpArtVariant.RecommendedRetailGrossPriceInput = RecommendedRetailGrossPriceInput
            tmpArtVariant.Active = Active
            tmpArtVariant.ImageName = ImageName
            ' Array.Clone copies the byte array itself, so the copy's image bytes are independent
            ' of this instance.
            tmpArtVariant.Image = If(Image Is Nothing, Nothing, Image.Clone)
            tmpArtVariant.ImageIcon = If(ImageIcon Is Nothing, Nothing, ImageIcon.Clone)
            tmpArtVariant.LastLevel = LastLevel
            tmpArtVariant.HirachieIdKey = HirachieIdKey
            tmpArtVariant.HirachieVariIdKey = HirachieVariIdKey

            tmpArtVariant.clsVariantType = clsVariantType.Clone
            tmpArtVariant.clsVariant = clsVariant.Clone

            tmpArtVariant.clsSaveInfo = If(clsSaveInfo Is Nothing, Nothing, clsSaveInfo.Clone)

            Return tmpArtVariant
        End Function
        ''' <summary>
        ''' The ArtSubVari_Image blob column is added only when getImage is True; the icon column is
        ''' always emitted. This lets list queries skip the large image data.
        ''' </summary>
        Public Shared Function getSqlFieldsString(ByVal prefix As String, ByVal getImage As Boolean) As String
            Dim tmpStr As New System.Text.StringBuilder

            tmpStr.Append(prefix & ".ArtSubVari_IdKey As [" & prefix & ".ArtSubVari_IdKey], ")
            tmpStr.Append(prefix & ".ArtSubVari_ArtSubVariIdKey As [" & prefix & ".ArtSubVari_ArtSubVariIdKey], ")
            tmpStr.Append(prefix & ".ArtSubVari_ArtIdKey As [" & prefix & ".ArtSubVari_ArtIdKey], ")
            tmpStr.Append(prefix & ".ArtSubVari_VariSatzIdKey As [" & prefix & ".ArtSubVari_VariSatzIdKey], ")
            tmpStr.Append(prefix & ".ArtSubVari_VariIdKey As [" & prefix & ".ArtSubVari_VariIdKey], ")

            tmpStr.Append(prefix & ".ArtSubVari_Bezeichnung As [" & prefix & ".ArtSubVari_Bezeichnung], ")
            tmpStr.Append(prefix & ".ArtSubVari_MatchCode As [" & prefix & ".ArtSubVari_MatchCode], ")
            tmpStr.Append(prefix & ".ArtSubVari_ArtNr As [" & prefix & ".ArtSubVari_ArtNr], ")
            tmpStr.Append(prefix & ".ArtSubVari_LfArtNr As [" & prefix & ".ArtSubVari_LfArtNr], ")
            tmpStr.Append(prefix & ".ArtSubVari_ArtCode As [" & prefix & ".ArtSubVari_ArtCode], ")

            tmpStr.Append(prefix & ".ArtSubVari_EkNettoPreis As [" & prefix & ".ArtSubVari_EkNettoPreis], ")
            tmpStr.Append(prefix & ".ArtSubVari_EkEinstandPreis As [" & prefix & ".ArtSubVari_EkEinstandPreis], ")
            tmpStr.Append(prefix & ".ArtSubVari_VkEinstandPreis As [" & prefix & ".ArtSubVari_VkEinstandPreis], ")
            tmpStr.Append(prefix & ".ArtSubVari_VkEinstandPreisBrutto As [" & prefix & ".ArtSubVari_VkEinstandPreisBrutto], ")
            tmpStr.Append(prefix & ".ArtSubVari_VkBruttoEingabe As [" & prefix & ".ArtSubVari_VkBruttoEingabe], ")

            tmpStr.Append(prefix & ".ArtSubVari_UVP As [" & prefix & ".ArtSubVari_UVP], ")
            tmpStr.Append(prefix & ".ArtSubVari_UVPBrutto As [" & prefix & ".ArtSubVari_UVPBrutto], ")
            tmpStr.Append(prefix & ".ArtSubVari_UVPBruttoEingabe As [" & prefix & ".ArtSubVari_UVPBruttoEingabe], ")

            tmpStr.Append(prefix & ".ArtSubVari_Aktiv As [" & prefix & ".ArtSubVari_Aktiv], ")
            tmpStr.Append(prefix & ".ArtSubVari_LastLevel As [" & prefix & ".ArtSubVari_LastLevel], ")

            tmpStr.Append(prefix & ".ArtSubVari_HirachieArtSubVariIdKey As [" & prefix & ".ArtSubVari_HirachieArtSubVariIdKey], ")
            tmpStr.Append(prefix & ".ArtSubVari_HirachieVariIdKey As [" & prefix & ".ArtSubVari_HirachieVariIdKey], ")

            tmpStr.Append(prefix & ".ArtSubVari_ImageName As [" & prefix & ".ArtSubVari_ImageName], ")
            tmpStr.Append(prefix & ".ArtSubVari_Icon As [" & prefix & ".ArtSubVari_Icon], ")

            If getImage Then
                tmpStr.Append(prefix & ".ArtSubVari_Image As [" & prefix & ".ArtSubVari_Image], ")
            End If



            Return tmpStr.ToString
        End Function

        Public Shared Function getSqlBlockFieldsString(ByVal prefix As String, ByVal getSaveInfo As Boolean) As String
            Dim tmpStr As New System.Text.StringBuilder

            ' Always asks for the full image column (True). It then adds the linked variant's
            ' columns under prefix & "Vari", the alias that getSqlBlockJoinString uses for that
            ' join. The variant type columns are not part of this block.
            tmpStr.Append(getSqlFieldsString(prefix, True))
            tmpStr.Append(clsVariant.getSqlBlockFieldsString(prefix & "Vari", False, False))
            tmpStr.Append(If(getSaveInfo, clsSaveInfo.getSqlFieldsString(prefix), ""))

            Return tmpStr.ToString
        End Function
        ''' <summary>
        ''' Joins C_ArtikelSubVarianten where its ArtSubVari_IdKey equals the given source
        ''' expression, skipping deleted variants, and then appends the variant and user joins.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(ByVal prefix As String, ByVal tmpSourceIdField As String, ByVal getSaveInfo As Boolean) As String
            Dim tmpStr As New System.Text.StringBuilder

            tmpStr.Append("LEFT JOIN C_ArtikelSubVarianten As " & prefix & " On " & tmpSourceIdField & " = " & prefix & ".ArtSubVari_IdKey And " & prefix & ".LoeschDat Is NULL ")

            tmpStr.Append(getSqlBlockJoinString(prefix, tmpSourceIdField, getSaveInfo))

            Return tmpStr.ToString
        End Function
        Public Shared Function getSqlBlockJoinString(ByVal prefix As String, ByVal tmpSourceIdField As String, ByVal getSaveInfo As Boolean) As String
            Dim tmpStr As New System.Text.StringBuilder

            ' The variant join is always added, regardless of getSaveInfo. It uses this table's
            ' ArtSubVari_VariIdKey as its source and the alias prefix & "Vari".
            tmpStr.Append(clsVariant.getSqlBlockCompleteJoinString(prefix & "Vari", prefix & ".ArtSubVari_VariIdKey", False))

            tmpStr.Append(If(getSaveInfo, "LEFT JOIN A_Haupt As " & prefix & "Neu On " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey And " & prefix & "Neu.LoeschDat Is NULL " &
                                          "LEFT JOIN A_Haupt As " & prefix & "Ae On " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey And " & prefix & "Ae.LoeschDat Is NULL ", ""))

            Return tmpStr.ToString
        End Function

        Public ReadOnly Property dbTableName As Object
            Get
                Return "C_ArtikelSubVarianten"
            End Get
        End Property

        Public ReadOnly Property dbPrimaryFieldName As Object
            Get
                Return "ArtSubVari_IdKey"
            End Get
        End Property

    End Class
#End Region

#Region "clsArticlePrice"
    ''' <summary>
    ''' One price record of an article: identifier, valid-from date, info text, price category,
    ''' document note, a fixed array of scale tiers and a Standard flag.
    ''' </summary>
    Public Class clsArticlePrice
        Implements ICloneable

        Public IdKey As Long = -1
        Public ArticleIdKey As Long = -1
        Public PriceIdentifier As enumPriceIdentifier
        Public clsCSDate_ValidFrom As New CSStructure.clsCSDate
        Public PriceInfo As String = ""
        Public clsPriceCategory As New clsPriceCategory
        Public clsDocumentNote As New clsDocumentNote
        ''' <summary>
        ''' In VB the number in parentheses is the upper bound, so this array holds 11 tiers with
        ''' indices 0 to 10. The constructor fills every slot.
        ''' </summary>
        Public clsScale(10) As clsScale
        Public Standard As Boolean = False

        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' True when any of these holds: the record has a saved id above zero, PriceInfo has
        ''' non-blank text, Standard is set, or the category or note reports input. Or evaluates
        ''' every operand, so a Nothing PriceInfo raises an exception even when IdKey is positive.
        ''' Example: IdKey -1, PriceInfo "  " and all else empty gives False. Scales, identifier and
        ''' date are not considered.
        ''' </summary>
        ReadOnly Property Input As Boolean
            Get
                Return IdKey > 0 Or
                       If(PriceInfo.Trim.Length > 0, True, False) Or
                       Standard Or
                       clsPriceCategory.Input Or
                       clsDocumentNote.Input
            End Get
        End Property
        ''' <summary>
        ''' True as soon as either the price category or the document note reports valid input; the
        ''' two are not required together.
        ''' </summary>
        ReadOnly Property InputOk As Boolean
            Get
                Return clsPriceCategory.InputOk Or
                       clsDocumentNote.InputOk
            End Get
        End Property
        ''' <summary>
        ''' Replaces each of the 11 initially Nothing slots with a new clsScale, so code can read
        ''' any tier without a Nothing check.
        ''' </summary>
        Public Sub New()
            Dim tmpI As Int16

            With Me
                For tmpI = 0 To .clsScale.Length - 1
                    .clsScale(tmpI) = New CSStructure.clsScale
                Next
            End With

        End Sub
        ''' <summary>
        ''' Deep copy: the date, category, note, every scale tier and the save info are cloned, and
        ''' value fields are copied.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpArticlePrice As New clsArticlePrice

            tmpArticlePrice.IdKey = IdKey
            tmpArticlePrice.ArticleIdKey = ArticleIdKey
            tmpArticlePrice.PriceIdentifier = PriceIdentifier
            tmpArticlePrice.clsCSDate_ValidFrom = clsCSDate_ValidFrom.Clone
            tmpArticlePrice.PriceInfo = PriceInfo
            tmpArticlePrice.clsPriceCategory = clsPriceCategory.Clone
            tmpArticlePrice.clsDocumentNote = clsDocumentNote.Clone
            ' Each tier is cloned into a new array, so a change to a tier through either price
            ' does not show in the other. A Nothing array stays Nothing.
            tmpArticlePrice.clsScale = If(clsScale Is Nothing, Nothing, CloneList(Of clsScale)(clsScale).ToArray)
            tmpArticlePrice.Standard = Standard
            tmpArticlePrice.clsSaveInfo = If(clsSaveInfo Is Nothing, Nothing, clsSaveInfo.Clone)

            Return tmpArticlePrice
        End Function

        ''' <summary>
        ''' This class builds no SQL here. These properties only name the price table and its key
        ''' column.
        ''' </summary>
        Public ReadOnly Property dbTableName As Object
            Get
                Return "C_ArtikelPreis"
            End Get
        End Property

        Public ReadOnly Property dbPrimaryFieldName As Object
            Get
                Return "ArtPreis_IdKey"
            End Get
        End Property
    End Class
#End Region

#Region "clsArticleCrossSelling"
    ''' <summary>
    ''' Links an article to a second article (clsArticle_Sub) with an info text and a sort Order.
    ''' </summary>
    Public Class clsArticleCrossSelling
        Implements ICloneable

        Public IdKey As Long = 1
        ''' <summary>
        ''' Both articles are created on construction, so Clone can call their Clone directly.
        ''' Setting either to Nothing makes Clone throw.
        ''' </summary>
        Public clsArticle As New clsArticle
        Public clsArticle_Sub As New clsArticle
        Public Info As String = ""
        Public Order As Integer = 0

        Public clsSaveInfo As clsSaveInfo

        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpArticleCrossSelling As New clsArticleCrossSelling

            tmpArticleCrossSelling.IdKey = IdKey
            tmpArticleCrossSelling.clsArticle = clsArticle.Clone
            tmpArticleCrossSelling.clsArticle_Sub = clsArticle_Sub.Clone
            tmpArticleCrossSelling.Info = Info
            tmpArticleCrossSelling.Order = Order

            tmpArticleCrossSelling.clsSaveInfo = If(clsSaveInfo Is Nothing, Nothing, clsSaveInfo.Clone)

            Return tmpArticleCrossSelling
        End Function

        Public Shared Function getSqlFieldsString(ByVal prefix As String) As String
            Dim tmpStr As New System.Text.StringBuilder

            tmpStr.Append(prefix & ".ArtCrossSell_IdKey As [" & prefix & ".ArtCrossSell_IdKey], ")
            tmpStr.Append(prefix & ".ArtCrossSell_ArtIdKey As [" & prefix & ".ArtCrossSell_ArtIdKey], ")
            tmpStr.Append(prefix & ".ArtCrossSell_ArtSubArtIdKey As [" & prefix & ".ArtCrossSell_ArtSubArtIdKey], ")
            tmpStr.Append(prefix & ".ArtCrossSell_Info As [" & prefix & ".ArtCrossSell_Info], ")
            tmpStr.Append(prefix & ".ArtCrossSell_Order As [" & prefix & ".ArtCrossSell_Order], ")

            Return tmpStr.ToString
        End Function

        Public Shared Function getSqlBlockFieldsString(ByVal prefix As String, ByVal getArticle As Boolean, ByVal getSaveInfo As Boolean) As String
            Dim tmpStr As New System.Text.StringBuilder

            tmpStr.Append(getSqlFieldsString(prefix))
            ' Both articles' columns use the fixed prefixes "Art" and "ArtSub" rather than ones
            ' derived from prefix. The caller's query must not use those aliases for other tables.
            ' getSqlBlockJoinString passes the same sequence of switches, with LanguageIdentifier
            ' inserted before the last one.
            tmpStr.Append(If(getArticle, clsArticle.getSqlBlockFieldsString("Art", False, False, False, False, False, False, False, True, True, False, False, False, True, False, True, False), ""))
            tmpStr.Append(If(getArticle, clsArticle.getSqlBlockFieldsString("ArtSub", False, False, False, False, False, False, False, True, True, False, False, False, True, False, True, False), ""))
            tmpStr.Append(If(getSaveInfo, clsSaveInfo.getSqlFieldsString(prefix), ""))

            Return tmpStr.ToString
        End Function
        ''' <summary>
        ''' Joins the cross-selling rows of the source article through ArtCrossSell_ArtIdKey. There
        ''' is no TOP 1 here, so an article with three cross-selling entries yields three result
        ''' rows.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(ByVal prefix As String, ByVal tmpSourceIdField As String, ByVal getArticle As Boolean, ByVal LanguageIdentifier As String, ByVal getSaveInfo As Boolean) As String
            Dim tmpStr As New System.Text.StringBuilder

            tmpStr.Append("LEFT JOIN C_ArtikelCrossSelling As " & prefix & " On " & tmpSourceIdField & " = " & prefix & ".ArtCrossSell_ArtIdKey And " & prefix & ".LoeschDat Is NULL ")

            tmpStr.Append(getSqlBlockJoinString(prefix, getArticle, LanguageIdentifier, getSaveInfo))

            Return tmpStr.ToString
        End Function
        Public Shared Function getSqlBlockJoinString(ByVal prefix As String, ByVal getArticle As Boolean, ByVal LanguageIdentifier As String, ByVal getSaveInfo As Boolean) As String
            Dim tmpStr As New System.Text.StringBuilder

            ' The main article is joined through ArtCrossSell_ArtIdKey and the linked article
            ' through ArtCrossSell_ArtSubArtIdKey. The aliases are the same fixed "Art" and
            ' "ArtSub" that getSqlBlockFieldsString reads from. LanguageIdentifier is passed on
            ' for language-specific joins inside clsArticle.
            tmpStr.Append(If(getArticle, clsArticle.getSqlBlockCompleteJoinString(CSStructure.enumJOIN.LeftJoin, "Art", prefix & ".ArtCrossSell_ArtIdKey", False, False, False, False, False, False, False, True, True, False, False, False, True, False, True, LanguageIdentifier, False), ""))
            tmpStr.Append(If(getArticle, clsArticle.getSqlBlockCompleteJoinString(CSStructure.enumJOIN.LeftJoin, "ArtSub", prefix & ".ArtCrossSell_ArtSubArtIdKey", False, False, False, False, False, False, False, True, True, False, False, False, True, False, True, LanguageIdentifier, False), ""))
            tmpStr.Append(If(getSaveInfo, "LEFT JOIN A_Haupt As " & prefix & "Neu On " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey And " & prefix & "Neu.LoeschDat Is NULL " &
                                          "LEFT JOIN A_Haupt As " & prefix & "Ae On " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey And " & prefix & "Ae.LoeschDat Is NULL ", ""))

            Return tmpStr.ToString
        End Function


        Public ReadOnly Property dbTableName As Object
            Get
                Return "C_ArtikelCrossSelling"
            End Get
        End Property

        Public ReadOnly Property dbPrimaryFieldName As Object
            Get
                Return "ArtCrossSell_IdKey"
            End Get
        End Property

    End Class
#End Region

#Region "clsArticleGroup"
    ''' <summary>
    ''' Keep for Backward compability. This class is only used for Serialization of collections of article bundling in V7
    ''' </summary>
    Public Class clsArticleGroup
        Implements ICloneable

        Public clsArticle As New clsArticle
        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Clones the wrapped article so the copy does not share it with this instance; save info
        ''' stays Nothing when unset.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpArticleBundle As New clsArticleGroup

            tmpArticleBundle.clsArticle = clsArticle.Clone
            tmpArticleBundle.clsSaveInfo = If(clsSaveInfo Is Nothing, Nothing, clsSaveInfo.Clone)

            Return tmpArticleBundle
        End Function
    End Class
#End Region

#Region "clsArticleVariantNote"
    Partial Public Class clsArticleVariantNote
        Implements ICloneable

        ''' <summary>
        ''' A free-text note attached to an article for one variant type and variant combination.
        ''' </summary>
        Public IdKey As Long = 1
        Public ArticleIdKey As Long = -1
        Public clsVariantType As New clsVariantType
        Public clsVariant As New clsVariant
        Public Info As String = ""

        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Clone calls Clone on both nested variant objects without a Nothing check, so both must
        ''' be set.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpArticleMarkOut As New clsArticleVariantNote

            tmpArticleMarkOut.IdKey = IdKey
            tmpArticleMarkOut.ArticleIdKey = ArticleIdKey
            tmpArticleMarkOut.clsVariantType = clsVariantType.Clone
            tmpArticleMarkOut.clsVariant = clsVariant.Clone
            tmpArticleMarkOut.Info = Info

            tmpArticleMarkOut.clsSaveInfo = If(clsSaveInfo Is Nothing, Nothing, clsSaveInfo.Clone)

            Return tmpArticleMarkOut
        End Function

        ''' <summary>
        ''' Select-list entries for the note's own columns, including the two variant keys that link
        ''' it to the variant type and variant.
        ''' </summary>
        Public Shared Function getSqlFieldsString(ByVal prefix As String) As String
            Dim tmpStr As New System.Text.StringBuilder

            tmpStr.Append(prefix & ".ArtSubMrk_IdKey As [" & prefix & ".ArtSubMrk_IdKey], ")
            tmpStr.Append(prefix & ".ArtSubMrk_ArtIdKey As [" & prefix & ".ArtSubMrk_ArtIdKey], ")
            tmpStr.Append(prefix & ".ArtSubMrk_VariSatzIdKey As [" & prefix & ".ArtSubMrk_VariSatzIdKey], ")
            tmpStr.Append(prefix & ".ArtSubMrk_VariIdKey As [" & prefix & ".ArtSubMrk_VariIdKey], ")
            tmpStr.Append(prefix & ".ArtSubMrk_Info As [" & prefix & ".ArtSubMrk_Info], ")

            Return tmpStr.ToString
        End Function

        ''' <summary>
        ''' Variant type and variant columns are always included, under the fixed prefixes
        ''' "VariSatz" and "Vari" rather than ones derived from prefix. This differs from
        ''' clsArticleVariant, which uses prefix &amp; "Vari".
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(ByVal prefix As String, ByVal getSaveInfo As Boolean) As String
            Dim tmpStr As New System.Text.StringBuilder

            tmpStr.Append(getSqlFieldsString(prefix))
            tmpStr.Append(clsVariantType.getSqlBlockFieldsString("VariSatz", False, False))
            tmpStr.Append(clsVariant.getSqlBlockFieldsString("Vari", False, False))
            tmpStr.Append(If(getSaveInfo, clsSaveInfo.getSqlFieldsString(prefix), ""))

            Return tmpStr.ToString
        End Function
    End Class
#End Region

End Class
