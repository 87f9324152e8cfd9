' Declares four integer codes, 0 to 3, None being the default.
Namespace Excel.Statistic.PilotList
Public Enum enumPilotListMainType

	None = 0

	Agent = 1
	TeamLeader = 2
	SalesManager = 3

End Enum
End Namespace
