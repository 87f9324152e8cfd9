' A flat record of customer, address, category, distributor, scheduling and per-period figures, in
' which every property has a default, so an unfilled instance holds empty strings, zeros, False or
' Nothing and never a null string.
Namespace CSInterface.Wolf

	Public Class clsExport_TourPlan
		Public Property CustomerNumberDistributor As String = ""
		''' <summary>
		''' Customer_ID starts at -1, unlike the Long counters below that start at 0, so an ID that
		''' was never assigned differs from one explicitly set to 0.
		''' </summary>
		Public Property Customer_ID As Long = -1
		Public Property Matchcode As String = ""

		Public Property Company1 As String = ""
		Public Property Company2 As String = ""
		Public Property Company3 As String = ""

		Public Property State As String = ""
		Public Property Postcode As String = ""
		Public Property City As String = ""
		Public Property Street As String = ""

		''' <summary>
		''' The ten agent and ten association category slots are fixed properties, so an eleventh
		''' slot needs a new property rather than a list entry; only Association_Category_1 has a
		''' paired customer number.
		''' </summary>
		Public Property Agent_Category_1 As String = ""
		Public Property Agent_Category_2 As String = ""
		Public Property Agent_Category_3 As String = ""
		Public Property Agent_Category_4 As String = ""
		Public Property Agent_Category_5 As String = ""
		Public Property Agent_Category_6 As String = ""
		Public Property Agent_Category_7 As String = ""
		Public Property Agent_Category_8 As String = ""
		Public Property Agent_Category_9 As String = ""
		Public Property Agent_Category_10 As String = ""
		Public Property Association_Category_1 As String = ""
		Public Property Association_Category_1_CustomerNumber As String = ""
		Public Property Association_Category_2 As String = ""
		Public Property Association_Category_3 As String = ""
		Public Property Association_Category_4 As String = ""
		Public Property Association_Category_5 As String = ""
		Public Property Association_Category_6 As String = ""
		Public Property Association_Category_7 As String = ""
		Public Property Association_Category_8 As String = ""
		Public Property Association_Category_9 As String = ""
		Public Property Association_Category_10 As String = ""
		Public Property Trade As String = ""


		''' <summary>
		''' The dates are nullable and start as Nothing, so callers must check HasValue before using
		''' them, because a missing date is not stored as a default Date value.
		''' </summary>
		Public Property OpeningDate As Date? = Nothing
		Public Property SalesAera As Long = 0
		Public Property SalesAeraCovered As Long = 0
		Public Property SalesAeraOther1 As Long = 0
		Public Property SalesAeraOther2 As Long = 0
		Public Property MainType As String = ""
		''' <summary>
		''' The PY2, PY1 and CY triples, like the visit counts further down, default to zero, so an
		''' absent figure reads as 0 and is indistinguishable from a real zero.
		''' </summary>
		Public Property AgencyProvision_PY2 As Decimal = 0D
		Public Property AgencyProvision_PY1 As Decimal = 0D
		Public Property AgencyProvision_CY As Decimal = 0D
		Public Property Sales_PY2 As Decimal = 0D
		Public Property Sales_PY1 As Decimal = 0D
		Public Property Sales_CY As Decimal = 0D

		Public Property Distributor_ID As String = ""
		Public Property Distributor As String = ""
		Public Property Distributor_Agent_ID As String = ""
		Public Property Distributor_Agent As String = ""
		Public Property Distributor_Type As String = ""
		Public Property Service_Type As String = ""
		''' <summary>
		''' DispoTerminated has no initializer and takes the Boolean default, False.
		''' </summary>
		Public Property DispoTerminated As Boolean
		Public Property Start_Date As Date? = Nothing
		Public Property End_Date As Date? = Nothing

		Public Property Rhythmus As Integer = 0
		Public Property Next_Date As Date? = Nothing
		Public Property Last_Date As Date? = Nothing
		Public Property Edit_Date As Date? = Nothing
		Public Property Edit_From_Matchcode As String = ""
		Public Property Visit_Vertriebsbericht_PY2 As Long = 0
		Public Property Visit_Vertriebsbericht_PY1 As Long = 0
		Public Property Visit_Vertriebsbericht_CY As Long = 0
		Public Property Visit_Serviceprotokoll_PY2 As Long = 0
		Public Property Visit_Serviceprotokoll_PY1 As Long = 0
		Public Property Visit_Serviceprotokoll_CY As Long = 0

		''' <summary>
		''' MORERelevant likewise starts as False when not set.
		''' </summary>
		Public Property MORERelevant As Boolean

	End Class

End Namespace
