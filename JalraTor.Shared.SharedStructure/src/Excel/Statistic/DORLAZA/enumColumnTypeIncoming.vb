' Assigns integer codes 0 through 78, without gaps, to the columns of the incoming statistic.
' Codes 1 to 71 describe the current agreement under a CurrentAgreement_ prefix. Codes 72 to 78
' are unprefixed members for pay type, date, sum and storno values. Each value is explicit, so a
' new member takes 79.
Namespace Excel.Statistic.DORLAZA
Public Enum enumColumnTypeIncoming

    ''' <summary>
    ''' None is 0, the value an unset variable of this enum holds.
    ''' </summary>
    None = 0

    CurrentAgreement_Segment_Title = 1
    CurrentAgreement_SegmentPartner_Title = 2
    CurrentAgreement_InfoText = 3

    CurrentAgreement_Main_Nr = 4
    CurrentAgreement_Main_Title = 5

    CurrentAgreement_AgreementAdditionalName = 6

    ''' <summary>
    ''' Here IsCommissionStop (7) comes before IsCommissionCancellation (8), the reverse of
    ''' enumColumnTypeBrockenAdvance, where they are 10 and 7. Suffixes in this enum match that one
    ''' member for member only from 31 through 70.
    ''' </summary>
    CurrentAgreement_IsCommissionStop = 7
    CurrentAgreement_IsCommissionCancellation = 8

    CurrentAgreement_Branche_Title = 9

    CurrentAgreement_MBA = 10

    CurrentAgreement_ProvisionReduction_Note = 11
    CurrentAgreement_ProvisionReduction_Type = 12
    CurrentAgreement_ProvisionReduction_Value = 13

    CurrentAgreement_IsRepeated = 14
    CurrentAgreement_IsUpselling = 15
    CurrentAgreement_AgreementType = 16

    CurrentAgreement_InsertDateWK = 17
    CurrentAgreement_InsertDate = 18
    CurrentAgreement_StartDateWK = 19
    CurrentAgreement_StartDate = 20
    CurrentAgreement_EndDate = 21
    CurrentAgreement_RunTime = 22
    CurrentAgreement_YearSales = 23
    CurrentAgreement_FullSales = 24
    CurrentAgreement_MonthSales = 25
    CurrentAgreement_FullSalesNetto = 26
    CurrentAgreement_Object_Payout = 27
    CurrentAgreement_PaymentTypeTitle = 28

    CurrentAgreement_Agent1_ProvisionReduction_Note = 29
    CurrentAgreement_Agent1_ProvisionReduction_Value = 30

    CurrentAgreement_Agent1_Provision_Base_Value = 31

    CurrentAgreement_Agent1_Provision_BoniMali_NewAgreement_Value = 32
    CurrentAgreement_Agent1_Provision_BoniMali_RepeatAgreement_Value = 33

    CurrentAgreement_Agent1_Provision_BoniMali_CustomerCare_Value = 34

    CurrentAgreement_Agent1_Provision_BoniMali_CustomerCare_Repeat_Value = 35
    CurrentAgreement_Agent1_Provision_BoniMali_CustomerCare_Display_Value = 36


    CurrentAgreement_Agent1_Provision_ToShedule_Value = 37

    CurrentAgreement_Agent1_Advance_ToShedule_Value = 38


    CurrentAgreement_Agent1_Provision_BoniMali_BillingMode_Value = 39

    CurrentAgreement_Agent1_Advance_BoniMali_BillingMode_Value = 40

    CurrentAgreement_Agent1_Provision_Value = 41
    CurrentAgreement_Agent1_Provision_Reduction = 42
    CurrentAgreement_Agent1_Provision_Value_Display = 43


    CurrentAgreement_Incoming_RepeatPosition = 44
    CurrentAgreement_Incoming_RepeatPosition_Netto = 45
    CurrentAgreement_Incoming_RepeatPosition_Date = 46

    CurrentAgreement_Incoming_SingelPosition = 47
    CurrentAgreement_Incoming_SingelPosition_Netto = 48
    CurrentAgreement_Incoming_SingelPosition_Date = 49

    CurrentAgreement_BillingModeTitle = 50
    CurrentAgreement_PayTypeTitle = 51

    CurrentAgreement_Reduction = 52
    CurrentAgreement_Art_ValueSum = 53

    CurrentAgreement_Agent1_Title = 54
    CurrentAgreement_Agent1_AgentTypeTitle = 55

    CurrentAgreement_Agent3_Title = 56
    CurrentAgreement_Agent3_AgentTypeTitle = 57


    CurrentAgreement_Agent1_Teamleiter_Title = 58
    CurrentAgreement_Agent3_Teamleiter_Title = 59

    CurrentAgreement_Agent2_Title = 60
    CurrentAgreement_Agent2_AgentTypeTitle = 61

    CurrentAgreement_CancelDate = 62
    CurrentAgreement_CancelDeadline = 63
    CurrentAgreement_CancelDeadlineDate = 64

    CurrentAgreement_Object_Title = 65
    CurrentAgreement_Object_Nr = 66

    CurrentAgreement_StornoDate = 67
    CurrentAgreement_IsStorno = 68
    CurrentAgreement_StornoInfo = 69

    CurrentAgreement_Nr = 70

    CurrentAgreement_TargetAgent_Title = 71

    ''' <summary>
    ''' PayTypeTitle (72) and StornoDate (76) are separate codes from CurrentAgreement_PayTypeTitle
    ''' (51) and CurrentAgreement_StornoDate (67), so a check for one misses the other.
    ''' </summary>
    PayTypeTitle = 72

    IncommingDate = 73

    ''' <summary>
    ''' Each amount comes as a pair of a plain member and a _Netto member: SumValue is 74 with 75,
    ''' and StornoValue is 77 with 78.
    ''' </summary>
    SumValue = 74
    SumValue_Netto = 75

    StornoDate = 76
    StornoValue = 77
    StornoValue_Netto = 78
End Enum
End Namespace
