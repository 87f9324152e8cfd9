' Holds optional criteria for selecting document positions by document, article, position type and
' article description. IsOkay reports whether at least one criterion is set, so a caller can tell
' an empty filter apart.
Namespace DatabaseFilter
Public Class clsFilter_DocumentPosition
    Public Property Document_IdKey() As Nullable(Of Long)
    Public Property Document_Source() As CSStructure.enumDocumentSource = CSStructure.enumDocumentSource.None
    Public Property Document_Type() As CSStructure.enumDocumentType = CSStructure.enumDocumentType.None
    Public Property Article_IdKey() As Nullable(Of Long)
    Public Property Position_IdKey() As Nullable(Of Long)
    Public Property Position_Type As Nullable(Of CSStructure.enumPositionCharacter)
    Public Property Position_ArticleDescription1() As String
    Public Property Position_ArticleDescription2() As String

    ''' <summary>
    ''' Oky starts False, and each check can only set it to True, never back. The result is True if
    ''' any single criterion counts, whatever the order of the checks. For example, Article_IdKey =
    ''' 5 alone yields True through the article check.
    ''' </summary>
    Public Function IsOkay() As Boolean
        'NICHTS AUSGEFÜLLT
        Dim Oky As Boolean = False
        'DOCUMENT
        If Me.Document_IdKey.HasValue = True Then
            ' A key counts only when it is positive; 0 or a negative value is treated as unset.
            If Me.Document_IdKey.Value > 0 Then
                Oky = True
            End If
        End If


        ' Comparing an enum with Nothing compares it with the enum's zero value, so this counts
        ' for any non-zero source.
        If Me.Document_Source <> Nothing Then
            Oky = True
        End If


        If Me.Document_Type <> Nothing Then
            Oky = True
        End If

        'Article
        If Me.Article_IdKey.HasValue = True Then
            If Me.Article_IdKey.Value > 0 Then
                Oky = True
            End If
        End If

        'Position
        If Me.Position_IdKey.HasValue = True Then
            If Me.Position_IdKey.Value > 0 Then
                Oky = True
            End If
        End If

        ' Any position type value counts, including its zero value, as long as HasValue is True.
        If Me.Position_Type.HasValue = True Then
            Oky = True
        End If

        ' Descriptions made only of whitespace do not count as a criterion.
        If String.IsNullOrWhiteSpace(Me.Position_ArticleDescription1) = False Then
            Oky = True
        End If

        If String.IsNullOrWhiteSpace(Me.Position_ArticleDescription2) = False Then
            Oky = True
        End If

        Return Oky

    End Function
End Class
End Namespace
