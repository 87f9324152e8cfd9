' Describes database rows as plain data classes nested in CSStructure, and builds the SQL text
' that selects and joins them. Each record class holds its table and key column names, starts a
' new object with IdKey -1, and copies itself through Clone. Clone deep-copies nested save info,
' state and date objects but shares strings and byte arrays. For the category classes,
' getSqlBlockFieldsString produces the column list and getSqlBlockCompleteJoinString the matching
' LEFT JOIN chain. Both derive every table alias from one prefix, so a caller must pass the same
' prefix to both for the column names to resolve. clsMailTypeSearch is a separate group of Boolean
' flags with a combined check.
Option Explicit On
Imports System.Text

Partial Public Class CSStructure
    Partial Public Class clsVariant
        Implements ICloneable

        ''' <summary>
        ''' Appends the joins that hang off a variant row already aliased as prefix; it does not
        ''' join the B_Variante table itself. The variant type is joined under the alias prefix
        ''' &amp; "VariSatz" through the Vari_VariSatzIdKey column, and its own save info is not
        ''' requested (False). With prefix "v" the type alias becomes "vVariSatz".
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(prefix As String, getSaveInfo As Boolean) As String
            Dim stb = New StringBuilder()
            stb.Append(CSStructure.clsVariantType.getSqlBlockCompleteJoinString(prefix & "VariSatz", prefix & ".Vari_VariSatzIdKey", False))

            ' When save info is wanted, A_Haupt is joined twice: as prefix & "Neu" on
            ' NeuHptUserIdKey and as prefix & "Ae" on AeHptUserIdKey, each limited to rows whose
            ' LoeschDat is NULL. The LoeschDat test sits in the ON clause, so a missing or deleted
            ' user gives NULL columns rather than dropping the variant row. The text ends with a
            ' space so that a further fragment can follow directly.
            stb.Append(If(getSaveInfo, "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ", ""))

            Return stb.ToString()
        End Function

        ''' <summary>
        ''' Declared without an As clause, so the name comes back typed as Object; callers that need
        ''' a String must convert it.
        ''' </summary>
        Public ReadOnly Property dbTableName()
            Get
                Return "B_Variante"
            End Get
        End Property
        Public ReadOnly Property dbPrimaryFieldName()
            Get
                Return "Vari_IdKey"
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Google shopping category row, tied to a state record through the GoogleShopKat_LndIdKey
    ''' column.
    ''' </summary>
    Public Class clsGoogleShopCategory
        Implements ICloneable

        ''' <summary>
        ''' -1 marks an object that has no database row yet; the constructor sets it.
        ''' </summary>
        Public IdKey As Long
        Public clsState As clsState
        Public Category As String
        ''' <summary>
        ''' Left Nothing by the constructor; Clone keeps it Nothing rather than creating one.
        ''' </summary>
        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Starts as an unsaved record: IdKey -1, a new empty state object and an empty category
        ''' name.
        ''' </summary>
        Public Sub New()
            Me.IdKey = -1

            Me.clsState = New clsState()
            Me.Category = ""
        End Sub

        ''' <summary>
        ''' Copies the value fields directly and clones the state and save info objects, so edits to
        ''' the copy do not reach the original. clsState is cloned without a Nothing check, so it
        ''' depends on the constructor having filled it.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpData As New clsGoogleShopCategory()
            tmpData.IdKey = Me.IdKey
            tmpData.clsState = CType(Me.clsState.Clone(), CSStructure.clsState)
            tmpData.Category = Me.Category
            tmpData.clsSaveInfo = If(Me.clsSaveInfo Is Nothing, Nothing, CType(Me.clsSaveInfo.Clone(), CSStructure.clsSaveInfo))

            Return tmpData
        End Function

        ''' <summary>
        ''' Every entry ends with ", ", including the last, so the caller must follow it with more
        ''' columns or trim the trailing comma. Each alias repeats the prefix in brackets: with
        ''' prefix "gk" the first entry reads gk.GoogleShopKat_IdKey AS [gk.GoogleShopKat_IdKey],
        ''' which keeps columns distinct when several tables in one result set share column names.
        ''' </summary>
        Public Shared Function getSqlFieldsString(prefix As String) As String
            Dim stb As New System.Text.StringBuilder()

            stb.Append(prefix & ".GoogleShopKat_IdKey AS [" & prefix & ".GoogleShopKat_IdKey], ")
            stb.Append(prefix & ".GoogleShopKat_LndIdKey AS [" & prefix & ".GoogleShopKat_LndIdKey], ")
            stb.Append(prefix & ".GoogleShopKat_Kategorie AS [" & prefix & ".GoogleShopKat_Kategorie], ")

            Return stb.ToString()
        End Function

        ''' <summary>
        ''' Combines the category columns, the state columns and, optionally, the save info columns
        ''' into one select list for the block.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(prefix As String, getSaveInfo As Boolean) As String
            Dim stb As New System.Text.StringBuilder()

            ' The state columns use prefix & "Lnd", the same alias that getSqlBlockJoinString
            ' gives the state join. Changing one suffix without the other leaves the select
            ' pointing at an alias that does not exist.
            stb.Append(CSStructure.clsGoogleShopCategory.getSqlFieldsString(prefix))
            stb.Append(CSStructure.clsState.getSqlFieldsString(prefix & "Lnd"))
            ' Save info columns are read under the block's own prefix, matching the A_Haupt joins
            ' that the join builder adds for the same flag; pass the same getSaveInfo value to
            ' both calls.
            stb.Append(If(getSaveInfo, CSStructure.clsSaveInfo.getSqlFieldsString(prefix), ""))

            Return stb.ToString()
        End Function

        ''' <summary>
        ''' Joins the category table itself under alias prefix, matched on tmpSourceIdField, which
        ''' must be a qualified column of a table already in the statement, then appends the
        ''' dependent joins. With prefix "gk" and source "a.KatId" the result is LEFT JOIN
        ''' B_GoogleShoppingKategorie AS gk ON a.KatId = gk.GoogleShopKat_IdKey AND gk.LoeschDat IS
        ''' NULL, followed by the state join aliased gkLnd.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(prefix As String, tmpSourceIdField As String, getSaveInfo As Boolean) As String
            Dim stb As New System.Text.StringBuilder()

            ' A LEFT JOIN with the LoeschDat test inside the ON clause keeps the source row even
            ' when its category is missing or deleted; the category columns then come back NULL.
            stb.Append("LEFT JOIN B_GoogleShoppingKategorie AS " & prefix & " ON " & tmpSourceIdField & " = " & prefix & ".GoogleShopKat_IdKey AND " & prefix & ".LoeschDat IS NULL ")

            stb.Append(getSqlBlockJoinString(prefix, getSaveInfo))

            Return stb.ToString()
        End Function

        ''' <summary>
        ''' Can be used on its own when the category table is already joined as prefix; it adds only
        ''' the joins that depend on it.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(prefix As String, getSaveInfo As Boolean) As String
            Dim stb As New System.Text.StringBuilder()

            ' The nested state join is requested with False, so the state's own save info joins
            ' are not added.
            stb.Append(CSStructure.clsState.getSqlBlockCompleteJoinString(prefix & "Lnd", prefix & ".GoogleShopKat_LndIdKey", False))

            stb.Append(If(getSaveInfo, "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ", ""))

            Return stb.ToString()
        End Function

        Public ReadOnly Property dbTableName()
            Get
                Return "B_GoogleShoppingKategorie"
            End Get
        End Property
        Public ReadOnly Property dbPrimaryFieldName()
            Get
                Return "GoogleShopKat_IdKey"
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Link between an article, an optional variant and an eBay item id; only a column list builder
    ''' is provided for it.
    ''' </summary>
    Public Class clsArticleRefEbay
        Implements ICloneable

        ''' <summary>
        ''' No constructor sets this, so a new object starts with IdKey 0, not the -1 that the other
        ''' classes here use.
        ''' </summary>
        Public Property IdKey As Long
        Public Property ArtIdKey As Long
        ''' <summary>
        ''' Nullable, so it can hold no value; Clone copies the Nullable as a whole, so an empty one
        ''' stays empty.
        ''' </summary>
        Public Property VariIdKey As Nullable(Of Long)
        Public Property EbayArtID As String

        ''' <summary>
        ''' Every member is a value or an immutable string, so plain assignment gives a fully
        ''' independent copy.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpCloArtRefEbay As New clsArticleRefEbay()
            tmpCloArtRefEbay.IdKey = Me.IdKey
            tmpCloArtRefEbay.ArtIdKey = Me.ArtIdKey
            tmpCloArtRefEbay.VariIdKey = Me.VariIdKey
            tmpCloArtRefEbay.EbayArtID = Me.EbayArtID

            Return tmpCloArtRefEbay
        End Function

        ''' <summary>
        ''' Builds only the column list; this class has no join builder. As in the other builders,
        ''' every entry, the last included, ends with ", ".
        ''' </summary>
        Public Shared Function getSqlFieldsString(ByVal prefix As String) As String
            Dim stb As System.Text.StringBuilder

            stb = New System.Text.StringBuilder()

            stb.Append(prefix & ".ArtRefEbay_IdKey AS [" & prefix & ".ArtRefEbay_IdKey], ")
            stb.Append(prefix & ".ArtRefEbay_ArtIdKey AS [" & prefix & ".ArtRefEbay_ArtIdKey], ")
            stb.Append(prefix & ".ArtRefEbay_ArtSubVariIdKey AS [" & prefix & ".ArtRefEbay_ArtSubVariIdKey], ")
            stb.Append(prefix & ".ArtRefEbay_EbayItemID AS [" & prefix & ".ArtRefEbay_EbayItemID], ")

            Return stb.ToString()
        End Function

        ''' <summary>
        ''' Unlike the instance properties elsewhere, these are Shared and typed String. Because
        ''' they have setters, any assignment changes them for every user of the class.
        ''' </summary>
        Public Shared Property dbTableName() As String
        Public Shared Property dbPrimaryFieldName() As String

        ''' <summary>
        ''' The shared constructor runs once, before the class is first used, so both names are set
        ''' before any read.
        ''' </summary>
        Shared Sub New()
            dbTableName = "D_ArtikelRefEbay"
            dbPrimaryFieldName = "ArtRefEbay_IdKey"
        End Sub
    End Class

    ''' <summary>
    ''' eBay category row with its own id and parent id, joined without a state record.
    ''' </summary>
    Public Class clsEbayCategory
        Implements ICloneable

        Public IdKey As Long
        ''' <summary>
        ''' EbayId and ParentId start at -1 along with IdKey.
        ''' </summary>
        Public EbayId As Long
        Public ParentId As Long
        Public Category As String
        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Fills only the ids and the name; save info stays Nothing until it is assigned.
        ''' </summary>
        Public Sub New()
            Me.IdKey = -1
            Me.EbayId = -1
            Me.ParentId = -1
            Me.Category = ""
        End Sub

        ''' <summary>
        ''' There is no nested state here, so save info is the only member that needs a deep copy.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpData As New clsEbayCategory()
            tmpData.IdKey = Me.IdKey
            tmpData.EbayId = Me.EbayId
            tmpData.ParentId = Me.ParentId
            tmpData.Category = Me.Category
            tmpData.clsSaveInfo = If(Me.clsSaveInfo Is Nothing, Nothing, CType(Me.clsSaveInfo.Clone(), CSStructure.clsSaveInfo))

            Return tmpData
        End Function

        ''' <summary>
        ''' Four columns, each ending with ", ", with aliases bracketed under the prefix as in the
        ''' other field builders.
        ''' </summary>
        Public Shared Function getSqlFieldsString(prefix As String) As String
            Dim stb As New System.Text.StringBuilder()

            stb.Append(prefix & ".EbayKat_IdKey AS [" & prefix & ".EbayKat_IdKey], ")
            stb.Append(prefix & ".EbayKat_CategoryId AS [" & prefix & ".EbayKat_CategoryId], ")
            stb.Append(prefix & ".EbayKat_ParentId AS [" & prefix & ".EbayKat_ParentId], ")
            stb.Append(prefix & ".EbayKat_Kategorie AS [" & prefix & ".EbayKat_Kategorie], ")

            Return stb.ToString()
        End Function

        ''' <summary>
        ''' Unlike the Google and Ladenzeile categories, no state columns are added. The block is
        ''' the category columns plus, optionally, the save info columns under the same prefix.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(prefix As String, getSaveInfo As Boolean) As String
            Dim stb As New System.Text.StringBuilder()

            stb.Append(clsEbayCategory.getSqlFieldsString(prefix))
            stb.Append(If(getSaveInfo, CSStructure.clsSaveInfo.getSqlFieldsString(prefix), ""))

            Return stb.ToString()
        End Function

        ''' <summary>
        ''' Same pattern as the other category joins: the table under alias prefix on
        ''' tmpSourceIdField, limited to LoeschDat IS NULL inside the ON clause, followed by the
        ''' dependent joins.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(prefix As String, tmpSourceIdField As String, getSaveInfo As Boolean) As String
            Dim stb As New System.Text.StringBuilder()

            stb.Append("LEFT JOIN B_EbayKategorie AS " & prefix & " ON " & tmpSourceIdField & " = " & prefix & ".EbayKat_IdKey AND " & prefix & ".LoeschDat IS NULL ")

            stb.Append(getSqlBlockJoinString(prefix, getSaveInfo))

            Return stb.ToString()
        End Function

        ''' <summary>
        ''' With getSaveInfo False this returns an empty string, because the eBay category has no
        ''' state join.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(prefix As String, getSaveInfo As Boolean) As String
            Dim stb As New System.Text.StringBuilder()

            stb.Append(If(getSaveInfo, "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ", ""))

            Return stb.ToString()
        End Function

        Public ReadOnly Property dbTableName()
            Get
                Return "B_EbayKategorie"
            End Get
        End Property
        Public ReadOnly Property dbPrimaryFieldName()
            Get
                Return "EbayKat_IdKey"
            End Get
        End Property
    End Class


    ''' <summary>
    ''' Ladenzeile category row, shaped like the Google category: a state record, a name and
    ''' optional save info.
    ''' </summary>
    Public Class clsLadenzeileCategory
        Implements ICloneable

        Public IdKey As Long
        Public clsState As clsState
        Public Category As String
        Public clsSaveInfo As clsSaveInfo


        Public Sub New()
            Me.IdKey = -1

            Me.clsState = New clsState()
            Me.Category = ""
        End Sub

        ''' <summary>
        ''' clsState is cloned without a Nothing check, so it depends on the constructor having
        ''' created it; save info is cloned only when present.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpData As New clsLadenzeileCategory()
            tmpData.IdKey = Me.IdKey
            tmpData.clsState = CType(Me.clsState.Clone(), CSStructure.clsState)
            tmpData.Category = Me.Category
            tmpData.clsSaveInfo = If(Me.clsSaveInfo Is Nothing, Nothing, CType(Me.clsSaveInfo.Clone(), CSStructure.clsSaveInfo))

            Return tmpData
        End Function

        ''' <summary>
        ''' Three columns, including the state key LadZKat_LndIdKey that the state join matches on.
        ''' </summary>
        Public Shared Function getSqlFieldsString(ByVal prefix As String) As String
            Dim stb As System.Text.StringBuilder

            stb = New System.Text.StringBuilder()

            stb.Append(prefix & ".LadZKat_IdKey AS [" & prefix & ".LadZKat_IdKey], ")
            stb.Append(prefix & ".LadZKat_LndIdKey AS [" & prefix & ".LadZKat_LndIdKey], ")
            stb.Append(prefix & ".LadZKat_Kategorie AS [" & prefix & ".LadZKat_Kategorie], ")

            Return stb.ToString()
        End Function

        ''' <summary>
        ''' The test getSaveInfo = True below behaves the same as testing the Boolean directly.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(ByVal prefix As String, getSaveInfo As Boolean) As String
            Dim stb As System.Text.StringBuilder

            stb = New System.Text.StringBuilder()

            stb.Append(CSStructure.clsLadenzeileCategory.getSqlFieldsString(prefix))
            ' The suffix "Lnd" must stay equal to the alias used in getSqlBlockJoinString below,
            ' or the state columns refer to an unknown alias.
            stb.Append(CSStructure.clsState.getSqlFieldsString(prefix & "Lnd"))
            stb.Append(If(getSaveInfo = True, CSStructure.clsSaveInfo.getSqlFieldsString(prefix), ""))

            Return stb.ToString()
        End Function

        Public Shared Function getSqlBlockCompleteJoinString(prefix As String, tmpSourceIdField As String, getSaveInfo As Boolean) As String
            Dim stb As System.Text.StringBuilder

            stb = New System.Text.StringBuilder()

            ' With prefix "lz" and source column src this yields LEFT JOIN B_LadenzeileKategorie
            ' AS lz ON src = lz.LadZKat_IdKey AND lz.LoeschDat IS NULL, followed by the state join
            ' aliased lzLnd.
            stb.Append("LEFT JOIN B_LadenzeileKategorie AS " & prefix & " ON " & tmpSourceIdField & " = " & prefix & ".LadZKat_IdKey AND " & prefix & ".LoeschDat IS NULL ")

            stb.Append(getSqlBlockJoinString(prefix, getSaveInfo))

            Return stb.ToString()
        End Function

        Public Shared Function getSqlBlockJoinString(prefix As String, getSaveInfo As Boolean) As String
            Dim stb As System.Text.StringBuilder

            stb = New System.Text.StringBuilder()


            ' The state join matches on LadZKat_LndIdKey and requests no save info of its own.
            stb.Append(CSStructure.clsState.getSqlBlockCompleteJoinString(prefix & "Lnd", prefix & ".LadZKat_LndIdKey", False))

            ' The aliases prefix & "Neu" and prefix & "Ae" must be unique within the whole
            ' statement, so two blocks in one query need different prefixes.
            stb.Append(If(getSaveInfo = True, "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ", ""))

            Return stb.ToString()
        End Function
        Public ReadOnly Property dbTableName()
            Get
                Return "B_LadenzeileKategorie"
            End Get
        End Property
        Public ReadOnly Property dbPrimaryFieldName()
            Get
                Return "LadZKat_IdKey"
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Maintenance record with a match code and a status flag; it has no SQL builders.
    ''' </summary>
    Public Class clsSupport
        Implements ICloneable

        Public IdKey As Long
        Public MatchCode As String
        Public Status As Boolean
        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Status starts False and MatchCode empty; save info is left Nothing.
        ''' </summary>
        Public Sub New()
            Me.IdKey = -1

            Me.MatchCode = ""

            Me.Status = False
        End Sub

        ''' <summary>
        ''' Copies the three value fields and clones save info only when it is set.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpData As New clsSupport()
            tmpData.IdKey = Me.IdKey

            tmpData.MatchCode = Me.MatchCode

            tmpData.Status = Me.Status

            tmpData.clsSaveInfo = If(Me.clsSaveInfo Is Nothing, Nothing, CType(Me.clsSaveInfo.Clone(), CSStructure.clsSaveInfo))

            Return tmpData
        End Function

        Public ReadOnly Property dbTableName()
            Get
                Return "AAA_PflegeInformation"
            End Get
        End Property
        Public ReadOnly Property dbPrimaryFieldName()
            Get
                Return "Pflege_IdKey"
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Comment record with five short descriptions, a long text and an icon.
    ''' </summary>
    Public Class clsComment
        Implements ICloneable

        Public IdKey As Long
        Public MatchCode As String
        Public Description1 As String
        Public Description2 As String
        Public Description3 As String
        Public Description4 As String
        Public Description5 As String
        Public LongText As String
        ''' <summary>
        ''' Left Nothing by the constructor, unlike the strings, which start empty.
        ''' </summary>
        Public Icon As Byte()
        Public clsSaveInfo As clsSaveInfo

        Public Sub New()
            Me.IdKey = -1

            Me.MatchCode = ""
            Me.Description1 = ""
            Me.Description2 = ""
            Me.Description3 = ""
            Me.Description4 = ""
            Me.Description5 = ""
            Me.LongText = ""
        End Sub

        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpData As New clsComment()
            tmpData.IdKey = Me.IdKey
            tmpData.MatchCode = Me.MatchCode
            tmpData.Description1 = Me.Description1
            tmpData.Description2 = Me.Description2
            tmpData.Description3 = Me.Description3
            tmpData.Description4 = Me.Description4
            tmpData.Description5 = Me.Description5
            tmpData.LongText = Me.LongText
            ' Arrays are reference types, so the clone shares the same icon bytes as the original;
            ' changing an element changes both.
            tmpData.Icon = Me.Icon
            tmpData.clsSaveInfo = If(Me.clsSaveInfo Is Nothing, Nothing, CType(Me.clsSaveInfo.Clone(), CSStructure.clsSaveInfo))

            Return tmpData
        End Function

        Public ReadOnly Property dbTableName()
            Get
                Return "A_Kommentar"
            End Get
        End Property
        Public ReadOnly Property dbPrimaryFieldName()
            Get
                Return "Kom_IdKey"
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Dispatch information text with a match code, a long text and an icon.
    ''' </summary>
    Public Class clsDispatchInfo
        Implements ICloneable

        Public IdKey As Long
        Public MatchCode As String
        Public LongText As String
        Public Icon As Byte()
        Public clsSaveInfo As clsSaveInfo

        Public Sub New()
            Me.IdKey = -1

            Me.MatchCode = ""
            Me.LongText = ""
        End Sub

        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpData As New clsDispatchInfo()
            tmpData.IdKey = Me.IdKey
            tmpData.MatchCode = Me.MatchCode

            tmpData.LongText = Me.LongText
            ' The icon array is shared with the original, as in clsComment.
            tmpData.Icon = Me.Icon
            tmpData.clsSaveInfo = If(Me.clsSaveInfo Is Nothing, Nothing, CType(Me.clsSaveInfo.Clone(), CSStructure.clsSaveInfo))

            Return tmpData
        End Function

        Public ReadOnly Property dbTableName()
            Get
                Return "A_VersandInfo"
            End Get
        End Property
        Public ReadOnly Property dbPrimaryFieldName()
            Get
                Return "VsI_IdKey"
            End Get
        End Property
    End Class

    ''' <summary>
    ''' One archived statistic value for a main record. It is classified by display key, document
    ''' source, document type and statistic type, and dated by month and year.
    ''' </summary>
    Public Class clsStatisticArchiv
        Implements ICloneable

        Public IdKey As Long
        Public MainIdKey As Long
        Public MainDisplayKey As enumMainDisplayKey
        Public DocumentSource As enumDocumentSource
        Public DocumentType As enumDocumentType
        Public StatisticType As enumStatisticType
        ''' <summary>
        ''' Month and Year start at 0, which lies outside any calendar month or year.
        ''' </summary>
        Public Month As Short
        Public Year As Short
        Public Value As Decimal

        ''' <summary>
        ''' Created by the constructor and cloned in Clone without a Nothing check.
        ''' </summary>
        Public clsCsDate_Set As clsCSDate

        ''' <summary>
        ''' These two start as Nothing; Clone keeps them Nothing and clones them only when set.
        ''' </summary>
        Public CostCentre As clsSQLSelectDefinition
        Public MaterialGroup As clsSQLSelectDefinition

        ''' <summary>
        ''' The four enums start at None, the key fields at -1 and the value at 0; the date object
        ''' is the only nested object created here.
        ''' </summary>
        Public Sub New()
            Me.IdKey = -1

            Me.MainIdKey = -1

            MainDisplayKey = enumMainDisplayKey.None
            DocumentSource = enumDocumentSource.None
            DocumentType = enumDocumentType.None
            StatisticType = enumStatisticType.None
            Me.Month = 0
            Me.Year = 0
            Me.Value = 0
            Me.clsCsDate_Set = New clsCSDate()
        End Sub

        ''' <summary>
        ''' This class has no save info; the nested date and the two select definitions are the only
        ''' members that are deep-copied.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpData As New clsStatisticArchiv()
            tmpData.IdKey = Me.IdKey
            tmpData.MainIdKey = Me.MainIdKey
            tmpData.MainDisplayKey = Me.MainDisplayKey
            tmpData.DocumentSource = Me.DocumentSource
            tmpData.DocumentType = Me.DocumentType
            tmpData.StatisticType = Me.StatisticType
            tmpData.Month = Me.Month
            tmpData.Year = Me.Year
            tmpData.Value = Me.Value
            tmpData.clsCsDate_Set = CType(Me.clsCsDate_Set.Clone(), CSStructure.clsCSDate)

            tmpData.CostCentre = If(Me.CostCentre Is Nothing, Nothing, CType(Me.CostCentre.Clone(), CSStructure.clsSQLSelectDefinition))
            tmpData.MaterialGroup = If(Me.MaterialGroup Is Nothing, Nothing, CType(Me.MaterialGroup.Clone(), CSStructure.clsSQLSelectDefinition))

            Return tmpData
        End Function

        Public ReadOnly Property dbTableName()
            Get
                Return "B_StatistikArchiv"
            End Get
        End Property
        Public ReadOnly Property dbPrimaryFieldName()
            Get
                Return "StatArch_IdKey"
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Imprint text record: match code, long text, icon and save info, with its own table and key
    ''' names.
    ''' </summary>
    Public Class clsImprintInfo
        Implements ICloneable

        Public IdKey As Long
        Public MatchCode As String
        Public LongText As String
        Public Icon As Byte()
        Public clsSaveInfo As clsSaveInfo

        Public Sub New()
            Me.IdKey = -1

            Me.MatchCode = ""
            Me.LongText = ""
        End Sub

        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpData As New clsImprintInfo()
            tmpData.IdKey = Me.IdKey
            tmpData.MatchCode = Me.MatchCode

            tmpData.LongText = Me.LongText
            ' The icon array is shared with the original, as in clsComment.
            tmpData.Icon = Me.Icon
            tmpData.clsSaveInfo = If(Me.clsSaveInfo Is Nothing, Nothing, CType(Me.clsSaveInfo.Clone(), CSStructure.clsSaveInfo))

            Return tmpData
        End Function

        Public ReadOnly Property dbTableName()
            Get
                Return "A_Impressum"
            End Get
        End Property
        Public ReadOnly Property dbPrimaryFieldName()
            Get
                Return "Impress_IdKey"
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Privacy information text record with the same members as the imprint record.
    ''' </summary>
    Public Class clsPrivacyInfo
        Implements ICloneable

        Public IdKey As Long
        Public MatchCode As String
        Public LongText As String
        Public Icon As Byte()
        Public clsSaveInfo As clsSaveInfo

        Public Sub New()
            Me.IdKey = -1

            Me.MatchCode = ""
            Me.LongText = ""
        End Sub

        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpData As New clsPrivacyInfo()
            tmpData.IdKey = Me.IdKey
            tmpData.MatchCode = Me.MatchCode

            tmpData.LongText = Me.LongText
            tmpData.Icon = Me.Icon
            tmpData.clsSaveInfo = If(Me.clsSaveInfo Is Nothing, Nothing, CType(Me.clsSaveInfo.Clone(), CSStructure.clsSaveInfo))

            Return tmpData
        End Function

        Public ReadOnly Property dbTableName()
            Get
                Return "A_DatenschutzInfo"
            End Get
        End Property
        Public ReadOnly Property dbPrimaryFieldName()
            Get
                Return "DsI_IdKey"
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Right of withdrawal text record with the same members as the imprint record.
    ''' </summary>
    Public Class clsRightOfWithdrawalInfo
        Implements ICloneable

        Public IdKey As Long
        Public MatchCode As String
        Public LongText As String
        Public Icon As Byte()
        Public clsSaveInfo As clsSaveInfo

        Public Sub New()
            Me.IdKey = -1

            Me.MatchCode = ""
            Me.LongText = ""
        End Sub

        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpData As New clsRightOfWithdrawalInfo()
            tmpData.IdKey = Me.IdKey
            tmpData.MatchCode = Me.MatchCode

            tmpData.LongText = Me.LongText
            tmpData.Icon = Me.Icon
            tmpData.clsSaveInfo = If(Me.clsSaveInfo Is Nothing, Nothing, CType(Me.clsSaveInfo.Clone(), CSStructure.clsSaveInfo))

            Return tmpData
        End Function

        Public ReadOnly Property dbTableName()
            Get
                Return "A_Widerrufsrecht"
            End Get
        End Property
        Public ReadOnly Property dbPrimaryFieldName()
            Get
                Return "WidR_IdKey"
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Support information text record with the same members as the imprint record.
    ''' </summary>
    Public Class clsSupportInfo
        Implements ICloneable

        Public IdKey As Long
        Public MatchCode As String
        Public LongText As String
        Public Icon As Byte()
        Public clsSaveInfo As clsSaveInfo

        Public Sub New()
            Me.IdKey = -1

            Me.MatchCode = ""
            Me.LongText = ""
        End Sub

        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpData As New clsSupportInfo()
            tmpData.IdKey = Me.IdKey
            tmpData.MatchCode = Me.MatchCode

            tmpData.LongText = Me.LongText
            tmpData.Icon = Me.Icon
            tmpData.clsSaveInfo = If(Me.clsSaveInfo Is Nothing, Nothing, CType(Me.clsSaveInfo.Clone(), CSStructure.clsSaveInfo))

            Return tmpData
        End Function

        Public ReadOnly Property dbTableName()
            Get
                Return "A_SupportInfo"
            End Get
        End Property
        Public ReadOnly Property dbPrimaryFieldName()
            Get
                Return "SupI_IdKey"
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Standard business conditions text record with the same members as the imprint record.
    ''' </summary>
    Public Class clsStandardBusinessConditionsInfo
        Implements ICloneable

        Public IdKey As Long
        Public MatchCode As String
        Public LongText As String
        Public Icon As Byte()
        Public clsSaveInfo As clsSaveInfo

        Public Sub New()
            Me.IdKey = -1

            Me.MatchCode = ""
            Me.LongText = ""
        End Sub

        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpData As New clsStandardBusinessConditionsInfo()
            tmpData.IdKey = Me.IdKey
            tmpData.MatchCode = Me.MatchCode

            tmpData.LongText = Me.LongText
            tmpData.Icon = Me.Icon
            tmpData.clsSaveInfo = If(Me.clsSaveInfo Is Nothing, Nothing, CType(Me.clsSaveInfo.Clone(), CSStructure.clsSaveInfo))

            Return tmpData
        End Function

        Public ReadOnly Property dbTableName()
            Get
                Return "A_AGB"
            End Get
        End Property
        Public ReadOnly Property dbPrimaryFieldName()
            Get
                Return "Agb_IdKey"
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Contact information text record with the same members as the imprint record.
    ''' </summary>
    Public Class clsContactInfo
        Implements ICloneable

        Public IdKey As Long
        Public MatchCode As String
        Public LongText As String
        Public Icon As Byte()
        Public clsSaveInfo As clsSaveInfo

        Public Sub New()
            Me.IdKey = -1

            Me.MatchCode = ""
            Me.LongText = ""
        End Sub

        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpData As New clsContactInfo()
            tmpData.IdKey = Me.IdKey
            tmpData.MatchCode = Me.MatchCode

            tmpData.LongText = Me.LongText
            tmpData.Icon = Me.Icon
            tmpData.clsSaveInfo = If(Me.clsSaveInfo Is Nothing, Nothing, CType(Me.clsSaveInfo.Clone(), CSStructure.clsSaveInfo))

            Return tmpData
        End Function

        Public ReadOnly Property dbTableName()
            Get
                Return "A_KontaktInfo"
            End Get
        End Property
        Public ReadOnly Property dbPrimaryFieldName()
            Get
                Return "KontaktI_IdKey"
            End Get
        End Property
    End Class

    ''' <summary>
    ''' General text record with the same members as the imprint record.
    ''' </summary>
    Public Class clsText
        Implements ICloneable

        Public IdKey As Long
        Public MatchCode As String
        Public LongText As String
        Public Icon As Byte()
        Public clsSaveInfo As clsSaveInfo

        Public Sub New()
            Me.IdKey = -1

            Me.MatchCode = ""
            Me.LongText = ""
        End Sub

        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpData As New clsText()
            tmpData.IdKey = Me.IdKey
            tmpData.MatchCode = Me.MatchCode

            tmpData.LongText = Me.LongText
            tmpData.Icon = Me.Icon
            tmpData.clsSaveInfo = If(Me.clsSaveInfo Is Nothing, Nothing, CType(Me.clsSaveInfo.Clone(), CSStructure.clsSaveInfo))

            Return tmpData
        End Function

        Public ReadOnly Property dbTableName()
            Get
                Return "A_Text"
            End Get
        End Property
        Public ReadOnly Property dbPrimaryFieldName()
            Get
                Return "Txt_IdKey"
            End Get
        End Property
    End Class

    ''' <summary>
    ''' HTML text record that also carries a text type; unlike its neighbours it uses
    ''' auto-properties rather than public fields.
    ''' </summary>
    Public Class clsHtmlText
        Implements ICloneable

        Public Property IdKey As Long
        Public Property TextType As CSStructure.enumTextType
        Public Property MatchCode As String
        Public Property LongText As String
        Public Property Icon As Byte()
        Public Property clsSaveInfo As CSStructure.clsSaveInfo

        Public Sub New()
            Me.IdKey = -1
            ' TextType starts at None, so a new text has no type until one is assigned.
            Me.TextType = CSStructure.enumTextType.None
            Me.MatchCode = ""
            Me.LongText = ""
        End Sub

        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpData As New clsHtmlText()
            tmpData.IdKey = Me.IdKey
            tmpData.TextType = Me.TextType
            tmpData.MatchCode = Me.MatchCode

            tmpData.LongText = Me.LongText
            tmpData.Icon = Me.Icon
            tmpData.clsSaveInfo = If(Me.clsSaveInfo Is Nothing, Nothing, CType(Me.clsSaveInfo.Clone(), CSStructure.clsSaveInfo))

            Return tmpData
        End Function

        Public ReadOnly Property dbTableName()
            Get
                Return "A_HTMLText"
            End Get
        End Property
        Public ReadOnly Property dbPrimaryFieldName()
            Get
                Return "HtmlTxt_IdKey"
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Memo attached to a main record, with a memo kind, the memo text and a pop-up flag.
    ''' </summary>
    Public Class clsMainMemo
        Implements ICloneable

        Public IdKey As Long
        Public MainIdKey As Long
        ''' <summary>
        ''' Not set by the constructor, so a new memo holds the enum's zero value.
        ''' </summary>
        Public MemoCharacter As CSStructure.enumMemoCharacter
        Public Memo As String
        Public PopUpActive As Boolean
        Public clsSaveInfo As clsSaveInfo

        Public Sub New()
            Me.IdKey = -1
            Me.MainIdKey = -1

            Me.Memo = ""
            Me.PopUpActive = False
        End Sub

        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpData As New clsMainMemo()
            tmpData.IdKey = Me.IdKey
            tmpData.MainIdKey = Me.MainIdKey
            tmpData.MemoCharacter = Me.MemoCharacter
            tmpData.Memo = Me.Memo
            tmpData.PopUpActive = Me.PopUpActive
            tmpData.clsSaveInfo = If(Me.clsSaveInfo Is Nothing, Nothing, CType(Me.clsSaveInfo.Clone(), CSStructure.clsSaveInfo))

            Return tmpData
        End Function

        Public ReadOnly Property dbTableName()
            Get
                Return "B_HauptMemo"
            End Get
        End Property
        Public ReadOnly Property dbPrimaryFieldName()
            Get
                Return "HptMemo_IdKey"
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Eight Boolean flags, one per mail kind; all start True.
    ''' </summary>
    Public Class clsMailTypeSearch
        Public Mail As Boolean
        Public Newsletter As Boolean
        Public Document As Boolean
        Public Shop As Boolean
        Public Agreement As Boolean
        Public [Event] As Boolean
        Public Ticket As Boolean
        Public RepresentativeBilling As Boolean

        Public Sub New()
            Me.Mail = True
            Me.Newsletter = True
            Me.Document = True
            Me.Shop = True
            Me.Agreement = True
            Me.Event = True
            Me.Ticket = True
            Me.RepresentativeBilling = True
        End Sub

        ''' <summary>
        ''' True when at least one of the eight flags is set. With only Ticket True it returns True;
        ''' it returns False only when all eight are False. It is typed as Object because no As
        ''' clause is given.
        ''' </summary>
        Public ReadOnly Property isChecked()
            Get
                Return Mail Or Newsletter Or Document Or Shop Or Agreement Or [Event] Or Ticket Or RepresentativeBilling
            End Get
        End Property
    End Class

End Class
