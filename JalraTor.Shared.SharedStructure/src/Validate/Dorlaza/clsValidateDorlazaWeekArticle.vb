' Checks one article against its sales info: whether the sales info exists, whether Name2 ends
' with an underscore, and whether the number before the underscore matches the sales-info runtime.
Imports JalraTor.Shared.SharedStructure.Validate.Dorlaza

Namespace Validate.Dorlaza
    Public Class clsValidateDorlazaWeekArticle
        Public Property Art_IdKey As Long
        Public Property Art_MatchCode As String
        Public Property Art_Name2 As String

        Public Property ArtInfo_IdKey As Long?
        Public Property ArtInfo_RunTime As Long?

        Public ReadOnly Property State As enumValidateDorlazaWeekArticleState
            Get
                Dim z_Runtime_Art As Long? = Nothing

                Dim z_RunTimeTest As Long = Nothing
                ' Drops the last character of Name2 and parses the rest, so "12_" yields 12. A
                ' one-character name leaves an empty string, which fails to parse and leaves
                ' z_Runtime_Art as Nothing.
                If Not String.IsNullOrWhiteSpace(Art_Name2) AndAlso
                    Long.TryParse(Art_Name2.Substring(0, Art_Name2.Length - 1), z_RunTimeTest) Then

                    z_Runtime_Art = z_RunTimeTest
                End If

                Dim z_Result As enumValidateDorlazaWeekArticleState = enumValidateDorlazaWeekArticleState.None

                ' The checks run in order and the first failing one wins: a missing or
                ' non-positive sales-info key, then a Name2 without a trailing underscore, then a
                ' runtime mismatch.
                If Not ArtInfo_IdKey.HasValue OrElse ArtInfo_IdKey.Value <= 0 Then
                    z_Result = enumValidateDorlazaWeekArticleState.NoSalesInfo
                ElseIf String.IsNullOrWhiteSpace(Art_Name2) OrElse Not Art_Name2.EndsWith("_") Then
                    z_Result = enumValidateDorlazaWeekArticleState.ArticleName2MissingStartingChar
                ElseIf Not (Not String.IsNullOrWhiteSpace(Art_Name2) AndAlso
                    Art_Name2.EndsWith("_") AndAlso
                    ArtInfo_RunTime.HasValue AndAlso
                    z_Runtime_Art.HasValue AndAlso
                    ArtInfo_RunTime.Value = z_Runtime_Art.Value) Then

                    z_Result = enumValidateDorlazaWeekArticleState.SalesInfoVeUnequalArticleName2

                End If

                Return z_Result
            End Get
        End Property


    End Class

#If False Then ' A repeat of members that this class holds elsewhere: left out of the build.
    Public Enum enumValidateDorlazaWeekArticleState
        None
        NoSalesInfo
        ArticleName2MissingStartingChar
        SalesInfoVeUnequalArticleName2
    End Enum

    Public Enum enumValidateDorlazaWeekAgreementState
        None
        UnequalSumValue
        UnequalRunTime
    End Enum
#End If
End Namespace
