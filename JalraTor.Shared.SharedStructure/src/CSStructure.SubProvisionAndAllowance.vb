' Builds the SQL text and in-memory copies for several sub-records that hang off an article, a
' variant note or a main record. Each class has a Clone that copies its keys and nested objects,
' plus Shared builders used in two halves of one SELECT. getSqlFieldsString and
' getSqlBlockFieldsString build the column list, while getSqlBlockCompleteJoinString and
' getSqlBlockJoinString build the LEFT JOIN chain. Both halves derive aliases from the same prefix
' argument, and from fixed aliases such as Mrk and ArtSubMrk, so a caller must pass matching
' prefixes and save-info flags to both. The optional save-info part adds columns under that prefix
' and two joins to A_Haupt.
Imports CSDb
Imports CSConstantsAndConfiguration
Imports System.Data.SqlClient
Imports Newtonsoft.Json
Imports System.Text
Imports CSMail
Imports CSConstantsAndConfiguration.StandardFields.FieldNames
Imports CSConstantsAndConfiguration.Address
Imports JalraTor.Shared.SharedStructure.CSStructure

Partial Public Class CSStructure


    Partial Public Class clsArticleVariantNote
        Implements ICloneable


        ''' <summary>
        ''' Returns only the joins that follow an already joined note row. The variant type joins
        ''' under alias VariSatz and the variant under Vari, both keyed from the fixed alias
        ''' ArtSubMrk rather than from prefix. The query must therefore already define ArtSubMrk
        ''' with those two columns. prefix only names the optional user joins.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(prefix As String, getSaveInfo As Boolean) As String
            Dim tmpStringBuilder As New Text.StringBuilder


            tmpStringBuilder.Append(clsVariantType.getSqlBlockCompleteJoinString("VariSatz", "ArtSubMrk.ArtSubMrk_VariSatzIdKey", False))
            tmpStringBuilder.Append(clsVariant.getSqlBlockCompleteJoinString("Vari", "ArtSubMrk.ArtSubMrk_VariIdKey", False))

            ' With getSaveInfo True, this adds two LEFT JOINs to A_Haupt, aliased prefix & "Neu"
            ' and prefix & "Ae" and matched on NeuHptUserIdKey and AeHptUserIdKey. For example,
            ' prefix Note yields the aliases NoteNeu and NoteAe. With False, the expression adds
            ' an empty string.
            tmpStringBuilder.Append(If(getSaveInfo = True, "LEFT JOIN A_Haupt As " & prefix & "Neu On " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey And " & prefix & "Neu.LoeschDat Is NULL " &
                                                            "LEFT JOIN A_Haupt As " & prefix & "Ae On " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey And " & prefix & "Ae.LoeschDat Is NULL ", ""))

            ' Every fragment added here ends in a space, so the caller can append further JOIN
            ' text directly.
            Return tmpStringBuilder.ToString
        End Function
        ''' <summary>
        ''' These are instance properties without an As clause, holding the table and key column
        ''' names. Unlike the Shared SQL builders, they can only be read through an instance.
        ''' </summary>
        Public ReadOnly Property dbTableName = "C_ArtikelSubMerkmal"
        Public ReadOnly Property dbPrimaryFieldName = "ArtSubMrk_IdKey"
    End Class

    ''' <summary>
    ''' Represents one C_ArtikelAbgleichProvision record tied to an article. The SQL selects ten
    ''' numbered levels of four columns each. Alongside them, the object keeps an array of scale
    ''' objects and optional save info.
    ''' </summary>
    Public Class clsArticleBalanceProvision
        Implements ICloneable

        ''' <summary>
        ''' IdKey and ArticleIdKey start at -1 rather than 0. Clone copies both unchanged, so a
        ''' clone carries the same keys as its source.
        ''' </summary>
        Public IdKey As Long = -1
        Public ArticleIdKey As Long = -1
        ''' <summary>
        ''' The array is Nothing until the constructor fills it. Clone keeps a Nothing array as
        ''' Nothing rather than creating one.
        ''' </summary>
        Public clsBalanceProvisionScale() As clsBalanceProvisionScale
        Public clsSaveInfo As clsSaveInfo

        Public Sub New()
            ' ReDim with upper bound 10 gives 11 slots, indices 0 through 10, while the SQL
            ' numbers levels 1 to 10. The loop fills every slot, so no entry is Nothing right
            ' after construction.
            ReDim clsBalanceProvisionScale(10)
            For i As Short = 0 To clsBalanceProvisionScale.Length - 1
                clsBalanceProvisionScale(i) = New clsBalanceProvisionScale
            Next
        End Sub
        ''' <summary>
        ''' The New call runs the constructor, which fills eleven fresh scales that are then
        ''' replaced. Keys, the scale array and save info are then taken from this object, and the
        ''' result is returned as Object for the caller to cast.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpClone As New clsArticleBalanceProvision
            tmpClone.IdKey = IdKey
            tmpClone.ArticleIdKey = ArticleIdKey
            ' CloneList copies each scale before ToArray, so the clone shares no scale entries
            ' with the original, as in the sub-discount and sub-commission classes. A Nothing
            ' array stays Nothing.
            tmpClone.clsBalanceProvisionScale = If(clsBalanceProvisionScale IsNot Nothing, CloneList(Of clsBalanceProvisionScale)(clsBalanceProvisionScale).ToArray, Nothing)
            ' clsSaveInfo has no initializer, so it may be Nothing. The check lets objects without
            ' save info still be cloned.
            tmpClone.clsSaveInfo = If(clsSaveInfo IsNot Nothing, clsSaveInfo.Clone, Nothing)
            Return tmpClone
        End Function
        ''' <summary>
        ''' Emits 42 select entries: the key, the article key, and the columns AbRab, AbAgProv,
        ''' AbVtProv and AbOk for each of levels 1 to 10. With prefix P, the first entry reads
        ''' "P.ArtAbglProv_IdKey As [P.ArtAbglProv_IdKey], ". The bracketed alias keeps the dot, so
        ''' result columns are looked up by their prefixed names. Every entry, including the last,
        ''' ends in a comma and space.
        ''' </summary>
        Public Shared Function getSqlFieldsString(prefix As String) As String
            Dim tmpStringBuilder As New Text.StringBuilder

            tmpStringBuilder.Append(prefix & ".ArtAbglProv_IdKey As [" & prefix & ".ArtAbglProv_IdKey], ")
            tmpStringBuilder.Append(prefix & ".ArtAbglProv_ArtIdKey As [" & prefix & ".ArtAbglProv_ArtIdKey], ")

            ' Levels run in order 1 to 10, each as the same four-column group. A change to one
            ' level's columns has to be repeated for all ten.
            tmpStringBuilder.Append(prefix & ".ArtAbglProv_AbRab1 As [" & prefix & ".ArtAbglProv_AbRab1], ")
            tmpStringBuilder.Append(prefix & ".ArtAbglProv_AbAgProv1 As [" & prefix & ".ArtAbglProv_AbAgProv1], ")
            tmpStringBuilder.Append(prefix & ".ArtAbglProv_AbVtProv1 As [" & prefix & ".ArtAbglProv_AbVtProv1], ")
            tmpStringBuilder.Append(prefix & ".ArtAbglProv_AbOk1 As [" & prefix & ".ArtAbglProv_AbOk1], ")
            tmpStringBuilder.Append(prefix & ".ArtAbglProv_AbRab2 As [" & prefix & ".ArtAbglProv_AbRab2], ")
            tmpStringBuilder.Append(prefix & ".ArtAbglProv_AbAgProv2 As [" & prefix & ".ArtAbglProv_AbAgProv2], ")
            tmpStringBuilder.Append(prefix & ".ArtAbglProv_AbVtProv2 As [" & prefix & ".ArtAbglProv_AbVtProv2], ")
            tmpStringBuilder.Append(prefix & ".ArtAbglProv_AbOk2 As [" & prefix & ".ArtAbglProv_AbOk2], ")
            tmpStringBuilder.Append(prefix & ".ArtAbglProv_AbRab3 As [" & prefix & ".ArtAbglProv_AbRab3], ")
            tmpStringBuilder.Append(prefix & ".ArtAbglProv_AbAgProv3 As [" & prefix & ".ArtAbglProv_AbAgProv3], ")
            tmpStringBuilder.Append(prefix & ".ArtAbglProv_AbVtProv3 As [" & prefix & ".ArtAbglProv_AbVtProv3], ")
            tmpStringBuilder.Append(prefix & ".ArtAbglProv_AbOk3 As [" & prefix & ".ArtAbglProv_AbOk3], ")
            tmpStringBuilder.Append(prefix & ".ArtAbglProv_AbRab4 As [" & prefix & ".ArtAbglProv_AbRab4], ")
            tmpStringBuilder.Append(prefix & ".ArtAbglProv_AbAgProv4 As [" & prefix & ".ArtAbglProv_AbAgProv4], ")
            tmpStringBuilder.Append(prefix & ".ArtAbglProv_AbVtProv4 As [" & prefix & ".ArtAbglProv_AbVtProv4], ")
            tmpStringBuilder.Append(prefix & ".ArtAbglProv_AbOk4 As [" & prefix & ".ArtAbglProv_AbOk4], ")
            tmpStringBuilder.Append(prefix & ".ArtAbglProv_AbRab5 As [" & prefix & ".ArtAbglProv_AbRab5], ")
            tmpStringBuilder.Append(prefix & ".ArtAbglProv_AbAgProv5 As [" & prefix & ".ArtAbglProv_AbAgProv5], ")
            tmpStringBuilder.Append(prefix & ".ArtAbglProv_AbVtProv5 As [" & prefix & ".ArtAbglProv_AbVtProv5], ")
            tmpStringBuilder.Append(prefix & ".ArtAbglProv_AbOk5 As [" & prefix & ".ArtAbglProv_AbOk5], ")
            tmpStringBuilder.Append(prefix & ".ArtAbglProv_AbRab6 As [" & prefix & ".ArtAbglProv_AbRab6], ")
            tmpStringBuilder.Append(prefix & ".ArtAbglProv_AbAgProv6 As [" & prefix & ".ArtAbglProv_AbAgProv6], ")
            tmpStringBuilder.Append(prefix & ".ArtAbglProv_AbVtProv6 As [" & prefix & ".ArtAbglProv_AbVtProv6], ")
            tmpStringBuilder.Append(prefix & ".ArtAbglProv_AbOk6 As [" & prefix & ".ArtAbglProv_AbOk6], ")
            tmpStringBuilder.Append(prefix & ".ArtAbglProv_AbRab7 As [" & prefix & ".ArtAbglProv_AbRab7], ")
            tmpStringBuilder.Append(prefix & ".ArtAbglProv_AbAgProv7 As [" & prefix & ".ArtAbglProv_AbAgProv7], ")
            tmpStringBuilder.Append(prefix & ".ArtAbglProv_AbVtProv7 As [" & prefix & ".ArtAbglProv_AbVtProv7], ")
            tmpStringBuilder.Append(prefix & ".ArtAbglProv_AbOk7 As [" & prefix & ".ArtAbglProv_AbOk7], ")
            tmpStringBuilder.Append(prefix & ".ArtAbglProv_AbRab8 As [" & prefix & ".ArtAbglProv_AbRab8], ")
            tmpStringBuilder.Append(prefix & ".ArtAbglProv_AbAgProv8 As [" & prefix & ".ArtAbglProv_AbAgProv8], ")
            tmpStringBuilder.Append(prefix & ".ArtAbglProv_AbVtProv8 As [" & prefix & ".ArtAbglProv_AbVtProv8], ")
            tmpStringBuilder.Append(prefix & ".ArtAbglProv_AbOk8 As [" & prefix & ".ArtAbglProv_AbOk8], ")
            tmpStringBuilder.Append(prefix & ".ArtAbglProv_AbRab9 As [" & prefix & ".ArtAbglProv_AbRab9], ")
            tmpStringBuilder.Append(prefix & ".ArtAbglProv_AbAgProv9 As [" & prefix & ".ArtAbglProv_AbAgProv9], ")
            tmpStringBuilder.Append(prefix & ".ArtAbglProv_AbVtProv9 As [" & prefix & ".ArtAbglProv_AbVtProv9], ")
            tmpStringBuilder.Append(prefix & ".ArtAbglProv_AbOk9 As [" & prefix & ".ArtAbglProv_AbOk9], ")
            tmpStringBuilder.Append(prefix & ".ArtAbglProv_AbRab10 As [" & prefix & ".ArtAbglProv_AbRab10], ")
            tmpStringBuilder.Append(prefix & ".ArtAbglProv_AbAgProv10 As [" & prefix & ".ArtAbglProv_AbAgProv10], ")
            tmpStringBuilder.Append(prefix & ".ArtAbglProv_AbVtProv10 As [" & prefix & ".ArtAbglProv_AbVtProv10], ")
            tmpStringBuilder.Append(prefix & ".ArtAbglProv_AbOk10 As [" & prefix & ".ArtAbglProv_AbOk10], ")
            Return tmpStringBuilder.ToString
        End Function
        ''' <summary>
        ''' Chains this record's columns with the save-info columns under the same prefix when
        ''' getSaveInfo is True. The join builders take their own getSaveInfo flag, so callers keep
        ''' the two flags and prefixes equal to keep both halves of the query in step.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(prefix As String, getSaveInfo As Boolean) As String
            Dim tmpStringBuilder As New Text.StringBuilder

            tmpStringBuilder.Append(getSqlFieldsString(prefix))
            tmpStringBuilder.Append(If(getSaveInfo = True, clsSaveInfo.getSqlFieldsString(prefix), ""))

            Return tmpStringBuilder.ToString
        End Function
        ''' <summary>
        ''' Joins C_ArtikelAbgleichProvision under prefix where tmpSourceIdField equals
        ''' prefix.ArtAbglProv_ArtIdKey. tmpSourceIdField is inserted verbatim, so it must be a
        ''' column expression valid in the outer query. For example, prefix Prov with source
        ''' Art.Art_IdKey gives "LEFT JOIN C_ArtikelAbgleichProvision As Prov On Art.Art_IdKey =
        ''' Prov.ArtAbglProv_ArtIdKey And Prov.LoeschDat Is NULL ".
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(prefix As String, tmpSourceIdField As String, getCostCentre As Boolean, getCustomsTariffNumber As Boolean, getSalesTax As Boolean, getQuantityUnit As Boolean, getProducer As Boolean, getProducerState As Boolean, getSaveInfo As Boolean) As String
            Dim tmpStringBuilder As New Text.StringBuilder

            ' LoeschDat Is NULL sits in the ON clause rather than in WHERE. A source row whose
            ' only matches have LoeschDat set still appears, with NULLs in these columns. Several
            ' live matches produce one output row each.
            tmpStringBuilder.Append("LEFT JOIN C_ArtikelAbgleichProvision As " & prefix & " On " & tmpSourceIdField & " = " & prefix & ".ArtAbglProv_ArtIdKey And " & prefix & ".LoeschDat Is NULL ")
            tmpStringBuilder.Append(getSqlBlockJoinString(prefix, tmpSourceIdField, getSaveInfo))
            Return tmpStringBuilder.ToString
        End Function
        ''' <summary>
        ''' No nested block joins off this table, so with getSaveInfo False the result is an empty
        ''' string. With True, it holds only the two A_Haupt joins for the Neu and Ae aliases.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(prefix As String, tmpSourceIdField As String, getSaveInfo As Boolean) As String
            Dim tmpStringBuilder As New Text.StringBuilder


            tmpStringBuilder.Append(If(getSaveInfo = True, "LEFT JOIN A_Haupt As " & prefix & "Neu On " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey And " & prefix & "Neu.LoeschDat Is NULL " &
                                                            "LEFT JOIN A_Haupt As " & prefix & "Ae On " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey And " & prefix & "Ae.LoeschDat Is NULL ", ""))

            Return tmpStringBuilder.ToString
        End Function
        ''' <summary>
        ''' These give the table and key column that the join above uses. They are instance
        ''' properties, unlike the Shared builders.
        ''' </summary>
        Public ReadOnly Property dbTableName = "C_ArtikelAbgleichProvision"
        Public ReadOnly Property dbPrimaryFieldName = "ArtAbglProv_IdKey"
    End Class


    ''' <summary>
    ''' Represents one C_HauptLieferantSubRabatt record tied to a main record through
    ''' HptLfSubRab_HptIdKey. It carries a linked note, a price category, a scale type and an array
    ''' of value-scale objects. The SQL selects a single Wert plus ten numbered Ab and Wert pairs.
    ''' </summary>
    Public Class clsMainDistributorSubAllowance
        Implements ICloneable

        Public IdKey As Long = -1
        Public MainIdKey As Long = -1
        ''' <summary>
        ''' The note and price category start as new instances. Clone calls Clone on both without a
        ''' Nothing check, so neither may be set to Nothing before cloning.
        ''' </summary>
        Public clsDocumentNote As New clsDocumentNote
        Public clsPriceCategory As New clsPriceCategory

        ''' <summary>
        ''' Starts at enumScaleType.None, and Clone copies it as a plain value.
        ''' </summary>
        Public ScaleType As enumScaleType = enumScaleType.None
        Public clsValueScaleScale() As clsValueScaleScale


        Public clsSaveInfo As clsSaveInfo

        Public Sub New()
            ' As in the balance provision, upper bound 10 means 11 value-scale slots. Each slot
            ' receives its own new instance, so the slots share no object.
            ReDim clsValueScaleScale(10)
            For i As Short = 0 To clsValueScaleScale.Length - 1
                clsValueScaleScale(i) = New clsValueScaleScale
            Next
        End Sub
        ''' <summary>
        ''' Clones the note and price category, copies the scale array through CloneList, and copies
        ''' save info only when present. IdKey and MainIdKey are copied unchanged.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpClone As New clsMainDistributorSubAllowance
            tmpClone.IdKey = IdKey
            tmpClone.MainIdKey = MainIdKey

            tmpClone.clsDocumentNote = clsDocumentNote.Clone
            tmpClone.clsPriceCategory = clsPriceCategory.Clone

            tmpClone.ScaleType = ScaleType
            tmpClone.clsValueScaleScale = If(clsValueScaleScale IsNot Nothing, CloneList(Of clsValueScaleScale)(clsValueScaleScale).ToArray, Nothing)
            tmpClone.clsSaveInfo = If(clsSaveInfo IsNot Nothing, clsSaveInfo.Clone, Nothing)
            Return tmpClone
        End Function
        ''' <summary>
        ''' Emits 36 entries. The first six are the key, the main key, PreisKategorie, MrkIdKey,
        ''' Staffelung and Wert. Then come Staffel{n}Ab, Staffel{n}Wert and AbOk{n} for n from 1 to
        ''' 10. With prefix Sub, level 3 starts with "Sub.HptLfSubRab_Staffel3Ab As
        ''' [Sub.HptLfSubRab_Staffel3Ab], ".
        ''' </summary>
        Public Shared Function getSqlFieldsString(prefix As String) As String
            Dim tmpStringBuilder As New Text.StringBuilder


            tmpStringBuilder.Append(prefix & ".HptLfSubRab_IdKey As [" & prefix & ".HptLfSubRab_IdKey], ")
            tmpStringBuilder.Append(prefix & ".HptLfSubRab_HptIdKey As [" & prefix & ".HptLfSubRab_HptIdKey], ")
            tmpStringBuilder.Append(prefix & ".HptLfSubRab_PreisKategorie As [" & prefix & ".HptLfSubRab_PreisKategorie], ")
            tmpStringBuilder.Append(prefix & ".HptLfSubRab_MrkIdKey As [" & prefix & ".HptLfSubRab_MrkIdKey], ")
            tmpStringBuilder.Append(prefix & ".HptLfSubRab_Staffelung As [" & prefix & ".HptLfSubRab_Staffelung], ")
            tmpStringBuilder.Append(prefix & ".HptLfSubRab_Wert As [" & prefix & ".HptLfSubRab_Wert], ")
            tmpStringBuilder.Append(prefix & ".HptLfSubRab_Staffel1Ab As [" & prefix & ".HptLfSubRab_Staffel1Ab], ")
            tmpStringBuilder.Append(prefix & ".HptLfSubRab_Staffel1Wert As [" & prefix & ".HptLfSubRab_Staffel1Wert], ")
            tmpStringBuilder.Append(prefix & ".HptLfSubRab_AbOk1 As [" & prefix & ".HptLfSubRab_AbOk1], ")
            tmpStringBuilder.Append(prefix & ".HptLfSubRab_Staffel2Ab As [" & prefix & ".HptLfSubRab_Staffel2Ab], ")
            tmpStringBuilder.Append(prefix & ".HptLfSubRab_Staffel2Wert As [" & prefix & ".HptLfSubRab_Staffel2Wert], ")
            tmpStringBuilder.Append(prefix & ".HptLfSubRab_AbOk2 As [" & prefix & ".HptLfSubRab_AbOk2], ")
            tmpStringBuilder.Append(prefix & ".HptLfSubRab_Staffel3Ab As [" & prefix & ".HptLfSubRab_Staffel3Ab], ")
            tmpStringBuilder.Append(prefix & ".HptLfSubRab_Staffel3Wert As [" & prefix & ".HptLfSubRab_Staffel3Wert], ")
            tmpStringBuilder.Append(prefix & ".HptLfSubRab_AbOk3 As [" & prefix & ".HptLfSubRab_AbOk3], ")
            tmpStringBuilder.Append(prefix & ".HptLfSubRab_Staffel4Ab As [" & prefix & ".HptLfSubRab_Staffel4Ab], ")
            tmpStringBuilder.Append(prefix & ".HptLfSubRab_Staffel4Wert As [" & prefix & ".HptLfSubRab_Staffel4Wert], ")
            tmpStringBuilder.Append(prefix & ".HptLfSubRab_AbOk4 As [" & prefix & ".HptLfSubRab_AbOk4], ")
            tmpStringBuilder.Append(prefix & ".HptLfSubRab_Staffel5Ab As [" & prefix & ".HptLfSubRab_Staffel5Ab], ")
            tmpStringBuilder.Append(prefix & ".HptLfSubRab_Staffel5Wert As [" & prefix & ".HptLfSubRab_Staffel5Wert], ")
            tmpStringBuilder.Append(prefix & ".HptLfSubRab_AbOk5 As [" & prefix & ".HptLfSubRab_AbOk5], ")
            tmpStringBuilder.Append(prefix & ".HptLfSubRab_Staffel6Ab As [" & prefix & ".HptLfSubRab_Staffel6Ab], ")
            tmpStringBuilder.Append(prefix & ".HptLfSubRab_Staffel6Wert As [" & prefix & ".HptLfSubRab_Staffel6Wert], ")
            tmpStringBuilder.Append(prefix & ".HptLfSubRab_AbOk6 As [" & prefix & ".HptLfSubRab_AbOk6], ")
            tmpStringBuilder.Append(prefix & ".HptLfSubRab_Staffel7Ab As [" & prefix & ".HptLfSubRab_Staffel7Ab], ")
            tmpStringBuilder.Append(prefix & ".HptLfSubRab_Staffel7Wert As [" & prefix & ".HptLfSubRab_Staffel7Wert], ")
            tmpStringBuilder.Append(prefix & ".HptLfSubRab_AbOk7 As [" & prefix & ".HptLfSubRab_AbOk7], ")
            tmpStringBuilder.Append(prefix & ".HptLfSubRab_Staffel8Ab As [" & prefix & ".HptLfSubRab_Staffel8Ab], ")
            tmpStringBuilder.Append(prefix & ".HptLfSubRab_Staffel8Wert As [" & prefix & ".HptLfSubRab_Staffel8Wert], ")
            tmpStringBuilder.Append(prefix & ".HptLfSubRab_AbOk8 As [" & prefix & ".HptLfSubRab_AbOk8], ")
            tmpStringBuilder.Append(prefix & ".HptLfSubRab_Staffel9Ab As [" & prefix & ".HptLfSubRab_Staffel9Ab], ")
            tmpStringBuilder.Append(prefix & ".HptLfSubRab_Staffel9Wert As [" & prefix & ".HptLfSubRab_Staffel9Wert], ")
            tmpStringBuilder.Append(prefix & ".HptLfSubRab_AbOk9 As [" & prefix & ".HptLfSubRab_AbOk9], ")
            tmpStringBuilder.Append(prefix & ".HptLfSubRab_Staffel10Ab As [" & prefix & ".HptLfSubRab_Staffel10Ab], ")
            tmpStringBuilder.Append(prefix & ".HptLfSubRab_Staffel10Wert As [" & prefix & ".HptLfSubRab_Staffel10Wert], ")
            tmpStringBuilder.Append(prefix & ".HptLfSubRab_AbOk10 As [" & prefix & ".HptLfSubRab_AbOk10], ")

            Return tmpStringBuilder.ToString
        End Function
        ''' <summary>
        ''' The note columns come from the fixed alias Mrk, the same alias getSqlBlockJoinString
        ''' gives the note join, so they do not follow prefix. Their own save-info part is always
        ''' off.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(prefix As String, getSaveInfo As Boolean) As String
            Dim tmpStringBuilder As New Text.StringBuilder

            tmpStringBuilder.Append(getSqlFieldsString(prefix))
            tmpStringBuilder.Append(clsDocumentNote.getSqlBlockFieldsString("Mrk", False))
            tmpStringBuilder.Append(If(getSaveInfo = True, clsSaveInfo.getSqlFieldsString(prefix), ""))

            Return tmpStringBuilder.ToString
        End Function
        ''' <summary>
        ''' Joins C_HauptLieferantSubRabatt under prefix on the caller's source column =
        ''' prefix.HptLfSubRab_HptIdKey, filtering LoeschDat inside ON. It then appends the note
        ''' join and the optional user joins.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(prefix As String, tmpSourceIdField As String, getCostCentre As Boolean, getCustomsTariffNumber As Boolean, getSalesTax As Boolean, getQuantityUnit As Boolean, getProducer As Boolean, getProducerState As Boolean, getSaveInfo As Boolean) As String
            Dim tmpStringBuilder As New Text.StringBuilder

            tmpStringBuilder.Append("LEFT JOIN C_HauptLieferantSubRabatt As " & prefix & " On " & tmpSourceIdField & " = " & prefix & ".HptLfSubRab_HptIdKey And " & prefix & ".LoeschDat Is NULL ")
            tmpStringBuilder.Append(getSqlBlockJoinString(prefix, getSaveInfo))
            Return tmpStringBuilder.ToString
        End Function
        ''' <summary>
        ''' Hangs the note join off prefix.HptLfSubRab_MrkIdKey under alias Mrk, before the optional
        ''' user joins. Because Mrk is fixed rather than derived from prefix, no other block in the
        ''' same query may also use Mrk.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(prefix As String, getSaveInfo As Boolean) As String
            Dim tmpStringBuilder As New Text.StringBuilder
            tmpStringBuilder.Append(clsDocumentNote.getSqlBlockCompleteJoinString("Mrk", prefix & ".HptLfSubRab_MrkIdKey", False))

            ' Both A_Haupt joins are LEFT JOINs, so a record whose NeuHptUserIdKey or
            ' AeHptUserIdKey finds no live A_Haupt row is kept, with NULL user columns.
            tmpStringBuilder.Append(If(getSaveInfo = True, "LEFT JOIN A_Haupt As " & prefix & "Neu On " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey And " & prefix & "Neu.LoeschDat Is NULL " &
                                                            "LEFT JOIN A_Haupt As " & prefix & "Ae On " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey And " & prefix & "Ae.LoeschDat Is NULL ", ""))

            Return tmpStringBuilder.ToString
        End Function
        ''' <summary>
        ''' This names the table that getSqlBlockCompleteJoinString joins. It is readable only
        ''' through an instance.
        ''' </summary>
        Public ReadOnly Property dbTableName = "C_HauptLieferantSubRabatt"

        Public ReadOnly Property dbPrimaryFieldName = "HptLfSubRab_IdKey"
    End Class


    ''' <summary>
    ''' Mirrors the sub-allowance class against C_HauptLieferantSubProvision, with HptLfSubProv
    ''' column names in place of HptLfSubRab. Changes to the scale layout usually apply to both
    ''' classes.
    ''' </summary>
    Public Class clsMainDistributorSubProvision
        Implements ICloneable

        Public IdKey As Long = -1
        Public MainIdKey As Long = -1
        ''' <summary>
        ''' Like the allowance class, Clone calls Clone on these two without checking for Nothing,
        ''' so they must stay assigned.
        ''' </summary>
        Public clsDocumentNote As New clsDocumentNote
        Public clsPriceCategory As New clsPriceCategory

        Public ScaleType As enumScaleType = enumScaleType.None
        Public clsValueScaleScale() As clsValueScaleScale

        Public clsSaveInfo As clsSaveInfo


        ''' <summary>
        ''' This fills 11 slots, indices 0 to 10, each with a distinct new value-scale object.
        ''' </summary>
        Public Sub New()
            ReDim clsValueScaleScale(10)
            For i As Short = 0 To clsValueScaleScale.Length - 1
                clsValueScaleScale(i) = New clsValueScaleScale
            Next
        End Sub
        ''' <summary>
        ''' Copies keys and ScaleType as values and clones the nested objects. A Nothing scale array
        ''' or save info stays Nothing in the copy.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpClone As New clsMainDistributorSubProvision
            tmpClone.IdKey = IdKey
            tmpClone.MainIdKey = MainIdKey

            tmpClone.clsDocumentNote = clsDocumentNote.Clone
            tmpClone.clsPriceCategory = clsPriceCategory.Clone

            tmpClone.ScaleType = ScaleType
            tmpClone.clsValueScaleScale = If(clsValueScaleScale IsNot Nothing, CloneList(Of clsValueScaleScale)(clsValueScaleScale).ToArray, Nothing)
            tmpClone.clsSaveInfo = If(clsSaveInfo IsNot Nothing, clsSaveInfo.Clone, Nothing)
            Return tmpClone
        End Function
        ''' <summary>
        ''' Emits the same 36-entry layout as the allowance class, using the HptLfSubProv_ columns.
        ''' SQL keywords are not case-sensitive, so the switch from As to AS part-way through makes
        ''' no difference to the query.
        ''' </summary>
        Public Shared Function getSqlFieldsString(prefix As String) As String
            Dim tmpStringBuilder As New Text.StringBuilder


            tmpStringBuilder.Append(prefix & ".HptLfSubProv_IdKey As [" & prefix & ".HptLfSubProv_IdKey], ")
            tmpStringBuilder.Append(prefix & ".HptLfSubProv_HptIdKey As [" & prefix & ".HptLfSubProv_HptIdKey], ")
            tmpStringBuilder.Append(prefix & ".HptLfSubProv_PreisKategorie As [" & prefix & ".HptLfSubProv_PreisKategorie], ")
            tmpStringBuilder.Append(prefix & ".HptLfSubProv_MrkIdKey As [" & prefix & ".HptLfSubProv_MrkIdKey], ")
            tmpStringBuilder.Append(prefix & ".HptLfSubProv_Staffelung As [" & prefix & ".HptLfSubProv_Staffelung], ")
            tmpStringBuilder.Append(prefix & ".HptLfSubProv_Wert As [" & prefix & ".HptLfSubProv_Wert], ")
            tmpStringBuilder.Append(prefix & ".HptLfSubProv_Staffel1Ab As [" & prefix & ".HptLfSubProv_Staffel1Ab], ")
            tmpStringBuilder.Append(prefix & ".HptLfSubProv_Staffel1Wert As [" & prefix & ".HptLfSubProv_Staffel1Wert], ")
            tmpStringBuilder.Append(prefix & ".HptLfSubProv_AbOk1 As [" & prefix & ".HptLfSubProv_AbOk1], ")
            tmpStringBuilder.Append(prefix & ".HptLfSubProv_Staffel2Ab As [" & prefix & ".HptLfSubProv_Staffel2Ab], ")
            tmpStringBuilder.Append(prefix & ".HptLfSubProv_Staffel2Wert As [" & prefix & ".HptLfSubProv_Staffel2Wert], ")
            tmpStringBuilder.Append(prefix & ".HptLfSubProv_AbOk2 As [" & prefix & ".HptLfSubProv_AbOk2], ")
            tmpStringBuilder.Append(prefix & ".HptLfSubProv_Staffel3Ab As [" & prefix & ".HptLfSubProv_Staffel3Ab], ")
            tmpStringBuilder.Append(prefix & ".HptLfSubProv_Staffel3Wert As [" & prefix & ".HptLfSubProv_Staffel3Wert], ")
            tmpStringBuilder.Append(prefix & ".HptLfSubProv_AbOk3 As [" & prefix & ".HptLfSubProv_AbOk3], ")
            tmpStringBuilder.Append(prefix & ".HptLfSubProv_Staffel4Ab As [" & prefix & ".HptLfSubProv_Staffel4Ab], ")
            tmpStringBuilder.Append(prefix & ".HptLfSubProv_Staffel4Wert As [" & prefix & ".HptLfSubProv_Staffel4Wert], ")
            tmpStringBuilder.Append(prefix & ".HptLfSubProv_AbOk4 As [" & prefix & ".HptLfSubProv_AbOk4], ")
            tmpStringBuilder.Append(prefix & ".HptLfSubProv_Staffel5Ab As [" & prefix & ".HptLfSubProv_Staffel5Ab], ")
            tmpStringBuilder.Append(prefix & ".HptLfSubProv_Staffel5Wert As [" & prefix & ".HptLfSubProv_Staffel5Wert], ")
            tmpStringBuilder.Append(prefix & ".HptLfSubProv_AbOk5 As [" & prefix & ".HptLfSubProv_AbOk5], ")
            tmpStringBuilder.Append(prefix & ".HptLfSubProv_Staffel6Ab As [" & prefix & ".HptLfSubProv_Staffel6Ab], ")
            tmpStringBuilder.Append(prefix & ".HptLfSubProv_Staffel6Wert As [" & prefix & ".HptLfSubProv_Staffel6Wert], ")
            tmpStringBuilder.Append(prefix & ".HptLfSubProv_AbOk6 AS [" & prefix & ".HptLfSubProv_AbOk6], ")
            tmpStringBuilder.Append(prefix & ".HptLfSubProv_Staffel7Ab AS [" & prefix & ".HptLfSubProv_Staffel7Ab], ")
            tmpStringBuilder.Append(prefix & ".HptLfSubProv_Staffel7Wert AS [" & prefix & ".HptLfSubProv_Staffel7Wert], ")
            tmpStringBuilder.Append(prefix & ".HptLfSubProv_AbOk7 AS [" & prefix & ".HptLfSubProv_AbOk7], ")
            tmpStringBuilder.Append(prefix & ".HptLfSubProv_Staffel8Ab AS [" & prefix & ".HptLfSubProv_Staffel8Ab], ")
            tmpStringBuilder.Append(prefix & ".HptLfSubProv_Staffel8Wert AS [" & prefix & ".HptLfSubProv_Staffel8Wert], ")
            tmpStringBuilder.Append(prefix & ".HptLfSubProv_AbOk8 AS [" & prefix & ".HptLfSubProv_AbOk8], ")
            tmpStringBuilder.Append(prefix & ".HptLfSubProv_Staffel9Ab AS [" & prefix & ".HptLfSubProv_Staffel9Ab], ")
            tmpStringBuilder.Append(prefix & ".HptLfSubProv_Staffel9Wert AS [" & prefix & ".HptLfSubProv_Staffel9Wert], ")
            tmpStringBuilder.Append(prefix & ".HptLfSubProv_AbOk9 AS [" & prefix & ".HptLfSubProv_AbOk9], ")
            tmpStringBuilder.Append(prefix & ".HptLfSubProv_Staffel10Ab AS [" & prefix & ".HptLfSubProv_Staffel10Ab], ")
            tmpStringBuilder.Append(prefix & ".HptLfSubProv_Staffel10Wert AS [" & prefix & ".HptLfSubProv_Staffel10Wert], ")
            tmpStringBuilder.Append(prefix & ".HptLfSubProv_AbOk10 AS [" & prefix & ".HptLfSubProv_AbOk10], ")

            Return tmpStringBuilder.ToString
        End Function
        ''' <summary>
        ''' Combines this record's columns, the note columns under the fixed alias Mrk, and the
        ''' save-info columns under prefix when getSaveInfo is True.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(prefix As String, getSaveInfo As Boolean) As String
            Dim tmpStringBuilder As New Text.StringBuilder

            tmpStringBuilder.Append(getSqlFieldsString(prefix))
            tmpStringBuilder.Append(clsDocumentNote.getSqlBlockFieldsString("Mrk", False))
            tmpStringBuilder.Append(If(getSaveInfo = True, clsSaveInfo.getSqlFieldsString(prefix), ""))

            Return tmpStringBuilder.ToString
        End Function
        ''' <summary>
        ''' Joins C_HauptLieferantSubProvision under prefix on the caller's source column =
        ''' prefix.HptLfSubProv_HptIdKey. It keeps the source row when no record with LoeschDat
        ''' unset matches.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(prefix As String, tmpSourceIdField As String, getCostCentre As Boolean, getCustomsTariffNumber As Boolean, getSalesTax As Boolean, getQuantityUnit As Boolean, getProducer As Boolean, getProducerState As Boolean, getSaveInfo As Boolean) As String
            Dim tmpStringBuilder As New Text.StringBuilder

            tmpStringBuilder.Append("LEFT JOIN C_HauptLieferantSubProvision AS " & prefix & " ON " & tmpSourceIdField & " = " & prefix & ".HptLfSubProv_HptIdKey AND " & prefix & ".LoeschDat IS NULL ")
            tmpStringBuilder.Append(getSqlBlockJoinString(prefix, getSaveInfo))
            Return tmpStringBuilder.ToString
        End Function
        ''' <summary>
        ''' Joins the note on prefix.HptLfSubProv_MrkIdKey under alias Mrk, so this block cannot
        ''' share a query with another block that also uses Mrk. The A_Haupt joins follow only when
        ''' getSaveInfo is True.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(prefix As String, getSaveInfo As Boolean) As String
            Dim tmpStringBuilder As New Text.StringBuilder

            tmpStringBuilder.Append(clsDocumentNote.getSqlBlockCompleteJoinString("Mrk", prefix & ".HptLfSubProv_MrkIdKey", False))

            tmpStringBuilder.Append(If(getSaveInfo = True, "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL " &
                                                            "LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ", ""))

            Return tmpStringBuilder.ToString
        End Function
        ''' <summary>
        ''' This holds the table and key column names used by the join above. It is an instance
        ''' property, not Shared.
        ''' </summary>
        Public ReadOnly Property dbTableName = "C_HauptLieferantSubProvision"
        Public ReadOnly Property dbPrimaryFieldName = "HptLfSubProv_IdKey"

    End Class

    Partial Public Class clsMainAgentSubProvision
        Implements ICloneable

        ''' <summary>
        ''' id aus c_hauptvertreter
        ''' </summary>
        Public IdKey As Long = -1
        ''' <summary>
        ''' Starts at -1, like IdKey, and Clone copies it unchanged.
        ''' </summary>
        Public MainIdKey As Long = -1


        ''' <summary>
        ''' All three nested objects start as new instances, and Clone calls Clone on each without a
        ''' Nothing check. None of them may be Nothing when Clone runs.
        ''' </summary>
        Public clsMain_Distributor As New clsMain
        Public clsDocumentNote As New clsDocumentNote
        Public clsPriceCategory As New clsPriceCategory


        ''' <summary>
        ''' A Decimal starting at 0 and copied by value in Clone.
        ''' </summary>
        Public Provision As Decimal = 0



        ''' <summary>
        ''' This field has no initializer, so it is Nothing until assigned. It is the only reference
        ''' field that Clone checks.
        ''' </summary>
        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Creates the copy through New, whose field initializers build fresh nested objects. These
        ''' are then replaced by clones of this object's distributor, note and price category, and
        ''' save info is copied only when present.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpClone As New clsMainAgentSubProvision
            tmpClone.IdKey = IdKey
            tmpClone.MainIdKey = MainIdKey
            tmpClone.clsMain_Distributor = clsMain_Distributor.Clone
            tmpClone.clsDocumentNote = clsDocumentNote.Clone
            tmpClone.clsPriceCategory = clsPriceCategory.Clone
            tmpClone.Provision = Provision

            ' The test is written the other way round from the other classes, but it gives the
            ' same result: Nothing stays Nothing, and anything else is cloned.
            tmpClone.clsSaveInfo = If(clsSaveInfo Is Nothing, Nothing, clsSaveInfo.Clone)
            Return tmpClone
        End Function
        ''' <summary>
        ''' Emits six entries: the key, the main key, HptVtSubProv_HptIdKey_Lf, PreisKategorie,
        ''' MrkIdKey and Wert. Each is aliased with its prefixed name and ends in a comma and space.
        ''' </summary>
        Public Shared Function getSqlFieldsString(prefix As String) As String
            Dim tmpStringBuilder As New Text.StringBuilder


            tmpStringBuilder.Append(prefix & ".HptVtSubProv_IdKey AS [" & prefix & ".HptVtSubProv_IdKey], ")
            tmpStringBuilder.Append(prefix & ".HptVtSubProv_HptIdKey AS [" & prefix & ".HptVtSubProv_HptIdKey], ")
            tmpStringBuilder.Append(prefix & ".HptVtSubProv_HptIdKey_Lf AS [" & prefix & ".HptVtSubProv_HptIdKey_Lf], ")
            tmpStringBuilder.Append(prefix & ".HptVtSubProv_PreisKategorie AS [" & prefix & ".HptVtSubProv_PreisKategorie], ")
            tmpStringBuilder.Append(prefix & ".HptVtSubProv_MrkIdKey AS [" & prefix & ".HptVtSubProv_MrkIdKey], ")
            tmpStringBuilder.Append(prefix & ".HptVtSubProv_Wert AS [" & prefix & ".HptVtSubProv_Wert], ")
            Return tmpStringBuilder.ToString
        End Function
        ''' <summary>
        ''' Appends this record's columns, then the main-record columns under alias HptLf, then the
        ''' note columns under alias Mrk, then the optional save info. The query these columns go
        ''' into must define both the HptLf and Mrk aliases.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(prefix As String, getSaveInfo As Boolean) As String
            Dim tmpStringBuilder As New Text.StringBuilder

            tmpStringBuilder.Append(getSqlFieldsString(prefix))
            ' The main block is requested with enumAddressIdentifier.None and every flag False.
            ' Its column set therefore depends only on the fixed alias HptLf.
            tmpStringBuilder.Append(clsMain.getSqlBlockFieldsString("HptLf", enumAddressIdentifier.None, False, False, False, False, False, False, False))
            tmpStringBuilder.Append(clsDocumentNote.getSqlBlockFieldsString("Mrk", False))
            tmpStringBuilder.Append(If(getSaveInfo = True, clsSaveInfo.getSqlFieldsString(prefix), ""))

            Return tmpStringBuilder.ToString
        End Function
    End Class
End Class
