' Collects optional criteria for document queries. A Nullable property left as Nothing means that
' criterion is not set. The criteria cover keys, source, type, input character, date range,
' country origins and tax-id presence.
Namespace DatabaseFilter
Public Class clsFilter_Document
    Public Property Customer_MainIdKey() As Nullable(Of Long) = Nothing
    Public Property DocumentSource() As Nullable(Of CSStructure.enumDocumentSource) = Nothing
    Public Property DocumentType() As Nullable(Of CSStructure.enumDocumentType) = Nothing
    Public Property Distributor_MainIdKey() As Nullable(Of Long) = Nothing
    ''' <summary>
    ''' Nothing assigned to a Boolean becomes False, so this flag always has a value and starts as
    ''' False.
    ''' </summary>
    Public Property IsDocumentNumberLike() As Boolean = Nothing
    Public Property DocumentNumber() As String = Nothing
    Public Property DocumentInputCharacter() As Nullable(Of CSStructure.enumDocumentInputCharacter) = Nothing
    Public Property RetourProofDone() As Nullable(Of Boolean) = Nothing
    Public Property CountryOrigins As List(Of CSStructure.enumCountryOrigin) = Nothing
    Public Property StartDate As Nullable(Of DateTime) = Nothing
    Public Property EndDate As Nullable(Of DateTime) = Nothing
    Public Property CustomerHasTaxId As Nullable(Of Boolean) = Nothing
End Class
End Namespace
