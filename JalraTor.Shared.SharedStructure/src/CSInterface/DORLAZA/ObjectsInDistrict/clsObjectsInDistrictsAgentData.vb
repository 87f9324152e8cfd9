' Holds one object per district row: its key and match code, optional type and sub-partner links,
' district and state codes, and the agent assignments of last year and this year. Each agent
' record points back through Main_IdKey.
Namespace CSInterface.DORLAZA.ObjectsInDistrict
	Public Class clsObjectsInDistricts

		Public Property Main_IdKey As Long = 0
		Public Property Main_MatchCode As String = String.Empty
		Public Property MainType_IdKey As Long? = Nothing
		Public Property MainType_Type As String = String.Empty
		Public Property MainTypeSubPartner_IdKey As Long? = Nothing
		Public Property MainTypeSubPartner_Partner As String = String.Empty
		Public Property IsFocus As Boolean = False
		Public Property District As String = String.Empty
		Public Property SubAGS As String = String.Empty
		Public Property AGS As String = String.Empty
		Public Property FederalState_Idkey As Long? = Nothing
		Public Property FederalState_Name As String = String.Empty
		''' <summary>
		''' No initializer here, so both agent properties stay Nothing when no assignment was
		''' loaded; check before reading.
		''' </summary>
		Public Property AgentLastYear As clsObjectsInDistrictsAgentData
		Public Property AgentNowYear As clsObjectsInDistrictsAgentData

	End Class

	Public Class clsObjectsInDistrictsAgentData
		Public Property IdKey As Long
		Public Property Main_IdKey As Long
		Public Property Agent1_IdKey As Long?
		Public Property Agent1_MatchCode As String
		Public Property StartDate As Date?
		Public Property EndDate As Date?
		Public Property Info As String
	End Class
End Namespace
