' Lists every column that clsColumnInfoBrockenFocusBoni can show. The member name decides both
' where the value comes from and how GetBindingName maps it to a property path: an Agreement_ or
' FocusBoniManually_ prefix becomes a dotted path on the row, and members without a prefix are row
' properties. No member has an explicit value, so each gets the next integer from 0 in declaration
' order. Inserting or reordering members shifts the numbers of all later ones.
Namespace Excel.Statistic.DORLAZA
Public Enum enumColumnTypeBrockenFocusBoni
  Agreement_Segment_Title
  Agreement_SegmentPartner_Title
  ''' <summary>
  ''' One of the five flag columns that IsBoolean names. Their cells hold TrueValue/FalseValue text.
  ''' </summary>
  Agreement_DidSegmentChanged
  Agreement_InfoText

  Agreement_Main_Nr
  Agreement_Main_Title
  Agreement_Main_Counties

  Agreement_AgreementAdditionalName

  Agreement_IsCommissionStop
  Agreement_IsCommissionCancellation
  Agreement_CommissionStop_Note
  Agreement_CommissionCancellation_Note

  Agreement_Branche_Title

  Agreement_MBA

  Agreement_ProvisionReduction_Note
  Agreement_ProvisionReduction_Type
  Agreement_ProvisionReduction_Value

  Agreement_IsRepeated
  Agreement_InsertDateWK
  Agreement_InsertDate
  Agreement_StartDateWK
  Agreement_StartDate
  Agreement_EndDate
  Agreement_RunTime
  ''' <summary>
  ''' These four sales columns have footers that honour Footer_SalesWithOutProviStop.
  ''' </summary>
  Agreement_YearSales
  Agreement_FullSales
  Agreement_MonthSales
  Agreement_FullSalesNetto
  Agreement_Object_Payout
  Agreement_PaymentTypeTitle


  Agreement_Agent1_Provision_Base_Value
  Agreement_Agent1_Provision_BoniMali_NewAgreement_Value
  Agreement_Agent1_Provision_BoniMali_RepeatAgreement_Value
  Agreement_Agent1_Provision_BoniMali_CustomerCare_Value
  Agreement_Agent1_Provision_BoniMali_CustomerCare_Repeat_Value
  Agreement_Agent1_Provision_BoniMali_CustomerCare_Display_Value
  Agreement_Agent1_Provision_ToShedule_Value

  Agreement_Agent1_Advance
  Agreement_Agent1_Advance_Base_Value
  Agreement_Agent1_Advance_ToShedule_Value

  Agreement_Agent1_Provision_BoniMali_BillingMode_Value
  Agreement_Agent1_Advance_BoniMali_BillingMode_Value

  Agreement_Agent1_Advance_Value
  Agreement_Agent1_Provision_Value
  
  Agreement_Agent1_ProvisionReduction_Note
  Agreement_Agent1_ProvisionReduction_Value
  Agreement_Agent1_ProvisionReduction_ValueDisplay
  Agreement_Agent1_Provision_Value_Display
    ''' <summary>
    ''' Reads the agreement property Agent1_Provision_Reduction_Value, whose name differs from this
    ''' member's.
    ''' </summary>
    Agreement_Agent1_Provision_Reduction

  Agreement_Agent1_AdvanceMaxFullSalesDisplay
  Agreement_Agent1_AdvanceMaxFullSales_WithProvisionReductionDisplay
  ''' <summary>
  ''' Computed per TargetDate through a method on the agreement. IsMethode returns True for it.
  ''' </summary>
  Agreement_GetAdvanceByMonthWithProvisionReductionDisplayByAgent1AtTargetDate

  Agreement_Agent1_MonthSalesNettoMax

  Agreement_Incoming_RepeatPosition
  Agreement_Incoming_RepeatPosition_Percent
  Agreement_Incoming_RepeatPosition_Netto
  Agreement_Incoming_RepeatPosition_Date

  Agreement_Incoming_SingelPosition
  Agreement_Incoming_SingelPosition_Percent
  Agreement_Incoming_SingelPosition_Netto
  Agreement_Incoming_SingelPosition_Date
  Agreement_BillingModeTitle
  Agreement_PayTypeTitle

  Agreement_Reduction
  Agreement_Art_ValueSum
  ''' <summary>
  ''' Bound to "." by GetBindingName. Its value is shown only when the agreement starts in
  ''' TargetDate's month.
  ''' </summary>
  Agreement_Agent1_Prov_FlatRateProductionArticle_Display_Value_Display


  Agreement_Agent1_Title
  Agreement_Agent1_AgentTypeTitle
  Agreement_Agent3_Title
  Agreement_Agent3_AgentTypeTitle
  Agreement_Agent1_Teamleiter_Title
  Agreement_Agent3_Teamleiter_Title
  Agreement_Agent2_Title
  Agreement_Agent2_AgentTypeTitle
  Agreement_CancelDate
  Agreement_CancelDeadline
  Agreement_CancelDeadlineDate
  Agreement_TargetAgent_Title
  Agreement_Object_Title
  Agreement_Object_Nr
  Agreement_Object_Counties
  Agreement_CommissionStop_Date
  Agreement_CommissionCancellation_Date

  Agreement_StornoDate
  Agreement_IsStorno
  Agreement_StornoInfo
  Agreement_Nr
  Agreement_IsUpselling
  Agreement_AgreementType

  Agreement_AltStartDate
  Agreement_AltEndDate

  ''' <summary>
  ''' Movement columns: each takes the agreement's payment of one type dated on TargetDate, and each
  ''' _Note member returns that payment's note.
  ''' </summary>
  Agreement_ListAppendAgreementMovements_Agent1_SpecialPayment
  Agreement_ListAppendAgreementMovements_Agent1_SpecialPayment_Note

  Agreement_ListAppendAgreementMovements_Agent1_SpecialPaymentIncentive
  Agreement_ListAppendAgreementMovements_Agent1_SpecialPaymentIncentive_Note
  Agreement_ListAppendAgreementMovements_Agent1_FocusBoni

  Agreement_ListAppendAgreementMovements_Agent1_FocusBoniManually
  Agreement_ListAppendAgreementMovements_Agent1_FocusBoniManually_Note

  Agreement_ListAppendAgreementMovements_Agent1_AdditionalAdvance
  Agreement_ListAppendAgreementMovements_Agent1_AdditionalAdvance_Note

  ''' <summary>
  ''' Taken from the row's own storno list by payment type FocusBoni_Canceled, with no date match.
  ''' </summary>
  ListAppendPaymentMovements_PayedFocusBoniStorno
  ListAppendPaymentMovements_PayedFocusBoniStorno_Date
  ListAppendPaymentMovements_PayedFocusBoniStorno_Note

  ' Für FocusBoni Manully
  FocusBoniManually_Note


  ' Direkt Brocken FocusBoni
  Note
  ''' <summary>
  ''' Read directly from the row, with no Agreement or FocusBoniManually guard.
  ''' </summary>
  PaymentTypeTitle
  TargetAgent_MatchCode
  TeamLeader_MatchCode
  TargetDate
  SourceDate
  Value

  ' Boni Manuell
  FocusBoniManually_PaymentTypeTitle
  FocusBoniManually_TargetAgent_MatchCode
  FocusBoniManually_TeamLeader_MatchCode
  FocusBoniManually_TargetDate
  FocusBoniManually_SourceDate
  ''' <summary>
  ''' Gives 0 rather than Nothing when the row has no manual-bonus record.
  ''' </summary>
  FocusBoniManually_Value
  ''' <summary>
  ''' Read from the row itself, unlike FocusBoniManually_Value, which reads the attached record.
  ''' </summary>
  FocusBoniManuallyValue

  ' Brocken FocusBoni
  CalculateBrockenFocusBoni
End Enum
End Namespace
