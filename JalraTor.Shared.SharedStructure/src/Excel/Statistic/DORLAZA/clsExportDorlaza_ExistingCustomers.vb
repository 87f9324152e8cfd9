' Defines a logic-free record whose auto-implemented properties carry one agreement's customer,
' agent, upseller, object and billing data for a statistic export. Members with an Implements
' clause can be read and written through the two statistic interfaces, so shared code that works
' against those interfaces can fill or read this row. Members without that clause are reachable
' only through the concrete class. There are no constructors, methods or checks, so callers must
' set every value themselves.
Namespace Excel.Statistic.DORLAZA

    ''' <summary>
    ''' Holds the agreement row (iAgreement) and its billing values (iAgreementBilling).
    ''' </summary>
    Public Class clsExportDorlaza_ExistingCustomers
        Implements SharedStructure.Statistic.iAgreementBilling, SharedStructure.Statistic.iAgreement


        ''' <summary>
        ''' A non-nullable Long, so a row created without a customer key reads 0 rather than
        ''' Nothing, unlike the nullable agent and object keys below.
        ''' </summary>
        Public Property Customer_IdKey As Long Implements SharedStructure.Statistic.iAgreement.Customer_IdKey
        Public Property Customer_MatchCode As String Implements SharedStructure.Statistic.iAgreement.Customer_MatchCode
        ''' <summary>
        ''' The customer fields from here through CancelDate are not part of either interface, so
        ''' code that only holds the interface types cannot reach them.
        ''' </summary>
        Public Property Customer_Number As String
        Public Property Customer_BackOfficeUser As String
        Public Property Customer_Name2 As String
        Public Property Customer_City As String
        Public Property Customer_District As String
        Public Property Customer_Phone As String
        Public Property Customer_Mail As String
        ''' <summary>
        ''' A nullable enum, so a customer with no bill status holds Nothing instead of the enum's
        ''' default member.
        ''' </summary>
        Public Property Customer_DocumentBillStatus As CSStructure.enumDocumentBillStatus?
        Public Property Customer_IsKeyAccount As Boolean
        Public Property CancelDate As Date?

        ''' <summary>
        ''' All agreement dates are nullable, so a missing date is Nothing rather than
        ''' Date.MinValue, and readers must check HasValue before comparing them.
        ''' </summary>
        Public Property Agreement_StartDate As Date? Implements SharedStructure.Statistic.iAgreement.Agreement_StartDate
        Public Property Agreement_EndDate As Date? Implements SharedStructure.Statistic.iAgreement.Agreement_EndDate
        Public Property Agreement_SendStartDate As Date? Implements SharedStructure.Statistic.iAgreement.Agreement_SendStartDate
        Public Property Agreement_SendEndDate As Date? Implements SharedStructure.Statistic.iAgreement.Agreement_SendEndDate

        ''' <summary>
        ''' The repeat flag and RepeatType are stored independently, and nothing here keeps them
        ''' consistent; a non-repeated agreement still carries some RepeatType value.
        ''' </summary>
        Public Property Agreement_IsRepeated As Boolean Implements SharedStructure.Statistic.iAgreement.Agreement_IsRepeated
        Public Property Agreement_RepeatType As CSStructure.clsMainAgreement.enumAgreementRenewalMode Implements SharedStructure.Statistic.iAgreement.Agreement_RepeatType

        ''' <summary>
        ''' IsLocked and LockedDate are also set separately, so a locked row may still have a
        ''' LockedDate of Nothing unless the filler sets both.
        ''' </summary>
        Public Property Agreement_IsLocked As Boolean Implements SharedStructure.Statistic.iAgreement.Agreement_IsLocked
        Public Property Agreement_LockedDate As Date? Implements SharedStructure.Statistic.iAgreement.Agreement_LockedDate

        Public Property Agreement_IsUpselling As Boolean Implements SharedStructure.Statistic.iAgreement.Agreement_IsUpselling
        Public Property Agreement_InsertDate As Date? Implements SharedStructure.Statistic.iAgreement.Agreement_InsertDate

        ''' <summary>
        ''' Each person slot pairs a nullable key with a match code, and each has two team-leader
        ''' levels. When no agent is assigned, the key is Nothing and the match code is left as
        ''' whatever the caller assigned.
        ''' </summary>
        Public Property Agent1_IdKey As Long? Implements SharedStructure.Statistic.iAgreement.Agent1_IdKey
        Public Property Agent1_MatchCode As String Implements SharedStructure.Statistic.iAgreement.Agent1_MatchCode
        Public Property Agent1_TeamLeader1_IdKey As Long? Implements SharedStructure.Statistic.iAgreement.Agent1_TeamLeader1_IdKey
        Public Property Agent1_TeamLeader1_MatchCode As String Implements SharedStructure.Statistic.iAgreement.Agent1_TeamLeader1_MatchCode
        Public Property Agent1_TeamLeader2_IdKey As Long? Implements SharedStructure.Statistic.iAgreement.Agent1_TeamLeader2_IdKey
        Public Property Agent1_TeamLeader2_MatchCode As String Implements SharedStructure.Statistic.iAgreement.Agent1_TeamLeader2_MatchCode

        ''' <summary>
        ''' Agent3 repeats the Agent1 shape with its own two team-leader levels.
        ''' </summary>
        Public Property Agent3_IdKey As Long? Implements SharedStructure.Statistic.iAgreement.Agent3_IdKey
        Public Property Agent3_MatchCode As String Implements SharedStructure.Statistic.iAgreement.Agent3_MatchCode
        Public Property Agent3_TeamLeader1_IdKey As Long? Implements SharedStructure.Statistic.iAgreement.Agent3_TeamLeader1_IdKey
        Public Property Agent3_TeamLeader1_MatchCode As String Implements SharedStructure.Statistic.iAgreement.Agent3_TeamLeader1_MatchCode
        Public Property Agent3_TeamLeader2_IdKey As Long? Implements SharedStructure.Statistic.iAgreement.Agent3_TeamLeader2_IdKey
        Public Property Agent3_TeamLeader2_MatchCode As String Implements SharedStructure.Statistic.iAgreement.Agent3_TeamLeader2_MatchCode

        ''' <summary>
        ''' Upseller1 and Upseller2 use the same key, match code and two-level team-leader layout as
        ''' the agents.
        ''' </summary>
        Public Property Upseller1_IdKey As Long? Implements SharedStructure.Statistic.iAgreement.Upseller1_IdKey
        Public Property Upseller1_MatchCode As String Implements SharedStructure.Statistic.iAgreement.Upseller1_MatchCode
        Public Property Upseller1_TeamLeader1_IdKey As Long? Implements SharedStructure.Statistic.iAgreement.Upseller1_TeamLeader1_IdKey
        Public Property Upseller1_TeamLeader1_MatchCode As String Implements SharedStructure.Statistic.iAgreement.Upseller1_TeamLeader1_MatchCode
        Public Property Upseller1_TeamLeader2_IdKey As Long? Implements SharedStructure.Statistic.iAgreement.Upseller1_TeamLeader2_IdKey
        Public Property Upseller1_TeamLeader2_MatchCode As String Implements SharedStructure.Statistic.iAgreement.Upseller1_TeamLeader2_MatchCode
        Public Property Upseller2_IdKey As Long? Implements SharedStructure.Statistic.iAgreement.Upseller2_IdKey
        Public Property Upseller2_MatchCode As String Implements SharedStructure.Statistic.iAgreement.Upseller2_MatchCode
        Public Property Upseller2_TeamLeader1_IdKey As Long? Implements SharedStructure.Statistic.iAgreement.Upseller2_TeamLeader1_IdKey
        Public Property Upseller2_TeamLeader1_MatchCode As String Implements SharedStructure.Statistic.iAgreement.Upseller2_TeamLeader1_MatchCode
        Public Property Upseller2_TeamLeader2_IdKey As Long? Implements SharedStructure.Statistic.iAgreement.Upseller2_TeamLeader2_IdKey
        Public Property Upseller2_TeamLeader2_MatchCode As String Implements SharedStructure.Statistic.iAgreement.Upseller2_TeamLeader2_MatchCode
        Public Property Object_IdKey As Long? Implements SharedStructure.Statistic.iAgreement.Object_IdKey
        Public Property Object_MatchCode As String Implements SharedStructure.Statistic.iAgreement.Object_MatchCode
        ''' <summary>
        ''' Object_District has no Implements clause, unlike the object key and match code above it.
        ''' </summary>
        Public Property Object_District As String
        Public Property Segment_Name As String Implements SharedStructure.Statistic.iAgreement.Segment_Name
        Public Property Partner_Name As String Implements SharedStructure.Statistic.iAgreement.Partner_Name
        ''' <summary>
        ''' The two flags are independent Booleans and default to False when not set.
        ''' </summary>
        Public Property IsProviStop As Boolean Implements SharedStructure.Statistic.iAgreement.IsProviStop
        Public Property IsProviStono As Boolean Implements SharedStructure.Statistic.iAgreement.IsProviStono

        ''' <summary>
        ''' The billing and agreement modes are stored both as enums and as separate title strings.
        ''' The titles are not derived from the enums, are not in the interface, and stay Nothing
        ''' unless the caller fills them.
        ''' </summary>
        Public Property BillingMode As CSStructure.enumBillingMode Implements SharedStructure.Statistic.iAgreementBilling.BillingMode
        Public Property Agreement_BillingMode_Title As String
        Public Property AgreementMode As CSStructure.enumAgreementMode Implements SharedStructure.Statistic.iAgreementBilling.AgreementMode
        Public Property Agreement_AgreementMode_Title As String
        ''' <summary>
        ''' Integer counters default to 0, so an unset run time or billing count cannot be told
        ''' apart from a real zero.
        ''' </summary>
        Public Property RunTime As Integer Implements SharedStructure.Statistic.iAgreementBilling.RunTime
        Public Property BillingCounts As Integer Implements SharedStructure.Statistic.iAgreementBilling.BillingCounts

        ''' <summary>
        ''' The sales figures are held as Decimal and are not computed here. Whatever relation
        ''' FullSales, MonthSales and YearSales should have to each other is left to the code that
        ''' fills them.
        ''' </summary>
        Public Property FullSales As Decimal Implements SharedStructure.Statistic.iAgreementBilling.FullSales
        Public Property MonthSales As Decimal Implements SharedStructure.Statistic.iAgreementBilling.MonthSales
        Public Property YearSales As Decimal Implements SharedStructure.Statistic.iAgreementBilling.YearSales
        ''' <summary>
        ''' The per-position total is stored separately from FullSales, and nothing here checks that
        ''' the two agree.
        ''' </summary>
        Public Property PositionFullSales As Decimal Implements SharedStructure.Statistic.iAgreementBilling.PositionFullSales


    End Class

End Namespace
