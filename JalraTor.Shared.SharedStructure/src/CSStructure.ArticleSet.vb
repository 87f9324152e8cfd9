' Holds nested CSStructure data classes for article-related records: extra filters and reference
' numbers, attached documents, set compositions that link a main article to a component article,
' set totals, advance inventory counts and production steps. Most classes pair public fields and a
' Clone with shared functions that build SQL text. One function builds a column list whose aliases
' read "[prefix.column]", and a matching one builds LEFT or INNER JOIN clauses. Both must get the
' same prefix, because the columns refer to the aliases the joins create, such as prefix,
' prefix+"ArtMain" or prefix+"Neu". dbTableName and dbPrimaryFieldName give the table and key
' column for generic database code.
Imports JalraTor.Shared.SharedConstant
Imports System.Text
Imports System.Xml.Serialization
Imports Newtonsoft
Imports JalraTor.Shared.SharedEnum

Partial Public Class CSStructure

    Partial Public Class clsArticleAdditionalFilter
        Implements ICloneable

#Region "Variables"
#End Region

#Region "Sql Klassenfunktionen"

        ''' <summary>
        ''' Builds the column list for C_ArtikelZusatzfilter rows under the table alias prefix. With
        ''' prefix "Flt" the result is "Flt.ArtZFlt_IdKey AS [Flt.ArtZFlt_IdKey],
        ''' Flt.ArtZFlt_ArtIdKey AS [Flt.ArtZFlt_ArtIdKey], Flt.ArtZFlt_Filter AS
        ''' [Flt.ArtZFlt_Filter], ". The bracketed alias keeps the prefix and dot in the result
        ''' column name, so the same column read through several aliases stays distinct in the
        ''' reader. prefix is inserted verbatim and must be a valid SQL alias.
        ''' </summary>
        Public Shared Function getSqlFieldsString(ByVal prefix As String) As String

            Dim tmpStringBuilder As New System.Text.StringBuilder

            tmpStringBuilder.Append(prefix & ".ArtZFlt_IdKey AS [" & prefix & ".ArtZFlt_IdKey], ")
            tmpStringBuilder.Append(prefix & ".ArtZFlt_ArtIdKey AS [" & prefix & ".ArtZFlt_ArtIdKey], ")
            tmpStringBuilder.Append(prefix & ".ArtZFlt_Filter AS [" & prefix & ".ArtZFlt_Filter], ")

            ' Every fragment ends with ", " so fragments from several classes can be appended one
            ' after another; the assembled list still ends with that separator.
            Return tmpStringBuilder.ToString

        End Function

        ''' <summary>
        ''' Appends the clsSaveInfo columns under the same prefix only when getSaveInfo is True;
        ''' with False the result is just the three own columns. Pass the same getSaveInfo to the
        ''' join function, so that any columns read through prefix+"Neu" or prefix+"Ae" have their
        ''' joins.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(ByVal prefix As String, ByVal getSaveInfo As Boolean) As String

            Dim tmpStringBuilder As New System.Text.StringBuilder

            tmpStringBuilder.Append(getSqlFieldsString(prefix))

            tmpStringBuilder.Append(If(getSaveInfo, CSStructure.clsSaveInfo.getSqlFieldsString(prefix), ""))

            Return tmpStringBuilder.ToString

        End Function

        ''' <summary>
        ''' Joins C_ArtikelZusatzfilter under alias prefix to a parent column named by
        ''' tmpSourceIdField, a fully qualified column already in the query, such as "X.IdKey". The
        ''' LoeschDat IS NULL test sits in the ON clause and not in WHERE, so soft-deleted filter
        ''' rows only yield NULL columns and never drop the parent row. One parent with three live
        ''' filter rows comes back as three rows.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(ByVal prefix As String, ByVal tmpSourceIdField As String, ByVal getSaveInfo As Boolean) As String

            Dim tmpStringBuilder As New System.Text.StringBuilder

            tmpStringBuilder.Append("LEFT JOIN C_ArtikelZusatzfilter AS " & prefix & " ON " & tmpSourceIdField & " = " & prefix & ".ArtZFlt_ArtIdKey AND " & prefix & ".LoeschDat IS NULL ")

            'Saveinfos
            tmpStringBuilder.Append(getSqlBlockJoinString(prefix, getSaveInfo))

            Return tmpStringBuilder.ToString

        End Function

        ''' <summary>
        ''' Adds two LEFT JOINs to A_Haupt when getSaveInfo is True. One is aliased prefix+"Neu" on
        ''' NeuHptUserIdKey and one prefix+"Ae" on AeHptUserIdKey; with prefix "Flt" they become
        ''' FltNeu and FltAe. These derived aliases must not collide with any other alias in the
        ''' same statement. With False the result is an empty string, so callers can append it
        ''' unconditionally.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(ByVal prefix As String, ByVal getSaveInfo As Boolean) As String

            Dim tmpStringBuilder As New System.Text.StringBuilder

            'Saveinfos
            tmpStringBuilder.Append(If(getSaveInfo, "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ", ""))

            Return tmpStringBuilder.ToString

        End Function

#End Region

#Region "dbTable für DB Funktionen"

        ''' <summary>
        ''' The table name here and the key column below match the table and key that the join and
        ''' field strings above use.
        ''' </summary>
        ReadOnly Property dbTableName As Object
            Get
                Return "C_ArtikelZusatzfilter"
            End Get
        End Property

        ReadOnly Property dbPrimaryFieldName As Object
            Get
                Return "ArtZFlt_IdKey"
            End Get
        End Property

#End Region

    End Class

    ''' <summary>
    ''' Models one row of C_ArtikelZusatzReferenzNummer tied to an article through ArticleIdKey; its
    ''' SQL helpers mirror those of clsArticleAdditionalFilter with ArtZRef_ columns.
    ''' </summary>
    Public Class clsArticleAdditionalReference
        Implements ICloneable

#Region "Variables"
        Public IdKey As Int64 = -1
        Public ArticleIdKey As Int64 = -1
        Public AdditionalReference As String = ""

        Public clsSaveInfo As CSStructure.clsSaveInfo
#End Region

#Region "ICloneable"

        ''' <summary>
        ''' Strings are immutable, so copying them shares nothing mutable. clsSaveInfo is cloned
        ''' when present, so editing the copy's save info leaves the original untouched; Nothing
        ''' stays Nothing.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone

            Dim tmpClsArticleAdditionalReference As New clsArticleAdditionalReference

            tmpClsArticleAdditionalReference.IdKey = Me.IdKey
            tmpClsArticleAdditionalReference.ArticleIdKey = Me.ArticleIdKey
            tmpClsArticleAdditionalReference.AdditionalReference = Me.AdditionalReference

            tmpClsArticleAdditionalReference.clsSaveInfo = If(Me.clsSaveInfo IsNot Nothing, DirectCast(Me.clsSaveInfo.Clone, CSStructure.clsSaveInfo), Nothing)

            Return tmpClsArticleAdditionalReference

        End Function

#End Region

#Region "Sql Klassenfunktionen"

        ''' <summary>
        ''' The text value is read from column ArtZRef_Filter and aliased [prefix.ArtZRef_Filter].
        ''' Code reading the result set must look up that alias, because no column is aliased after
        ''' the AdditionalReference field.
        ''' </summary>
        Public Shared Function getSqlFieldsString(ByVal prefix As String) As String

            Dim tmpStringBuilder As New System.Text.StringBuilder

            tmpStringBuilder.Append(prefix & ".ArtZRef_IdKey AS [" & prefix & ".ArtZRef_IdKey], ")
            tmpStringBuilder.Append(prefix & ".ArtZRef_ArtIdKey AS [" & prefix & ".ArtZRef_ArtIdKey], ")
            tmpStringBuilder.Append(prefix & ".ArtZRef_Filter AS [" & prefix & ".ArtZRef_Filter], ")

            Return tmpStringBuilder.ToString

        End Function

        Public Shared Function getSqlBlockFieldsString(ByVal prefix As String, ByVal getSaveInfo As Boolean) As String

            Dim tmpStringBuilder As New System.Text.StringBuilder

            tmpStringBuilder.Append(getSqlFieldsString(prefix))

            tmpStringBuilder.Append(If(getSaveInfo, CSStructure.clsSaveInfo.getSqlFieldsString(prefix), ""))

            Return tmpStringBuilder.ToString

        End Function

        ''' <summary>
        ''' Same LEFT JOIN pattern as the filter class, against C_ArtikelZusatzReferenzNummer on
        ''' ArtZRef_ArtIdKey. Deleted rows are excluded in the ON clause, so the parent row
        ''' survives.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(ByVal prefix As String, ByVal tmpSourceIdField As String, ByVal getSaveInfo As Boolean) As String

            Dim tmpStringBuilder As New System.Text.StringBuilder

            tmpStringBuilder.Append("LEFT JOIN C_ArtikelZusatzReferenzNummer AS " & prefix & " ON " & tmpSourceIdField & " = " & prefix & ".ArtZRef_ArtIdKey AND " & prefix & ".LoeschDat IS NULL ")

            'Saveinfos
            tmpStringBuilder.Append(getSqlBlockJoinString(prefix, getSaveInfo))

            Return tmpStringBuilder.ToString

        End Function

        ''' <summary>
        ''' Identical to the save-info join of the other classes; prefix+"Neu" and prefix+"Ae" must
        ''' be unique within the statement.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(ByVal prefix As String, ByVal getSaveInfo As Boolean) As String

            Dim tmpStringBuilder As New System.Text.StringBuilder

            'Saveinfos
            tmpStringBuilder.Append(If(getSaveInfo, "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ", ""))

            Return tmpStringBuilder.ToString

        End Function

#End Region

#Region "dbTable für DB Funktionen"

        ReadOnly Property dbTableName As Object
            Get
                Return "C_ArtikelZusatzReferenzNummer"
            End Get
        End Property

        ReadOnly Property dbPrimaryFieldName As Object
            Get
                Return "ArtZRef_IdKey"
            End Get
        End Property

#End Region

    End Class

    ''' <summary>
    ''' Describes a document attached to an article: a name, a description, the file content as
    ''' bytes, an optional URL and save info, stored in C_ArtikelDokument.
    ''' </summary>
    Public Class clsArticlePaper
        Implements ICloneable

#Region "Variables"
        Public IdKey As Int64 = -1
        Public ArticleIdKey As Int64 = -1
        Public PaperName As String = ""
        Public PaperDescription As String = ""
        ''' <summary>
        ''' Starts as Nothing; Input, InputOk and Clone all treat Nothing the same as an empty
        ''' array, meaning no file content.
        ''' </summary>
        Public PaperOriginal() As Byte
        Public URL As String = ""

        Public clsSaveInfo As CSStructure.clsSaveInfo
#End Region

#Region "Equals / InEquals"
        ''' <summary>
        ''' Returns True only when obj is a clsArticlePaper and all seven fields match; any single
        ''' mismatch makes the result False, and so does Nothing or another type. String.Equals
        ''' compares ordinally and case-sensitively, and Nothing does not equal "". clsSaveInfo is
        ''' compared through its own Equals.
        ''' </summary>
        Public Overrides Function Equals(ByVal obj As Object) As Boolean
            Dim tmpEqual As Boolean = True

            If obj IsNot Nothing AndAlso TypeOf obj Is clsArticlePaper Then
                Dim tmpObject As clsArticlePaper = DirectCast(obj, clsArticlePaper)

                If Not Object.Equals(tmpObject.IdKey, Me.IdKey) Then tmpEqual = False
                If Not Object.Equals(tmpObject.ArticleIdKey, Me.ArticleIdKey) Then tmpEqual = False
                If Not String.Equals(tmpObject.PaperName, Me.PaperName) Then tmpEqual = False
                If Not String.Equals(tmpObject.PaperDescription, Me.PaperDescription) Then tmpEqual = False
                ' Object.Equals on two byte arrays compares references, not contents. Two papers
                ' holding separate arrays with identical bytes are therefore unequal, and so is a
                ' Clone against its source whenever PaperOriginal is not Nothing, since Clone
                ' copies the array.
                If Not Object.Equals(tmpObject.PaperOriginal, Me.PaperOriginal) Then tmpEqual = False
                If Not String.Equals(tmpObject.URL, Me.URL) Then tmpEqual = False
                If Not Object.Equals(tmpObject.clsSaveInfo, Me.clsSaveInfo) Then tmpEqual = False

            Else
                tmpEqual = False
            End If

            Return tmpEqual
        End Function

        ''' <summary>
        ''' True when anything has been entered or loaded: a saved key above 0, a name with
        ''' non-blank characters, or at least one byte of content. Example: IdKey -1, PaperName "  "
        ''' and PaperOriginal Nothing give False. VB's Or does not short-circuit, so PaperName.Trim
        ''' runs every time and PaperName must not be Nothing.
        ''' </summary>
        ReadOnly Property Input As Boolean
            Get
                Return Me.IdKey > 0 Or Me.PaperName.Trim.Length > 0 Or (Me.PaperOriginal IsNot Nothing AndAlso Me.PaperOriginal.Length > 0)
            End Get
        End Property

        ''' <summary>
        ''' Requires only file content. A paper named "Spec" with no bytes is Input but not InputOk,
        ''' while a paper with bytes is both.
        ''' </summary>
        ReadOnly Property InputOk As Boolean
            Get
                Return (Me.PaperOriginal IsNot Nothing AndAlso Me.PaperOriginal.Length > 0)
            End Get
        End Property

#End Region

#Region "ICloneable"

        ''' <summary>
        ''' Copies every field. Array.Clone gives a new byte array, and Byte is a value type, so the
        ''' copy's content is independent of the original.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone

            Dim tmpClsArticlePaper As New clsArticlePaper

            tmpClsArticlePaper.IdKey = Me.IdKey
            tmpClsArticlePaper.ArticleIdKey = Me.ArticleIdKey
            tmpClsArticlePaper.PaperName = Me.PaperName
            tmpClsArticlePaper.PaperDescription = Me.PaperDescription
            tmpClsArticlePaper.PaperOriginal = If(Me.PaperOriginal IsNot Nothing, DirectCast(Me.PaperOriginal.Clone, [Byte]()), Nothing)
            tmpClsArticlePaper.URL = Me.URL

            tmpClsArticlePaper.clsSaveInfo = If(Me.clsSaveInfo IsNot Nothing, DirectCast(Me.clsSaveInfo.Clone, CSStructure.clsSaveInfo), Nothing)

            Return tmpClsArticlePaper

        End Function

