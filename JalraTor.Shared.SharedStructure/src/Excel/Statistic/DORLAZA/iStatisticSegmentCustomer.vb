Namespace Excel.Statistic.DORLAZA
''' <summary>
''' A customer of a statistic segment with its start and cancel dates.
''' </summary>
Public Interface iStatisticSegmentCustomer
	Property CancelDate As Date?
	Property StartDate As Date?
	Property MBAInfo As String
End Interface
End Namespace
