' Filter by optional main key and a list of document types that starts empty rather than Nothing.
Namespace DatabaseFilter
Public Class clsFilter_DocumentsShortInfo

    Public Property Main_Idkey As Nullable(Of Long)
    Public Property DocumentType As New List(Of CSStructure.enumDocumentType)

End Class
End Namespace
