Namespace Statistic
    ''' <summary>
    ''' One agreement row of the DORLAZA exports: customer, dates, agents with their team leaders,
    ''' upsellers, object, segment and partner.
    ''' </summary>
    Public Interface iAgreement
        ''' <summary>
        ''' The customer key is a plain Long and can never be Nothing, while the agent, upseller and
        ''' object keys below are Long? and may be empty.
        ''' </summary>
        Property Customer_IdKey As Long
        Property Customer_MatchCode As String
        ''' <summary>
        ''' Every agreement date is a Date?, so a date that is not set reads as Nothing rather than
        ''' as a default date.
        ''' </summary>
        Property Agreement_StartDate As Date?
        Property Agreement_EndDate As Date?
        Property Agreement_SendStartDate As Date?
        Property Agreement_SendEndDate As Date?
        Property Agreement_IsRepeated As Boolean
        ''' <summary>
        ''' RepeatType is a non-nullable enum, so it always holds some value, even when
        ''' Agreement_IsRepeated is False.
        ''' </summary>
        Property Agreement_RepeatType As CSStructure.clsMainAgreement.enumAgreementRenewalMode
        Property Agreement_IsLocked As Boolean
        Property Agreement_LockedDate As Date?
        Property Agreement_IsUpselling As Boolean
        Property Agreement_InsertDate As Date?
        ''' <summary>
        ''' Each person is an IdKey and MatchCode pair, followed by two team leader pairs. The
        ''' interface does not tie a key to its match code, so an implementer must keep each pair
        ''' consistent.
        ''' </summary>
        Property Agent1_IdKey As Long?
        Property Agent1_MatchCode As String
        Property Agent1_TeamLeader1_IdKey As Long?
        Property Agent1_TeamLeader1_MatchCode As String
        Property Agent1_TeamLeader2_IdKey As Long?
        Property Agent1_TeamLeader2_MatchCode As String
        Property Agent3_IdKey As Long?
        Property Agent3_MatchCode As String
        Property Agent3_TeamLeader1_IdKey As Long?
        Property Agent3_TeamLeader1_MatchCode As String
        Property Agent3_TeamLeader2_IdKey As Long?
        Property Agent3_TeamLeader2_MatchCode As String
        Property Upseller1_IdKey As Long?
        Property Upseller1_MatchCode As String
        Property Upseller1_TeamLeader1_IdKey As Long?
        Property Upseller1_TeamLeader1_MatchCode As String
        Property Upseller1_TeamLeader2_IdKey As Long?
        Property Upseller1_TeamLeader2_MatchCode As String
        Property Upseller2_IdKey As Long?
        Property Upseller2_MatchCode As String
        Property Upseller2_TeamLeader1_IdKey As Long?
        Property Upseller2_TeamLeader1_MatchCode As String
        Property Upseller2_TeamLeader2_IdKey As Long?
        Property Upseller2_TeamLeader2_MatchCode As String
        Property Object_IdKey As Long?
        Property Object_MatchCode As String
        ''' <summary>
        ''' Segment and partner are given only by name, with no key.
        ''' </summary>
        Property Segment_Name As String
        Property Partner_Name As String
        Property IsProviStop As Boolean
        Property IsProviStono As Boolean
    End Interface

    ''' <summary>
    ''' What the billing calculation reads and writes on an agreement.
    ''' </summary>
    Public Interface iAgreementBilling
        Property BillingMode As CSStructure.enumBillingMode
        Property AgreementMode As CSStructure.enumAgreementMode
        ''' <summary>
        ''' RunTime and BillingCounts are whole numbers.
        ''' </summary>
        Property RunTime As Integer
        Property BillingCounts As Integer
        ''' <summary>
        ''' The four sales amounts are Decimal, so sums and splits stay exact in base ten, unlike
        ''' Double.
        ''' </summary>
        Property PositionFullSales As Decimal
        Property FullSales As Decimal
        Property MonthSales As Decimal
        Property YearSales As Decimal
    End Interface
End Namespace
