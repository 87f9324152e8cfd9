' Bundles the selected filter with the collections used for segment distribution: payment areas
' and payments, active and canceled agreements, agreements on closed objects, credits, open items
' and segment partners. Clone builds a new instance by passing the filter to CloneOrNull and each
' collection to CloneListOrNull.
Imports JalraTor.Shared.SharedStructure.Excel.Statistic.DORLAZA

Namespace CSInterface.DORLAZA.SegmentDistribution
	Public Class clsSegmentDistributionData
		Implements ICloneable

		Public Property SelectedFilter As New clsSegmentDistributionDataFilter
		Public Property SegmentDistributionPaymentArea As IEnumerable(Of clsSegmentDistributionPaymentArea)
		Public Property SegmentDistributionPaymentAreaPayment As IEnumerable(Of clsSegmentDistributionPaymentAreaPayment)
		Public Property Agreements As IEnumerable(Of clsAgreementInfoWithAddInfos)
		Public Property CreditDocuments As IEnumerable(Of clsCredits)
		Public Property OposEntrys As IEnumerable(Of clsOpos)
		Public Property SegmentPartners As IEnumerable(Of CSStructure.clsMainTypeObjectPartner)
		Public Property AgreementsOnClosedObject As IEnumerable(Of clsExportDorlaza_AgreementOnClosedObject)
		Public Property Agreements_Canceled As IEnumerable(Of clsAgreementInfoWithAddInfos)

		''' <summary>
		''' Lists all nine properties; a property added to the class but not here keeps its
		''' initializer default in the copy. The result is typed Object, so callers cast it back to
		''' clsSegmentDistributionData.
		''' </summary>
		Public Function Clone() As Object Implements ICloneable.Clone
			Return New clsSegmentDistributionData With {
				.SelectedFilter = SelectedFilter.CloneOrNull,
				.SegmentDistributionPaymentArea = SegmentDistributionPaymentArea.CloneListOrNull,
				.SegmentDistributionPaymentAreaPayment = SegmentDistributionPaymentAreaPayment.CloneListOrNull,
				.Agreements = Agreements.CloneListOrNull,
				.CreditDocuments = CreditDocuments.CloneListOrNull,
				.OposEntrys = OposEntrys.CloneListOrNull,
				.AgreementsOnClosedObject = AgreementsOnClosedObject.CloneListOrNull,
				.Agreements_Canceled = Agreements_Canceled.CloneListOrNull,
				.SegmentPartners = SegmentPartners.CloneListOrNull
				}
		End Function
	End Class

End Namespace
