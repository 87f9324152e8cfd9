' Pairs a string Evrevo with a sequence of iStatisticSegmentCustomer items.
Namespace Excel.Statistic.DORLAZA
Public Interface iStatisticSegmentWithCustomer
	Property Evrevo As String
	Property Customers As IEnumerable(Of iStatisticSegmentCustomer)
End Interface
End Namespace
