' Defines two database record types that report their table name and primary key field through
' iDatabaseItem. The area type sets these names in its constructor, and the payment type sets them
' through property initialisers, so both are filled once an instance exists. A payment refers to a
' segment by key and can optionally refer to an area.
Imports CSStructure

Namespace CSInterface.DORLAZA.SegmentDistribution




    Public Class clsSegmentDistributionPaymentArea
        Implements iDatabaseItem


        ''' <summary>
        ''' The table and key names are set here rather than by initialisers, and they stay
        ''' writable, so a caller may overwrite them.
        ''' </summary>
        Public Sub New()
            dbTableName = "B_HauptArtSubProvisionszahlungen"
            dbPrimaryFieldName = "HptArtSubPrv_IdKey"
        End Sub


        Property IdKey As Long Implements iDatabaseItem.IdKey

        Property Segment_IdKey As Long
        Property SegmentPartner_IdKey As Long?


        ''' <summary>
        ''' Each Start/End pair is nullable, so either bound of a range may be left unset.
        ''' </summary>
        Property StartDate As Date?
        Property EndDate As Date?

        Property StartDate_Credit As Date?
        Property EndDate_Credit As Date?

        Property StartDate_OPOS As Date?
        Property EndDate_OPOS As Date?

        Property StartDate_MasterlistWithLocked As Date?
        Property EndDate_MasterlistWithLocked As Date?


        Public Property dbTableName As String Implements iDatabaseItem.dbTableName
        Public Property dbPrimaryFieldName As String Implements iDatabaseItem.dbPrimaryFieldName

    End Class
    Public Class clsSegmentDistributionPaymentAreaPayment
        Implements iDatabaseItem

        Public Sub New()
        End Sub


        Property IdKey As Long Implements iDatabaseItem.IdKey

        ''' <summary>
        ''' These keys are nullable, so a payment can be stored without an area or agreement,
        ''' whereas Segment_IdKey is required.
        ''' </summary>
        Property SegmentDistributionPaymentArea_IdKey As Long?
        Property Agreement_IdKey As Long?

        Property Segment_IdKey As Long
        Property Partner_Idkey As Long?

        Property Base_IdKey As Long?
        Property Document_IdKey As Long?

        Property TargetDate As Date?

        ''' <summary>
        ''' A new payment starts at 0 with type None until both are assigned.
        ''' </summary>
        Property Value As Decimal = 0

        Property ValueType As enumSegmentDistributionPaymentAreaPaymentType = enumSegmentDistributionPaymentAreaPaymentType.None

        Property Note As String

        Public Property dbTableName As String = "D_HauptArtSubVertragSubProvisionszahlungen" Implements iDatabaseItem.dbTableName
        Public Property dbPrimaryFieldName As String = "HptArtSubVtrSubPrv_IdKey" Implements iDatabaseItem.dbPrimaryFieldName

    End Class
End Namespace
