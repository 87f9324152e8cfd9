' Holds the article record returned after a new article is created and exposes it to the shared
' Excel column framework. clsArticleInfoNewInserted carries the key, match code, five name lines,
' an optional sales unit and the save metadata. clsColumnInfo_clsArticleInfoNewInserted is bound
' to one enum member and reads the matching property from each item it is given. The framework
' calls GetValue for cell contents, GetFooterValue for the summary row and GetValueStyle for
' formatting, all keyed by the ColumnType fixed at construction.
Namespace CSInterface.DORLAZA.Article
    ''' <summary>
    ''' Für das Rückgabeobjekt beim Newartikeleditor
    ''' </summary>
    Public Class clsArticleInfoNewInserted

        Public Property ArticleIdKey As Long


        Public Property ArticleMatchCode As String


        Public Property ArticleName1 As String


        Public Property ArticleName2 As String


        Public Property ArticleName3 As String


        Public Property ArticleName4 As String


        Public Property ArticleName5 As String


        ''' <summary>
        ''' Nullable, so an unset sales unit stays distinct from zero; when it has no value,
        ''' GetValue boxes it to Nothing.
        ''' </summary>
        Public Property ArticleSalesInfoUnit As System.Nullable(Of Integer)

        ''' <summary>
        ''' Speicherinformationen
        ''' </summary>
        Public Property clsSaveInfoDat As New CSStructure.clsSaveInfoDat

    End Class


    ''' <summary>
    ''' Each instance is one export column; the generic base ties the enum that selects the column
    ''' to the record type it reads.
    ''' </summary>
    Public Class clsColumnInfo_clsArticleInfoNewInserted
        Inherits Global.JalraTor.[Shared].SharedStructure.Excel.clsColumnInfo(Of enumColumnInfo_clsArticleInfoNewInserted, clsArticleInfoNewInserted)

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Builds a column of the given kind with a header title; the third base argument is always
        ''' passed as Nothing here.
        ''' </summary>
        Public Sub New(ColumnType As enumColumnInfo_clsArticleInfoNewInserted, Title As String)
            MyBase.New(ColumnType, Title, Nothing)
        End Sub

        ''' <summary>
        ''' Resolves one cell by switching on ColumnType, and TargetDate is not used because every
        ''' column reads a plain property. A Nothing item yields Nothing before the switch is
        ''' reached.
        ''' </summary>
        Public Overrides Function GetValue(Item As clsArticleInfoNewInserted, TargetDate As Date?) As Object
            If Item Is Nothing Then Return Nothing


            Select Case Me.ColumnType
                ' None is a valid placeholder column and produces no value rather than an error.
                Case enumColumnInfo_clsArticleInfoNewInserted.None

                    Return Nothing

                Case enumColumnInfo_clsArticleInfoNewInserted.ArticleIdKey

                    Return Item.ArticleIdKey

                Case enumColumnInfo_clsArticleInfoNewInserted.ArticleMatchCode

                    Return Item.ArticleMatchCode

                Case enumColumnInfo_clsArticleInfoNewInserted.ArticleName1

                    Return Item.ArticleName1

                Case enumColumnInfo_clsArticleInfoNewInserted.ArticleName2

                    Return Item.ArticleName2

                Case enumColumnInfo_clsArticleInfoNewInserted.ArticleName3

                    Return Item.ArticleName3

                Case enumColumnInfo_clsArticleInfoNewInserted.ArticleName4

                    Return Item.ArticleName4

                Case enumColumnInfo_clsArticleInfoNewInserted.ArticleName5

                    Return Item.ArticleName5

                Case enumColumnInfo_clsArticleInfoNewInserted.ArticleSalesInfoUnit

                    Return Item.ArticleSalesInfoUnit

                ' The save metadata is read through ?., so a record whose clsSaveInfoDat was set
                ' to Nothing yields Nothing instead of throwing; the property starts as a new
                ' instance, so this matters only after reassignment.
                Case enumColumnInfo_clsArticleInfoNewInserted.clsSaveInfoDat_NewDate


                    Return Item.clsSaveInfoDat?.NewDate

                Case enumColumnInfo_clsArticleInfoNewInserted.clsSaveInfoDat_NewUserMatchcode

                    Return Item.clsSaveInfoDat?.NewUserMatchcode

                Case enumColumnInfo_clsArticleInfoNewInserted.clsSaveInfoDat_EditDate


                    Return Item.clsSaveInfoDat?.EditDate

                Case enumColumnInfo_clsArticleInfoNewInserted.clsSaveInfoDat_EditUserMatchcode

                    Return Item.clsSaveInfoDat?.EditUserMatchcode

                ' Any enum member without its own Case lands here: an attached debugger stops
                ' first, then NotImplementedException names the member. Each new column therefore
                ' needs a Case above.
                Case Else
                    If System.Diagnostics.Debugger.IsAttached Then System.Diagnostics.Debugger.Break()
                    Throw New System.NotImplementedException($"Info ""{Me.ColumnType.ToString}"" wurde noch nicht eingebunden.")
            End Select

        End Function

        ''' <summary>
        ''' Gibt den Wert für die Fußzeile zurück
        ''' </summary>
        Public Overrides Function GetFooterValue(Items As IEnumerable(Of clsArticleInfoNewInserted), TargetDate As Date?) As Object
            ' No column defines a footer value, so every column returns Nothing whatever Items
            ' holds.
            Select Case Me.ColumnType

                Case Else
                    Return Nothing

            End Select
        End Function


        ''' <summary>
        ''' Gibt an, welcher Stil für die jeweilige Zelle verwendet werden soll.
        ''' </summary>
        ''' <param name="Item">Der Datensatz</param>
        ''' <param name="TargetDate">Das gewünschte Datum</param>
        Public Overrides Function GetValueStyle(Item As clsArticleInfoNewInserted, TargetDate As Date?) As Global.JalraTor.[Shared].SharedStructure.Excel.clsRangeFormatBase
            ' Every cell of the column shares the column-level Style; neither the item nor
            ' TargetDate changes it.
            Return Me.Style
        End Function
    End Class

End Namespace