#End Region

#Region "Sql Klassenfunktionen"

        ''' <summary>
        ''' Always selects the key, article key, name, description, URL and the document column
        ''' under alias [prefix.ArtDok_PaperReihenfolge]. When getPaper is True it also adds the
        ''' document column under alias [prefix.ArtDok_Dokument]. With prefix "Dok" and getPaper
        ''' False, the last alias is [Dok.ArtDok_URL].
        ''' </summary>
        Public Shared Function getSqlFieldsString(ByVal prefix As String, ByVal getPaper As Boolean) As String

            Dim tmpStringBuilder As New System.Text.StringBuilder

            tmpStringBuilder.Append(prefix & ".ArtDok_IdKey AS [" & prefix & ".ArtDok_IdKey], ")
            tmpStringBuilder.Append(prefix & ".ArtDok_ArtIdKey AS [" & prefix & ".ArtDok_ArtIdKey], ")
            tmpStringBuilder.Append(prefix & ".ArtDok_DokumentName AS [" & prefix & ".ArtDok_DokumentName], ")
            tmpStringBuilder.Append(prefix & ".ArtDok_DokumenBeschreibung AS [" & prefix & ".ArtDok_DokumenBeschreibung], ")
            tmpStringBuilder.Append(prefix & ".ArtDok_Dokument AS [" & prefix & ".ArtDok_PaperReihenfolge], ")
            tmpStringBuilder.Append(prefix & ".ArtDok_URL AS [" & prefix & ".ArtDok_URL], ")
            If getPaper Then
                tmpStringBuilder.Append(prefix & ".ArtDok_Dokument AS [" & prefix & ".ArtDok_Dokument], ")
            End If
            Return tmpStringBuilder.ToString

        End Function

        ''' <summary>
        ''' tmpGetStandardPapers is passed through as getPaper, so it decides whether the
        ''' [prefix.ArtDok_Dokument] column is appended.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(ByVal prefix As String, ByVal tmpGetStandardPapers As Boolean, ByVal getSaveInfo As Boolean) As String

            Dim tmpStringBuilder As New System.Text.StringBuilder

            tmpStringBuilder.Append(getSqlFieldsString(prefix, tmpGetStandardPapers))

            tmpStringBuilder.Append(If(getSaveInfo, CSStructure.clsSaveInfo.getSqlFieldsString(prefix), ""))

            Return tmpStringBuilder.ToString

        End Function

        ''' <summary>
        ''' LEFT JOINs C_ArtikelDokument on ArtDok_ArtIdKey with deleted rows filtered in the ON
        ''' clause. An article with no documents still returns one row with NULL document columns,
        ''' and one with several returns one row per document.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(ByVal prefix As String, ByVal tmpSourceIdField As String, ByVal getSaveInfo As Boolean) As String

            Dim tmpStringBuilder As New System.Text.StringBuilder

            tmpStringBuilder.Append("LEFT JOIN C_ArtikelDokument AS " & prefix & " ON " & tmpSourceIdField & " = " & prefix & ".ArtDok_ArtIdKey AND " & prefix & ".LoeschDat IS NULL ")

            'Saveinfos
            tmpStringBuilder.Append(getSqlBlockJoinString(prefix, getSaveInfo))

            Return tmpStringBuilder.ToString

        End Function

        ''' <summary>
        ''' Same save-info join as the other classes, adding prefix+"Neu" and prefix+"Ae".
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(ByVal prefix As String, ByVal getSaveInfo As Boolean) As String

            Dim tmpStringBuilder As New System.Text.StringBuilder

            'Saveinfos
            tmpStringBuilder.Append(If(getSaveInfo, "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ", ""))

            Return tmpStringBuilder.ToString

        End Function

#End Region

#Region "dbTable für DB Funktionen"

        ''' <summary>
        ''' Table and key used by generic database code; they match the table and key column in the
        ''' join and field strings above.
        ''' </summary>
        ReadOnly Property dbTableName As Object
            Get
                Return "C_ArtikelDokument"
            End Get
        End Property

        ReadOnly Property dbPrimaryFieldName As Object
            Get
                Return "ArtDok_IdKey"
            End Get
        End Property

#End Region

    End Class

    ''' <summary>
    ''' Holds only totals (lot, sums, base prices, weight, volume), all starting at 0. It has no SQL
    ''' helpers and no database table of its own.
    ''' </summary>
    Public Class clsArticleSetSum
        Implements ICloneable

#Region "Variables"

        Public Lot As Decimal = 0
        Public Sum As Decimal = 0
        Public SumBasePrice As Decimal = 0
        Public SumBasePriceNet As Decimal = 0
        Public Weight As Decimal = 0
        Public Volume As Decimal = 0

#End Region

#Region "ICloneable"

        ''' <summary>
        ''' All six fields are Decimal value types, so copying them field by field yields a fully
        ''' independent copy.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone

            Dim tmpClsArticleSet As New clsArticleSetSum

            tmpClsArticleSet.Lot = Me.Lot
            tmpClsArticleSet.Sum = Me.Sum
            tmpClsArticleSet.SumBasePrice = Me.SumBasePrice
            tmpClsArticleSet.SumBasePriceNet = Me.SumBasePriceNet
            tmpClsArticleSet.Weight = Me.Weight
            tmpClsArticleSet.Volume = Me.Volume

            Return tmpClsArticleSet

        End Function

