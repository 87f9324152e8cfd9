' Two plain data classes describe one customer agreement in short form and the positions belonging
' to it, with no logic of their own. An agreement holds its positions in the Positions sequence,
' and each position points back to its agreement through Agreement_IdKey.
Option Explicit On
Option Strict On
Namespace CustomerPortal
	''' <summary>
	''' Small summended informations of one customer agreement
	''' I wont to use an extra structure, since portal and interface has to work together.
	''' </summary>
	Public Class clsAgreementShortInfo

		Public Property IdKey As Long
		Public Property Name As String
		Public Property Number As String
		Public Property Information As String

		Public Property StartDate As DateTime?
		Public Property EndDate As DateTime?
		''' <summary>
		''' A new instance starts with a one-month notice period, no termination date and not
		''' terminated. This class does not keep these three values consistent with each other.
		''' </summary>
		Public Property TerminationInMonths As Integer = 1
		Public Property TerminationDate As DateTime? = Nothing
		Public Property IsTerminated As Boolean = False

		''' <summary>
		''' Payment_IdKey is nullable, so an agreement may carry no payment reference.
		''' </summary>
		Public Property Payment_IdKey As Long?
		Public Property Payment_Type As String

		Public Property BillMode As CSStructure.enumBillingMode
		Public Property AgreementMode As CSStructure.enumAgreementMode

		''' <summary>
		''' All agreement positions
		''' </summary>
		''' <returns></returns>
		Public Property Positions As IEnumerable(Of clsAgreementPositionShorInfo)

	End Class

	Public Class clsAgreementPositionShorInfo
		Public Property IdKey As Long
		''' <summary>
		''' Holds the IdKey of the clsAgreementShortInfo this position belongs to.
		''' </summary>
		Public Property Agreement_IdKey As Long
		Public Property Article_IdKey As Long

		Public Property ArticleNumber As String
		Public Property SupplierArticleNumber As String
		Public Property ArticleCode As String
		Public Property Matchcode As String


		Public Property ArticleDescription1 As String
		Public Property ArticleDescription2 As String
		Public Property ArticleDescription3 As String
		Public Property ArticleDescription4 As String
		Public Property ArticleDescription5 As String


		Public Property Amount As Double
		Public Property Price As Double
		''' <summary>
		''' Sum, DiscountSum and NetSum are stored as given, and nothing here computes them from
		''' Amount, Price or the discount fields.
		''' </summary>
		Public Property Sum As Double
		Public Property DiscountValue As Double
		Public Property DiscountSum As Double
		Public Property DiscountType As Integer
		Public Property NetSum As Double

	End Class

End Namespace
