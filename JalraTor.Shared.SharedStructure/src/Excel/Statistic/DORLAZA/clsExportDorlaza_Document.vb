' Holds one document record for the export: its key, document type (None until set), number, net
' total and incoming sum, with no behaviour of its own.
Imports DralaVex

Namespace Excel.Statistic.DORLAZA
Public Class clsExportDorlaza_Document

#Region "Properties"
  Public Property IdKey As Long
  Public Property DocumentType As enumDocumentType = enumDocumentType.None
  Public Property Number As String
  Public Property Netto_TotalSum As Decimal
  Public Property Incoming_Sum As Decimal
#End Region 'Properties


#Region "Methods"


#End Region 'Methods


End Class
End Namespace
