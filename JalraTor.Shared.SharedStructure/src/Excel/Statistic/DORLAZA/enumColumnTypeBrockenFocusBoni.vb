Namespace Excel.Statistic.DORLAZA
''' <summary>
''' Members 1 to 100 mirror enumColumnTypePayment name for name and number for number, so keep the
''' two ranges in step.
''' </summary>
Public Enum enumColumnTypeBrockenFocusBoni

    ''' <summary>
    ''' None is zero, so a variable of this type that was never assigned reads as None, and code can
    ''' use zero to mean that no column was chosen.
    ''' </summary>
    None = 0

    ''' <summary>
    ''' Members run from 0 to 119 with no gaps, so every whole number in that range names exactly
    ''' one member. A number outside that range can still be cast to this type, but it matches no
    ''' name here.
    ''' </summary>
    Agreement_Segment_Title = 1
    Agreement_SegmentPartner_Title = 2
    Agreement_DidSegmentChanged = 3

    Agreement_InfoText = 4

    Agreement_Main_Nr = 5
    Agreement_Main_Title = 6
    Agreement_Main_Counties = 7

    ''' <summary>
    ''' Each insert and start date sits next to a WK member of the same name, one number lower:
    ''' InsertDateWK is 21 and InsertDate is 22.
    ''' </summary>
    Agreement_AgreementAdditionalName = 8

    Agreement_IsCommissionCancellation = 9
    Agreement_CommissionCancellation_Date = 10
    Agreement_CommissionCancellation_Note = 11

    Agreement_IsCommissionStop = 12
    Agreement_CommissionStop_Date = 13
    Agreement_CommissionStop_Note = 14

    Agreement_Branche_Title = 15

    ''' <summary>
    ''' The Agent1 block runs from 33 to 55. Base, ToShedule and BillingMode members are kept as
    ''' separate numbers for provision and for advance, for example Provision_Base 33 and
    ''' Advance_Base 41.
    ''' </summary>
    Agreement_MBA = 16

    Agreement_ProvisionReduction_Note = 17
    Agreement_ProvisionReduction_Type = 18
    Agreement_ProvisionReduction_Value = 19

    Agreement_IsRepeated = 20
    Agreement_InsertDateWK = 21
    Agreement_InsertDate = 22
    Agreement_StartDateWK = 23
    Agreement_StartDate = 24
    Agreement_EndDate = 25
    Agreement_RunTime = 26
    Agreement_YearSales = 27
    Agreement_FullSales = 28
    Agreement_MonthSales = 29
    Agreement_FullSalesNetto = 30
    Agreement_Object_Payout = 31
    Agreement_PaymentTypeTitle = 32

    Agreement_Agent1_Provision_Base_Value = 33

    Agreement_Agent1_Provision_BoniMali_NewAgreement_Value = 34
    Agreement_Agent1_Provision_BoniMali_RepeatAgreement_Value = 35

    Agreement_Agent1_Provision_BoniMali_CustomerCare_Value = 36

    Agreement_Agent1_Provision_BoniMali_CustomerCare_Repeat_Value = 37
    Agreement_Agent1_Provision_BoniMali_CustomerCare_Display_Value = 38

    Agreement_Agent1_Provision_ToShedule_Value = 39

    Agreement_Agent1_Advance = 40
    Agreement_Agent1_Advance_Base_Value = 41
    Agreement_Agent1_Advance_ToShedule_Value = 42

    Agreement_Agent1_Provision_BoniMali_BillingMode_Value = 43
    Agreement_Agent1_Advance_BoniMali_BillingMode_Value = 44

    Agreement_Agent1_ProvisionReduction_Note = 45
    Agreement_Agent1_ProvisionReduction_Value = 46
    Agreement_Agent1_ProvisionReduction_ValueDisplay = 47

    Agreement_Agent1_Provision_Value = 48
    Agreement_Agent1_Provision_Reduction = 49
    Agreement_Agent1_Provision_Value_Display = 50

    Agreement_Agent1_Advance_Value = 51

    Agreement_Agent1_AdvanceMaxFullSalesDisplay = 52
    Agreement_Agent1_AdvanceMaxFullSales_WithProvisionReductionDisplay = 53
    Agreement_GetAdvanceByMonthWithProvisionReductionDisplayByAgent1AtTargetDate = 54

    Agreement_Agent1_MonthSalesNettoMax = 55

    ''' <summary>
    ''' The repeat and single incoming groups have the same four members in the same order (value,
    ''' Netto, Percent and Date), four numbers apart, so RepeatPosition_Percent at 58 pairs with
    ''' SingelPosition_Percent at 62.
    ''' </summary>
    Agreement_Incoming_RepeatPosition = 56
    Agreement_Incoming_RepeatPosition_Netto = 57
    Agreement_Incoming_RepeatPosition_Percent = 58
    Agreement_Incoming_RepeatPosition_Date = 59

    Agreement_Incoming_SingelPosition = 60
    Agreement_Incoming_SingelPosition_Netto = 61
    Agreement_Incoming_SingelPosition_Percent = 62
    Agreement_Incoming_SingelPosition_Date = 63

    Agreement_BillingModeTitle = 64
    Agreement_PayTypeTitle = 65

    Agreement_Reduction = 66
    Agreement_Art_ValueSum = 67

    'Show2
    Agreement_Agent1_Prov_FlatRateProductionArticle_Display_Value_Display = 68

    ''' <summary>
    ''' The numbers do not follow agent order. Agent1 is 69 and 70, Agent3 is 71 and 72, the team
    ''' leaders of Agent1 and Agent3 are 73 and 74, and Agent2 comes last at 75 and 76.
    ''' </summary>
    Agreement_Agent1_Title = 69
    Agreement_Agent1_AgentTypeTitle = 70

    Agreement_Agent3_Title = 71
    Agreement_Agent3_AgentTypeTitle = 72

    Agreement_Agent1_Teamleiter_Title = 73
    Agreement_Agent3_Teamleiter_Title = 74

    Agreement_Agent2_Title = 75
    Agreement_Agent2_AgentTypeTitle = 76

    Agreement_CancelDate = 77
    Agreement_CancelDeadline = 78
    Agreement_CancelDeadlineDate = 79

    Agreement_TargetAgent_Title = 80

    Agreement_Object_Title = 81
    Agreement_Object_Nr = 82
    Agreement_Object_Counties = 83

    Agreement_StornoDate = 84
    Agreement_IsStorno = 85
    Agreement_StornoInfo = 86

    Agreement_Nr = 87

    Agreement_IsUpselling = 88
    Agreement_AgreementType = 89

    ' Schablone
    Agreement_ListAppendAgreementMovements_Agent1_SpecialPayment = 90
    ''' <summary>
    ''' In this block each payment member is followed by its _Note, except FocusBoni at 94. That
    ''' member has no note, while FocusBoniManually at 95 has its note at 96.
    ''' </summary>
    Agreement_ListAppendAgreementMovements_Agent1_SpecialPayment_Note = 91
    Agreement_ListAppendAgreementMovements_Agent1_SpecialPaymentIncentive = 92
    Agreement_ListAppendAgreementMovements_Agent1_SpecialPaymentIncentive_Note = 93

    Agreement_ListAppendAgreementMovements_Agent1_FocusBoni = 94
    Agreement_ListAppendAgreementMovements_Agent1_FocusBoniManually = 95
    Agreement_ListAppendAgreementMovements_Agent1_FocusBoniManually_Note = 96

    Agreement_ListAppendAgreementMovements_Agent1_AdditionalAdvance = 97
    Agreement_ListAppendAgreementMovements_Agent1_AdditionalAdvance_Note = 98

    ''' <summary>
    ''' AltStartDate and AltEndDate close the Agreement range at 100, so the FocusBoniManually block
    ''' starts right after at 101.
    ''' </summary>
    Agreement_AltStartDate = 99
    Agreement_AltEndDate = 100

    ''' <summary>
    ''' Members 101 to 107 repeat the unprefixed members 110 to 116 in the same order, nine numbers
    ''' lower. For example, FocusBoniManually_Note is 107 and Note is 116.
    ''' </summary>
    FocusBoniManually_SourceDate = 101
    FocusBoniManually_TargetDate = 102
    FocusBoniManually_Value = 103
    FocusBoniManually_PaymentTypeTitle = 104
    FocusBoniManually_TargetAgent_MatchCode = 105
    FocusBoniManually_TeamLeader_MatchCode = 106
    FocusBoniManually_Note = 107

    ''' <summary>
    ''' FocusBoniManuallyValue is a separate member from FocusBoniManually_Value at 103; their names
    ''' differ only by the underscore.
    ''' </summary>
    FocusBoniManuallyValue = 108
    ''' <summary>
    ''' Together with FocusBoniManuallyValue at 108, this member sits between the two seven-member
    ''' blocks, and that gives the gap of nine: 101 plus seven members plus these two equals 110.
    ''' </summary>
    CalculateBrockenFocusBoni = 109

    ''' <summary>
    ''' These names also appear in enumColumnTypePayment at 101 to 107, nine numbers lower than
    ''' here.
    ''' </summary>
    SourceDate = 110
    ''' <summary>
    ''' Short names such as Value and Note carry no prefix, so outside an import of this enum they
    ''' are read as enumColumnTypeBrockenFocusBoni.Value and the like.
    ''' </summary>
    TargetDate = 111
    Value = 112
    PaymentTypeTitle = 113
    TargetAgent_MatchCode = 114
    TeamLeader_MatchCode = 115
    Note = 116


    ''' <summary>
    ''' As in the advance enum, the storno group is a set of three: a value, its Note and its Date.
    ''' </summary>
    ListAppendPaymentMovements_PayedFocusBoniStorno = 117
    ''' <summary>
    ''' The Note and Date follow their value at 117 as 118 and 119. Date at 119 is the highest
    ''' number in the enum.
    ''' </summary>
    ListAppendPaymentMovements_PayedFocusBoniStorno_Note = 118
    ListAppendPaymentMovements_PayedFocusBoniStorno_Date = 119
End Enum
End Namespace
