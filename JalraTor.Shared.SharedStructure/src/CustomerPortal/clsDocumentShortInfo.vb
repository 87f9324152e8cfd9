' Holds a short summary of one document, namely its type, source, date, number and net, VAT and
' total sums, along with optional PDF, payment, booked-out and dunning values. The class has no
' logic of its own.
Namespace CustomerPortal
Public Class clsDocumentShortInfo
    Public Property IdKey As Long
    Public Property DocumentType As CSStructure.enumDocumentType
    Public Property DocumentSource As CSStructure.enumDocumentSource
    Public Property DocumentDate As Date
    Public Property DocumentNumber As String
    Public Property DocumentNetSum As Decimal
    Public Property DocumentVAT As Decimal
    Public Property DocumentTotalSum As Decimal
    Public Property DocumentPDF_IdKey As Long?
    ''' <summary>
    ''' These nullable members can stay Nothing, while the non-nullable sums and percentage default
    ''' to zero when they are not set.
    ''' </summary>
    Public Property DocumentPayment As Decimal?
    Public Property DocumentOpenPayment As Decimal?
    Public Property DocumentBookedOutSum As Decimal?
    Public Property DocumentDunningStatus As CSStructure.enumDocumentBillStatus?
    Public Property InputWithoutArticle As Boolean
    Public Property InputWithoutArticle_PercentOvertaken As Decimal?
    Public Property PercentOvertaken As Decimal
End Class
End Namespace