#End Region

    End Class

    ''' <summary>
    ''' Models one row of C_ArtikelSubArtikel, which links a main article to a component article. It
    ''' carries a quantity, an info text, a sort value, a booking flag and a dependency counter.
    ''' </summary>
    Public Class clsArticleSet
        Implements ICloneable

#Region "Variables"

        Public IdKey As Int64 = -1
        ''' <summary>
        ''' Both articles are created at construction; Clone calls Clone on them without a Nothing
        ''' check, so neither may be set to Nothing.
        ''' </summary>
        Public clsArticleMain As New clsArticle
        Public clsArticleSub As New clsArticle

        Public Lot As Decimal = 0
        Public Info As String = ""
        Public Sort As Int32 = 0
        Public AutoBookingBySetProduction As Boolean = False
        ''' <summary>
        ''' Plain Int64 that starts at 0; it is not computed by this class.
        ''' </summary>
        Public MoreDependencies As Int64 = 0


        Public clsSaveInfo As CSStructure.clsSaveInfo

#End Region

#Region "ICloneable"

        ''' <summary>
        ''' clsArticleMain and clsArticleSub are cloned through clsArticle.Clone, so the copy gets
        ''' its own article objects. clsSaveInfo is cloned only when present.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone

            Dim tmpClsArticleSet As New clsArticleSet

            tmpClsArticleSet.IdKey = Me.IdKey
            tmpClsArticleSet.clsArticleMain = DirectCast(Me.clsArticleMain.Clone, clsArticle)
            tmpClsArticleSet.clsArticleSub = DirectCast(Me.clsArticleSub.Clone, clsArticle)
            tmpClsArticleSet.Lot = Me.Lot
            tmpClsArticleSet.Info = Me.Info
            tmpClsArticleSet.Sort = Me.Sort
            tmpClsArticleSet.AutoBookingBySetProduction = Me.AutoBookingBySetProduction
            tmpClsArticleSet.MoreDependencies = Me.MoreDependencies

            tmpClsArticleSet.clsSaveInfo = If(Me.clsSaveInfo IsNot Nothing, DirectCast(Me.clsSaveInfo.Clone, CSStructure.clsSaveInfo), Nothing)

            Return tmpClsArticleSet

        End Function

