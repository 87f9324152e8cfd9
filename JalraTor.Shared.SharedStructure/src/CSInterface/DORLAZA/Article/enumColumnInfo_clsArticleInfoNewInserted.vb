' Lists the columns of a newly inserted article info record: None first as the zero value, then
' the article fields, then the save-info audit columns.
Namespace CSInterface.DORLAZA.Article
    Public Enum enumColumnInfo_clsArticleInfoNewInserted
        None
        ArticleIdKey
        ArticleMatchCode
        ArticleName1
        ArticleName2
        ArticleName3
        ArticleName4
        ArticleName5
        ArticleSalesInfoUnit

        clsSaveInfoDat_NewDate
        clsSaveInfoDat_NewUserMatchcode
        clsSaveInfoDat_EditDate
        clsSaveInfoDat_EditUserMatchcode
    End Enum
End Namespace
