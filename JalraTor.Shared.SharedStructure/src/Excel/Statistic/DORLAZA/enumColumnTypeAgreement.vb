' Assigns a fixed integer code to each agreement column of the statistic. The codes run from 0
' through 137 with no gaps or repeats. Every value is written out, so declaration order never
' decides a number, and a new member takes the next free code, 138. Members cluster by prefix:
' segment and main data, dates and sales, Agent1 provision and advance figures, incoming
' positions, agent titles, storno data and appended movements.
Namespace Excel.Statistic.DORLAZA
Public Enum enumColumnTypeAgreement

    ''' <summary>
    ''' None is 0, the .NET default of any enum field, so a column variable that was never set reads
    ''' as None. Casting an unlisted integer such as 138 gives an unnamed value without raising an
    ''' error, and Enum.IsDefined returns False for it.
    ''' </summary>
    None = 0

    Segment_Title = 1
    SegmentPartner_Title = 2
    DidSegmentChanged = 3

    InfoText = 4

    ''' <summary>
    ''' Renaming a member changes what ToString and Enum.Parse use for it, while its number stays
    ''' the same. For example, Main_Nr.ToString() returns "Main_Nr" and its value remains 5.
    ''' </summary>
    Main_Nr = 5
    Main_Title = 6
    Main_Counties = 7

    AgreementAdditionalName = 8

    IsCommissionCancellation = 9
    CommissionCancellation_Date = 10
    CommissionCancellation_Note = 11

    IsCommissionStop = 12
    CommissionStop_Date = 13
    CommissionStop_Note = 14

    IsProviStornoManuallyDone = 15

    BillingStateClarified = 16
    BillingStateClarifiedTitle = 17


    Branche_Title = 18

    MBA = 19

    ProvisionReduction_Note = 20
    ProvisionReduction_Type = 21
    ProvisionReduction_Value = 22
    ProvisionReduction_ValueDisplay = 23

    IsRepeated = 24
    IsUpselling = 25
    AgreementType = 26

    InsertDateWK = 27
    InsertDate = 28

    StartDateWK = 29
    StartDate = 30
    EndDate = 31
    RunTime = 32

    ''' <summary>
    ''' AltStartDate and AltEndDate (33, 34) are separate codes from StartDate and EndDate (30, 31),
    ''' so a test for one pair does not match the other.
    ''' </summary>
    AltStartDate = 33
    AltEndDate = 34

    YearSales = 35
    FullSales = 36
    MonthSales = 37
    FullSalesNetto = 38

    Object_Payout = 39

    PaymentTypeTitle = 40

    Agent1_Provision_BoniMali_NewAgreement_Value = 41
    Agent1_Provision_BoniMali_RepeatAgreement_Value = 42

    Agent1_Provision_Base_Value = 43

    Agent1_Provision_BoniMali_CustomerCare_Value = 44
    Agent1_Provision_BoniMali_CustomerCare_Repeat_Value = 45
    Agent1_Provision_BoniMali_CustomerCare_Display_Value = 46

    Agent1_Provision_ToShedule_Value = 47

    Agent1_Provision_BoniMali_BillingMode_Value = 48

    Agent1_Provision_Value = 49

    Agent1_ProvisionReduction_Note = 50
    Agent1_ProvisionReduction_Value = 51
    Agent1_ProvisionReduction_ValueDisplay = 52

    Agent1_Provision_Reduction_Value = 53
    Agent1_Provision_Value_Display = 54

    Agent1_Advance_ToShedule_Value = 55

    Agent1_Advance_BoniMali_BillingMode_Value = 56

    Agent1_Advance = 57
    Agent1_Advance_Value = 58
    Agent1_AdvanceMaxMonth = 59
    Agent1_Advance_Base_Value = 60

    Agent1_AdvanceCalMonthFull = 61

    ''' <summary>
    ''' Members named like methods, such as GetAdvanceByAgent1AtDate (69), are plain constants like
    ''' the rest, and no calculation sits behind them here.
    ''' </summary>
    GetAdvanceCalMonthByAgent1AtDate = 62
    GetAdvanceCalMonthByAgent1AtLastDateToTargetDate = 63

    GetAdvanceByAgent1AtLastDateToTargetDate = 64

    GetAdvanceByMonthReductionByAgent1AtLastDateToTargetDate = 65
    GetAdvanceByMonthWithProvisionReductionDisplayByAgent1AtLastDateToTargetDate = 66

    Agent1_AdvanceMaxFullSales = 67
    Agent1_AdvanceMaxFullSalesDisplay = 68

    GetAdvanceByAgent1AtDate = 69

    Agent1_AdvanceMaxFullSales_Reduction = 70
    GetAdvanceByMonthReductionByAgent1AtDate = 71

    Agent1_AdvanceMaxFullSales_WithProvisionReduction = 72
    Agent1_AdvanceMaxFullSales_WithProvisionReductionDisplay = 73
    GetAdvanceByMonthWithProvisionReductionDisplayByAgent1AtTargetDate = 74


    Agent1_MonthSalesNettoMax = 75

    ''' <summary>
    ''' The Calculated_ members (76, 77) and the GetCalculated_ members (78, 79) are distinct codes
    ''' for similar names, so a check against one pair never matches the other.
    ''' </summary>
    Calculated_Agent1_AdvanceMaxFullSalesDisplay_StornoReserve = 76
    Calculated_Agent1_AdvanceMaxFullSalesDisplay_AfterStornoReserve = 77

    GetCalculated_Agent1_AdvanceMaxFullSalesDisplay_StornoReserve = 78
    GetCalculated_Agent1_AdvanceMaxFullSalesDisplay_AfterStornoReserve = 79


    Calculate_SumAdvanceMaxAdditional = 80
    Calculate_SumAdvanceMaxAdditional_Limit = 81
    Calculate_SumAdvanceMaxAdditional_StornoReserve = 82
    Calculate_SumAdvanceMaxAdditional_AfterStornoReserve = 83

    Incoming_RepeatPosition = 84
    Incoming_RepeatPosition_Netto = 85
    Incoming_RepeatPosition_Percent = 86
    Incoming_RepeatPosition_Date = 87

    Incoming_SingelPosition = 88
    Incoming_SingelPosition_Netto = 89
    Incoming_SingelPosition_Percent = 90
    Incoming_SingelPosition_Date = 91

    BillingModeTitle = 92
    PayTypeTitle = 93

    Reduction = 94
    Art_ValueSum = 95
    Art_ValueSumDisplay = 96

    Agent1_Title = 97
    Agent1_AgentTypeTitle = 98

    Agent3_Title = 99
    Agent3_AgentTypeTitle = 100

    Upseller1_Title = 101
    Upseller1_AgentTypeTitle = 102

    Upseller2_Title = 103
    Upseller2_AgentTypeTitle = 104

    Agent1_Teamleiter_Title = 105
    Agent3_Teamleiter_Title = 106

    Agent1OrUpseller1_Teamleiter_Title = 107
    Agent3OrUpseller2_Teamleiter_Title = 108

    Agent2_Title = 109
    Agent2_AgentTypeTitle = 110

    CancelDate = 111
    CancelDeadline = 112
    CancelDeadlineDate = 113

    TargetAgent_Title = 114

    Object_Title = 115
    Object_Counties = 116
    Object_Nr = 117
    Object_OtherInfo3 = 118
    Object_EndDate = 119

    StornoDate = 120
    IsStorno = 121
    StornoInfo = 122

    ''' <summary>
    ''' The Agent1 movement members are split across 123 to 128, then 130 and 131, then 136 and 137.
    ''' A range test over 123 to 128 alone misses the later ones.
    ''' </summary>
    ListAppendAgreementMovements_Agent1_SpecialPayment = 123
    ListAppendAgreementMovements_Agent1_SpecialPayment_Note = 124

    ListAppendAgreementMovements_Agent1_AdditionalAdvance = 125
    Calculated_ListAppendAgreementMovements_Agent1_AdditionalAdvance_StornoReserve = 126
    Calculated_ListAppendAgreementMovements_Agent1_AdditionalAdvance_AfterStornoReserve = 127
    ListAppendAgreementMovements_Agent1_AdditionalAdvance_Note = 128

    'Show2
    Agent1_Prov_FlatRateProductionArticle_Display_Value_Display = 129
    ListAppendAgreementMovements_Agent1_SpecialPaymentIncentive = 130
    ListAppendAgreementMovements_Agent1_SpecialPaymentIncentive_Note = 131
    ''' <summary>
    ''' EndDateByRunTime, RestRunTime and RestFullSalesNetto (132 to 134) sit after the movement
    ''' codes, away from EndDate 31, RunTime 32 and FullSalesNetto 38.
    ''' </summary>
    EndDateByRunTime = 132
    RestRunTime = 133
    RestFullSalesNetto = 134
    ''' <summary>
    ''' Agent1_Boni_Focus_Value is 135, outside the 41 to 54 block of the other Agent1 provision
    ''' codes, so a range check over that block excludes it.
    ''' </summary>
    Agent1_Boni_Focus_Value = 135

    ListAppendAgreementMovements_Agent1_FocusBoniManually = 136
    ListAppendAgreementMovements_Agent1_FocusBoniManually_Note = 137
End Enum
End Namespace