#End Region

#Region "Sql Klassenfunktionen"

        ''' <summary>
        ''' Selects the seven link columns of C_ArtikelSubArtikel under prefix. getMoreDependencies
        ''' adds one computed column and leaves the rest unchanged.
        ''' </summary>
        Public Shared Function getSqlFieldsString(ByVal prefix As String, ByVal getMoreDependencies As Boolean) As String

            Dim tmpStringBuilder As New System.Text.StringBuilder


            tmpStringBuilder.Append(prefix & ".ArtSubArt_IdKey AS [" & prefix & ".ArtSubArt_IdKey], ")
            tmpStringBuilder.Append(prefix & ".ArtSubArt_ArtIdKey AS [" & prefix & ".ArtSubArt_ArtIdKey], ")
            tmpStringBuilder.Append(prefix & ".ArtSubArt_ArtSubArtArtIdKey AS [" & prefix & ".ArtSubArt_ArtSubArtArtIdKey], ")
            tmpStringBuilder.Append(prefix & ".ArtSubArt_Menge AS [" & prefix & ".ArtSubArt_Menge], ")
            tmpStringBuilder.Append(prefix & ".ArtSubArt_Info AS [" & prefix & ".ArtSubArt_Info], ")
            tmpStringBuilder.Append(prefix & ".ArtSubArt_Sort AS [" & prefix & ".ArtSubArt_Sort], ")
            tmpStringBuilder.Append(prefix & ".ArtSubArt_BeiSetErstellungBuchen AS [" & prefix & ".ArtSubArt_BeiSetErstellungBuchen], ")

            If getMoreDependencies Then
                ' This correlated subquery counts rows of C_ArtikelSubArtikel whose component key
                ' equals this row's main article key, meaning how many set rows use this row's
                ' main article as a component. Example: if main article 7 appears as a component
                ' in two other sets, the value is 2. The alias [AnzAbhaenigkeiten] carries no
                ' prefix, so two such blocks in one query would produce the same column name
                ' twice.
                tmpStringBuilder.Append("( SELECT COUNT(ArtSubArt_ArtIdKey) FROM C_ArtikelSubArtikel AS Abhaenigkeiten WHERE Abhaenigkeiten.ArtSubArt_ArtSubArtArtIdKey =  " & prefix & ".ArtSubArt_ArtIdKey ) AS [AnzAbhaenigkeiten], ")
            End If

            Return tmpStringBuilder.ToString

        End Function

        ''' <summary>
        ''' Gibt einen kompletten FieldsString inklusive floSaveInfo zurück
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function getSqlBlockFieldsString(ByVal prefix As String, ByVal getMoreDependencies As Boolean, ByVal getSaveInfo As Boolean) As String

            ' Callers pair this with getSqlBlockJoinString using the same prefix, because the
            ' article columns refer to the aliases prefix+"ArtMain" and prefix+"ArtSub" created
            ' there.
            Dim tmpStringBuilder As New System.Text.StringBuilder

            tmpStringBuilder.Append(getSqlFieldsString(prefix, getMoreDependencies))

            ' The main article gets a reduced set of flags, while the component article at the
            ' next line gets all sixteen set to True. For each alias, the first fifteen flags
            ' equal the fifteen that getSqlBlockJoinString passes for that alias, so every
            ' requested column group has its join. Changing one side without the other breaks the
            ' query.
            tmpStringBuilder.Append(CSStructure.clsArticle.getSqlBlockFieldsString(prefix & "ArtMain", True, False, False, False, False, False, False, True, True, False, False, False, True, False, True, False))
            tmpStringBuilder.Append(CSStructure.clsArticle.getSqlBlockFieldsString(prefix & "ArtSub", True, True, True, True, True, True, True, True, True, True, True, True, True, True, True, True))

            ' The save-info columns here and the A_Haupt joins in getSqlBlockJoinString depend on
            ' the same getSaveInfo value.
            tmpStringBuilder.Append(If(getSaveInfo, CSStructure.clsSaveInfo.getSqlFieldsString(prefix), ""))
            Return tmpStringBuilder.ToString

        End Function

        ''' <summary>
        ''' Erzeugt Join, in dem die 
        ''' </summary>
        ''' <param name="prefix">prefix ist "SubArt"</param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function getSqlBlockJoinString(ByVal prefix As String, ByVal LanguageIdentifier As String, ByVal getSaveInfo As Boolean) As String

            ' LEFT JOINs the main article on ArtSubArt_ArtIdKey as prefix+"ArtMain" and the
            ' component on ArtSubArt_ArtSubArtArtIdKey as prefix+"ArtSub". LanguageIdentifier is
            ' passed to both. Unlike the other classes, this adds no join for C_ArtikelSubArtikel
            ' itself, so prefix must already be that table's alias in FROM. Left joins keep a set
            ' row even when an article does not match.
            Dim tmpStringBuilder As New System.Text.StringBuilder

            'Erstelle einen Left Join für Main
            '---------------------------------

            tmpStringBuilder.Append(CSStructure.clsArticle.getSqlBlockCompleteJoinString(CSStructure.enumJOIN.LeftJoin, prefix & "ArtMain", prefix & ".ArtSubArt_ArtIdKey", True, False, False, False, False, False, False, True, True, False, False, False, True, False, True, LanguageIdentifier, False))

            'Erstelle einen Left Join für Sub
            '--------------------------------

            tmpStringBuilder.Append(CSStructure.clsArticle.getSqlBlockCompleteJoinString(CSStructure.enumJOIN.LeftJoin, prefix & "ArtSub", prefix & ".ArtSubArt_ArtSubArtArtIdKey", True, True, True, True, True, True, True, True, True, True, True, True, True, True, True, LanguageIdentifier, True))

            'SaveInfos
            '---------

            tmpStringBuilder.Append(If(getSaveInfo, "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ", ""))

            Return tmpStringBuilder.ToString

        End Function

