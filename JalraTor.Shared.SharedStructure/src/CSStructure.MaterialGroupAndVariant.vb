' Holds the in-memory records for material groups, their hierarchy nodes, variant types and
' variants, together with shared builders that write the SQL column lists and LEFT JOIN chains
' used to load them. A caller picks one alias prefix per table and uses it in both the field
' builder and the join builder, since every column is selected as prefix.Column under the
' bracketed name [prefix.Column]. Each complete join builder joins its own table, then appends the
' plain join builder's output, which adds any nested tables and, in the builders shown here, two
' optional A_Haupt joins. The Clone methods copy scalar fields, clone nested records and let the
' copy share byte arrays with the original.
Partial Public Class CSStructure


    Partial Public Class clsMainObjectEditor
        Implements System.ICloneable

        ''' <summary>
        ''' Joins C_HauptObjektSubVertreter under prefix, matching tmpSourceIdField against
        ''' HptObjSubVt_HptIdKey rather than the table's primary key, and leaving out rows whose
        ''' LoeschDat is set. Example: prefix sv and source x.Id give "LEFT JOIN
        ''' C_HauptObjektSubVertreter AS sv ON x.Id = sv.HptObjSubVt_HptIdKey AND sv.LoeschDat IS
        ''' NULL ", followed by the block joins.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(prefix As String, tmpSourceIdField As String, getStandardAddress As Boolean, getMainAdditionalInfo As Boolean, getMainBankConnection As Boolean, getMainCustomerAdditionalInfo As Boolean, getMainCustomerBillingAdditionalInfo As Boolean, getMainDistributorAdditionalInfo As Boolean, getSaveInfo As Boolean) As String
            Dim sb As System.Text.StringBuilder = New Text.StringBuilder

            ' The trailing space lets the next join follow directly; the fragments in this file
            ' end in a space or in a comma and space for the same reason.
            sb.Append("LEFT JOIN C_HauptObjektSubVertreter AS " & prefix & " ON " & tmpSourceIdField & " = " & prefix & ".HptObjSubVt_HptIdKey " _
                   & "AND " & prefix & ".LoeschDat IS NULL ")


            ' The block joins refer to prefix.HptObjSubVt_HptIdKey and its Vt1 and Vt2 siblings,
            ' so they must come after the join that defines the prefix alias.
            sb.Append(getSqlBlockJoinString(prefix, getSaveInfo))

            getSqlBlockCompleteJoinString = sb.ToString
        End Function

        ''' <summary>
        ''' Adds three joins through clsMain's builder, one for the main key and one for each of the
        ''' two Vt keys of the prefix row, with enumAddressIdentifier.None and every flag False. The
        ''' names passed to it, HptObj, HptVt1 and HptVt2, do not depend on prefix, so using this
        ''' block twice in one query passes the same names twice. The prefix alias must already be
        ''' joined wherever this text is placed.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(prefix As String, getSaveInfo As Boolean) As String
            Dim sb As System.Text.StringBuilder = New Text.StringBuilder

            'Haupt
            sb.Append(clsMain.getSqlBlockCompleteJoinString("HptObj", prefix & ".HptObjSubVt_HptIdKey", enumAddressIdentifier.None, False, False, False, False, False, False, False))
            'Vertreter 1
            sb.Append(clsMain.getSqlBlockCompleteJoinString("HptVt1", prefix & ".HptObjSubVt_HptIdKeyVt1", enumAddressIdentifier.None, False, False, False, False, False, False, False))
            'Vertreter 2
            sb.Append(clsMain.getSqlBlockCompleteJoinString("HptVt2", prefix & ".HptObjSubVt_HptIdKeyVt2", enumAddressIdentifier.None, False, False, False, False, False, False, False))

            ' With getSaveInfo, the row's NeuHptUserIdKey and AeHptUserIdKey are joined to A_Haupt
            ' under prefix plus Neu and prefix plus Ae, so prefix sv yields the aliases svNeu and
            ' svAe. Without it nothing is added, and no column may then be selected from those
            ' aliases.
            sb.Append(If(getSaveInfo, "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL " _
               & "LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ", ""))

            getSqlBlockJoinString = sb.ToString
        End Function

        ''' <summary>
        ''' Declared without a type, so it returns Object. Unlike clsMaterialGroup's version, it is
        ''' an instance property and needs an object to be read.
        ''' </summary>
        Public ReadOnly Property dbTableName()
            Get
                dbTableName = "C_HauptObjektSubVertreter"
            End Get
        End Property

        ''' <summary>
        ''' Names the primary key column, which is a different column from the HptObjSubVt_HptIdKey
        ''' that the complete join matches on.
        ''' </summary>
        Public ReadOnly Property dbPrimaryFieldName()
            Get
                dbPrimaryFieldName = "HptObjSubVt_IdKey"
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Die Wg-Daten einlesen
    ''' </summary>
    Public Class clsMaterialGroup
        Implements System.ICloneable

        Public IdKey As Long = -1

        Public MaterialGroup As String = ""
        Public MaterialGroupNumber As String = ""

        Public Description As String = ""
        ''' <summary>
        ''' Nullable, so Nothing stays distinct from every real color. Clone copies the four values
        ''' directly because Color is a structure.
        ''' </summary>
        Public ShopColorBackcolor As System.Drawing.Color? = Nothing
        Public ShopColorForecolor As System.Drawing.Color? = Nothing
        Public ShopColorBackcolorAlternative As System.Drawing.Color? = Nothing
        Public ShopColorForecolorAlternative As System.Drawing.Color? = Nothing

        Public Icon() As Byte

        ''' <summary>
        ''' Icon Original
        ''' </summary>
        Public Icon_ShopMenu() As Byte

        ''' <summary>
        ''' The five image holders and three account holders are created with the object. Clone
        ''' calls Clone on each of them without a Nothing check, so they must not be set to Nothing.
        ''' </summary>
        Public clsCsImage1 As New clsCsImage
        Public clsCsImage2 As New clsCsImage
        Public clsCsImage3 As New clsCsImage
        Public clsCsImage4 As New clsCsImage
        Public clsCsImage5 As New clsCsImage

        Public clsFASAccountInland As New clsFASAccount
        Public clsFASAccountOverseas As New clsFASAccount
        Public clsFASAccountEurope As New clsFASAccount

        ''' <summary>
        ''' Unlike the holders above, this starts as Nothing, and Clone keeps Nothing as Nothing.
        ''' </summary>
        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Builds a new record and copies the fields one by one, so a field added to the class must
        ''' also be added here or the copy will lose it.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpClsMaterialGroup As New clsMaterialGroup

            tmpClsMaterialGroup.IdKey = IdKey

            tmpClsMaterialGroup.MaterialGroup = MaterialGroup
            tmpClsMaterialGroup.MaterialGroupNumber = MaterialGroupNumber
            tmpClsMaterialGroup.Description = Description
            tmpClsMaterialGroup.ShopColorBackcolor = ShopColorBackcolor
            tmpClsMaterialGroup.ShopColorForecolor = ShopColorForecolor
            tmpClsMaterialGroup.ShopColorBackcolorAlternative = ShopColorBackcolorAlternative
            tmpClsMaterialGroup.ShopColorForecolorAlternative = ShopColorForecolorAlternative

            ' Arrays are references, so the copy gets the same Icon and Icon_ShopMenu arrays.
            ' Changing an element in one shows in the other, while assigning a new array to one
            ' does not.
            tmpClsMaterialGroup.Icon = Icon
            tmpClsMaterialGroup.Icon_ShopMenu = Icon_ShopMenu

            tmpClsMaterialGroup.clsCsImage1 = clsCsImage1.Clone
            tmpClsMaterialGroup.clsCsImage2 = clsCsImage2.Clone
            tmpClsMaterialGroup.clsCsImage3 = clsCsImage3.Clone
            tmpClsMaterialGroup.clsCsImage4 = clsCsImage4.Clone
            tmpClsMaterialGroup.clsCsImage5 = clsCsImage5.Clone

            tmpClsMaterialGroup.clsFASAccountInland = clsFASAccountInland.Clone
            tmpClsMaterialGroup.clsFASAccountOverseas = clsFASAccountOverseas.Clone
            tmpClsMaterialGroup.clsFASAccountEurope = clsFASAccountEurope.Clone

            tmpClsMaterialGroup.clsSaveInfo = If(clsSaveInfo Is Nothing, Nothing, clsSaveInfo.Clone)

            Clone = tmpClsMaterialGroup
        End Function

        ''' <summary>
        ''' Lists the material group columns with prefix as the table alias. Example: prefix Wg
        ''' gives "Wg.Wg_IdKey AS [Wg.Wg_IdKey], " first. Every entry ends with a comma and space,
        ''' so the caller must follow with more columns or trim the last separator before FROM.
        ''' </summary>
        Public Shared Function getSqlFieldsString(prefix As String, getImage As Boolean) As String
            Dim sb As System.Text.StringBuilder = New Text.StringBuilder

            'Wihtnesskey
            sb.Append(prefix & ".Wg_IdKey AS [" & prefix & ".Wg_IdKey], ")
            'Warengruppe
            sb.Append(prefix & ".Wg_Nr AS [" & prefix & ".Wg_Nr], ")
            sb.Append(prefix & ".Wg_Warengruppe AS [" & prefix & ".Wg_Warengruppe], ")
            sb.Append(prefix & ".Wg_Beschreibung AS [" & prefix & ".Wg_Beschreibung], ")

            'Anzeige 
            sb.Append(prefix & ".Wg_Aktiv AS [" & prefix & ".Wg_Aktiv], ")
            sb.Append(prefix & ".Wg_AktivVon AS [" & prefix & ".Wg_AktivVon], ")
            sb.Append(prefix & ".Wg_AktivBis AS [" & prefix & ".Wg_AktivBis], ")

            'Icon
            sb.Append(prefix & ".Wg_Icon AS [" & prefix & ".Wg_Icon], ")
            sb.Append(prefix & ".Wg_Icon_Shop_Menue AS [" & prefix & ".Wg_Icon_Shop_Menue], ")

            ' The Icon and Art columns for all five images are always selected, and only the
            ' Original columns wait for getImage. The variant classes differ here: they gate all
            ' of their image columns on getImage.
            sb.Append(prefix & ".Wg_Image1Icon AS [" & prefix & ".Wg_Image1Icon], ")
            sb.Append(prefix & ".Wg_Image1Art AS [" & prefix & ".Wg_Image1Art], ")

            sb.Append(prefix & ".Wg_Image2Icon AS [" & prefix & ".Wg_Image2Icon], ")
            sb.Append(prefix & ".Wg_Image2Art AS [" & prefix & ".Wg_Image2Art], ")

            sb.Append(prefix & ".Wg_Image3Icon AS [" & prefix & ".Wg_Image3Icon], ")
            sb.Append(prefix & ".Wg_Image3Art AS [" & prefix & ".Wg_Image3Art], ")

            sb.Append(prefix & ".Wg_Image4Icon AS [" & prefix & ".Wg_Image4Icon], ")
            sb.Append(prefix & ".Wg_Image4Art AS [" & prefix & ".Wg_Image4Art], ")

            sb.Append(prefix & ".Wg_Image5Icon AS [" & prefix & ".Wg_Image5Icon], ")
            sb.Append(prefix & ".Wg_Image5Art AS [" & prefix & ".Wg_Image5Art], ")

            sb.Append(prefix & ".Wg_Shop_HintergrundFarbe AS [" & prefix & ".Wg_Shop_HintergrundFarbe], ")
            sb.Append(prefix & ".Wg_Shop_SchriftFarbe AS [" & prefix & ".Wg_Shop_SchriftFarbe], ")
            sb.Append(prefix & ".Wg_Shop_HintergrundFarbeAlternativ AS [" & prefix & ".Wg_Shop_HintergrundFarbeAlternativ], ")
            sb.Append(prefix & ".Wg_Shop_SchriftFarbeAlternativ AS [" & prefix & ".Wg_Shop_SchriftFarbeAlternativ], ")


            If getImage Then
                sb.Append(prefix & ".Wg_Image1Original AS [" & prefix & ".Wg_Image1Original], ")
                sb.Append(prefix & ".Wg_Image2Original AS [" & prefix & ".Wg_Image2Original], ")
                sb.Append(prefix & ".Wg_Image3Original AS [" & prefix & ".Wg_Image3Original], ")
                sb.Append(prefix & ".Wg_Image4Original AS [" & prefix & ".Wg_Image4Original], ")
                sb.Append(prefix & ".Wg_Image5Original AS [" & prefix & ".Wg_Image5Original], ")

            End If

            getSqlFieldsString = sb.ToString
        End Function

        ''' <summary>
        ''' Combines the group's own columns with three FAS account blocks and optional save info.
        ''' The account columns come from the aliases prefix plus FiBuKtIn, FiBuKtAus and FiBuKtEg,
        ''' which getSqlBlockJoinString passes on as well. Both methods must therefore be used with
        ''' the same prefix, and their suffixes must be kept in step.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(prefix As String, getImage As Boolean, getSaveInfo As Boolean) As String
            Dim sb As System.Text.StringBuilder = New Text.StringBuilder

            sb.Append(getSqlFieldsString(prefix, getImage))

            'Work ON 29.07.2014 - Standardaccounts in Warengruppe eingebaut! FAS
            '------------------------------------------------------------------
            sb.Append(clsFASAccount.getSqlBlockFieldsString(prefix & "FiBuKtIn", False))
            ' The columns appear in the order In, Aus, Eg while the joins run In, Eg, Aus. This
            ' does no harm because each column carries its alias name.
            sb.Append(clsFASAccount.getSqlBlockFieldsString(prefix & "FiBuKtAus", False))
            sb.Append(clsFASAccount.getSqlBlockFieldsString(prefix & "FiBuKtEg", False))

            sb.Append(If(getSaveInfo, clsSaveInfo.getSqlFieldsString(prefix), ""))

            getSqlBlockFieldsString = sb.ToString
        End Function

        ''' <summary>
        ''' Joins A_Warengruppe under prefix on Wg_IdKey, leaving out rows whose LoeschDat is set,
        ''' then adds the account joins and the optional save-info joins. A source row with no
        ''' matching group still appears, with NULL group columns, because every join here is a LEFT
        ''' JOIN.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(prefix As String, tmpSourceIdField As String, getImage As Boolean, getSaveInfo As Boolean) As String
            Dim sb As System.Text.StringBuilder = New Text.StringBuilder

            sb.Append("LEFT JOIN A_Warengruppe AS " & prefix & " ON " & tmpSourceIdField & " = " & prefix & ".Wg_IdKey " _
               & "AND " & prefix & ".LoeschDat IS NULL ")

            sb.Append(getSqlBlockJoinString(prefix, tmpSourceIdField, getImage, getSaveInfo))

            getSqlBlockCompleteJoinString = sb.ToString
        End Function

        ''' <summary>
        ''' Each account join hangs off a Wg_..._FiBuKtIdKey column of the prefix alias, so this
        ''' text must follow the A_Warengruppe join that defines prefix. Example: prefix Wg passes
        ''' WgFiBuKtIn, WgFiBuKtEg and WgFiBuKtAus as the account prefixes.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(prefix As String, tmpSourceIdField As String, getImage As Boolean, getSaveInfo As Boolean) As String
            Dim sb As System.Text.StringBuilder = New Text.StringBuilder

            'Work ON 29.07.2014 - Standardaccounts in Warengruppe eingebaut! FAS
            '------------------------------------------------------------------
            sb.Append(clsFASAccount.getSqlBlockCompleteJoinString(prefix & "FiBuKtIn", prefix & ".Wg_Inland_FiBuKtIdKey", False))
            ' Eg pairs with Wg_EgAusland_FiBuKtIdKey and Aus with Wg_Ausland_FiBuKtIdKey. Swapping
            ' them would put each account's columns under the other alias.
            sb.Append(clsFASAccount.getSqlBlockCompleteJoinString(prefix & "FiBuKtEg", prefix & ".Wg_EgAusland_FiBuKtIdKey", False))
            sb.Append(clsFASAccount.getSqlBlockCompleteJoinString(prefix & "FiBuKtAus", prefix & ".Wg_Ausland_FiBuKtIdKey", False))

            ' These are the same two optional A_Haupt joins as in the editor class, keyed on the
            ' group row's Neu and Ae user keys.
            sb.Append(If(getSaveInfo, "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL " _
               & "LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ", ""))

            getSqlBlockJoinString = sb.ToString
        End Function


        ''' <summary>
        ''' Shared here, so it can be read through the class name. The declaration has no type, so
        ''' it returns Object.
        ''' </summary>
        Public Shared ReadOnly Property dbTableName()
            Get
                dbTableName = "A_Warengruppe"
            End Get
        End Property

        Public Shared ReadOnly Property dbPrimaryFieldName()
            Get
                dbPrimaryFieldName = "Wg_IdKey"
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Pairs a material group with its placement fields and an optional list of article links. In
    ''' copies made by Clone, those links refer back to the copied node.
    ''' </summary>
    Public Class clsMaterialGroupSubMaterialGroup
        Implements System.ICloneable

        Public IdKey As Long = -1

        Public ParentIdKey As Long = 0
        Public SortKey As Long = 0
        Public LevelSave As Long = 0
        Public ShopShow As Boolean = False
        Public Shop As Long = 0
        Public Level As Long = 0

        Public clsMaterialGroup As New clsMaterialGroup
        Public IdKey_Magento As Long = -1
        Public lstClsArticleMaterialGroup As List(Of clsArticleMaterialGroup) = Nothing

        Public clsSaveInfo As clsSaveInfo

        Public ReadOnly Property Input As Boolean
            Get
                ' The list starts as Nothing; no list and an empty list both give False.
                Input = lstClsArticleMaterialGroup IsNot Nothing AndAlso lstClsArticleMaterialGroup.Count > 0
            End Get
        End Property

        ''' <summary>
        ''' Copies the node, its group and its article entries. A list that is Nothing stays
        ''' Nothing in the copy.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone


            Dim tmpClsMaterialGroupSubMaterialGroup As New clsMaterialGroupSubMaterialGroup

            Dim tmpNewOrMaterialGroupSubMaterialGroup As clsMaterialGroupSubMaterialGroup
            Dim tmpNewNewlstArticleMaterialGroup As List(Of clsArticleMaterialGroup)

            tmpClsMaterialGroupSubMaterialGroup.IdKey = IdKey
            tmpClsMaterialGroupSubMaterialGroup.IdKey_Magento = IdKey_Magento

            tmpClsMaterialGroupSubMaterialGroup.ParentIdKey = ParentIdKey
            tmpClsMaterialGroupSubMaterialGroup.SortKey = SortKey
            tmpClsMaterialGroupSubMaterialGroup.LevelSave = LevelSave
            tmpClsMaterialGroupSubMaterialGroup.ShopShow = ShopShow
            tmpClsMaterialGroupSubMaterialGroup.Shop = Shop
            tmpClsMaterialGroupSubMaterialGroup.Level = Level


            ' The copy gets its own clsMaterialGroup object, made by that class's Clone.
            tmpClsMaterialGroupSubMaterialGroup.clsMaterialGroup = clsMaterialGroup.Clone
            tmpClsMaterialGroupSubMaterialGroup.clsSaveInfo = If(clsSaveInfo Is Nothing, Nothing, clsSaveInfo.Clone)

            ' This is only a second name for the same new node, and the entries built below store
            ' this reference.
            tmpNewOrMaterialGroupSubMaterialGroup = tmpClsMaterialGroupSubMaterialGroup
            tmpNewNewlstArticleMaterialGroup = Nothing

            If lstClsArticleMaterialGroup IsNot Nothing Then
                tmpNewNewlstArticleMaterialGroup = New List(Of clsArticleMaterialGroup)

                For Each tmpClsArticleMaterialGroup As clsArticleMaterialGroup In lstClsArticleMaterialGroup
                    ' Each entry is copied here, not by its Clone, which would clone this node
                    ' again. The copy's back reference is the new node; the original's entries
                    ' stay as they are.
                    tmpNewNewlstArticleMaterialGroup.Add(New clsArticleMaterialGroup With {.IdKey = tmpClsArticleMaterialGroup.IdKey, .ArticleIdkey = tmpClsArticleMaterialGroup.ArticleIdkey,
                        .clsMaterialGroupSubMaterialGroup = tmpNewOrMaterialGroupSubMaterialGroup, .HierarchyShow = tmpClsArticleMaterialGroup.HierarchyShow,
                        .HierarchyId = tmpClsArticleMaterialGroup.HierarchyId, .Standard = tmpClsArticleMaterialGroup.Standard,
                        .clsSaveInfo = If(tmpClsArticleMaterialGroup.clsSaveInfo Is Nothing, Nothing, tmpClsArticleMaterialGroup.clsSaveInfo.Clone)})
                Next
            End If

            ' The list is attached only after it is filled, so the copy never holds a partly built
            ' list.
            tmpNewOrMaterialGroupSubMaterialGroup.lstClsArticleMaterialGroup = tmpNewNewlstArticleMaterialGroup

            Clone = tmpNewOrMaterialGroupSubMaterialGroup


        End Function

        ''' <summary>
        ''' Shared and declared without a type, so it returns Object.
        ''' </summary>
        Public Shared ReadOnly Property dbTableName()
            Get
                dbTableName = "B_WarengruppeSubWarengruppe"
            End Get
        End Property

        Public Shared ReadOnly Property dbPrimaryFieldName()
            Get
                dbPrimaryFieldName = "WgSubWg_IdKey"
            End Get
        End Property

        ''' <summary>
        ''' Appends the node columns to sb, creating a builder when none is passed; because sb is
        ''' ByRef, a caller's Nothing variable receives the new builder. The return value is the
        ''' whole builder text, including anything the caller had already written. Example: sb
        ''' holding "a.X AS [a.X], " with prefix ws returns that text followed by "ws.WgSubWg_IdKey
        ''' AS [ws.WgSubWg_IdKey], " and the other columns.
        ''' </summary>
        Public Shared Function getSqlFieldsString(tmpPrefixNoPoint As String, getSaveInfo As Boolean, Optional ByRef sb As System.Text.StringBuilder = Nothing) As String
            sb = If(sb Is Nothing, New Text.StringBuilder, sb)

            ' {0} is the alias and {1} is the column, each used twice. Every line therefore writes
            ' alias.column AS [alias.column], with a trailing separator that the caller must
            ' handle.
            sb.AppendFormat("{0}.{1} AS [{0}.{1}], ", tmpPrefixNoPoint, "WgSubWg_IdKey")

            sb.AppendFormat("{0}.{1} AS [{0}.{1}], ", tmpPrefixNoPoint, "WgSubWg_WgSubWgIdKey")
            sb.AppendFormat("{0}.{1} AS [{0}.{1}], ", tmpPrefixNoPoint, "WgSubWg_WgIdKey")
            sb.AppendFormat("{0}.{1} AS [{0}.{1}], ", tmpPrefixNoPoint, "WgSubWg_WgSortKey")
            sb.AppendFormat("{0}.{1} AS [{0}.{1}], ", tmpPrefixNoPoint, "WgSubWg_Level")
            sb.AppendFormat("{0}.{1} AS [{0}.{1}], ", tmpPrefixNoPoint, "WgSubWg_ShopAnzeige")
            sb.AppendFormat("{0}.{1} AS [{0}.{1}], ", tmpPrefixNoPoint, "WgSubWg_Shop")

            ' Save-info columns go into the same builder, so they also reach a builder passed in
            ' by the caller.
            sb.Append(If(getSaveInfo, clsSaveInfo.getSqlFieldsString(tmpPrefixNoPoint), ""))

            Return sb.ToString()
        End Function

    End Class

    ''' <summary>
    ''' Den Variantensatz einlesen
    ''' </summary>
    Public Class clsVariantType
        Implements System.ICloneable

        Public IdKey As Long = -1
        Public MatchCode As String = ""
        Public Description As String = ""
        Public VariantCount As Long = 0

        ''' <summary>
        ''' Covers five shops with three settings each. Clone copies all fifteen, and
        ''' getSqlFieldsString selects a Filter, an Anzeige and a Folge column for each shop number.
        ''' </summary>
        Public Shop1_Filter As Boolean = False
        Public Shop1_Listing As Boolean = False
        Public Shop1_ListingOrder As Integer = 0
        Public Shop2_Filter As Boolean = False
        Public Shop2_Listing As Boolean = False
        Public Shop2_ListingOrder As Integer = 0
        Public Shop3_Filter As Boolean = False
        Public Shop3_Listing As Boolean = False
        Public Shop3_ListingOrder As Integer = 0
        Public Shop4_Filter As Boolean = False
        Public Shop4_Listing As Boolean = False
        Public Shop4_ListingOrder As Integer = 0
        Public Shop5_Filter As Boolean = False
        Public Shop5_Listing As Boolean = False
        Public Shop5_ListingOrder As Integer = 0

        Public Icon() As Byte

        Public clsCsImage1 As New clsCsImage
        Public clsCsImage2 As New clsCsImage
        Public clsCsImage3 As New clsCsImage
        Public clsCsImage4 As New clsCsImage
        Public clsCsImage5 As New clsCsImage

        ''' <summary>
        ''' Level and VariantCount have no column in getSqlFieldsString, but Clone still copies
        ''' them.
        ''' </summary>
        Public Level As Short = 0

        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Copies field by field, like clsMaterialGroup.Clone: the images are cloned, Icon is
        ''' shared, and any new field needs its own line here.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpClsVariantType As New clsVariantType

            tmpClsVariantType.IdKey = IdKey
            tmpClsVariantType.MatchCode = MatchCode
            tmpClsVariantType.Description = Description
            tmpClsVariantType.VariantCount = VariantCount
            tmpClsVariantType.Icon = Icon

            tmpClsVariantType.clsCsImage1 = clsCsImage1.Clone
            tmpClsVariantType.clsCsImage2 = clsCsImage2.Clone
            tmpClsVariantType.clsCsImage3 = clsCsImage3.Clone
            tmpClsVariantType.clsCsImage4 = clsCsImage4.Clone
            tmpClsVariantType.clsCsImage5 = clsCsImage5.Clone

            tmpClsVariantType.Shop1_Filter = Shop1_Filter
            tmpClsVariantType.Shop1_Listing = Shop1_Listing
            tmpClsVariantType.Shop1_ListingOrder = Shop1_ListingOrder
            tmpClsVariantType.Shop2_Filter = Shop2_Filter
            tmpClsVariantType.Shop2_Listing = Shop2_Listing
            tmpClsVariantType.Shop2_ListingOrder = Shop2_ListingOrder
            tmpClsVariantType.Shop3_Filter = Shop3_Filter
            tmpClsVariantType.Shop3_Listing = Shop3_Listing
            tmpClsVariantType.Shop3_ListingOrder = Shop3_ListingOrder
            tmpClsVariantType.Shop4_Filter = Shop4_Filter
            tmpClsVariantType.Shop4_Listing = Shop4_Listing
            tmpClsVariantType.Shop4_ListingOrder = Shop4_ListingOrder
            tmpClsVariantType.Shop5_Filter = Shop5_Filter
            tmpClsVariantType.Shop5_Listing = Shop5_Listing
            tmpClsVariantType.Shop5_ListingOrder = Shop5_ListingOrder

            tmpClsVariantType.Level = Level
            tmpClsVariantType.clsSaveInfo = If(clsSaveInfo Is Nothing, Nothing, clsSaveInfo.Clone)

            Clone = tmpClsVariantType
        End Function

        ''' <summary>
        ''' Always selects the key, the text columns, the fifteen shop columns and Icon; every image
        ''' column, including Icon and Art, needs getImage. Example: prefix VS gives
        ''' "VS.VariSatz_IdKey AS [VS.VariSatz_IdKey], " first, and each entry ends with a comma and
        ''' space.
        ''' </summary>
        Public Shared Function getSqlFieldsString(prefix As String, getImage As Boolean) As String
            Dim sb As System.Text.StringBuilder = New Text.StringBuilder

            sb.Append(prefix & ".VariSatz_IdKey AS [" & prefix & ".VariSatz_IdKey], ")
            sb.Append(prefix & ".VariSatz_Matchcode AS [" & prefix & ".VariSatz_Matchcode], ")
            sb.Append(prefix & ".VariSatz_Bezeichnung AS [" & prefix & ".VariSatz_Bezeichnung], ")

            sb.Append(prefix & ".VariSatz_Filter_Shop1 AS [" & prefix & ".VariSatz_Filter_Shop1], ")
            sb.Append(prefix & ".VariSatz_Anzeige_Shop1 AS [" & prefix & ".VariSatz_Anzeige_Shop1], ")
            sb.Append(prefix & ".VariSatz_Folge_Shop1 AS [" & prefix & ".VariSatz_Folge_Shop1], ")

            sb.Append(prefix & ".VariSatz_Filter_Shop2 AS [" & prefix & ".VariSatz_Filter_Shop2], ")
            sb.Append(prefix & ".VariSatz_Anzeige_Shop2 AS [" & prefix & ".VariSatz_Anzeige_Shop2], ")
            sb.Append(prefix & ".VariSatz_Folge_Shop2 AS [" & prefix & ".VariSatz_Folge_Shop2], ")

            sb.Append(prefix & ".VariSatz_Filter_Shop3 AS [" & prefix & ".VariSatz_Filter_Shop3], ")
            sb.Append(prefix & ".VariSatz_Anzeige_Shop3 AS [" & prefix & ".VariSatz_Anzeige_Shop3], ")
            sb.Append(prefix & ".VariSatz_Folge_Shop3 AS [" & prefix & ".VariSatz_Folge_Shop3], ")

            sb.Append(prefix & ".VariSatz_Filter_Shop4 AS [" & prefix & ".VariSatz_Filter_Shop4], ")
            sb.Append(prefix & ".VariSatz_Anzeige_Shop4 AS [" & prefix & ".VariSatz_Anzeige_Shop4], ")
            sb.Append(prefix & ".VariSatz_Folge_Shop4 AS [" & prefix & ".VariSatz_Folge_Shop4], ")

            sb.Append(prefix & ".VariSatz_Filter_Shop5 AS [" & prefix & ".VariSatz_Filter_Shop5], ")
            sb.Append(prefix & ".VariSatz_Anzeige_Shop5 AS [" & prefix & ".VariSatz_Anzeige_Shop5], ")
            sb.Append(prefix & ".VariSatz_Folge_Shop5 AS [" & prefix & ".VariSatz_Folge_Shop5], ")


            sb.Append(prefix & ".VariSatz_Icon AS [" & prefix & ".VariSatz_Icon], ")
            If getImage Then
                sb.Append(prefix & ".VariSatz_Image1Original AS [" & prefix & ".VariSatz_Image1Original], ")
                sb.Append(prefix & ".VariSatz_Image1Icon AS [" & prefix & ".VariSatz_Image1Icon], ")
                sb.Append(prefix & ".VariSatz_Image1Art AS [" & prefix & ".VariSatz_Image1Art], ")

                sb.Append(prefix & ".VariSatz_Image2Original AS [" & prefix & ".VariSatz_Image2Original], ")
                sb.Append(prefix & ".VariSatz_Image2Icon AS [" & prefix & ".VariSatz_Image2Icon], ")
                sb.Append(prefix & ".VariSatz_Image2Art AS [" & prefix & ".VariSatz_Image2Art], ")

                sb.Append(prefix & ".VariSatz_Image3Original AS [" & prefix & ".VariSatz_Image3Original], ")
                sb.Append(prefix & ".VariSatz_Image3Icon AS [" & prefix & ".VariSatz_Image3Icon], ")
                sb.Append(prefix & ".VariSatz_Image3Art AS [" & prefix & ".VariSatz_Image3Art], ")

                sb.Append(prefix & ".VariSatz_Image4Original AS [" & prefix & ".VariSatz_Image4Original], ")
                sb.Append(prefix & ".VariSatz_Image4Icon AS [" & prefix & ".VariSatz_Image4Icon], ")
                sb.Append(prefix & ".VariSatz_Image4Art AS [" & prefix & ".VariSatz_Image4Art], ")

                sb.Append(prefix & ".VariSatz_Image5Original AS [" & prefix & ".VariSatz_Image5Original], ")
                sb.Append(prefix & ".VariSatz_Image5Icon AS [" & prefix & ".VariSatz_Image5Icon], ")
                sb.Append(prefix & ".VariSatz_Image5Art AS [" & prefix & ".VariSatz_Image5Art], ")

            End If

            getSqlFieldsString = sb.ToString
        End Function

        ''' <summary>
        ''' Holds only the type's own columns plus optional save info, with no nested table. This
        ''' matches getSqlBlockJoinString, which adds nothing but the optional A_Haupt joins.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(prefix As String, getImage As Boolean, getSaveInfo As Boolean) As String
            Dim sb As System.Text.StringBuilder = New Text.StringBuilder

            sb.Append(getSqlFieldsString(prefix, getImage))

            sb.Append(If(getSaveInfo, clsSaveInfo.getSqlFieldsString(prefix), ""))

            getSqlBlockFieldsString = sb.ToString
        End Function


        ''' <summary>
        ''' Joins A_VariantenSatz under prefix on VariSatz_IdKey, leaving out rows whose LoeschDat
        ''' is set, then adds the optional save-info joins. Example: prefix VS and source
        ''' v.Vari_VariSatzIdKey give "LEFT JOIN A_VariantenSatz AS VS ON v.Vari_VariSatzIdKey =
        ''' VS.VariSatz_IdKey AND VS.LoeschDat IS NULL ".
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(prefix As String, tmpSourceIdField As String, getSaveInfo As Boolean) As String
            Dim sb As System.Text.StringBuilder = New Text.StringBuilder

            sb.Append("LEFT JOIN A_VariantenSatz AS " & prefix & " ON " & tmpSourceIdField & " = " & prefix & ".VariSatz_IdKey " _
               & "AND " & prefix & ".LoeschDat IS NULL ")

            sb.Append(getSqlBlockJoinString(prefix, getSaveInfo))

            getSqlBlockCompleteJoinString = sb.ToString
        End Function


        ''' <summary>
        ''' With getSaveInfo False it returns an empty string, so the complete join is then just the
        ''' table join.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(prefix As String, getSaveInfo As Boolean) As String
            Dim sb As System.Text.StringBuilder = New Text.StringBuilder

            sb.Append(If(getSaveInfo, "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL " _
               & "LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ", ""))

            getSqlBlockJoinString = sb.ToString
        End Function

        ''' <summary>
        ''' An instance property here, unlike the shared ones on clsMaterialGroup, so an object is
        ''' needed to read it.
        ''' </summary>
        Public ReadOnly Property dbTableName()
            Get
                dbTableName = "A_VariantenSatz"
            End Get
        End Property

        Public ReadOnly Property dbPrimaryFieldName()
            Get
                dbPrimaryFieldName = "VariSatz_IdKey"
            End Get
        End Property

    End Class

    Partial Public Class clsVariant
        Implements System.ICloneable

        Public IdKey As Long = -1
        ''' <summary>
        ''' Created with the object. Clone clones it without a Nothing check, so it must stay set.
        ''' </summary>
        Public clsVariantType As New clsVariantType
        Public Matchcode As String = ""

        Public VariantSort As Long = 0
        Public Icon() As Byte

        Public clsCsImage1 As New clsCsImage
        Public clsCsImage2 As New clsCsImage
        Public clsCsImage3 As New clsCsImage
        Public clsCsImage4 As New clsCsImage
        Public clsCsImage5 As New clsCsImage

        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Copies the variant with a cloned variant type and cloned images, while Icon is shared
        ''' with the original as in the other Clone methods.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpClsVariant As New clsVariant

            tmpClsVariant.IdKey = IdKey
            tmpClsVariant.clsVariantType = clsVariantType.Clone
            tmpClsVariant.Matchcode = Matchcode
            tmpClsVariant.VariantSort = VariantSort
            tmpClsVariant.Icon = Icon

            tmpClsVariant.clsCsImage1 = clsCsImage1.Clone
            tmpClsVariant.clsCsImage2 = clsCsImage2.Clone
            tmpClsVariant.clsCsImage3 = clsCsImage3.Clone
            tmpClsVariant.clsCsImage4 = clsCsImage4.Clone
            tmpClsVariant.clsCsImage5 = clsCsImage5.Clone

            tmpClsVariant.clsSaveInfo = If(clsSaveInfo Is Nothing, Nothing, clsSaveInfo.Clone)

            Clone = tmpClsVariant
        End Function

        ''' <summary>
        ''' Always selects the key, the Vari_VariSatzIdKey link to the type, the text, the sort key
        ''' and Icon. The Original, Icon and Art columns of the five images are added only with
        ''' getImage.
        ''' </summary>
        Public Shared Function getSqlFieldsString(prefix As String, getImage As Boolean) As String
            Dim sb As System.Text.StringBuilder = New Text.StringBuilder

            'Schlüssel 
            sb.Append(prefix & ".Vari_IdKey AS [" & prefix & ".Vari_IdKey], ")

            'Schlüssel des Variantensatzes
            sb.Append(prefix & ".Vari_VariSatzIdKey AS [" & prefix & ".Vari_VariSatzIdKey], ")

            'Variante
            sb.Append(prefix & ".Vari_Variante AS [" & prefix & ".Vari_Variante], ")
            sb.Append(prefix & ".Vari_VarianteSortKey AS [" & prefix & ".Vari_VarianteSortKey], ")

            'Icon
            sb.Append(prefix & ".Vari_Icon AS [" & prefix & ".Vari_Icon], ")
            If getImage Then
                sb.Append(prefix & ".Vari_Image1Original AS [" & prefix & ".Vari_Image1Original], ")
                sb.Append(prefix & ".Vari_Image1Icon AS [" & prefix & ".Vari_Image1Icon], ")
                sb.Append(prefix & ".Vari_Image1Art AS [" & prefix & ".Vari_Image1Art], ")

                sb.Append(prefix & ".Vari_Image2Original AS [" & prefix & ".Vari_Image2Original], ")
                sb.Append(prefix & ".Vari_Image2Icon AS [" & prefix & ".Vari_Image2Icon], ")
                sb.Append(prefix & ".Vari_Image2Art AS [" & prefix & ".Vari_Image2Art], ")

                sb.Append(prefix & ".Vari_Image3Original AS [" & prefix & ".Vari_Image3Original], ")
                sb.Append(prefix & ".Vari_Image3Icon AS [" & prefix & ".Vari_Image3Icon], ")
                sb.Append(prefix & ".Vari_Image3Art AS [" & prefix & ".Vari_Image3Art], ")

                sb.Append(prefix & ".Vari_Image4Original AS [" & prefix & ".Vari_Image4Original], ")
                sb.Append(prefix & ".Vari_Image4Icon AS [" & prefix & ".Vari_Image4Icon], ")
                sb.Append(prefix & ".Vari_Image4Art AS [" & prefix & ".Vari_Image4Art], ")

                sb.Append(prefix & ".Vari_Image5Original AS [" & prefix & ".Vari_Image5Original], ")
                sb.Append(prefix & ".Vari_Image5Icon AS [" & prefix & ".Vari_Image5Icon], ")
                sb.Append(prefix & ".Vari_Image5Art AS [" & prefix & ".Vari_Image5Art], ")

            End If

            getSqlFieldsString = sb.ToString
        End Function

        Public Shared Function getSqlBlockFieldsString(prefix As String, getImage As Boolean, getSaveInfo As Boolean) As String
            Dim sb As System.Text.StringBuilder = New Text.StringBuilder

            sb.Append(getSqlFieldsString(prefix, getImage))

            ' The variant type's columns are read from the alias prefix plus VariSatz, so prefix
            ' Vari gives VariVariSatz.VariSatz_IdKey. getImage is passed through, so image columns
            ' are requested for both tables or for neither, and the type's save info is never
            ' included. The query must join A_VariantenSatz under that alias, for instance through
            ' clsVariantType.getSqlBlockCompleteJoinString.
            sb.Append(clsVariantType.getSqlBlockFieldsString(prefix & "VariSatz", getImage, False))

            sb.Append(If(getSaveInfo, clsSaveInfo.getSqlFieldsString(prefix), ""))

            getSqlBlockFieldsString = sb.ToString
        End Function


        ''' <summary>
        ''' Joins B_Variante under prefix on Vari_IdKey, leaving out rows whose LoeschDat is set,
        ''' then appends this class's getSqlBlockJoinString with getSaveInfo. Example: prefix Vari
        ''' and source x.VariIdKey give "LEFT JOIN B_Variante AS Vari ON x.VariIdKey =
        ''' Vari.Vari_IdKey AND Vari.LoeschDat IS NULL ".
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(prefix As String, tmpSourceIdField As String, getSaveInfo As Boolean) As String
            Dim sb As System.Text.StringBuilder = New Text.StringBuilder

            sb.Append("LEFT JOIN B_Variante AS " & prefix & " ON " & tmpSourceIdField & " = " & prefix & ".Vari_IdKey " _
               & "AND " & prefix & ".LoeschDat IS NULL ")

            sb.Append(getSqlBlockJoinString(prefix, getSaveInfo))

            getSqlBlockCompleteJoinString = sb.ToString
        End Function

    End Class

End Class
