' Keys for open commission data of a document position. No property is nullable: the Long keys
' default to 0 and the enums to their zero value.
Namespace DatabaseFilter
Public Class clsFilter_DocumentPositionOpenCommissionData
    Public Property Main_IdKey As Long
    Public Property Article_IdKey As Long
    Public Property CommissionStock_IdKey As Long
    Public Property GroundDocumentCaracter As CSStructure.enumDocumentSource
    Public Property DocumentType As CSStructure.enumDocumentType
    Public Property PositionType As CSStructure.enumPositionCharacter
End Class
End Namespace