#End Region

#Region "dbTable für DB Funktionen"

        ''' <summary>
        ''' Same table and key as clsArticleSetDependencies; both classes read C_ArtikelSubArtikel
        ''' through different column sets.
        ''' </summary>
        ReadOnly Property dbTableName As Object
            Get
                Return "C_ArtikelSubArtikel"
            End Get
        End Property

        ReadOnly Property dbPrimaryFieldName As Object
            Get
                Return "ArtSubArt_IdKey"
            End Get
        End Property

#End Region

    End Class

    ''' <summary>
    ''' Records one advance inventory entry of D_ArtikelSubVorabInventur: an article, a stock, a
    ''' counted Lot, an ActualLot to compare against, and four date and user pairs for editing,
    ''' processing, recount and recount confirmation. All reference members are created at
    ''' construction so Clone can clone them without Nothing checks.
    ''' </summary>
    Public Class clsAdvanceInventory
        Implements ICloneable

#Region "Variables"

        Public IdKey As Int64 = -1
        Public clsArticle As New clsArticle
        Public clsStock As New clsStock
        'Edit
        Public clsCSDate_Edit As New clsCSDate
        Public clsMain_Editor As New clsMain

        'Meine Liste
        Public Lot As Decimal = 0
        Public clsCSDate_Processed As New clsCSDate
        Public clsMain_Processor As New clsMain

        Public clsCSDate_Recount As New clsCSDate
        Public clsMain_Recount As New clsMain

        Public clsCSDate_RecountConfirmed As New clsCSDate
        Public clsMain_RecountConfirmed As New clsMain

        ''' <summary>
        ''' Compared against Lot in DifferencePercent; 0 selects the special branch there.
        ''' </summary>
        Public ActualLot As Decimal = 0


#End Region

#Region "Property"

        ''' <summary>
        ''' When ActualLot is not 0, the result is Lot/(ActualLot/100) - 100, the percentage by
        ''' which Lot differs from ActualLot. Lot 110 with ActualLot 100 gives 10, and Lot 50 with
        ''' ActualLot 100 gives -50. When ActualLot is 0, the division by zero is avoided: (0+1)/100
        ''' is 0.01, 1/0.01 is 100, so the result is Lot+100-100, which equals Lot. Lot 5 therefore
        ''' gives 5. All arithmetic is Decimal.
        ''' </summary>
        ReadOnly Property DifferencePercent As Decimal
            Get
                Dim tmpValue As Decimal
                tmpValue = 0
                'Berechne Unterschied
                If Me.ActualLot = 0 Then
                    tmpValue = ((Me.Lot + (1 / ((Me.ActualLot + 1) / 100))) - 100) '100 Prozent Unterschied à 100% + ein Stück Unterschied
                Else
                    tmpValue = ((Me.Lot / (Me.ActualLot / 100)) - 100)
                End If

                Return tmpValue

            End Get
        End Property

#End Region

