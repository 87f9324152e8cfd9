' Defines one report column for clsBrockenFocusBoni rows and how that column produces its cell
' value, footer total, binding path and conditional style. Every override branches on ColumnType,
' the enumColumnTypeBrockenFocusBoni value held by the generic base class. GetValue reads from one
' of four sources: the row itself, its Agreement, its FocusBoniManually record, or one of their
' payment-movement lists, where TargetDate picks the movements of one date. GetFooterValue
' aggregates the same sources over all rows. GetValueStyle picks one of the optional styles set
' through the constructor, and for the same-month style it calls GetValue to get the value it
' compares.
Imports JalraTor.[Shared].SharedStructure.Calendar.[Date]
Imports CSStructure

Namespace Excel.Statistic.DORLAZA
''' <summary>
''' Each instance stands for one column. ColumnType selects the behaviour in every override. The
''' five Style_ properties are alternative conditional formats, and GetValueStyle tests only the
''' first one that is set.
''' </summary>
Public Class clsColumnInfoBrockenFocusBoni
  Inherits clsColumnInfo(Of enumColumnTypeBrockenFocusBoni, clsBrockenFocusBoni)

  ''' <summary>
  ''' Applied when the cell's own value falls in the same month as TargetDate. When set and a
  ''' TargetDate is given, it wins over all the other conditional styles, even when its month test
  ''' fails.
  ''' </summary>
  Public Property Style_SameMonth As clsRangeFormatBase = Nothing
  ''' <summary>
  ''' Applied when the row's agreement has an Agent1 whose IsProvisionActive is False. It is tested
  ''' only when Style_SameMonth did not take the branch.
  ''' </summary>
  Public Property Style_Agent1_InActiv As clsRangeFormatBase = Nothing
  ''' <summary>
  ''' Agent2 counterpart of Style_Agent1_InActiv. It is tested only when neither Style_SameMonth nor
  ''' Style_Agent1_InActiv took the branch.
  ''' </summary>
  Public Property Style_Agent2_InActiv As clsRangeFormatBase = Nothing
  ''' <summary>
  ''' Agent3 counterpart, tested after the Agent2 style in the same ElseIf chain.
  ''' </summary>
  Public Property Style_Agent3_InActiv As clsRangeFormatBase = Nothing
  ''' <summary>
  ''' Applied when Agreement.IsMultiAgent is True. It is the last style in the chain, so it is used
  ''' only when none of the other four is set.
  ''' </summary>
  Public Property Style_IsMultiAgent As clsRangeFormatBase = Nothing


  ''' <summary>
  ''' When True, the sales footers for YearSales, FullSales, MonthSales, FullSalesNetto and
  ''' Agent1_MonthSalesNettoMax leave out rows whose commission stop falls in the same calendar
  ''' month as the agreement's insert date. Other footers ignore this flag.
  ''' </summary>
  Public Property Footer_SalesWithOutProviStop As Boolean = False

  ''' <summary>
  ''' These are the five flag columns that GetValue renders as TrueValue/FalseValue text instead of
  ''' a raw Boolean: DidSegmentChanged, IsCommissionStop, IsCommissionCancellation, IsRepeated and
  ''' IsStorno.
  ''' </summary>
  Public Overrides ReadOnly Property IsBoolean As Boolean
    Get
      Return {
        enumColumnTypeBrockenFocusBoni.Agreement_IsStorno,
        enumColumnTypeBrockenFocusBoni.Agreement_IsRepeated,
        enumColumnTypeBrockenFocusBoni.Agreement_IsCommissionStop,
        enumColumnTypeBrockenFocusBoni.Agreement_IsCommissionCancellation,
        enumColumnTypeBrockenFocusBoni.Agreement_DidSegmentChanged
        }.Contains(ColumnType)
    End Get
  End Property

  ''' <summary>
  ''' True for Agreement_GetAdvanceByMonthWithProvisionReductionDisplayByAgent1AtTargetDate and
  ''' Agreement_Agent1_AdvanceMaxFullSales_WithProvisionReductionDisplay. Every other column gives
  ''' False.
  ''' </summary>
  Public Overrides ReadOnly Property IsMethode As Boolean
    Get
      Select Case Me.ColumnType
        Case enumColumnTypeBrockenFocusBoni.Agreement_GetAdvanceByMonthWithProvisionReductionDisplayByAgent1AtTargetDate,
              enumColumnTypeBrockenFocusBoni.Agreement_Agent1_AdvanceMaxFullSales_WithProvisionReductionDisplay,
          enumColumnTypeBrockenFocusBoni.Agreement_GetAdvanceByMonthWithProvisionReductionDisplayByAgent1AtTargetDate
          Return True
      End Select
      Return False
    End Get
  End Property

  ''' <summary>
  ''' Agreement_IsRepeated gets its own label for True. All other flag columns fall back to the base
  ''' class text.
  ''' </summary>
  Public Overrides ReadOnly Property TrueValue As String
    Get
      Select Case Me.ColumnType
        Case enumColumnTypeBrockenFocusBoni.Agreement_IsRepeated
          Return "Verlängert"
      End Select
      Return MyBase.TrueValue
    End Get
  End Property

  ''' <summary>
  ''' Matching False label for Agreement_IsRepeated, so a new agreement shows "Neu" where a repeated
  ''' one shows "Verlängert".
  ''' </summary>
  Public Overrides ReadOnly Property FalseValue As String
    Get
      Select Case Me.ColumnType
        Case enumColumnTypeBrockenFocusBoni.Agreement_IsRepeated
          Return "Neu"
      End Select
      Return MyBase.FalseValue
    End Get
  End Property

  ''' <summary>
  ''' Returns the cell value for one row and column. A Nothing row gives Nothing. Next come two
  ''' guards for a missing Agreement or FocusBoniManually record, then a Select Case on ColumnType
  ''' reads the matching property. TargetDate matters only in three places: the advance-by-month
  ''' method, the flat-rate column and the movement-list columns.
  ''' </summary>
  Public Overrides Function GetValue(itms As clsBrockenFocusBoni, TargetDate As Date?) As Object
    If itms IsNot Nothing Then

      ' Agreement-based columns in this list return Nothing, an empty cell, when the row has no
      ' agreement, so their cases below always see an agreement. Agreement_InfoText and the
      ' CommissionStop/CommissionCancellation date columns are not listed. They reach their case,
      ' where the ?. operator gives Nothing anyway.
      If itms.Agreement Is Nothing AndAlso {
          enumColumnTypeBrockenFocusBoni.Agreement_Segment_Title,
          enumColumnTypeBrockenFocusBoni.Agreement_SegmentPartner_Title,
          enumColumnTypeBrockenFocusBoni.Agreement_DidSegmentChanged,
          enumColumnTypeBrockenFocusBoni.Agreement_Main_Nr,
          enumColumnTypeBrockenFocusBoni.Agreement_Main_Title,
          enumColumnTypeBrockenFocusBoni.Agreement_Main_Counties,
          enumColumnTypeBrockenFocusBoni.Agreement_AgreementAdditionalName,
          enumColumnTypeBrockenFocusBoni.Agreement_IsCommissionStop,
          enumColumnTypeBrockenFocusBoni.Agreement_IsCommissionCancellation,
          enumColumnTypeBrockenFocusBoni.Agreement_Branche_Title,
          enumColumnTypeBrockenFocusBoni.Agreement_MBA,
          enumColumnTypeBrockenFocusBoni.Agreement_ProvisionReduction_Note,
          enumColumnTypeBrockenFocusBoni.Agreement_ProvisionReduction_Type,
          enumColumnTypeBrockenFocusBoni.Agreement_ProvisionReduction_Value,
          enumColumnTypeBrockenFocusBoni.Agreement_IsRepeated,
          enumColumnTypeBrockenFocusBoni.Agreement_InsertDateWK,
          enumColumnTypeBrockenFocusBoni.Agreement_InsertDate,
          enumColumnTypeBrockenFocusBoni.Agreement_StartDateWK,
          enumColumnTypeBrockenFocusBoni.Agreement_StartDate,
          enumColumnTypeBrockenFocusBoni.Agreement_EndDate,
          enumColumnTypeBrockenFocusBoni.Agreement_RunTime,
          enumColumnTypeBrockenFocusBoni.Agreement_YearSales,
          enumColumnTypeBrockenFocusBoni.Agreement_FullSales,
          enumColumnTypeBrockenFocusBoni.Agreement_MonthSales,
          enumColumnTypeBrockenFocusBoni.Agreement_FullSalesNetto,
          enumColumnTypeBrockenFocusBoni.Agreement_Object_Payout,
          enumColumnTypeBrockenFocusBoni.Agreement_PaymentTypeTitle,
          enumColumnTypeBrockenFocusBoni.Agreement_Agent1_Provision_Base_Value,
          enumColumnTypeBrockenFocusBoni.Agreement_Agent1_Provision_BoniMali_NewAgreement_Value,
          enumColumnTypeBrockenFocusBoni.Agreement_Agent1_Provision_BoniMali_RepeatAgreement_Value,
          enumColumnTypeBrockenFocusBoni.Agreement_Agent1_Provision_BoniMali_CustomerCare_Value,
          enumColumnTypeBrockenFocusBoni.Agreement_Agent1_Provision_BoniMali_CustomerCare_Repeat_Value,
          enumColumnTypeBrockenFocusBoni.Agreement_Agent1_Provision_BoniMali_CustomerCare_Display_Value,
          enumColumnTypeBrockenFocusBoni.Agreement_Agent1_Provision_ToShedule_Value,
          enumColumnTypeBrockenFocusBoni.Agreement_Agent1_Advance,
          enumColumnTypeBrockenFocusBoni.Agreement_Agent1_Advance_Base_Value,
          enumColumnTypeBrockenFocusBoni.Agreement_Agent1_Advance_ToShedule_Value,
          enumColumnTypeBrockenFocusBoni.Agreement_Agent1_Provision_BoniMali_BillingMode_Value,
          enumColumnTypeBrockenFocusBoni.Agreement_Agent1_Advance_BoniMali_BillingMode_Value,
          enumColumnTypeBrockenFocusBoni.Agreement_Agent1_Advance_Value,
          enumColumnTypeBrockenFocusBoni.Agreement_Agent1_Provision_Value,
          enumColumnTypeBrockenFocusBoni.Agreement_Agent1_ProvisionReduction_Note,
          enumColumnTypeBrockenFocusBoni.Agreement_Agent1_ProvisionReduction_Value,
          enumColumnTypeBrockenFocusBoni.Agreement_Agent1_ProvisionReduction_ValueDisplay,
          enumColumnTypeBrockenFocusBoni.Agreement_Agent1_Provision_Value_Display,
          enumColumnTypeBrockenFocusBoni.Agreement_Agent1_Provision_Reduction,
          enumColumnTypeBrockenFocusBoni.Agreement_Agent1_AdvanceMaxFullSalesDisplay,
          enumColumnTypeBrockenFocusBoni.Agreement_Agent1_AdvanceMaxFullSales_WithProvisionReductionDisplay,
          enumColumnTypeBrockenFocusBoni.Agreement_GetAdvanceByMonthWithProvisionReductionDisplayByAgent1AtTargetDate,
          enumColumnTypeBrockenFocusBoni.Agreement_Agent1_MonthSalesNettoMax,
          enumColumnTypeBrockenFocusBoni.Agreement_Incoming_RepeatPosition,
          enumColumnTypeBrockenFocusBoni.Agreement_Incoming_RepeatPosition_Percent,
          enumColumnTypeBrockenFocusBoni.Agreement_Incoming_RepeatPosition_Netto,
          enumColumnTypeBrockenFocusBoni.Agreement_Incoming_RepeatPosition_Date,
          enumColumnTypeBrockenFocusBoni.Agreement_Incoming_SingelPosition,
          enumColumnTypeBrockenFocusBoni.Agreement_Incoming_SingelPosition_Percent,
          enumColumnTypeBrockenFocusBoni.Agreement_Incoming_SingelPosition_Netto,
          enumColumnTypeBrockenFocusBoni.Agreement_Incoming_SingelPosition_Date,
          enumColumnTypeBrockenFocusBoni.Agreement_BillingModeTitle,
          enumColumnTypeBrockenFocusBoni.Agreement_PayTypeTitle,
          enumColumnTypeBrockenFocusBoni.Agreement_Reduction,
          enumColumnTypeBrockenFocusBoni.Agreement_Art_ValueSum,
          enumColumnTypeBrockenFocusBoni.Agreement_Agent1_Prov_FlatRateProductionArticle_Display_Value_Display,
          enumColumnTypeBrockenFocusBoni.Agreement_Agent1_Title,
          enumColumnTypeBrockenFocusBoni.Agreement_Agent1_AgentTypeTitle,
          enumColumnTypeBrockenFocusBoni.Agreement_Agent3_Title,
          enumColumnTypeBrockenFocusBoni.Agreement_Agent3_AgentTypeTitle,
          enumColumnTypeBrockenFocusBoni.Agreement_Agent1_Teamleiter_Title,
          enumColumnTypeBrockenFocusBoni.Agreement_Agent3_Teamleiter_Title,
          enumColumnTypeBrockenFocusBoni.Agreement_Agent2_Title,
          enumColumnTypeBrockenFocusBoni.Agreement_Agent2_AgentTypeTitle,
          enumColumnTypeBrockenFocusBoni.Agreement_CancelDate,
          enumColumnTypeBrockenFocusBoni.Agreement_CancelDeadline,
          enumColumnTypeBrockenFocusBoni.Agreement_CancelDeadlineDate,
          enumColumnTypeBrockenFocusBoni.Agreement_TargetAgent_Title,
          enumColumnTypeBrockenFocusBoni.Agreement_Object_Title,
          enumColumnTypeBrockenFocusBoni.Agreement_Object_Nr,
          enumColumnTypeBrockenFocusBoni.Agreement_Object_Counties,
          enumColumnTypeBrockenFocusBoni.Agreement_StornoDate,
          enumColumnTypeBrockenFocusBoni.Agreement_IsStorno,
          enumColumnTypeBrockenFocusBoni.Agreement_Nr,
          enumColumnTypeBrockenFocusBoni.Agreement_IsUpselling,
          enumColumnTypeBrockenFocusBoni.Agreement_AgreementType,
          enumColumnTypeBrockenFocusBoni.Agreement_AltStartDate,
          enumColumnTypeBrockenFocusBoni.Agreement_AltEndDate,
          enumColumnTypeBrockenFocusBoni.Agreement_ListAppendAgreementMovements_Agent1_SpecialPayment,
          enumColumnTypeBrockenFocusBoni.Agreement_ListAppendAgreementMovements_Agent1_SpecialPayment_Note,
          enumColumnTypeBrockenFocusBoni.Agreement_ListAppendAgreementMovements_Agent1_SpecialPaymentIncentive,
          enumColumnTypeBrockenFocusBoni.Agreement_ListAppendAgreementMovements_Agent1_SpecialPaymentIncentive_Note,
          enumColumnTypeBrockenFocusBoni.Agreement_ListAppendAgreementMovements_Agent1_FocusBoni,
          enumColumnTypeBrockenFocusBoni.Agreement_ListAppendAgreementMovements_Agent1_FocusBoniManually,
          enumColumnTypeBrockenFocusBoni.Agreement_ListAppendAgreementMovements_Agent1_FocusBoniManually_Note,
          enumColumnTypeBrockenFocusBoni.Agreement_ListAppendAgreementMovements_Agent1_AdditionalAdvance,
          enumColumnTypeBrockenFocusBoni.Agreement_ListAppendAgreementMovements_Agent1_AdditionalAdvance_Note,
          enumColumnTypeBrockenFocusBoni.Agreement_CommissionStop_Note,
          enumColumnTypeBrockenFocusBoni.Agreement_CommissionCancellation_Note,
          enumColumnTypeBrockenFocusBoni.Agreement_StornoInfo
          }.Contains(Me.ColumnType) Then
        Return Nothing

      End If

      ' When the manual-bonus record is missing, its text and date columns become Nothing.
      ' FocusBoniManually_Value becomes 0 instead, so that cell still holds a number.
      ' FocusBoniManuallyValue is read from the row itself and is not affected by this guard.
      If itms.FocusBoniManually Is Nothing AndAlso {
          enumColumnTypeBrockenFocusBoni.FocusBoniManually_SourceDate,
          enumColumnTypeBrockenFocusBoni.FocusBoniManually_TargetDate,
          enumColumnTypeBrockenFocusBoni.FocusBoniManually_PaymentTypeTitle,
          enumColumnTypeBrockenFocusBoni.FocusBoniManually_TargetAgent_MatchCode,
          enumColumnTypeBrockenFocusBoni.FocusBoniManually_TeamLeader_MatchCode,
          enumColumnTypeBrockenFocusBoni.FocusBoniManually_Note
          }.Contains(Me.ColumnType) Then
        Return Nothing
      ElseIf itms.FocusBoniManually Is Nothing AndAlso {
          enumColumnTypeBrockenFocusBoni.FocusBoniManually_Value
          }.Contains(Me.ColumnType) Then
        Return 0
      End If

      ' One case per column. Plain properties are returned boxed as Object, and ?. turns a missing
      ' agreement or record into Nothing rather than an exception.
      Select Case ColumnType
        Case enumColumnTypeBrockenFocusBoni.FocusBoniManually_Note
          Return itms.FocusBoniManually?.Note
        Case enumColumnTypeBrockenFocusBoni.FocusBoniManually_PaymentTypeTitle
          Return itms.FocusBoniManually?.PaymentTypeTitle
        Case enumColumnTypeBrockenFocusBoni.FocusBoniManually_TargetAgent_MatchCode
          Return itms.FocusBoniManually?.TargetAgent_MatchCode
        Case enumColumnTypeBrockenFocusBoni.FocusBoniManually_TeamLeader_MatchCode
          Return itms.FocusBoniManually?.TeamLeader_MatchCode
        Case enumColumnTypeBrockenFocusBoni.FocusBoniManually_TargetDate
          Return itms.FocusBoniManually?.TargetDate
        Case enumColumnTypeBrockenFocusBoni.FocusBoniManually_SourceDate
          Return itms.FocusBoniManually?.SourceDate
        Case enumColumnTypeBrockenFocusBoni.FocusBoniManually_Value
          Return itms.FocusBoniManually?.Value
        ' FocusBoniManuallyValue is a property of the row itself. FocusBoniManually_Value instead
        ' reads the attached manual-bonus record.
        Case enumColumnTypeBrockenFocusBoni.FocusBoniManuallyValue
          Return itms.FocusBoniManuallyValue
        ' The row's own computed value. GetFooterValue sums it over every row without any
        ' agreement filter.
        Case enumColumnTypeBrockenFocusBoni.CalculateBrockenFocusBoni
          Return itms.CalculateBrockenFocusBoni

        Case enumColumnTypeBrockenFocusBoni.Agreement_Segment_Title
          Return itms.Agreement?.Segment_Title
        Case enumColumnTypeBrockenFocusBoni.Agreement_SegmentPartner_Title
          Return itms.Agreement?.SegmentPartner_Title
        ' The flag is converted to the column's TrueValue/FalseValue label, so the cell shows text
        ' instead of True/False. IsCommissionStop, IsCommissionCancellation, IsRepeated and
        ' IsStorno below follow the same pattern.
        Case enumColumnTypeBrockenFocusBoni.Agreement_DidSegmentChanged
          If itms.Agreement IsNot Nothing Then
            If itms.Agreement.DidSegmentChanged Then
              Return Me.TrueValue
            Else
              Return Me.FalseValue
            End If
          Else
            Return Nothing
          End If
        Case enumColumnTypeBrockenFocusBoni.Agreement_InfoText
          Return itms.Agreement?.InfoText
        Case enumColumnTypeBrockenFocusBoni.Agreement_Main_Nr
          Return itms.Agreement?.Main_Nr
        Case enumColumnTypeBrockenFocusBoni.Agreement_Main_Title
          Return itms.Agreement?.Main_Title
        Case enumColumnTypeBrockenFocusBoni.Agreement_Main_Counties
          Return itms.Agreement?.Main_Counties
        Case enumColumnTypeBrockenFocusBoni.Agreement_AgreementAdditionalName
          Return itms.Agreement?.AgreementAdditionalName
        Case enumColumnTypeBrockenFocusBoni.Agreement_IsCommissionStop
          If itms.Agreement IsNot Nothing Then
            Return If(itms.Agreement.IsCommissionStop, Me.TrueValue, Me.FalseValue)
          Else
            Return Nothing
          End If
        Case enumColumnTypeBrockenFocusBoni.Agreement_IsCommissionCancellation
          If itms.Agreement IsNot Nothing Then
            Return If(itms.Agreement.IsCommissionCancellation, Me.TrueValue, Me.FalseValue)
          Else
            Return Nothing
          End If
        Case enumColumnTypeBrockenFocusBoni.Agreement_CommissionStop_Note
          Return itms.Agreement?.CommissionStop_Note
        Case enumColumnTypeBrockenFocusBoni.Agreement_CommissionCancellation_Note
          Return itms.Agreement?.CommissionCancellation_Note

        Case enumColumnTypeBrockenFocusBoni.Agreement_Branche_Title
          Return itms.Agreement?.Branche_Title

        Case enumColumnTypeBrockenFocusBoni.Agreement_MBA
          Return itms.Agreement?.MBA

        Case enumColumnTypeBrockenFocusBoni.Agreement_ProvisionReduction_Note
          Return itms.Agreement?.ProvisionReduction_Note
        Case enumColumnTypeBrockenFocusBoni.Agreement_ProvisionReduction_Type
          Return itms.Agreement?.ProvisionReduction_Type
        Case enumColumnTypeBrockenFocusBoni.Agreement_ProvisionReduction_Value
          Return itms.Agreement?.ProvisionReduction_Value

        ' Uses the overridden labels, so a repeated agreement shows "Verlängert" and a new one
        ' shows "Neu".
        Case enumColumnTypeBrockenFocusBoni.Agreement_IsRepeated
          If itms.Agreement IsNot Nothing Then
            If itms.Agreement.IsRepeated Then
              Return Me.TrueValue
            Else
              Return Me.FalseValue
            End If
          Else
            Return Nothing
          End If
        Case enumColumnTypeBrockenFocusBoni.Agreement_InsertDateWK
          ' The week value is returned as text. A missing one becomes String.Empty instead of
          ' Nothing, so the cell holds blank text rather than no value.
          Return If(itms.Agreement?.InsertDateWK Is Nothing, String.Empty, itms.Agreement?.InsertDateWK.ToString)
        Case enumColumnTypeBrockenFocusBoni.Agreement_InsertDate
          Return itms.Agreement?.InsertDate
        Case enumColumnTypeBrockenFocusBoni.Agreement_StartDateWK
          ' Same text conversion and empty-string fallback as the insert-date week.
          Return If(itms.Agreement?.StartDateWK Is Nothing, String.Empty, itms.Agreement?.StartDateWK.ToString)
        Case enumColumnTypeBrockenFocusBoni.Agreement_StartDate
          Return itms.Agreement?.StartDate
        Case enumColumnTypeBrockenFocusBoni.Agreement_EndDate
          Return itms.Agreement?.EndDate
        Case enumColumnTypeBrockenFocusBoni.Agreement_RunTime
          Return itms.Agreement?.RunTime
        Case enumColumnTypeBrockenFocusBoni.Agreement_YearSales
          Return itms.Agreement?.YearSales
        Case enumColumnTypeBrockenFocusBoni.Agreement_FullSales
          Return itms.Agreement?.FullSales
        Case enumColumnTypeBrockenFocusBoni.Agreement_MonthSales
          Return itms.Agreement?.MonthSales
        Case enumColumnTypeBrockenFocusBoni.Agreement_FullSalesNetto
          Return itms.Agreement?.FullSalesNetto
        Case enumColumnTypeBrockenFocusBoni.Agreement_Object_Payout
          Return itms.Agreement?.Object_Payout
        Case enumColumnTypeBrockenFocusBoni.Agreement_PaymentTypeTitle
          Return itms.Agreement?.PaymentTypeTitle

        Case enumColumnTypeBrockenFocusBoni.Agreement_Agent1_Provision_Base_Value
          Return itms.Agreement?.Agent1_Provision_Base_Value

        Case enumColumnTypeBrockenFocusBoni.Agreement_Agent1_Provision_BoniMali_NewAgreement_Value
          Return itms.Agreement?.Agent1_Provision_BoniMali_NewAgreement_Value

        Case enumColumnTypeBrockenFocusBoni.Agreement_Agent1_Provision_BoniMali_RepeatAgreement_Value
          Return itms.Agreement?.Agent1_Provision_BoniMali_RepeatAgreement_Value

        Case enumColumnTypeBrockenFocusBoni.Agreement_Agent1_Provision_BoniMali_CustomerCare_Value
          Return itms.Agreement?.Agent1_Provision_BoniMali_CustomerCare_Value

        Case enumColumnTypeBrockenFocusBoni.Agreement_Agent1_Provision_BoniMali_CustomerCare_Repeat_Value
          Return itms.Agreement?.Agent1_Provision_BoniMali_CustomerCare_Repeat_Value

        Case enumColumnTypeBrockenFocusBoni.Agreement_Agent1_Provision_BoniMali_CustomerCare_Display_Value
          Return itms.Agreement?.Agent1_Provision_BoniMali_CustomerCare_Display_Value

        Case enumColumnTypeBrockenFocusBoni.Agreement_Agent1_Provision_ToShedule_Value
          Return itms.Agreement?.Agent1_Provision_ToShedule_Value

        Case enumColumnTypeBrockenFocusBoni.Agreement_Agent1_Advance
          Return itms.Agreement?.Agent1_Advance

        Case enumColumnTypeBrockenFocusBoni.Agreement_Agent1_Advance_Base_Value
          Return itms.Agreement?.Agent1_Advance_Base_Value

        Case enumColumnTypeBrockenFocusBoni.Agreement_Agent1_Advance_ToShedule_Value
          Return itms.Agreement?.Agent1_Advance_ToShedule_Value

        Case enumColumnTypeBrockenFocusBoni.Agreement_Agent1_Provision_BoniMali_BillingMode_Value
          Return itms.Agreement?.Agent1_Provision_BoniMali_BillingMode_Value

        Case enumColumnTypeBrockenFocusBoni.Agreement_Agent1_Advance_BoniMali_BillingMode_Value
          Return itms.Agreement?.Agent1_Advance_BoniMali_BillingMode_Value

        Case enumColumnTypeBrockenFocusBoni.Agreement_Agent1_Advance_Value
          Return itms.Agreement?.Agent1_Advance_Value

        Case enumColumnTypeBrockenFocusBoni.Agreement_Agent1_Provision_Value
          Return itms.Agreement?.Agent1_Provision_Value

        Case enumColumnTypeBrockenFocusBoni.Agreement_Agent1_ProvisionReduction_Note
          Return itms.Agreement?.Agent1_ProvisionReduction_Note

        Case enumColumnTypeBrockenFocusBoni.Agreement_Agent1_ProvisionReduction_Value
          Return itms.Agreement?.Agent1_ProvisionReduction_Value

        Case enumColumnTypeBrockenFocusBoni.Agreement_Agent1_ProvisionReduction_ValueDisplay
          Return itms.Agreement?.Agent1_ProvisionReduction_ValueDisplay

        ' This column reads Agent1_Provision_Reduction_Value, a property whose name differs from
        ' the column's. The footer sums the same property.
        Case enumColumnTypeBrockenFocusBoni.Agreement_Agent1_Provision_Reduction
          Return itms.Agreement?.Agent1_Provision_Reduction_Value

        Case enumColumnTypeBrockenFocusBoni.Agreement_Agent1_Provision_Value_Display
          Return itms.Agreement?.Agent1_Provision_Value_Display


        Case enumColumnTypeBrockenFocusBoni.Agreement_Agent1_AdvanceMaxFullSales_WithProvisionReductionDisplay
          Return itms.Agreement?.Agent1_AdvanceMaxFullSales_WithProvisionReductionDisplay
        ' The only column here whose value comes from a method call with TargetDate. The agreement
        ' computes the advance for the target date, so the same row can show different values in
        ' reports for different target dates.
        Case enumColumnTypeBrockenFocusBoni.Agreement_GetAdvanceByMonthWithProvisionReductionDisplayByAgent1AtTargetDate
          Return itms.Agreement?.GetAdvanceByMonthWithProvisionReductionDisplayByAgent1AtTargetDate(TargetDate)

        Case enumColumnTypeBrockenFocusBoni.Agreement_Agent1_AdvanceMaxFullSalesDisplay
          Return itms.Agreement?.Agent1_AdvanceMaxFullSalesDisplay

        Case enumColumnTypeBrockenFocusBoni.Agreement_Agent1_MonthSalesNettoMax
          Return itms.Agreement?.Agent1_MonthSalesNettoMax

        Case enumColumnTypeBrockenFocusBoni.Agreement_Incoming_RepeatPosition
          Return itms.Agreement?.Incoming_RepeatPosition
        Case enumColumnTypeBrockenFocusBoni.Agreement_Incoming_RepeatPosition_Percent
          Return itms.Agreement?.Incoming_RepeatPosition_Percent

        Case enumColumnTypeBrockenFocusBoni.Agreement_Incoming_RepeatPosition_Netto
          Return itms.Agreement?.Incoming_RepeatPosition_Netto

        Case enumColumnTypeBrockenFocusBoni.Agreement_Incoming_RepeatPosition_Date
          Return itms.Agreement?.Incoming_RepeatPosition_Date

        Case enumColumnTypeBrockenFocusBoni.Agreement_Incoming_SingelPosition
          Return itms.Agreement?.Incoming_SingelPosition
        Case enumColumnTypeBrockenFocusBoni.Agreement_Incoming_SingelPosition_Percent
          Return itms.Agreement?.Incoming_SingelPosition_Percent

        Case enumColumnTypeBrockenFocusBoni.Agreement_Incoming_SingelPosition_Netto
          Return itms.Agreement?.Incoming_SingelPosition_Netto

        Case enumColumnTypeBrockenFocusBoni.Agreement_Incoming_SingelPosition_Date
          Return itms.Agreement?.Incoming_SingelPosition_Date
        Case enumColumnTypeBrockenFocusBoni.Agreement_BillingModeTitle
          Return itms.Agreement?.BillingModeTitle
        Case enumColumnTypeBrockenFocusBoni.Agreement_PayTypeTitle
          Return itms.Agreement?.PayTypeTitle
        Case enumColumnTypeBrockenFocusBoni.Agreement_Reduction
          Return itms.Agreement?.Reduction
        Case enumColumnTypeBrockenFocusBoni.Agreement_Art_ValueSum
          Return itms.Agreement?.Art_ValueSum
        Case enumColumnTypeBrockenFocusBoni.Agreement_Agent1_Prov_FlatRateProductionArticle_Display_Value_Display
          ' The value is shown only for agreements that start in TargetDate's month. For example,
          ' a StartDate in month 5 and a TargetDate in month 5 of the same year give the
          ' agreement's value. Month 6, another year, or a missing TargetDate or StartDate give 0,
          ' because a Nothing comparison counts as False in the If.
          If TargetDate IsNot Nothing AndAlso itms.Agreement IsNot Nothing AndAlso itms.Agreement.StartDate?.Year = TargetDate.Value.Year AndAlso itms.Agreement.StartDate?.Month = TargetDate.Value.Month Then
            Return itms.Agreement?.Agent1_Prov_FlatRateProductionArticle_Display_Value_Display
          Else
            Return 0
          End If
        Case enumColumnTypeBrockenFocusBoni.Agreement_Agent1_Title
          Return itms.Agreement?.Agent1_Title
        Case enumColumnTypeBrockenFocusBoni.Agreement_Agent1_AgentTypeTitle
          Return itms.Agreement?.Agent1_AgentTypeTitle
        Case enumColumnTypeBrockenFocusBoni.Agreement_Agent3_Title
          Return itms.Agreement?.Agent3_Title
        Case enumColumnTypeBrockenFocusBoni.Agreement_Agent3_AgentTypeTitle
          Return itms.Agreement?.Agent3_AgentTypeTitle
        Case enumColumnTypeBrockenFocusBoni.Agreement_Agent1_Teamleiter_Title
          Return itms.Agreement?.Agent1_Teamleiter_Title
        Case enumColumnTypeBrockenFocusBoni.Agreement_Agent3_Teamleiter_Title
          Return itms.Agreement?.Agent3_Teamleiter_Title
        Case enumColumnTypeBrockenFocusBoni.Agreement_Agent2_Title
          Return itms.Agreement?.Agent2_Title
        Case enumColumnTypeBrockenFocusBoni.Agreement_Agent2_AgentTypeTitle
          Return itms.Agreement?.Agent2_AgentTypeTitle
        Case enumColumnTypeBrockenFocusBoni.Agreement_CancelDate
          Return itms.Agreement?.CancelDate
        Case enumColumnTypeBrockenFocusBoni.Agreement_CancelDeadline
          Return itms.Agreement?.CancelDeadline
        Case enumColumnTypeBrockenFocusBoni.Agreement_CancelDeadlineDate
          Return itms.Agreement?.CancelDeadlineDate

        Case enumColumnTypeBrockenFocusBoni.Agreement_TargetAgent_Title
          Return itms.Agreement?.TargetAgent_Title

        Case enumColumnTypeBrockenFocusBoni.Agreement_Object_Title
          Return itms.Agreement?.Object_Title
        Case enumColumnTypeBrockenFocusBoni.Agreement_Object_Nr
          Return itms.Agreement?.Object_Nr
        Case enumColumnTypeBrockenFocusBoni.Agreement_Object_Counties
          Return itms.Agreement?.Object_Counties
        Case enumColumnTypeBrockenFocusBoni.Agreement_StornoDate
          Return itms.Agreement?.StornoDate
        Case enumColumnTypeBrockenFocusBoni.Agreement_IsStorno
          If itms.Agreement IsNot Nothing Then
            If itms.Agreement.IsStorno Then
              Return Me.TrueValue
            Else
              Return Me.FalseValue
            End If
          Else
            Return Nothing
          End If
        Case enumColumnTypeBrockenFocusBoni.Agreement_StornoInfo
          ' The stored storno info is trimmed of leading and trailing whitespace before it is
          ' shown.
          Return itms.Agreement?.StornoInfo.Trim

        Case enumColumnTypeBrockenFocusBoni.Agreement_Nr
          Return itms.Agreement?.Nr
        Case enumColumnTypeBrockenFocusBoni.Agreement_IsUpselling
          Return itms.Agreement?.IsUpselling
        Case enumColumnTypeBrockenFocusBoni.Agreement_AgreementType
          Return itms.Agreement?.AgreementType

        Case enumColumnTypeBrockenFocusBoni.Agreement_AltStartDate
          Return itms.Agreement?.AltStartDate
        Case enumColumnTypeBrockenFocusBoni.Agreement_AltEndDate
          Return itms.Agreement?.AltEndDate

        ' Movement lookup: from the agreement's list, take the first payment whose TargetDate
        ' equals the given TargetDate and whose PaymentType is SpecialPayment. Return Nothing when
        ' none matches. CObj makes the If operator's result type Object, so the no-match case
        ' stays Nothing instead of becoming a numeric 0.
        Case enumColumnTypeBrockenFocusBoni.Agreement_ListAppendAgreementMovements_Agent1_SpecialPayment
          If itms.Agreement IsNot Nothing Then
            Dim item As clsAgreementSubProvisionPayment = itms.Agreement.ListAppendAgreementMovements_Agent1_SpecialPayment.Where(Function(obj As clsAgreementSubProvisionPayment) obj.TargetDate = TargetDate AndAlso obj.PaymentType = enumAgreementSubProvisionPaymentType.SpecialPayment).Select(Function(obj As clsAgreementSubProvisionPayment) obj).FirstOrDefault
            Return If(item IsNot Nothing, CObj(item.Value), Nothing)
          Else
            Return Nothing
          End If

        ' The note column reads its own _Note list property with the same date and type match, and
        ' returns that payment's Note text.
        Case enumColumnTypeBrockenFocusBoni.Agreement_ListAppendAgreementMovements_Agent1_SpecialPayment_Note
          If itms.Agreement IsNot Nothing Then
            Dim item As clsAgreementSubProvisionPayment = itms.Agreement.ListAppendAgreementMovements_Agent1_SpecialPayment_Note.Where(Function(obj As clsAgreementSubProvisionPayment) obj.TargetDate = TargetDate AndAlso obj.PaymentType = enumAgreementSubProvisionPaymentType.SpecialPayment).Select(Function(obj As clsAgreementSubProvisionPayment) obj).FirstOrDefault
            Return If(item IsNot Nothing, item.Note, Nothing)
          Else
            Return Nothing
          End If

        ' Same lookup, but it matches payments of type SpecialBoniIncentive.
        Case enumColumnTypeBrockenFocusBoni.Agreement_ListAppendAgreementMovements_Agent1_SpecialPaymentIncentive
          If itms.Agreement IsNot Nothing Then
            Dim item As clsAgreementSubProvisionPayment = itms.Agreement.ListAppendAgreementMovements_Agent1_SpecialPaymentIncentive.Where(Function(obj As clsAgreementSubProvisionPayment) obj.TargetDate = TargetDate AndAlso obj.PaymentType = enumAgreementSubProvisionPaymentType.SpecialBoniIncentive).Select(Function(obj As clsAgreementSubProvisionPayment) obj).FirstOrDefault
            Return If(item IsNot Nothing, CObj(item.Value), Nothing)
          Else
            Return Nothing
          End If

        ' Note of the first SpecialBoniIncentive payment on the target date, read from the note
        ' list.
        Case enumColumnTypeBrockenFocusBoni.Agreement_ListAppendAgreementMovements_Agent1_SpecialPaymentIncentive_Note
          If itms.Agreement IsNot Nothing Then
            Dim item As clsAgreementSubProvisionPayment = itms.Agreement.ListAppendAgreementMovements_Agent1_SpecialPaymentIncentive_Note.Where(Function(obj As clsAgreementSubProvisionPayment) obj.TargetDate = TargetDate AndAlso obj.PaymentType = enumAgreementSubProvisionPaymentType.SpecialBoniIncentive).Select(Function(obj As clsAgreementSubProvisionPayment) obj).FirstOrDefault
            Return If(item IsNot Nothing, item.Note, Nothing)
          Else
            Return Nothing
          End If

        ' Value of the first FocusBoni payment dated on TargetDate, or Nothing.
        Case enumColumnTypeBrockenFocusBoni.Agreement_ListAppendAgreementMovements_Agent1_FocusBoni
          If itms.Agreement IsNot Nothing Then
            Dim item As clsAgreementSubProvisionPayment = itms.Agreement.ListAppendAgreementMovements_Agent1_FocusBoni.Where(Function(obj As clsAgreementSubProvisionPayment) obj.TargetDate = TargetDate AndAlso obj.PaymentType = enumAgreementSubProvisionPaymentType.FocusBoni).Select(Function(obj As clsAgreementSubProvisionPayment) obj).FirstOrDefault
            Return If(item IsNot Nothing, CObj(item.Value), Nothing)
          Else
            Return Nothing
          End If

        ' Value of the first FocusBoni_Manually payment dated on TargetDate, or Nothing.
        Case enumColumnTypeBrockenFocusBoni.Agreement_ListAppendAgreementMovements_Agent1_FocusBoniManually
          If itms.Agreement IsNot Nothing Then
            Dim item As clsAgreementSubProvisionPayment = itms.Agreement.ListAppendAgreementMovements_Agent1_FocusBoniManually.Where(Function(obj As clsAgreementSubProvisionPayment) obj.TargetDate = TargetDate AndAlso obj.PaymentType = enumAgreementSubProvisionPaymentType.FocusBoni_Manually).Select(Function(obj As clsAgreementSubProvisionPayment) obj).FirstOrDefault
            Return If(item IsNot Nothing, CObj(item.Value), Nothing)
          Else
            Return Nothing
          End If

        ' Note of the first FocusBoni_Manually payment on the target date, read from its _Note
        ' list.
        Case enumColumnTypeBrockenFocusBoni.Agreement_ListAppendAgreementMovements_Agent1_FocusBoniManually_Note
          If itms.Agreement IsNot Nothing Then
            Dim item As clsAgreementSubProvisionPayment = itms.Agreement.ListAppendAgreementMovements_Agent1_FocusBoniManually_Note.Where(Function(obj As clsAgreementSubProvisionPayment) obj.TargetDate = TargetDate AndAlso obj.PaymentType = enumAgreementSubProvisionPaymentType.FocusBoni_Manually).Select(Function(obj As clsAgreementSubProvisionPayment) obj).FirstOrDefault
            Return If(item IsNot Nothing, item.Note, Nothing)
          Else
            Return Nothing
          End If

        ' Value of the first AdditionalAdvance payment dated on TargetDate. The note column below
        ' does the same lookup on its _Note list.
        Case enumColumnTypeBrockenFocusBoni.Agreement_ListAppendAgreementMovements_Agent1_AdditionalAdvance
          If itms.Agreement IsNot Nothing Then
            Dim item As clsAgreementSubProvisionPayment = itms.Agreement.ListAppendAgreementMovements_Agent1_AdditionalAdvance.Where(Function(obj As clsAgreementSubProvisionPayment) obj.TargetDate = TargetDate AndAlso obj.PaymentType = enumAgreementSubProvisionPaymentType.AdditionalAdvance).Select(Function(obj As clsAgreementSubProvisionPayment) obj).FirstOrDefault
            Return If(item IsNot Nothing, CObj(item.Value), Nothing)
          Else
            Return Nothing
          End If

        Case enumColumnTypeBrockenFocusBoni.Agreement_ListAppendAgreementMovements_Agent1_AdditionalAdvance_Note
          If itms.Agreement IsNot Nothing Then
            Dim item As clsAgreementSubProvisionPayment = itms.Agreement.ListAppendAgreementMovements_Agent1_AdditionalAdvance_Note.Where(Function(obj As clsAgreementSubProvisionPayment) obj.TargetDate = TargetDate AndAlso obj.PaymentType = enumAgreementSubProvisionPaymentType.AdditionalAdvance).Select(Function(obj As clsAgreementSubProvisionPayment) obj).FirstOrDefault
            Return If(item IsNot Nothing, item.Note, Nothing)
          Else
            Return Nothing
          End If

        ' Columns without a prefix read the row's own properties directly, so only the itms null
        ' check above applies to them.
        Case enumColumnTypeBrockenFocusBoni.Note
          Return itms.Note
        Case enumColumnTypeBrockenFocusBoni.PaymentTypeTitle
          Return itms.PaymentTypeTitle
        Case enumColumnTypeBrockenFocusBoni.TargetAgent_MatchCode
          Return itms.TargetAgent_MatchCode
        Case enumColumnTypeBrockenFocusBoni.TeamLeader_MatchCode
          Return itms.TeamLeader_MatchCode
        Case enumColumnTypeBrockenFocusBoni.TargetDate
          Return itms.TargetDate
        Case enumColumnTypeBrockenFocusBoni.SourceDate
          Return itms.SourceDate
        Case enumColumnTypeBrockenFocusBoni.Value
          Return itms.Value

        Case enumColumnTypeBrockenFocusBoni.Agreement_CommissionStop_Date
          Return itms.Agreement?.CommissionStop_Date

        Case enumColumnTypeBrockenFocusBoni.Agreement_CommissionCancellation_Date
          Return itms.Agreement?.CommissionCancellation_Date

        ' Storno movements come from the row's own list, not the agreement's. They are picked by
        ' PaymentType FocusBoni_Canceled alone, with no TargetDate match. The value, date and note
        ' columns each take the first such payment.
        Case enumColumnTypeBrockenFocusBoni.ListAppendPaymentMovements_PayedFocusBoniStorno
          Dim item As clsAgreementSubProvisionPayment = itms.ListAppendPaymentMovements_PayedFocusBoniStorno.Where(Function(obj As clsAgreementSubProvisionPayment) obj.PaymentType = enumAgreementSubProvisionPaymentType.FocusBoni_Canceled).Select(Function(obj As clsAgreementSubProvisionPayment) obj).FirstOrDefault
          Return If(item IsNot Nothing, CObj(item.Value), Nothing)

        Case enumColumnTypeBrockenFocusBoni.ListAppendPaymentMovements_PayedFocusBoniStorno_Date
          Dim item As clsAgreementSubProvisionPayment = itms.ListAppendPaymentMovements_PayedFocusBoniStorno.Where(Function(obj As clsAgreementSubProvisionPayment) obj.PaymentType = enumAgreementSubProvisionPaymentType.FocusBoni_Canceled).Select(Function(obj As clsAgreementSubProvisionPayment) obj).FirstOrDefault
          Return If(item IsNot Nothing, item.TargetDate, Nothing)

        Case enumColumnTypeBrockenFocusBoni.ListAppendPaymentMovements_PayedFocusBoniStorno_Note
          Dim item As clsAgreementSubProvisionPayment = itms.ListAppendPaymentMovements_PayedFocusBoniStorno.Where(Function(obj As clsAgreementSubProvisionPayment) obj.PaymentType = enumAgreementSubProvisionPaymentType.FocusBoni_Canceled).Select(Function(obj As clsAgreementSubProvisionPayment) obj).FirstOrDefault
          Return If(item IsNot Nothing, item.Note, Nothing)

        ' A column type without a case breaks into the debugger when one is attached, so a newly
        ' added enum member without a case shows up during debugging. Otherwise the cell stays
        ' empty.
        Case Else
          If Debugger.IsAttached Then Debugger.Break()
          Return Nothing
      End Select

    End If
    Return Nothing
  End Function
  ''' <summary>
  ''' Leaves the five styles as Nothing and Footer_SalesWithOutProviStop as False. ColumnType and
  ''' Title are left to whatever the base class sets.
  ''' </summary>
  Public Sub New()

  End Sub
  ''' <summary>
  ''' Passes ColumnType, Title and the default Style to the base class and stores the five
  ''' conditional styles. GetValueStyle later uses only the first of these that is not Nothing.
  ''' </summary>
  Public Sub New(ColumnType As enumColumnTypeBrockenFocusBoni, Title As String, Optional Style As clsRangeFormatBase = Nothing, Optional Style_SameMonth As clsRangeFormatBase = Nothing, Optional Style_Agent1_InActiv As clsRangeFormatBase = Nothing, Optional Style_Agent2_InActiv As clsRangeFormatBase = Nothing, Optional Style_Agent3_InActiv As clsRangeFormatBase = Nothing, Optional Style_IsMultiAgent As clsRangeFormatBase = Nothing)
    MyBase.New(ColumnType, Title, Style)
    Me.Style_SameMonth = Style_SameMonth
    Me.Style_Agent1_InActiv = Style_Agent1_InActiv
    Me.Style_Agent2_InActiv = Style_Agent2_InActiv
    Me.Style_Agent3_InActiv = Style_Agent3_InActiv
    Me.Style_IsMultiAgent = Style_IsMultiAgent
  End Sub

  ''' <summary>
  ''' Footer total for this column over all rows. The result depends on the column type. A Nothing
  ''' sequence or an unlisted column gives Nothing. Text and note columns give String.Empty.
  ''' Date-bound totals give 0 when there is no TargetDate. All other columns give a Sum, mostly
  ''' over rows that have an agreement.
  ''' </summary>
  Public Overrides Function GetFooterValue(Items As IEnumerable(Of clsBrockenFocusBoni), TargetDate As Date?) As Object
    If Items IsNot Nothing Then
      Select Case Me.ColumnType
        Case enumColumnTypeBrockenFocusBoni.Agreement_YearSales
          If Footer_SalesWithOutProviStop Then
            ' A row is kept if it has an agreement, unless both InsertDate and CommissionStop_Date
            ' are set and fall in the same calendar month; each date is reduced to the 1st of its
            ' month before the comparison. Example: an insert on the 10th and a stop on the 25th
            ' of the same month give equal first-of-month dates, so the row is dropped. A stop in
            ' the following month keeps it, and a row without a stop date always counts.
            Return Items.Where(Function(obj) If(obj.Agreement Is Nothing, False, If(Not obj.Agreement.InsertDate Is Nothing And Not obj.Agreement.CommissionStop_Date Is Nothing, New DateTime(obj.Agreement.CommissionStop_Date?.Year, obj.Agreement.CommissionStop_Date?.Month, 1) <> New DateTime(obj.Agreement.InsertDate?.Year, obj.Agreement.InsertDate?.Month, 1), True))).Sum(Function(obj) obj.Agreement.YearSales)
          Else
            Return Items.Where(Function(obj) obj.Agreement IsNot Nothing).Sum(Function(obj) obj.Agreement.YearSales)
          End If
        Case enumColumnTypeBrockenFocusBoni.Agreement_FullSales
          If Footer_SalesWithOutProviStop Then
            ' Same commission-stop filter as the YearSales footer, summing FullSales.
            Return Items.Where(Function(obj) If(obj.Agreement Is Nothing, False, If(Not obj.Agreement.InsertDate Is Nothing And Not obj.Agreement.CommissionStop_Date Is Nothing, New DateTime(obj.Agreement.CommissionStop_Date?.Year, obj.Agreement.CommissionStop_Date?.Month, 1) <> New DateTime(obj.Agreement.InsertDate?.Year, obj.Agreement.InsertDate?.Month, 1), True))).Sum(Function(obj) obj.Agreement.FullSales)
          Else
            Return Items.Where(Function(obj) obj.Agreement IsNot Nothing).Sum(Function(obj) obj.Agreement.FullSales)
          End If
        Case enumColumnTypeBrockenFocusBoni.Agreement_MonthSales
          If Footer_SalesWithOutProviStop Then
            ' Same commission-stop filter, summing MonthSales.
            Return Items.Where(Function(obj) If(obj.Agreement Is Nothing, False, If(Not obj.Agreement.InsertDate Is Nothing And Not obj.Agreement.CommissionStop_Date Is Nothing, New DateTime(obj.Agreement.CommissionStop_Date?.Year, obj.Agreement.CommissionStop_Date?.Month, 1) <> New DateTime(obj.Agreement.InsertDate?.Year, obj.Agreement.InsertDate?.Month, 1), True))).Sum(Function(obj) obj.Agreement.MonthSales)
          Else
            Return Items.Where(Function(obj) obj.Agreement IsNot Nothing).Sum(Function(obj) obj.Agreement.MonthSales)
          End If
        Case enumColumnTypeBrockenFocusBoni.Agreement_FullSalesNetto
          If Footer_SalesWithOutProviStop Then
            ' Same commission-stop filter, summing FullSalesNetto.
            Return Items.Where(Function(obj) If(obj.Agreement Is Nothing, False, If(Not obj.Agreement.InsertDate Is Nothing And Not obj.Agreement.CommissionStop_Date Is Nothing, New DateTime(obj.Agreement.CommissionStop_Date?.Year, obj.Agreement.CommissionStop_Date?.Month, 1) <> New DateTime(obj.Agreement.InsertDate?.Year, obj.Agreement.InsertDate?.Month, 1), True))).Sum(Function(obj) obj.Agreement.FullSalesNetto)
          Else
            Return Items.Where(Function(obj) obj.Agreement IsNot Nothing).Sum(Function(obj) obj.Agreement.FullSalesNetto)
          End If

        Case enumColumnTypeBrockenFocusBoni.Agreement_Agent1_Provision_BoniMali_BillingMode_Value
          ' The agreement filter comes first because the selector dereferences obj.Agreement
          ' directly. A row without an agreement would otherwise throw instead of adding nothing.
          Return Items.Where(Function(obj) obj.Agreement IsNot Nothing).Sum(Function(obj) obj.Agreement.Agent1_Provision_BoniMali_BillingMode_Value)
        Case enumColumnTypeBrockenFocusBoni.Agreement_Agent1_Advance_BoniMali_BillingMode_Value
          Return Items.Where(Function(obj) obj.Agreement IsNot Nothing).Sum(Function(obj) obj.Agreement.Agent1_Advance_BoniMali_BillingMode_Value)
        Case enumColumnTypeBrockenFocusBoni.Agreement_Agent1_Provision_Value
          Return Items.Where(Function(obj) obj.Agreement IsNot Nothing).Sum(Function(obj) obj.Agreement.Agent1_Provision_Value)
        Case enumColumnTypeBrockenFocusBoni.Agreement_Agent1_Provision_Value_Display
          Return Items.Where(Function(obj) obj.Agreement IsNot Nothing).Sum(Function(obj) obj.Agreement.Agent1_Provision_Value_Display)

        Case enumColumnTypeBrockenFocusBoni.Agreement_Agent1_Provision_Reduction
          Return Items.Where(Function(obj) obj.Agreement IsNot Nothing).Sum(Function(obj) obj.Agreement.Agent1_Provision_Reduction_Value)

        ' Text-like columns get an empty string, so the footer cell stays blank instead of
        ' reaching Case Else and the debugger break.
        Case enumColumnTypeBrockenFocusBoni.Agreement_Agent1_ProvisionReduction_Note
          Return String.Empty

        Case enumColumnTypeBrockenFocusBoni.Agreement_Agent1_ProvisionReduction_Value
          Return String.Empty

        Case enumColumnTypeBrockenFocusBoni.Agreement_Agent1_ProvisionReduction_ValueDisplay
          Return String.Empty

        Case enumColumnTypeBrockenFocusBoni.FocusBoniManually_Note
          Return String.Empty
        Case enumColumnTypeBrockenFocusBoni.FocusBoniManually_Value
          ' Only rows that carry a manual-bonus record contribute. Rows without one add nothing
          ' here, although GetValue shows 0 for them.
          Return Items.Where(Function(obj) obj.FocusBoniManually IsNot Nothing).Select(Function(obj) obj.FocusBoniManually.Value).Sum

        Case enumColumnTypeBrockenFocusBoni.Note
          Return String.Empty
        Case enumColumnTypeBrockenFocusBoni.CalculateBrockenFocusBoni
          ' Summed over every row with no agreement filter, because the value belongs to the row
          ' itself.
          Return Items.Sum(Function(i) i.CalculateBrockenFocusBoni)
        Case enumColumnTypeBrockenFocusBoni.Value
          ' Rows of type FocusBoni_Manually or FocusBoni_ManuallyCanceled are subtracted, and
          ' every other payment type is added. Example: a FocusBoni row with Value 100 and a
          ' FocusBoni_Manually row with Value 30 total 100 − 30 = 70.
          Return Items.Sum(Function(i) i.Value * If(i.PaymentType = enumAgreementSubProvisionPaymentType.FocusBoni_Manually Or i.PaymentType = enumAgreementSubProvisionPaymentType.FocusBoni_ManuallyCanceled, -1, 1))

        Case enumColumnTypeBrockenFocusBoni.Agreement_Agent1_AdvanceMaxFullSalesDisplay
          Return Items.Where(Function(obj) obj.Agreement IsNot Nothing).Sum(Function(obj) obj.Agreement.Agent1_AdvanceMaxFullSalesDisplay)

        Case enumColumnTypeBrockenFocusBoni.Agreement_Agent1_MonthSalesNettoMax
          If Footer_SalesWithOutProviStop Then
            ' Same commission-stop filter as the sales footers, applied to
            ' Agent1_MonthSalesNettoMax.
            Return Items.Where(Function(obj) If(obj.Agreement Is Nothing, False, If(Not obj.Agreement.InsertDate Is Nothing And Not obj.Agreement.CommissionStop_Date Is Nothing, New DateTime(obj.Agreement.CommissionStop_Date?.Year, obj.Agreement.CommissionStop_Date?.Month, 1) <> New DateTime(obj.Agreement.InsertDate?.Year, obj.Agreement.InsertDate?.Month, 1), True))).Sum(Function(obj) obj.Agreement.Agent1_MonthSalesNettoMax)
          Else
            Return Items.Where(Function(obj) obj.Agreement IsNot Nothing).Sum(Function(obj) obj.Agreement.Agent1_MonthSalesNettoMax)
          End If

        Case enumColumnTypeBrockenFocusBoni.Agreement_Agent1_Advance_Value
          Return Items.Where(Function(obj) obj.Agreement IsNot Nothing).Sum(Function(obj) obj.Agreement.Agent1_Advance_Value)

        Case enumColumnTypeBrockenFocusBoni.Agreement_Incoming_RepeatPosition_Netto
          ' A missing incoming netto value is replaced by 0 before summing. The single-position
          ' footer below does the same.
          Return Items.Where(Function(obj) obj.Agreement IsNot Nothing).Sum(Function(obj) If(obj.Agreement.Incoming_RepeatPosition_Netto Is Nothing, 0, obj.Agreement.Incoming_RepeatPosition_Netto))
        Case enumColumnTypeBrockenFocusBoni.Agreement_Incoming_SingelPosition_Netto
          Return Items.Where(Function(obj) obj.Agreement IsNot Nothing).Sum(Function(obj) If(obj.Agreement.Incoming_SingelPosition_Netto Is Nothing, 0, obj.Agreement.Incoming_SingelPosition_Netto))

        Case enumColumnTypeBrockenFocusBoni.Agreement_Agent1_Prov_FlatRateProductionArticle_Display_Value_Display
          If TargetDate IsNot Nothing Then
            ' As in GetValue, only agreements that start in the same year and month as TargetDate
            ' are summed, and rows without a StartDate are skipped. Without a TargetDate the total
            ' is 0.
            Return Items.Where(Function(obj) obj.Agreement IsNot Nothing AndAlso obj.Agreement.StartDate.HasValue AndAlso obj.Agreement.StartDate.Value.Year = TargetDate.Value.Year AndAlso obj.Agreement.StartDate.Value.Month = TargetDate.Value.Month).Sum(Function(obj) obj.Agreement.Agent1_Prov_FlatRateProductionArticle_Display_Value_Display)
          Else
            Return 0
          End If

        Case enumColumnTypeBrockenFocusBoni.Agreement_ListAppendAgreementMovements_Agent1_SpecialPayment
          If TargetDate IsNot Nothing Then
            ' The lists of all agreements are flattened into one sequence, then filtered by target
            ' date and payment type as in GetValue. The footer therefore equals the sum of the
            ' column's cells whenever each list holds at most one matching payment per date, since
            ' GetValue shows only the first match.
            Return Items.Where(Function(subobj) subobj.Agreement IsNot Nothing).SelectMany(Function(i) i.Agreement.ListAppendAgreementMovements_Agent1_SpecialPayment).Where(Function(obj) obj.TargetDate = TargetDate AndAlso obj.PaymentType = enumAgreementSubProvisionPaymentType.SpecialPayment).Sum(Function(obj) obj.Value)
          Else
            Return 0
          End If

        Case enumColumnTypeBrockenFocusBoni.Agreement_ListAppendAgreementMovements_Agent1_SpecialPaymentIncentive
          If TargetDate IsNot Nothing Then
            ' Same flatten-filter-sum as the SpecialPayment footer, for SpecialBoniIncentive
            ' payments.
            Return Items.Where(Function(subobj) subobj.Agreement IsNot Nothing).SelectMany(Function(i) i.Agreement.ListAppendAgreementMovements_Agent1_SpecialPaymentIncentive).Where(Function(obj) obj.TargetDate = TargetDate AndAlso obj.PaymentType = enumAgreementSubProvisionPaymentType.SpecialBoniIncentive).Sum(Function(obj) obj.Value)
          Else
            Return 0
          End If

        Case enumColumnTypeBrockenFocusBoni.Agreement_ListAppendAgreementMovements_Agent1_SpecialPaymentIncentive_Note
          Return String.Empty

        Case enumColumnTypeBrockenFocusBoni.Agreement_ListAppendAgreementMovements_Agent1_FocusBoni
          If TargetDate IsNot Nothing Then
            ' Same flatten-filter-sum, for FocusBoni payments on the target date.
            Return Items.Where(Function(subobj) subobj.Agreement IsNot Nothing).SelectMany(Function(i) i.Agreement.ListAppendAgreementMovements_Agent1_FocusBoni).Where(Function(obj) obj.TargetDate = TargetDate AndAlso obj.PaymentType = enumAgreementSubProvisionPaymentType.FocusBoni).Sum(Function(obj) obj.Value)
          Else
            Return 0
          End If

        Case enumColumnTypeBrockenFocusBoni.Agreement_ListAppendAgreementMovements_Agent1_FocusBoniManually
          If TargetDate IsNot Nothing Then
            ' Same flatten-filter-sum, for FocusBoni_Manually payments on the target date.
            Return Items.Where(Function(subobj) subobj.Agreement IsNot Nothing).SelectMany(Function(i) i.Agreement.ListAppendAgreementMovements_Agent1_FocusBoniManually).Where(Function(obj) obj.TargetDate = TargetDate AndAlso obj.PaymentType = enumAgreementSubProvisionPaymentType.FocusBoni_Manually).Sum(Function(obj) obj.Value)
          Else
            Return 0
          End If

        Case enumColumnTypeBrockenFocusBoni.Agreement_ListAppendAgreementMovements_Agent1_FocusBoniManually_Note
          Return String.Empty

        Case enumColumnTypeBrockenFocusBoni.Agreement_ListAppendAgreementMovements_Agent1_SpecialPayment_Note
          Return String.Empty

        Case enumColumnTypeBrockenFocusBoni.Agreement_ListAppendAgreementMovements_Agent1_AdditionalAdvance
          If TargetDate IsNot Nothing Then
            ' Same flatten-filter-sum, for AdditionalAdvance payments on the target date.
            Return Items.Where(Function(subobj) subobj.Agreement IsNot Nothing).SelectMany(Function(i) i.Agreement.ListAppendAgreementMovements_Agent1_AdditionalAdvance).Where(Function(obj) obj.TargetDate = TargetDate AndAlso obj.PaymentType = enumAgreementSubProvisionPaymentType.AdditionalAdvance).Sum(Function(obj) obj.Value)
          Else
            Return 0
          End If

        Case enumColumnTypeBrockenFocusBoni.Agreement_ListAppendAgreementMovements_Agent1_AdditionalAdvance_Note
          Return String.Empty

        Case enumColumnTypeBrockenFocusBoni.Agreement_Agent1_Advance_Base_Value
          Return Items.Where(Function(obj) obj.Agreement IsNot Nothing).Sum(Function(obj) obj.Agreement.Agent1_Advance_Base_Value)

        Case enumColumnTypeBrockenFocusBoni.ListAppendPaymentMovements_PayedFocusBoniStorno
          If TargetDate IsNot Nothing Then
            ' Adds the Value of every storno movement of every row, with no PaymentType or date
            ' filter. TargetDate only decides between this sum and 0.
            Return Items.SelectMany(Function(i) i.ListAppendPaymentMovements_PayedFocusBoniStorno).Sum(Function(obj) obj.Value)
          Else
            Return 0
          End If

        Case enumColumnTypeBrockenFocusBoni.ListAppendPaymentMovements_PayedFocusBoniStorno_Note
          Return String.Empty

        Case enumColumnTypeBrockenFocusBoni.ListAppendPaymentMovements_PayedFocusBoniStorno_Date
          Return String.Empty

        Case Else
          ' Unlisted footer columns break into the debugger when one is attached, and otherwise
          ' leave the footer cell empty.
          If Debugger.IsAttached Then Debugger.Break()
          Return Nothing
      End Select
    End If
    Return Nothing
  End Function

  ''' <summary>
  ''' Turns the base binding name into a property path on the row. A leading "Agreement_", "Agent_"
  ''' or "FocusBoniManually_" becomes a dot, so "Agreement_Agent1_Title" becomes
  ''' "Agreement.Agent1_Title". Replace changes every occurrence of that text, not only the leading
  ''' one.
  ''' </summary>
  Public Overrides Function GetBindingName() As String
    Dim result As String = MyBase.GetBindingName()

    ' Must be tested before the "Agreement_" branch, because this name also starts with
    ' "Agreement_". It binds to "." instead of an agreement path.
    If result.EndsWith("Agreement_Agent1_Prov_FlatRateProductionArticle_Display_Value_Display") Then
      Return "."
    ElseIf result.StartsWith("Agreement_") Then
      Return result.Replace("Agreement_", "Agreement.")
    ElseIf result.StartsWith("Agent_") Then
      Return result.Replace("Agent_", "Agent.")
    ElseIf result.StartsWith("FocusBoniManually_") Then
      Return result.Replace("FocusBoniManually_", "FocusBoniManually.")
    End If

    Return result
  End Function

  ''' <summary>
  ''' Chooses at most one conditional style. Only the first set Style_ property is tested, in the
  ''' order same-month, Agent1, Agent2, Agent3, multi-agent. A column with Style_SameMonth and a
  ''' TargetDate therefore never gets an agent style, even when its month test fails. Without a
  ''' TargetDate, a set Style_SameMonth is passed over and the next set style is tested. The result
  ''' is Nothing when no test matches.
  ''' </summary>
  Public Overrides Function GetValueStyle(Item As clsBrockenFocusBoni, TargetDate As Date?) As clsRangeFormatBase
    Dim result As clsRangeFormatBase = Nothing

    If Me.Style_SameMonth IsNot Nothing AndAlso TargetDate IsNot Nothing Then
      If Item IsNot Nothing Then
        ' Compares TargetDate with this column's own cell value from GetValue, so the style reacts
        ' to the value the column displays.
        If JalraTor.[Shared].SharedStructure.Calendar.[Date].mdlDate.IsSameMonth(TargetDate, GetValue(Item, TargetDate)) Then
          result = Me.Style_SameMonth
        End If
      End If

    ElseIf Me.Style_Agent1_InActiv IsNot Nothing Then
      ' A row without an agreement or without an Agent1 gets no style. Only an existing agent
      ' whose provision is inactive triggers it.
      If Item IsNot Nothing AndAlso Item.Agreement?.Agent1 IsNot Nothing Then
        If Not Item.Agreement.Agent1.IsProvisionActive Then
          result = Me.Style_Agent1_InActiv
        End If
      End If
    ElseIf Me.Style_Agent2_InActiv IsNot Nothing Then
      ' Same rule for Agent2: it must exist and have IsProvisionActive False.
      If Item IsNot Nothing AndAlso Item.Agreement?.Agent2 IsNot Nothing Then
        If Not Item.Agreement.Agent2.IsProvisionActive Then
          result = Me.Style_Agent2_InActiv
        End If
      End If
    ElseIf Me.Style_Agent3_InActiv IsNot Nothing Then
      ' Same rule for Agent3.
      If Item IsNot Nothing AndAlso Item.Agreement?.Agent3 IsNot Nothing Then
        If Not Item.Agreement.Agent3.IsProvisionActive Then
          result = Me.Style_Agent3_InActiv
        End If
      End If
    ElseIf Me.Style_IsMultiAgent IsNot Nothing Then
      ' Multi-agent style needs both a row and an agreement, and applies when IsMultiAgent is
      ' True.
      If Item IsNot Nothing Then
        If Item.Agreement IsNot Nothing Then
          If Item.Agreement.IsMultiAgent Then
            result = Me.Style_IsMultiAgent
          End If
        End If
      End If
    End If

    Return result
  End Function

End Class
End Namespace
