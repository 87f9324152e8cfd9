' Holds the criteria for loading agreements, and the nullable properties let each criterion stay
' unset. The parameterless constructor leaves every property at its default. The second
' constructor sets only the search term, the collective-billing flag and the agreement type.
Namespace DatabaseFilter

	''' <summary>
	''' Filters for loading agreement
	''' </summary>
	Public Class clsFilter_MainAgreementData


		Public Property SearchTerm As String

		Public Property OnlyCollectiveBillingAgreements As Boolean

		Public Property AgreementType As CSStructure.enumAgreementType? = Nothing

		Public Property AgreementMainType As CSStructure.enumCSMainAgreementType? = Nothing

		Public Property Software_Product As CSStructure.enumProduct? = Nothing

		Public Property Internet_Product As List(Of CSStructure.enumConstructedBy) = Nothing

		Public Property IsOrderByNewDat As Boolean = False

		Public Property Main_IdKey As Long?

		Public Property IsUpselling As Boolean?

		Public Property IsActive As Boolean?

		''' <summary>
		''' Empty Filter:
		''' </summary>
		Public Sub New()


		End Sub

		''' <summary>
		''' Alternativ constructor
		''' </summary>
		Public Sub New(ByVal SearchTerm As String, ByVal OnlyCollectiveBillingAgreements As Boolean, ByVal AgreementType As CSStructure.enumAgreementType)

			Me.SearchTerm = SearchTerm
			Me.OnlyCollectiveBillingAgreements = OnlyCollectiveBillingAgreements

			' The non-nullable argument is widened into the nullable property, so this constructor
			' always sets a type.
			Me.AgreementType = AgreementType

		End Sub

	End Class

End Namespace
