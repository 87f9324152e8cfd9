' Declares codes 0, 10 and 20; integers between them name no member.
Namespace Excel.Statistic.PilotList
Public Enum enumPilotListType

	None = 0

	DORLAZA = 10

	Taldalix = 20

End Enum
End Namespace