#Region "ICloneable"

        ''' <summary>
        ''' Deep copy: each of the ten reference members is cloned through its own Clone, and IdKey,
        ''' Lot and ActualLot are copied by value. A member set to Nothing makes Clone throw.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone

            Dim tmpClsAdvanceInventory As New clsAdvanceInventory

            tmpClsAdvanceInventory.IdKey = Me.IdKey
            tmpClsAdvanceInventory.clsArticle = DirectCast(Me.clsArticle.Clone, clsArticle)
            tmpClsAdvanceInventory.clsStock = DirectCast(Me.clsStock.Clone, clsStock)
            tmpClsAdvanceInventory.clsCSDate_Edit = DirectCast(Me.clsCSDate_Edit.Clone, clsCSDate)
            tmpClsAdvanceInventory.clsMain_Editor = DirectCast(Me.clsMain_Editor.Clone, clsMain)

            tmpClsAdvanceInventory.Lot = Me.Lot
            tmpClsAdvanceInventory.clsCSDate_Processed = DirectCast(Me.clsCSDate_Processed.Clone, clsCSDate)
            tmpClsAdvanceInventory.clsMain_Processor = DirectCast(Me.clsMain_Processor.Clone, clsMain)

            tmpClsAdvanceInventory.clsCSDate_Recount = DirectCast(Me.clsCSDate_Recount.Clone, clsCSDate)
            tmpClsAdvanceInventory.clsMain_Recount = DirectCast(Me.clsMain_Recount.Clone, clsMain)

            tmpClsAdvanceInventory.clsCSDate_RecountConfirmed = DirectCast(Me.clsCSDate_RecountConfirmed.Clone, clsCSDate)
            tmpClsAdvanceInventory.clsMain_RecountConfirmed = DirectCast(Me.clsMain_RecountConfirmed.Clone, clsMain)
            tmpClsAdvanceInventory.ActualLot = Me.ActualLot

            Return tmpClsAdvanceInventory

        End Function

#End Region

#Region "Sql Klassenfunktionen"

        ''' <summary>
        ''' Gibt alle enthaltenen Felder in einem Select-Statement zurück
        ''' </summary>
        ''' <param name="prefix">Präfix</param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function getSqlFieldsString(ByVal prefix As String) As String

            ' Selects thirteen columns: the row key, the article, stock and variant keys, the
            ' date, the counted quantity, and four user and date pairs. No save-info or LoeschDat
            ' columns are included.
            Dim tmpStringBuilder As New System.Text.StringBuilder

            tmpStringBuilder.Append(prefix & ".ArtSubVInv_IdKey AS [" & prefix & ".ArtSubVInv_IdKey], ")
            tmpStringBuilder.Append(prefix & ".ArtSubVInv_ArtIdKey AS [" & prefix & ".ArtSubVInv_ArtIdKey], ")
            tmpStringBuilder.Append(prefix & ".ArtSubVInv_LagIdKey AS [" & prefix & ".ArtSubVInv_LagIdKey], ")
            tmpStringBuilder.Append(prefix & ".ArtSubVInv_ArtSubVariIdKey AS [" & prefix & ".ArtSubVInv_ArtSubVariIdKey], ")

            tmpStringBuilder.Append(prefix & ".ArtSubVInv_Dat AS [" & prefix & ".ArtSubVInv_Dat], ")
            tmpStringBuilder.Append(prefix & ".ArtSubVInv_BearbeiterUserIdKey AS [" & prefix & ".ArtSubVInv_BearbeiterUserIdKey], ")
            tmpStringBuilder.Append(prefix & ".ArtSubVInv_Mg AS [" & prefix & ".ArtSubVInv_Mg], ")

            tmpStringBuilder.Append(prefix & ".ArtSubVInv_BestaetigtUserIdKey AS [" & prefix & ".ArtSubVInv_BestaetigtUserIdKey], ")
            tmpStringBuilder.Append(prefix & ".ArtSubVInv_BestaetigtDat AS [" & prefix & ".ArtSubVInv_BestaetigtDat], ")

            tmpStringBuilder.Append(prefix & ".ArtSubVInv_KorrekturUserIdKey AS [" & prefix & ".ArtSubVInv_KorrekturUserIdKey], ")
            tmpStringBuilder.Append(prefix & ".ArtSubVInv_KorrekturDat AS [" & prefix & ".ArtSubVInv_KorrekturDat], ")

            tmpStringBuilder.Append(prefix & ".ArtSubVInv_KorrigiertUserIdKey AS [" & prefix & ".ArtSubVInv_KorrigiertUserIdKey], ")
            tmpStringBuilder.Append(prefix & ".ArtSubVInv_KorrigiertDat AS [" & prefix & ".ArtSubVInv_KorrigiertDat], ")


            Return tmpStringBuilder.ToString

        End Function

        ''' <summary>
        ''' The aliases prefix+"Art", "Lag", "Editor", "Processor", "Korrektur", "Korrigiert" and
        ''' "ArtBst" must be the same ones getSqlBlockJoinString creates. Its article flags match
        ''' the first fifteen flags used there.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(ByVal prefix As String) As String

            Dim tmpStringBuilder As New System.Text.StringBuilder

            tmpStringBuilder.Append(getSqlFieldsString(prefix))
            'Artikel Felder hinzufügen
            tmpStringBuilder.Append(CSStructure.clsArticle.getSqlBlockFieldsString(prefix & "Art", False, False, False, False, False, False, False, True, True, False, False, False, False, False, True, False))

            tmpStringBuilder.Append(CSStructure.clsStock.getSqlBlockFieldsString(prefix & "Lag", False))


            ' Four clsMain blocks follow, one per user role, each with no address and all options
            ' False, so only the base user columns are read.
            tmpStringBuilder.Append(CSStructure.clsMain.getSqlBlockFieldsString(prefix & "Editor", enumAddressIdentifier.None, False, False, False, False, False, False, False))

            tmpStringBuilder.Append(CSStructure.clsMain.getSqlBlockFieldsString(prefix & "Processor", enumAddressIdentifier.None, False, False, False, False, False, False, False))

            tmpStringBuilder.Append(CSStructure.clsMain.getSqlBlockFieldsString(prefix & "Korrektur", enumAddressIdentifier.None, False, False, False, False, False, False, False))

            tmpStringBuilder.Append(CSStructure.clsMain.getSqlBlockFieldsString(prefix & "Korrigiert", enumAddressIdentifier.None, False, False, False, False, False, False, False))

            ' Stock inventory columns under prefix+"ArtBst"; the join function links that alias on
            ' the article, stock and variant keys together.
            tmpStringBuilder.Append(clsArticleStockInventory.getSqlBlockFieldsString(prefix & "ArtBst", False))

            Return tmpStringBuilder.ToString

        End Function

        ''' <summary>
        ''' The article uses an INNER JOIN, so inventory rows whose article fails the join condition
        ''' vanish from the result. An empty LanguageIdentifier is passed. As with clsArticleSet,
        ''' D_ArtikelSubVorabInventur is not joined here, and prefix must already alias it in FROM.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(ByVal prefix As String) As String

            Dim tmpStringBuilder As New System.Text.StringBuilder

            'Erstelle einen Inner Join für Main
            '---------------------------------
            tmpStringBuilder.Append(CSStructure.clsArticle.getSqlBlockCompleteJoinString(enumJOIN.InnerJoin, prefix & "Art", prefix & ".ArtSubVInv_ArtIdKey", False, False, False, False, False, False, False, True, True, False, False, False, False, False, True, "", False))

            'InnerJoin für Lager
            '-------------------------
            tmpStringBuilder.Append(CSStructure.clsStock.getSqlBlockCompleteJoinString(prefix & "Lag", prefix & ".ArtSubVInv_LagIdKey", False))


            ' Role mapping: Editor joins on BearbeiterUserIdKey, Processor on BestaetigtUserIdKey,
            ' Korrektur on KorrekturUserIdKey and Korrigiert on KorrigiertUserIdKey. Renaming an
            ' alias here requires the same change in getSqlBlockFieldsString.
            tmpStringBuilder.Append(CSStructure.clsMain.getSqlBlockCompleteJoinString(prefix & "Editor", prefix & ".ArtSubVInv_BearbeiterUserIdKey", enumAddressIdentifier.None, False, False, False, False, False, False, False))

            tmpStringBuilder.Append(CSStructure.clsMain.getSqlBlockCompleteJoinString(prefix & "Processor", prefix & ".ArtSubVInv_BestaetigtUserIdKey", enumAddressIdentifier.None, False, False, False, False, False, False, False))

            tmpStringBuilder.Append(CSStructure.clsMain.getSqlBlockCompleteJoinString(prefix & "Korrektur", prefix & ".ArtSubVInv_KorrekturUserIdKey", enumAddressIdentifier.None, False, False, False, False, False, False, False))

            tmpStringBuilder.Append(CSStructure.clsMain.getSqlBlockCompleteJoinString(prefix & "Korrigiert", prefix & ".ArtSubVInv_KorrigiertUserIdKey", enumAddressIdentifier.None, False, False, False, False, False, False, False))

            ' Matches a stock inventory row only when article, stock and variant keys all agree,
            ' so the result reflects the exact variant in the exact stock.
            tmpStringBuilder.Append(clsArticleStockInventory.getSqlBlockCompleteJoinString(prefix & "ArtBst", prefix & ".ArtSubVInv_ArtIdKey", prefix & ".ArtSubVInv_LagIdKey", prefix & ".ArtSubVInv_ArtSubVariIdKey", False))

            Return tmpStringBuilder.ToString

        End Function

#End Region

#Region "dbTable für DB Funktionen"

        ''' <summary>
        ''' Table and key used by generic database code; they match the column names in the field
        ''' strings above.
        ''' </summary>
        ReadOnly Property dbTableName As Object
            Get
                Return "D_ArtikelSubVorabInventur"
            End Get
        End Property

        ReadOnly Property dbPrimaryFieldName As Object
            Get
                Return "ArtSubVInv_IdKey"
            End Get
        End Property

#End Region

    End Class

    ''' <summary>
    ''' Reads the same C_ArtikelSubArtikel rows as clsArticleSet, but holds a main clsArticleSet
    ''' plus an array of component sets. Its column list leaves out Sort and the dependency count.
    ''' </summary>
    Public Class clsArticleSetDependencies
        Implements ICloneable

#Region "Variables"

        Public IdKey As Int64 = -1
        Public clsArticleMain As New clsArticleSet
        ''' <summary>
        ''' Starts as Nothing; Clone carries Nothing over unchanged.
        ''' </summary>
        Public clsArticleSub() As clsArticleSet

        Public Lot As Decimal = 0
        Public Info As String = ""
        ''' <summary>
        ''' Defaults to True, while clsArticleSet defaults the same flag to False.
        ''' </summary>
        Public AutoBookingBySetProduction As Boolean = True


        Public clsSaveInfo As CSStructure.clsSaveInfo

#End Region

#Region "ICloneable"

        Public Function Clone() As Object Implements ICloneable.Clone

            Dim tmpClsArticleSetDependencies As New clsArticleSetDependencies

            tmpClsArticleSetDependencies.IdKey = Me.IdKey
            tmpClsArticleSetDependencies.clsArticleMain = DirectCast(Me.clsArticleMain.Clone, clsArticleSet)
            ' Array.Clone makes a new array that holds the same clsArticleSet instances. Changing
            ' an element through the copy also changes the original's element, while
            ' clsArticleMain is cloned deeply on the line above.
            tmpClsArticleSetDependencies.clsArticleSub = If(Me.clsArticleSub IsNot Nothing, DirectCast(Me.clsArticleSub.Clone, clsArticleSet()), Nothing)
            tmpClsArticleSetDependencies.Lot = Me.Lot
            tmpClsArticleSetDependencies.Info = Me.Info
            tmpClsArticleSetDependencies.AutoBookingBySetProduction = Me.AutoBookingBySetProduction

            tmpClsArticleSetDependencies.clsSaveInfo = If(Me.clsSaveInfo IsNot Nothing, DirectCast(Me.clsSaveInfo.Clone, CSStructure.clsSaveInfo), Nothing)

            Return tmpClsArticleSetDependencies

        End Function

#End Region

#Region "Sql Klassenfunktionen"

        ''' <summary>
        ''' Six link columns; Sort is not among them, and there is no count subquery as in
        ''' clsArticleSet.
        ''' </summary>
        Public Shared Function getSqlFieldsString(ByVal prefix As String) As String

            Dim tmpStringBuilder As New StringBuilder

            tmpStringBuilder.Append(prefix & ".ArtSubArt_IdKey AS [" & prefix & ".ArtSubArt_IdKey], ")
            tmpStringBuilder.Append(prefix & ".ArtSubArt_ArtIdKey AS [" & prefix & ".ArtSubArt_ArtIdKey], ")
            tmpStringBuilder.Append(prefix & ".ArtSubArt_ArtSubArtArtIdKey AS [" & prefix & ".ArtSubArt_ArtSubArtArtIdKey], ")
            tmpStringBuilder.Append(prefix & ".ArtSubArt_Menge AS [" & prefix & ".ArtSubArt_Menge], ")
            tmpStringBuilder.Append(prefix & ".ArtSubArt_Info AS [" & prefix & ".ArtSubArt_Info], ")
            tmpStringBuilder.Append(prefix & ".ArtSubArt_BeiSetErstellungBuchen AS [" & prefix & ".ArtSubArt_BeiSetErstellungBuchen], ")

            Return tmpStringBuilder.ToString

        End Function

        Public Shared Function getSqlBlockFieldsString(ByVal prefix As String, ByVal getSaveInfo As Boolean) As String

            Dim tmpStringBuilder As New StringBuilder

            tmpStringBuilder.Append(getSqlFieldsString(prefix))

            ' The main article flags differ from clsArticleSet's in the thirteenth position, False
            ' here, and equal the first fifteen flags used in getSqlBlockJoinString below.
            tmpStringBuilder.Append(CSStructure.clsArticle.getSqlBlockFieldsString(prefix & "ArtMain", True, False, False, False, False, False, False, True, True, False, False, False, False, False, True, False))
            tmpStringBuilder.Append(CSStructure.clsArticle.getSqlBlockFieldsString(prefix & "ArtSub", True, True, True, True, True, True, True, True, True, True, True, True, True, True, True, True))

            tmpStringBuilder.Append(If(getSaveInfo, CSStructure.clsSaveInfo.getSqlFieldsString(prefix), ""))
            Return tmpStringBuilder.ToString

        End Function

        ''' <summary>
        ''' Same structure as clsArticleSet.getSqlBlockJoinString. The set table itself is not
        ''' joined, main and component articles are LEFT JOINed on the two key columns, and the
        ''' A_Haupt joins are added for getSaveInfo.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(ByVal prefix As String, ByVal LanguageIdentifier As String, ByVal getSaveInfo As Boolean) As String

            Dim tmpStringBuilder As New StringBuilder

            'Erstelle einen Left Join für Main
            '---------------------------------
            tmpStringBuilder.Append(CSStructure.clsArticle.getSqlBlockCompleteJoinString(CSStructure.enumJOIN.LeftJoin, prefix & "ArtMain", prefix & ".ArtSubArt_ArtIdKey", True, False, False, False, False, False, False, True, True, False, False, False, False, False, True, LanguageIdentifier, False))
            'Erstelle einen Left Join für Sub
            '--------------------------------
            tmpStringBuilder.Append(CSStructure.clsArticle.getSqlBlockCompleteJoinString(CSStructure.enumJOIN.LeftJoin, prefix & "ArtSub", prefix & ".ArtSubArt_ArtSubArtArtIdKey", True, True, True, True, True, True, True, True, True, True, True, True, True, True, True, LanguageIdentifier, True))

            'SaveInfos
            '---------
            tmpStringBuilder.Append(If(getSaveInfo, "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ", ""))

            Return tmpStringBuilder.ToString

        End Function

#End Region

#Region "dbTable für DB Funktionen"

        ''' <summary>
        ''' Shares table and key with clsArticleSet.
        ''' </summary>
        ReadOnly Property dbTableName As Object
            Get
                Return "C_ArtikelSubArtikel"
            End Get
        End Property

        ReadOnly Property dbPrimaryFieldName As Object
            Get
                Return "ArtSubArt_IdKey"
            End Get
        End Property

