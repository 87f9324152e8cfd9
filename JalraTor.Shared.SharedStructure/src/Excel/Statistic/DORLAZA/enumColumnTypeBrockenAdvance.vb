' Assigns integer codes 0 through 106, without gaps, to the columns of the BrockenAdvance
' statistic. Codes 1 to 72 carry an Agreement_ prefix and repeat many names from
' enumColumnTypeAgreement under different numbers. Codes 73 onward hold the advance, paid, storno
' and calculation columns. Each value is explicit, so a new member takes 107.
Namespace Excel.Statistic.DORLAZA
Public Enum enumColumnTypeBrockenAdvance

    None = 0

    Agreement_Segment_Title = 1
    Agreement_SegmentPartner_Title = 2

    Agreement_InfoText = 3

    ''' <summary>
    ''' Numbers here do not match enumColumnTypeAgreement. Agreement_Main_Nr is 4 here but Main_Nr
    ''' is 5 there, and Agreement_Agent1_Provision_Base_Value is 31 against 43, so map between the
    ''' two enums by name rather than by integer cast.
    ''' </summary>
    Agreement_Main_Nr = 4
    Agreement_Main_Title = 5

    Agreement_AgreementAdditionalName = 6

    Agreement_IsCommissionCancellation = 7
    Agreement_CommissionCancellation_Date = 8
    Agreement_CommissionCancellation_Note = 9

    Agreement_IsCommissionStop = 10
    Agreement_CommissionStop_Date = 11
    Agreement_CommissionStop_Note = 12

    Agreement_Branche_Title = 13
    Agreement_MBA = 14

    Agreement_ProvisionReduction_Note = 15
    Agreement_ProvisionReduction_Type = 16
    Agreement_ProvisionReduction_Value = 17

    Agreement_IsRepeated = 18
    Agreement_InsertDateWK = 19
    Agreement_InsertDate = 20
    Agreement_StartDateWK = 21
    Agreement_StartDate = 22
    Agreement_EndDate = 23
    Agreement_RunTime = 24
    Agreement_YearSales = 25
    Agreement_FullSales = 26
    Agreement_MonthSales = 27
    Agreement_FullSalesNetto = 28
    Agreement_Object_Payout = 29
    Agreement_PaymentTypeTitle = 30

    Agreement_Agent1_Provision_Base_Value = 31

    Agreement_Agent1_Provision_BoniMali_NewAgreement_Value = 32
    Agreement_Agent1_Provision_BoniMali_RepeatAgreement_Value = 33

    Agreement_Agent1_Provision_BoniMali_CustomerCare_Value = 34

    Agreement_Agent1_Provision_BoniMali_CustomerCare_Repeat_Value = 35
    Agreement_Agent1_Provision_BoniMali_CustomerCare_Display_Value = 36

    Agreement_Agent1_Provision_ToShedule_Value = 37
    Agreement_Agent1_Advance_ToShedule_Value = 38

    Agreement_Agent1_Provision_BoniMali_BillingMode_Value = 39
    Agreement_Agent1_Advance_BoniMali_BillingMode_Value = 40

    Agreement_Agent1_Provision_Value = 41
    Agreement_Agent1_Provision_Reduction = 42
    Agreement_Agent1_Provision_Value_Display = 43

    Agreement_Incoming_RepeatPosition = 44
    Agreement_Incoming_RepeatPosition_Netto = 45
    Agreement_Incoming_RepeatPosition_Date = 46

    Agreement_Incoming_SingelPosition = 47
    Agreement_Incoming_SingelPosition_Netto = 48
    Agreement_Incoming_SingelPosition_Date = 49

    Agreement_BillingModeTitle = 50
    Agreement_PayTypeTitle = 51
    Agreement_Reduction = 52
    Agreement_Art_ValueSum = 53

    Agreement_Agent1_Title = 54
    Agreement_Agent1_AgentTypeTitle = 55

    Agreement_Agent3_Title = 56
    Agreement_Agent3_AgentTypeTitle = 57

    Agreement_Agent1_Teamleiter_Title = 58
    Agreement_Agent3_Teamleiter_Title = 59

    Agreement_Agent2_Title = 60
    Agreement_Agent2_AgentTypeTitle = 61

    Agreement_CancelDate = 62
    Agreement_CancelDeadline = 63
    Agreement_CancelDeadlineDate = 64

    Agreement_Object_Title = 65
    Agreement_Object_Nr = 66

    Agreement_StornoDate = 67
    Agreement_IsStorno = 68
    Agreement_StornoInfo = 69

    Agreement_Nr = 70

    Agreement_IsUpselling = 71
    Agreement_AgreementType = 72

    TargetAgent_Title = 73

    ''' <summary>
    ''' BrockenAdvance through PayedProvStornoOpen (74 to 81) form one contiguous block, so a range
    ''' test from 74 to 81 covers exactly these eight members.
    ''' </summary>
    BrockenAdvance = 74
    PayedAdvance = 75
    PayedAdvanceAdditional = 76
    PayedAdvanceStorno = 77
    PayedProv = 78
    PayedProvAdditonal = 79
    PayedProvStorno = 80
    PayedProvStornoOpen = 81

    CalculateFullProv = 82
    CalculateMonthProv = 83
    CalculateUpcommingProv = 84
    CalculateFullAgreementValue = 85
    CalculateMonthAgreementValue = 86
    CalculateProvPercent = 87
    CalculateSplitBillingsCount = 88
    CalculateMulitplicate = 89
    CalculateOpenMonth = 90
    AgreementIsRepeat = 91
    BasicProvision = 92
    CustomerCare = 93
    Provision_Boni = 94
    Provision_Mali = 95

    ''' <summary>
    ''' RunTime (96) is a separate code from Agreement_RunTime (24), and CalculateEndDate (99)
    ''' differs from Agreement_EndDate (23), so a switch on one does not catch the other.
    ''' </summary>
    RunTime = 96
    NettoValue = 97
    BruttoValue = 98
    CalculateEndDate = 99

    LastCalculateDate = 100

    ''' <summary>
    ''' The payment-movement members come in triples of a base member, its _Note and its _Date: 101
    ''' to 103, then 104 to 106.
    ''' </summary>
    ListAppendPaymentMovements_PayedAdvanceStorno = 101
    ListAppendPaymentMovements_PayedAdvanceStorno_Note = 102
    ListAppendPaymentMovements_PayedAdvanceStorno_Date = 103

    ListAppendPaymentMovements_PayedAdvanceStornoHoldBack = 104
    ListAppendPaymentMovements_PayedAdvanceStornoHoldBack_Note = 105
    ListAppendPaymentMovements_PayedAdvanceStornoHoldBack_Date = 106
End Enum
End Namespace
