' Holds the shapes used to move segment distribution data and to filter queries for it. A data
' block pairs one segment and partner with a required main date range, optional separate ranges
' for credits, OPOS and MasterlistWithLock, and the collections loaded for them. The data filter
' carries the same ranges, all optional, plus a segment selection, and can copy itself. Two
' further filters narrow payment areas and their payments by key, segment and date windows.
Imports JalraTor.Shared.SharedStructure.Excel.Statistic.DORLAZA
Imports CSStructure
Imports JalraTor.Shared.SharedStructure.CSInterface.DORLAZA

Namespace CSInterface.DORLAZA.SegmentDistribution


    Public Class clsSegmentDistributionDataBlock
        Public Property Segment As clsMainType
        Public Property Partner As clsMainTypeObjectPartner
        Public Property StartDate As Date
        Public Property EndDate As Date
        ''' <summary>
        ''' Unlike StartDate and EndDate, each of these narrower ranges is nullable, so a block can
        ''' leave any of them unset.
        ''' </summary>
        Public Property StartDate_Credit As Date?
        Public Property EndDate_Credit As Date?
        Public Property StartDate_OPOS As Date?
        Public Property EndDate_OPOS As Date?
        Public Property StartDate_MasterlistWithLock As Date?
        Public Property EndDate_MasterlistWithLock As Date?


        Public Property SegmentDistributionPaymentArea As IEnumerable(Of clsSegmentDistributionPaymentArea)
        Public Property SegmentDistributionPaymentAreaPayment As IEnumerable(Of clsSegmentDistributionPaymentAreaPayment)
        Public Property Agreements As IEnumerable(Of clsAgreementInfoWithAddInfos)
        Public Property CreditDocuments As IEnumerable(Of clsCredits)
        Public Property OposEntrys As IEnumerable(Of clsOpos)

        Public Property AgreementsOnClosedObject As IEnumerable(Of clsExportDorlaza_AgreementOnClosedObject)

        Public Property AgreementsCanceled As IEnumerable(Of clsAgreementInfoWithAddInfos)

    End Class

    Public Class clsSegmentDistributionDataFilter
        Implements ICloneable

        Public Property StartDate As Date?
        Public Property EndDate As Date?
        Public Property StartDate_Credit As Date?
        Public Property EndDate_Credit As Date?
        Public Property StartDate_OPOS As Date?
        Public Property EndDate_OPOS As Date?
        Public Property StartDate_MasterlistWithLock As Date?
        Public Property EndDate_MasterlistWithLock As Date?

        ''' <summary>
        ''' Starts as a new instance rather than Nothing, so a fresh filter has an empty segment
        ''' selection instead of a null one.
        ''' </summary>
        Public Property Segments As New CSStructure.clsSQLSelectDefinition

        ''' <summary>
        ''' Every date property is a nullable value type and is copied by value. Segments goes
        ''' through CloneOrNull instead of handing over the same reference.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim result As New clsSegmentDistributionDataFilter With {
                .StartDate = Me.StartDate,
                .EndDate = Me.EndDate,
                .StartDate_Credit = Me.StartDate_Credit,
                .EndDate_Credit = Me.EndDate_Credit,
                .StartDate_OPOS = Me.StartDate_OPOS,
                .EndDate_OPOS = Me.EndDate_OPOS,
                .StartDate_MasterlistWithLock = Me.StartDate_MasterlistWithLock,
                .EndDate_MasterlistWithLock = Me.EndDate_MasterlistWithLock,
                .Segments = Me.Segments.CloneOrNull}

            Return result
        End Function

    End Class

    Public Class clsFilter_SegmentDistributionPaymentArea

        Public Property IdKey As Long?

        Public Property Segment_Idkey As Long?
        ''' <summary>
        ''' Defaults to Nothing here, unlike the data filter's Segments, and sits beside the single
        ''' Segment_Idkey as a second way to choose segments.
        ''' </summary>
        Public Property Segments As CSStructure.clsSQLSelectDefinition = Nothing

        ''' <summary>
        ''' Two separate windows, one on an area's start date and one on its end date, each with its
        ''' own optional lower and upper bound.
        ''' </summary>
        Public Property StartDate_Start As Date?
        Public Property StartDate_End As Date?
        Public Property EndDate_Start As Date?
        Public Property EndDate_End As Date?


    End Class

    Public Class clsFilter_SegmentDistributionPaymentAreaPayment

        Public Property IdKey As Long? = Nothing

        Public Property SegmentDistributionPaymentArea_IdKey As Long? = Nothing
        Public Property Segment_Idkey As Long? = Nothing
        Public Property Segments As CSStructure.clsSQLSelectDefinition = Nothing

        Public Property Base_IdKey As Long? = Nothing
        Public Property Agreement_Idkey As Long? = Nothing
        Public Property Document_Idkey As Long? = Nothing
        ''' <summary>
        ''' Takes a list, so one filter can name several payment types at once; Nothing is the
        ''' default.
        ''' </summary>
        Public Property ValueType As List(Of enumSegmentDistributionPaymentAreaPaymentType) = Nothing
        Public Property TargetDate_Start As Date? = Nothing
        Public Property TargetDate_End As Date? = Nothing


    End Class

End Namespace