#End Region

    End Class

    Partial Public Class clsArticleProductionInfo
        Implements ICloneable


#Region "Variables"

        ''' <summary>
        ''' Links an article to a means of production, a work step and a user group, with a time, a
        ''' step order and a description.
        ''' </summary>
        Public IdKey As Int64 = -1
        Public clsArticle As New clsArticle
        Public clsMeansOfProduction As New clsMeansOfProduction
        Public clsWorkSteps As New clsWorkSteps

        Public Time As Decimal = 0
        ''' <summary>
        ''' Int16 limits step order values to the range -32768 to 32767.
        ''' </summary>
        Public StepOrder As Int16 = 0
        Public Description As String = ""

        Public clsUserGroup As New clsGroup

        Public clsSaveInfo As CSStructure.clsSaveInfo


#End Region

#Region "ICloneable"

        ''' <summary>
        ''' Deep copy: the article, means of production, work steps and user group are each cloned,
        ''' so all four must be non-Nothing. clsSaveInfo is cloned only when present.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone

            Dim tmpClsArticleProductionInfo As New clsArticleProductionInfo

            tmpClsArticleProductionInfo.IdKey = Me.IdKey
            tmpClsArticleProductionInfo.clsArticle = DirectCast(Me.clsArticle.Clone, clsArticle)
            tmpClsArticleProductionInfo.clsMeansOfProduction = DirectCast(Me.clsMeansOfProduction.Clone, clsMeansOfProduction)
            tmpClsArticleProductionInfo.clsWorkSteps = DirectCast(Me.clsWorkSteps.Clone, clsWorkSteps)
            tmpClsArticleProductionInfo.Time = Me.Time
            tmpClsArticleProductionInfo.StepOrder = Me.StepOrder
            tmpClsArticleProductionInfo.Description = Me.Description
            tmpClsArticleProductionInfo.clsUserGroup = DirectCast(Me.clsUserGroup.Clone, clsGroup)

            tmpClsArticleProductionInfo.clsSaveInfo = If(Me.clsSaveInfo IsNot Nothing, DirectCast(Me.clsSaveInfo.Clone, CSStructure.clsSaveInfo), Nothing)

            Return tmpClsArticleProductionInfo

        End Function

#End Region

    End Class

End Class
