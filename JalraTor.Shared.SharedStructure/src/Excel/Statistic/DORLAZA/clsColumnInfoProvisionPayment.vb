Imports JalraTor.Shared.SharedStructure.Excel.Statistic.DORLAZA

Namespace Excel.Statistic.DORLAZA
''' <summary>
''' Spreadsheet column over payment rows that each carry their agreement. ColumnType decides the
''' cell value, the footer total, the binding path and the cell style. Agreement fields are read
''' through the row's Agreement; payment fields are read from the row itself.
''' </summary>
Public Class clsColumnInfoProvisionPayment
    Inherits clsColumnInfo(Of enumColumnTypePayment, CSStructure.clsAgreementSubProvisionPaymentWithAgreementInfos)

    ''' <summary>
    ''' Set this only on date columns. GetValueStyle casts this column's value to Date? when this
    ''' style is set.
    ''' </summary>
    Property Style_SameMonth As clsRangeFormatBase = Nothing

    ''' <summary>
    ''' GetValueStyle uses this only when Style_SameMonth is Nothing or no TargetDate is given. The
    ''' row then gets this style when its agreement has an Agent1 whose IsProvisionActive is False.
    ''' A row without an agreement or without Agent1 gets no style.
    ''' </summary>
    Property Style_Agent1_InActiv As clsRangeFormatBase = Nothing

    ''' <summary>
    ''' Checked by GetValueStyle only when Style_SameMonth is not in effect and Style_Agent1_InActiv
    ''' is Nothing. It marks rows whose agreement's Agent2 has IsProvisionActive False.
    ''' </summary>
    Property Style_Agent2_InActiv As clsRangeFormatBase = Nothing

    ''' <summary>
    ''' Checked only when neither earlier style applies and both the Agent1 and Agent2 styles are
    ''' Nothing. It marks rows whose agreement's Agent3 has IsProvisionActive False.
    ''' </summary>
    Property Style_Agent3_InActiv As clsRangeFormatBase = Nothing

    ''' <summary>
    ''' The last style in the GetValueStyle chain, reached only when all four earlier style
    ''' properties are unused. It marks rows whose agreement reports IsMultiAgent True.
    ''' </summary>
    Property Style_IsMultiAgent As clsRangeFormatBase = Nothing

    ''' <summary>
    ''' The array is rebuilt on every read, and Contains comes from LINQ over it. These five types
    ''' are exactly the ones GetValue maps through TrueValue and FalseValue. A new boolean column
    ''' needs an entry both here and there so the flag and the returned text stay consistent.
    ''' </summary>
    Public Overrides ReadOnly Property IsBoolean As Boolean
        Get
            ' Columns in this list return TrueValue or FalseValue text from GetValue, not a raw
            ' Boolean. Agreement_IsUpselling is not in the list, so it is returned unconverted.
            Return {
                enumColumnTypePayment.Agreement_IsStorno,
                enumColumnTypePayment.Agreement_IsRepeated,
                enumColumnTypePayment.Agreement_IsCommissionStop,
                enumColumnTypePayment.Agreement_IsCommissionCancellation,
                enumColumnTypePayment.Agreement_DidSegmentChanged
                }.Contains(ColumnType)
        End Get
    End Property

    ''' <summary>
    ''' True for four column types, all of which are in GetValue's agreement-required list, so each
    ''' is Nothing on a row without an agreement.
    ''' </summary>
    Public Overrides ReadOnly Property IsMethode As Boolean
        Get
            Select Case ColumnType
                ' Two of these columns take TargetDate into account. The monthly advance is
                ' computed for TargetDate, and the flat-rate value shows only in the agreement's
                ' start month.
                Case enumColumnTypePayment.Agreement_Agent1_Prov_FlatRateProductionArticle_Display_Value_Display,
                     enumColumnTypePayment.Agreement_GetAdvanceByMonthWithProvisionReductionDisplayByAgent1AtTargetDate,
                     enumColumnTypePayment.Agreement_Agent1_AdvanceMaxFullSalesDisplay,
                     enumColumnTypePayment.Agreement_Agent1_AdvanceMaxFullSales_WithProvisionReductionDisplay
                    Return True
                ' Every other column type, payment fields included, reports False.
                Case Else
                    Return False
            End Select
        End Get
    End Property

    ''' <summary>
    ''' GetValue reads this property for the five boolean columns, so overriding it here changes
    ''' every true cell of the column.
    ''' </summary>
    Public Overrides ReadOnly Property TrueValue As String
        Get
            ' Agreement_IsRepeated replaces the base yes/no text with its own labels. Every other
            ' boolean column keeps the base texts.
            Select Case ColumnType
                ' The test is on this column's own ColumnType, so the replacement text appears
                ' only in a column of type Agreement_IsRepeated.
                Case enumColumnTypePayment.Agreement_IsRepeated
                    Return "Verlängert"
                Case Else
                    Return MyBase.TrueValue
            End Select
        End Get
    End Property

    ''' <summary>
    ''' Counterpart of TrueValue, returned by GetValue when the flag is False. The
    ''' Agreement_IsRepeated case pairs with the one in TrueValue, so both labels of that column
    ''' change together.
    ''' </summary>
    Public Overrides ReadOnly Property FalseValue As String
        Get
            Select Case ColumnType
                Case enumColumnTypePayment.Agreement_IsRepeated
                    Return "Neu"
                Case Else
                    Return MyBase.FalseValue
            End Select
        End Get
    End Property

    ''' <summary>
    ''' Returns the cell value for one payment row. TargetDate selects the month for the
    ''' date-dependent columns. A Nothing row gives Nothing for every column.
    ''' </summary>
    Public Overrides Function GetValue(itms As CSStructure.clsAgreementSubProvisionPaymentWithAgreementInfos, TargetDate As Date?) As Object
        If itms Is Nothing Then
            ' A Nothing row returns before ColumnType is read, so not even the Case Else debugger
            ' stop at the end of the main Select is reached for it.
            Return Nothing
        End If
        ' Without an agreement, every agreement-based column listed below returns Nothing at once.
        ' Payment-only columns such as Note, Value or TargetDate still fall through, so rows
        ' without an agreement keep their own data.
        If itms.Agreement Is Nothing Then
            ' This Select has no Case Else. A type missing from the list, such as each payment
            ' field, leaves the block and is handled by the main Select below.
            ' Agreement_CommissionStop_Date and Agreement_CommissionCancellation_Date are not in
            ' this list.
            Select Case ColumnType
                Case enumColumnTypePayment.Agreement_Segment_Title,
                     enumColumnTypePayment.Agreement_SegmentPartner_Title,
                     enumColumnTypePayment.Agreement_DidSegmentChanged,
                     enumColumnTypePayment.Agreement_InfoText,
                     enumColumnTypePayment.Agreement_Main_Nr,
                     enumColumnTypePayment.Agreement_Main_Title,
                     enumColumnTypePayment.Agreement_Main_Counties,
                     enumColumnTypePayment.Agreement_AgreementAdditionalName,
                     enumColumnTypePayment.Agreement_IsCommissionStop,
                     enumColumnTypePayment.Agreement_IsCommissionCancellation,
                     enumColumnTypePayment.Agreement_Branche_Title,
                     enumColumnTypePayment.Agreement_MBA,
                     enumColumnTypePayment.Agreement_ProvisionReduction_Note,
                     enumColumnTypePayment.Agreement_ProvisionReduction_Type,
                     enumColumnTypePayment.Agreement_ProvisionReduction_Value,
                     enumColumnTypePayment.Agreement_IsRepeated,
                     enumColumnTypePayment.Agreement_InsertDateWK,
                     enumColumnTypePayment.Agreement_InsertDate,
                     enumColumnTypePayment.Agreement_StartDateWK,
                     enumColumnTypePayment.Agreement_StartDate,
                     enumColumnTypePayment.Agreement_EndDate,
                     enumColumnTypePayment.Agreement_RunTime,
                     enumColumnTypePayment.Agreement_YearSales,
                     enumColumnTypePayment.Agreement_FullSales,
                     enumColumnTypePayment.Agreement_MonthSales,
                     enumColumnTypePayment.Agreement_FullSalesNetto,
                     enumColumnTypePayment.Agreement_Object_Payout,
                     enumColumnTypePayment.Agreement_PaymentTypeTitle,
                     enumColumnTypePayment.Agreement_Agent1_Provision_Base_Value,
                     enumColumnTypePayment.Agreement_Agent1_Provision_BoniMali_NewAgreement_Value,
                     enumColumnTypePayment.Agreement_Agent1_Provision_BoniMali_RepeatAgreement_Value,
                     enumColumnTypePayment.Agreement_Agent1_Provision_BoniMali_CustomerCare_Value,
                     enumColumnTypePayment.Agreement_Agent1_Provision_BoniMali_CustomerCare_Repeat_Value,
                     enumColumnTypePayment.Agreement_Agent1_Provision_BoniMali_CustomerCare_Display_Value,
                     enumColumnTypePayment.Agreement_Agent1_Provision_ToShedule_Value,
                     enumColumnTypePayment.Agreement_Agent1_Advance,
                     enumColumnTypePayment.Agreement_Agent1_Advance_Base_Value,
                     enumColumnTypePayment.Agreement_Agent1_Advance_ToShedule_Value,
                     enumColumnTypePayment.Agreement_Agent1_Provision_BoniMali_BillingMode_Value,
                     enumColumnTypePayment.Agreement_Agent1_Advance_BoniMali_BillingMode_Value,
                     enumColumnTypePayment.Agreement_Agent1_Advance_Value,
                     enumColumnTypePayment.Agreement_Agent1_Provision_Value,
                     enumColumnTypePayment.Agreement_Agent1_ProvisionReduction_Note,
                     enumColumnTypePayment.Agreement_Agent1_ProvisionReduction_Value,
                     enumColumnTypePayment.Agreement_Agent1_ProvisionReduction_ValueDisplay,
                     enumColumnTypePayment.Agreement_Agent1_Provision_Value_Display,
                     enumColumnTypePayment.Agreement_Agent1_Provision_Reduction,
                     enumColumnTypePayment.Agreement_Agent1_AdvanceMaxFullSalesDisplay,
                     enumColumnTypePayment.Agreement_Agent1_AdvanceMaxFullSales_WithProvisionReductionDisplay,
                     enumColumnTypePayment.Agreement_GetAdvanceByMonthWithProvisionReductionDisplayByAgent1AtTargetDate,
                     enumColumnTypePayment.Agreement_Agent1_MonthSalesNettoMax,
                     enumColumnTypePayment.Agreement_Incoming_RepeatPosition,
                     enumColumnTypePayment.Agreement_Incoming_RepeatPosition_Percent,
                     enumColumnTypePayment.Agreement_Incoming_RepeatPosition_Netto,
                     enumColumnTypePayment.Agreement_Incoming_RepeatPosition_Date,
                     enumColumnTypePayment.Agreement_Incoming_SingelPosition,
                     enumColumnTypePayment.Agreement_Incoming_SingelPosition_Percent,
                     enumColumnTypePayment.Agreement_Incoming_SingelPosition_Netto,
                     enumColumnTypePayment.Agreement_Incoming_SingelPosition_Date,
                     enumColumnTypePayment.Agreement_BillingModeTitle,
                     enumColumnTypePayment.Agreement_PayTypeTitle,
                     enumColumnTypePayment.Agreement_Reduction,
                     enumColumnTypePayment.Agreement_Art_ValueSum,
                     enumColumnTypePayment.Agreement_Agent1_Prov_FlatRateProductionArticle_Display_Value_Display,
                     enumColumnTypePayment.Agreement_Agent1_Title,
                     enumColumnTypePayment.Agreement_Agent1_AgentTypeTitle,
                     enumColumnTypePayment.Agreement_Agent3_Title,
                     enumColumnTypePayment.Agreement_Agent3_AgentTypeTitle,
                     enumColumnTypePayment.Agreement_Agent1_Teamleiter_Title,
                     enumColumnTypePayment.Agreement_Agent3_Teamleiter_Title,
                     enumColumnTypePayment.Agreement_Agent2_Title,
                     enumColumnTypePayment.Agreement_Agent2_AgentTypeTitle,
                     enumColumnTypePayment.Agreement_CancelDate,
                     enumColumnTypePayment.Agreement_CancelDeadline,
                     enumColumnTypePayment.Agreement_CancelDeadlineDate,
                     enumColumnTypePayment.Agreement_TargetAgent_Title,
                     enumColumnTypePayment.Agreement_Object_Title,
                     enumColumnTypePayment.Agreement_Object_Nr,
                     enumColumnTypePayment.Agreement_Object_Counties,
                     enumColumnTypePayment.Agreement_StornoDate,
                     enumColumnTypePayment.Agreement_IsStorno,
                     enumColumnTypePayment.Agreement_Nr,
                     enumColumnTypePayment.Agreement_IsUpselling,
                     enumColumnTypePayment.Agreement_AgreementType,
                     enumColumnTypePayment.Agreement_AltStartDate,
                     enumColumnTypePayment.Agreement_AltEndDate,
                     enumColumnTypePayment.Agreement_ListAppendAgreementMovements_Agent1_SpecialPayment,
                     enumColumnTypePayment.Agreement_ListAppendAgreementMovements_Agent1_SpecialPayment_Note,
                     enumColumnTypePayment.Agreement_ListAppendAgreementMovements_Agent1_SpecialPaymentIncentive,
                     enumColumnTypePayment.Agreement_ListAppendAgreementMovements_Agent1_SpecialPaymentIncentive_Note,
                     enumColumnTypePayment.Agreement_ListAppendAgreementMovements_Agent1_FocusBoni,
                     enumColumnTypePayment.Agreement_ListAppendAgreementMovements_Agent1_FocusBoniManually,
                     enumColumnTypePayment.Agreement_ListAppendAgreementMovements_Agent1_FocusBoniManually_Note,
                     enumColumnTypePayment.Agreement_ListAppendAgreementMovements_Agent1_AdditionalAdvance,
                     enumColumnTypePayment.Agreement_ListAppendAgreementMovements_Agent1_AdditionalAdvance_Note,
                     enumColumnTypePayment.Agreement_CommissionStop_Note,
                     enumColumnTypePayment.Agreement_CommissionCancellation_Note,
                     enumColumnTypePayment.Agreement_StornoInfo

                    ' For most listed types the main Select would also give Nothing without an
                    ' agreement, but three differ. The flat-rate column would give 0 there, and
                    ' the two week columns would give an empty string. Dropping one of these from
                    ' the list would change what a row without an agreement shows.
                    Return Nothing
            End Select
        End If
        ' Main dispatch. When there is no agreement, only types outside the list above get this
        ' far. So the ?. operators and Is Nothing checks in the agreement cases below only take
        ' effect for a type that is no longer in that list.
        Select Case ColumnType
            Case enumColumnTypePayment.Agreement_Segment_Title
                ' Most agreement cases work like this one. The agreement property is returned
                ' unchanged as Object, with no formatting or conversion, so the cell keeps the
                ' property's own type.
                Return itms.Agreement?.Segment_Title
            Case enumColumnTypePayment.Agreement_SegmentPartner_Title
                Return itms.Agreement?.SegmentPartner_Title

            ' One of the five boolean columns that IsBoolean names. It returns the text from
            ' TrueValue or FalseValue, never a Boolean.
            Case enumColumnTypePayment.Agreement_DidSegmentChanged
                If itms.Agreement Is Nothing Then
                    Return Nothing
                End If
                If itms.Agreement.DidSegmentChanged Then
                    Return TrueValue
                Else
                    Return FalseValue
                End If

            ' Plain text and number fields of the agreement. They are read without TargetDate, so
            ' each cell is the same whatever target month is passed.
            Case enumColumnTypePayment.Agreement_InfoText
                Return itms.Agreement?.InfoText
            Case enumColumnTypePayment.Agreement_Main_Nr
                Return itms.Agreement?.Main_Nr
            Case enumColumnTypePayment.Agreement_Main_Title
                Return itms.Agreement?.Main_Title
            Case enumColumnTypePayment.Agreement_Main_Counties
                Return itms.Agreement?.Main_Counties
            Case enumColumnTypePayment.Agreement_AgreementAdditionalName
                Return itms.Agreement?.AgreementAdditionalName

            ' If(,,) gives the same result as the If...Else form of the other boolean cases:
            ' TrueValue text when the flag is set, FalseValue text when it is not.
            Case enumColumnTypePayment.Agreement_IsCommissionStop
                If itms.Agreement Is Nothing Then
                    Return Nothing
                End If
                Return If(itms.Agreement.IsCommissionStop, TrueValue, FalseValue)
            Case enumColumnTypePayment.Agreement_IsCommissionCancellation
                If itms.Agreement Is Nothing Then
                    Return Nothing
                End If
                Return If(itms.Agreement.IsCommissionCancellation, TrueValue, FalseValue)
            ' The note columns for commission stop and cancellation return the stored text. Their
            ' matching date columns are handled near the end of the Select, next to the payment
            ' fields.
            Case enumColumnTypePayment.Agreement_CommissionStop_Note
                Return itms.Agreement?.CommissionStop_Note
            Case enumColumnTypePayment.Agreement_CommissionCancellation_Note
                Return itms.Agreement?.CommissionCancellation_Note


            Case enumColumnTypePayment.Agreement_Branche_Title
                Return itms.Agreement?.Branche_Title
            Case enumColumnTypePayment.Agreement_MBA
                Return itms.Agreement?.MBA
            ' These three read the agreement-level provision reduction. The
            ' Agent1_ProvisionReduction columns further down read different properties of the same
            ' agreement.
            Case enumColumnTypePayment.Agreement_ProvisionReduction_Note
                Return itms.Agreement?.ProvisionReduction_Note
            Case enumColumnTypePayment.Agreement_ProvisionReduction_Type
                Return itms.Agreement?.ProvisionReduction_Type
            Case enumColumnTypePayment.Agreement_ProvisionReduction_Value
                Return itms.Agreement?.ProvisionReduction_Value

            ' This is the only column type that TrueValue and FalseValue override, so it is the
            ' only boolean cell whose labels differ from the base texts.
            Case enumColumnTypePayment.Agreement_IsRepeated
                If itms.Agreement Is Nothing Then
                    Return Nothing
                End If
                If itms.Agreement.IsRepeated Then
                    Return TrueValue
                Else
                    Return FalseValue
                End If
            Case enumColumnTypePayment.Agreement_InsertDateWK
                ' Week numbers come back as text. A missing week gives an empty string, not
                ' Nothing, unlike most other columns.
                Return If(itms.Agreement?.InsertDateWK IsNot Nothing, itms.Agreement.InsertDateWK.ToString, String.Empty)
            Case enumColumnTypePayment.Agreement_InsertDate
                Return itms.Agreement?.InsertDate
            ' Same text rule as the insert week: ToString of the week when there is one, otherwise
            ' an empty string. Without an agreement the early list above returns Nothing first.
            Case enumColumnTypePayment.Agreement_StartDateWK
                Return If(itms.Agreement?.StartDateWK IsNot Nothing, itms.Agreement.StartDateWK.ToString, String.Empty)
            ' Dates are returned as stored. GetValueStyle casts the value to Date? when
            ' Style_SameMonth is set, so these are the columns where that style fits.
            Case enumColumnTypePayment.Agreement_StartDate
                Return itms.Agreement?.StartDate
            Case enumColumnTypePayment.Agreement_EndDate
                Return itms.Agreement?.EndDate
            Case enumColumnTypePayment.Agreement_RunTime
                Return itms.Agreement?.RunTime
            ' Sales figures are returned per row. GetFooterValue sums these four, optionally
            ' filtered by Footer_SalesWithOutProviStop. That filter never changes the cells.
            Case enumColumnTypePayment.Agreement_YearSales
                Return itms.Agreement?.YearSales
            Case enumColumnTypePayment.Agreement_FullSales
                Return itms.Agreement?.FullSales
            Case enumColumnTypePayment.Agreement_MonthSales
                Return itms.Agreement?.MonthSales
            Case enumColumnTypePayment.Agreement_FullSalesNetto
                Return itms.Agreement?.FullSalesNetto
            Case enumColumnTypePayment.Agreement_Object_Payout
                Return itms.Agreement?.Object_Payout
            Case enumColumnTypePayment.Agreement_PaymentTypeTitle
                Return itms.Agreement?.PaymentTypeTitle
            ' The Agent1 provision and advance values from here to Agent1_MonthSalesNettoMax read
            ' agreement properties without TargetDate. The by-month advance is the exception: it
            ' passes TargetDate on.
            Case enumColumnTypePayment.Agreement_Agent1_Provision_Base_Value
                Return itms.Agreement?.Agent1_Provision_Base_Value
            Case enumColumnTypePayment.Agreement_Agent1_Provision_BoniMali_NewAgreement_Value
                Return itms.Agreement?.Agent1_Provision_BoniMali_NewAgreement_Value
            Case enumColumnTypePayment.Agreement_Agent1_Provision_BoniMali_RepeatAgreement_Value
                Return itms.Agreement?.Agent1_Provision_BoniMali_RepeatAgreement_Value
            Case enumColumnTypePayment.Agreement_Agent1_Provision_BoniMali_CustomerCare_Value
                Return itms.Agreement?.Agent1_Provision_BoniMali_CustomerCare_Value
            Case enumColumnTypePayment.Agreement_Agent1_Provision_BoniMali_CustomerCare_Repeat_Value
                Return itms.Agreement?.Agent1_Provision_BoniMali_CustomerCare_Repeat_Value
            Case enumColumnTypePayment.Agreement_Agent1_Provision_BoniMali_CustomerCare_Display_Value
                Return itms.Agreement?.Agent1_Provision_BoniMali_CustomerCare_Display_Value
            Case enumColumnTypePayment.Agreement_Agent1_Provision_ToShedule_Value
                Return itms.Agreement?.Agent1_Provision_ToShedule_Value
            ' Agent1_Advance and Agent1_Advance_Value are separate column types reading separate
            ' properties. Only Agent1_Advance_Value and Agent1_Advance_Base_Value get a footer
            ' total.
            Case enumColumnTypePayment.Agreement_Agent1_Advance
                Return itms.Agreement?.Agent1_Advance
            Case enumColumnTypePayment.Agreement_Agent1_Advance_Base_Value
                Return itms.Agreement?.Agent1_Advance_Base_Value
            Case enumColumnTypePayment.Agreement_Agent1_Advance_ToShedule_Value
                Return itms.Agreement?.Agent1_Advance_ToShedule_Value
            Case enumColumnTypePayment.Agreement_Agent1_Provision_BoniMali_BillingMode_Value
                Return itms.Agreement?.Agent1_Provision_BoniMali_BillingMode_Value
            Case enumColumnTypePayment.Agreement_Agent1_Advance_BoniMali_BillingMode_Value
                Return itms.Agreement?.Agent1_Advance_BoniMali_BillingMode_Value

            Case enumColumnTypePayment.Agreement_Agent1_Advance_Value
                Return itms.Agreement?.Agent1_Advance_Value
            Case enumColumnTypePayment.Agreement_Agent1_Provision_Value
                Return itms.Agreement?.Agent1_Provision_Value
            Case enumColumnTypePayment.Agreement_Agent1_ProvisionReduction_Note
                Return itms.Agreement?.Agent1_ProvisionReduction_Note
            Case enumColumnTypePayment.Agreement_Agent1_ProvisionReduction_Value
                Return itms.Agreement?.Agent1_ProvisionReduction_Value
            Case enumColumnTypePayment.Agreement_Agent1_ProvisionReduction_ValueDisplay
                Return itms.Agreement?.Agent1_ProvisionReduction_ValueDisplay
            ' This column type reads Agent1_Provision_Reduction_Value, whose name differs from the
            ' type. The footer case for the same type sums that property too.
            Case enumColumnTypePayment.Agreement_Agent1_Provision_Reduction
                Return itms.Agreement?.Agent1_Provision_Reduction_Value
            Case enumColumnTypePayment.Agreement_Agent1_Provision_Value_Display
                Return itms.Agreement?.Agent1_Provision_Value_Display
            ' One of the four IsMethode column types. It still reads a plain agreement property
            ' here, like Agent1_AdvanceMaxFullSalesDisplay below.
            Case enumColumnTypePayment.Agreement_Agent1_AdvanceMaxFullSales_WithProvisionReductionDisplay
                Return itms.Agreement?.Agent1_AdvanceMaxFullSales_WithProvisionReductionDisplay
            Case enumColumnTypePayment.Agreement_GetAdvanceByMonthWithProvisionReductionDisplayByAgent1AtTargetDate
                ' This is the only column here that hands TargetDate to the agreement itself.
                Return itms.Agreement?.GetAdvanceByMonthWithProvisionReductionDisplayByAgent1AtTargetDate(TargetDate)
            Case enumColumnTypePayment.Agreement_Agent1_AdvanceMaxFullSalesDisplay
                Return itms.Agreement?.Agent1_AdvanceMaxFullSalesDisplay
            Case enumColumnTypePayment.Agreement_Agent1_MonthSalesNettoMax
                Return itms.Agreement?.Agent1_MonthSalesNettoMax

            ' The incoming positions come in two groups of four, repeat and single. Each group has
            ' a base value, _Percent, _Netto and _Date, all taken from the agreement unchanged.
            ' Only the two _Netto columns have footer totals.
            Case enumColumnTypePayment.Agreement_Incoming_RepeatPosition
                Return itms.Agreement?.Incoming_RepeatPosition
            Case enumColumnTypePayment.Agreement_Incoming_RepeatPosition_Percent
                Return itms.Agreement?.Incoming_RepeatPosition_Percent
            Case enumColumnTypePayment.Agreement_Incoming_RepeatPosition_Netto
                Return itms.Agreement?.Incoming_RepeatPosition_Netto
            Case enumColumnTypePayment.Agreement_Incoming_RepeatPosition_Date
                Return itms.Agreement?.Incoming_RepeatPosition_Date

            Case enumColumnTypePayment.Agreement_Incoming_SingelPosition
                Return itms.Agreement?.Incoming_SingelPosition
            Case enumColumnTypePayment.Agreement_Incoming_SingelPosition_Percent
                Return itms.Agreement?.Incoming_SingelPosition_Percent
            Case enumColumnTypePayment.Agreement_Incoming_SingelPosition_Netto
                Return itms.Agreement?.Incoming_SingelPosition_Netto
            Case enumColumnTypePayment.Agreement_Incoming_SingelPosition_Date
                Return itms.Agreement?.Incoming_SingelPosition_Date

            ' Title and reduction fields of the agreement, returned as stored.
            Case enumColumnTypePayment.Agreement_BillingModeTitle
                Return itms.Agreement?.BillingModeTitle
            Case enumColumnTypePayment.Agreement_PayTypeTitle
                Return itms.Agreement?.PayTypeTitle
            Case enumColumnTypePayment.Agreement_Reduction
                Return itms.Agreement?.Reduction
            Case enumColumnTypePayment.Agreement_Art_ValueSum
                Return itms.Agreement?.Art_ValueSum
            ' One of two IsMethode types whose value depends on TargetDate. GetBindingName binds
            ' this column to the whole row for that reason.
            Case enumColumnTypePayment.Agreement_Agent1_Prov_FlatRateProductionArticle_Display_Value_Display
                ' The flat-rate amount counts only in the month and year the agreement started.
                ' Any other month, a missing start date or a missing TargetDate gives numeric 0,
                ' not Nothing, so the cell still shows a number.
                If TargetDate.HasValue AndAlso itms.Agreement IsNot Nothing AndAlso
                    itms.Agreement.StartDate?.Year = TargetDate.Value.Year AndAlso
                    itms.Agreement.StartDate?.Month = TargetDate.Value.Month Then
                    ' Worked case: a TargetDate in the agreement's start month and year returns
                    ' the display value. The same month one year later fails the Year check and
                    ' gives 0. A missing StartDate makes both ?. comparisons Nothing, which does
                    ' not satisfy the If, so that also gives 0.
                    Return itms.Agreement.Agent1_Prov_FlatRateProductionArticle_Display_Value_Display
                End If
                ' An Integer literal. The matching branch returns the agreement property in its
                ' own type instead.
                Return 0

            ' The agent columns hold titles and type titles for Agent1, Agent2 and Agent3, plus
            ' team leader titles for Agent1 and Agent3 only. Each is read straight from the
            ' agreement.
            Case enumColumnTypePayment.Agreement_Agent1_Title
                Return itms.Agreement?.Agent1_Title
            Case enumColumnTypePayment.Agreement_Agent1_AgentTypeTitle
                Return itms.Agreement?.Agent1_AgentTypeTitle

            Case enumColumnTypePayment.Agreement_Agent3_Title
                Return itms.Agreement?.Agent3_Title
            Case enumColumnTypePayment.Agreement_Agent3_AgentTypeTitle
                Return itms.Agreement?.Agent3_AgentTypeTitle
            Case enumColumnTypePayment.Agreement_Agent1_Teamleiter_Title
                Return itms.Agreement?.Agent1_Teamleiter_Title
            Case enumColumnTypePayment.Agreement_Agent3_Teamleiter_Title
                Return itms.Agreement?.Agent3_Teamleiter_Title
            Case enumColumnTypePayment.Agreement_Agent2_Title
                Return itms.Agreement?.Agent2_Title
            Case enumColumnTypePayment.Agreement_Agent2_AgentTypeTitle
                Return itms.Agreement?.Agent2_AgentTypeTitle

            ' Cancellation, target agent and object fields of the agreement, returned unchanged.
            Case enumColumnTypePayment.Agreement_CancelDate
                Return itms.Agreement?.CancelDate
            Case enumColumnTypePayment.Agreement_CancelDeadline
                Return itms.Agreement?.CancelDeadline
            Case enumColumnTypePayment.Agreement_CancelDeadlineDate
                Return itms.Agreement?.CancelDeadlineDate
            Case enumColumnTypePayment.Agreement_TargetAgent_Title
                Return itms.Agreement?.TargetAgent_Title
            Case enumColumnTypePayment.Agreement_Object_Title
                Return itms.Agreement?.Object_Title
            Case enumColumnTypePayment.Agreement_Object_Nr
                Return itms.Agreement?.Object_Nr
            Case enumColumnTypePayment.Agreement_Object_Counties
                Return itms.Agreement?.Object_Counties

            ' StornoDate is returned as stored. Nothing here compares it with TargetDate.
            Case enumColumnTypePayment.Agreement_StornoDate
                Return itms.Agreement?.StornoDate
            ' The fifth boolean column. It uses the same TrueValue and FalseValue mapping as the
            ' others.
            Case enumColumnTypePayment.Agreement_IsStorno
                If itms.Agreement Is Nothing Then
                    Return Nothing
                End If
                If itms.Agreement.IsStorno Then
                    Return TrueValue
                Else
                    Return FalseValue
                End If
            Case enumColumnTypePayment.Agreement_StornoInfo
                Return itms.Agreement?.StornoInfo.Trim()

            Case enumColumnTypePayment.Agreement_Nr
                Return itms.Agreement?.Nr
            Case enumColumnTypePayment.Agreement_IsUpselling
                Return itms.Agreement?.IsUpselling
            ' Type and alternative dates come straight from the agreement, with no link to
            ' TargetDate.
            Case enumColumnTypePayment.Agreement_AgreementType
                Return itms.Agreement?.AgreementType
            Case enumColumnTypePayment.Agreement_AltStartDate
                Return itms.Agreement?.AltStartDate
            Case enumColumnTypePayment.Agreement_AltEndDate
                Return itms.Agreement?.AltEndDate

            ' The movement columns below share one pattern. One agreement list is filtered by
            ' exact TargetDate equality and one PaymentType, then the first match's Value or Note
            ' is taken. Exact equality compares the full Date value, so a movement stamped at
            ' midnight does not match a TargetDate on the same day at noon.
            Case enumColumnTypePayment.Agreement_ListAppendAgreementMovements_Agent1_SpecialPayment
                If itms.Agreement Is Nothing Then
                    Return Nothing
                End If
                ' If(... , False) turns the nullable comparison into False when either date is
                ' Nothing. A missing TargetDate therefore matches no movement, and the cell is
                ' Nothing. When several movements share the date and type, only the first one's
                ' Value is shown.
                Return itms.Agreement.ListAppendAgreementMovements_Agent1_SpecialPayment.Where(Function(obj) If(obj.TargetDate = TargetDate, False) AndAlso obj.PaymentType = CSStructure.enumAgreementSubProvisionPaymentType.SpecialPayment).Select(Function(obj) obj).FirstOrDefault?.Value
            Case enumColumnTypePayment.Agreement_ListAppendAgreementMovements_Agent1_SpecialPayment_Note
                If itms.Agreement Is Nothing Then
                    Return Nothing
                End If
                ' Same matching as the value column above, so the note and the amount shown come
                ' from the same first movement.
                Return itms.Agreement.ListAppendAgreementMovements_Agent1_SpecialPayment_Note.Where(Function(obj) If(obj.TargetDate = TargetDate, False) AndAlso obj.PaymentType = CSStructure.enumAgreementSubProvisionPaymentType.SpecialPayment).Select(Function(obj) obj).FirstOrDefault?.Note
            Case enumColumnTypePayment.Agreement_ListAppendAgreementMovements_Agent1_SpecialPaymentIncentive
                If itms.Agreement Is Nothing Then
                    Return Nothing
                End If
                ' Incentive movements are matched on SpecialBoniIncentive, not SpecialPayment.
                Return itms.Agreement.ListAppendAgreementMovements_Agent1_SpecialPaymentIncentive.Where(Function(obj) If(obj.TargetDate = TargetDate, False) AndAlso obj.PaymentType = CSStructure.enumAgreementSubProvisionPaymentType.SpecialBoniIncentive).Select(Function(obj) obj).FirstOrDefault?.Value
            ' Note counterpart of the incentive value. It reads its own list but uses the
            ' identical date and SpecialBoniIncentive filter.
            Case enumColumnTypePayment.Agreement_ListAppendAgreementMovements_Agent1_SpecialPaymentIncentive_Note
                If itms.Agreement Is Nothing Then
                    Return Nothing
                End If
                Return itms.Agreement.ListAppendAgreementMovements_Agent1_SpecialPaymentIncentive_Note.Where(Function(obj) If(obj.TargetDate = TargetDate, False) AndAlso obj.PaymentType = CSStructure.enumAgreementSubProvisionPaymentType.SpecialBoniIncentive).Select(Function(obj) obj).FirstOrDefault?.Note


            ' The automatic focus bonus matches PaymentType FocusBoni only. The manual variants
            ' are handled by the next two cases, each reading its own list.
            Case enumColumnTypePayment.Agreement_ListAppendAgreementMovements_Agent1_FocusBoni
                If itms.Agreement Is Nothing Then
                    Return Nothing
                End If
                ' When no movement has that date and type, FirstOrDefault gives Nothing and
                ' ?.Value turns the cell into Nothing, not 0. The movement cases above and below
                ' all behave this way.
                Return itms.Agreement.ListAppendAgreementMovements_Agent1_FocusBoni.Where(Function(obj) If(obj.TargetDate = TargetDate, False) AndAlso obj.PaymentType = CSStructure.enumAgreementSubProvisionPaymentType.FocusBoni).Select(Function(obj) obj).FirstOrDefault?.Value
            Case enumColumnTypePayment.Agreement_ListAppendAgreementMovements_Agent1_FocusBoniManually
                If itms.Agreement Is Nothing Then
                    Return Nothing
                End If
                ' The manual focus bonus is matched on FocusBoni_Manually only. Movements of type
                ' FocusBoni_ManuallyCanceled never appear in this cell.
                Return itms.Agreement.ListAppendAgreementMovements_Agent1_FocusBoniManually.Where(Function(obj) If(obj.TargetDate = TargetDate, False) AndAlso obj.PaymentType = CSStructure.enumAgreementSubProvisionPaymentType.FocusBoni_Manually).Select(Function(obj) obj).FirstOrDefault?.Value
            ' Note for the manual focus bonus. It uses the same FocusBoni_Manually filter as the
            ' value column above.
            Case enumColumnTypePayment.Agreement_ListAppendAgreementMovements_Agent1_FocusBoniManually_Note
                If itms.Agreement Is Nothing Then
                    Return Nothing
                End If
                Return itms.Agreement.ListAppendAgreementMovements_Agent1_FocusBoniManually_Note.Where(Function(obj) If(obj.TargetDate = TargetDate, False) AndAlso obj.PaymentType = CSStructure.enumAgreementSubProvisionPaymentType.FocusBoni_Manually).Select(Function(obj) obj).FirstOrDefault?.Note

            ' Additional advance value and note come from two lists on the agreement. Both match
            ' PaymentType AdditionalAdvance on the exact TargetDate.
            Case enumColumnTypePayment.Agreement_ListAppendAgreementMovements_Agent1_AdditionalAdvance
                If itms.Agreement Is Nothing Then
                    Return Nothing
                End If
                Return itms.Agreement.ListAppendAgreementMovements_Agent1_AdditionalAdvance.Where(Function(obj) If(obj.TargetDate = TargetDate, False) AndAlso obj.PaymentType = CSStructure.enumAgreementSubProvisionPaymentType.AdditionalAdvance).Select(Function(obj) obj).FirstOrDefault?.Value
            Case enumColumnTypePayment.Agreement_ListAppendAgreementMovements_Agent1_AdditionalAdvance_Note
                If itms.Agreement Is Nothing Then
                    Return Nothing
                End If
                Return itms.Agreement.ListAppendAgreementMovements_Agent1_AdditionalAdvance_Note.Where(Function(obj) If(obj.TargetDate = TargetDate, False) AndAlso obj.PaymentType = CSStructure.enumAgreementSubProvisionPaymentType.AdditionalAdvance).Select(Function(obj) obj).FirstOrDefault?.Note


            Case enumColumnTypePayment.Note
                ' Fields from here on belong to the payment row and need no agreement. The two
                ' agreement date columns below use ?. and are Nothing without one.
                Return itms.Note
            Case enumColumnTypePayment.PaymentTypeTitle
                Return itms.PaymentTypeTitle
            ' Match codes of the payment row itself. They need no agreement, so rows without one
            ' still show them.
            Case enumColumnTypePayment.TargetAgent_MatchCode
                Return itms.TargetAgent_MatchCode
            Case enumColumnTypePayment.TeamLeader_MatchCode
                Return itms.TeamLeader_MatchCode
            ' This returns the row's own TargetDate field, not the TargetDate argument passed into
            ' GetValue.
            Case enumColumnTypePayment.TargetDate
                Return itms.TargetDate
            Case enumColumnTypePayment.SourceDate
                Return itms.SourceDate
            ' The stored amount is shown as is. The footer adds the negation for manual focus
            ' bonus rows instead, so such a row's cell and its share of the total have opposite
            ' signs.
            Case enumColumnTypePayment.Value
                Return itms.Value
            Case enumColumnTypePayment.Agreement_CommissionStop_Date
                Return itms.Agreement?.CommissionStop_Date
            Case enumColumnTypePayment.Agreement_CommissionCancellation_Date
                Return itms.Agreement?.CommissionCancellation_Date

            Case Else
                ' An unhandled column type stops in the debugger when one is attached. Otherwise
                ' the cell is Nothing. Add a Case here when adding a column type.
                If Debugger.IsAttached Then Debugger.Break()
                Return Nothing
        End Select
    End Function

    ''' <summary>
    ''' Leaves ColumnType, Title and the five conditional styles at their defaults. With every style
    ''' Nothing, GetValueStyle returns Nothing for each row until one is set.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' The column type is the payment column itself.
    ''' </summary>
    Sub New(ColumnType As enumColumnTypePayment, Title As String, Optional Style As clsRangeFormatBase = Nothing, Optional Style_SameMonth As clsRangeFormatBase = Nothing, Optional Style_Agent1_InActiv As clsRangeFormatBase = Nothing, Optional Style_Agent2_InActiv As clsRangeFormatBase = Nothing, Optional Style_Agent3_InActiv As clsRangeFormatBase = Nothing, Optional Style_IsMultiAgent As clsRangeFormatBase = Nothing)
        ' ColumnType, Title and the general Style go to the base class. The five conditional
        ' styles are kept here, and only GetValueStyle reads them.
        MyBase.New(ColumnType, Title, Style)
        Me.Style_SameMonth = Style_SameMonth
        Me.Style_Agent1_InActiv = Style_Agent1_InActiv
        Me.Style_Agent2_InActiv = Style_Agent2_InActiv
        Me.Style_Agent3_InActiv = Style_Agent3_InActiv
        Me.Style_IsMultiAgent = Style_IsMultiAgent
    End Sub

    ''' <summary>
    ''' Returns the total shown under the column. Only the column types listed get a total. Text
    ''' columns get an empty string, and everything else gets Nothing. A Nothing item list gives
    ''' Nothing.
    ''' </summary>
    Public Overrides Function GetFooterValue(Items As IEnumerable(Of CSStructure.clsAgreementSubProvisionPaymentWithAgreementInfos), TargetDate As Date?) As Object
        ' A Nothing list gives no total at all. An empty list goes on to the Select instead, and
        ' for the summed columns Sum over no rows gives 0.
        If Items Is Nothing Then
            Return Nothing
        End If
        ' Each summing case first drops rows without an agreement, so no footer reads a property
        ' through a Nothing agreement.
        Select Case ColumnType
            ' Agreement amounts are summed once per payment row, not once per agreement. An
            ' agreement carried by three payment rows adds its YearSales three times.
            Case enumColumnTypePayment.Agreement_YearSales
                ' The flag is False unless set on the column. When it is False, the plain total
                ' below is used.
                If Footer_SalesWithOutProviStop Then
                    ' With Footer_SalesWithOutProviStop set, rows whose commission stop falls in
                    ' the same calendar month as the insert date are left out. Both dates are
                    ' moved to the 1st of their month and compared. A stop on the 20th and an
                    ' insert on the 3rd of the same month both become the 1st, so that row is
                    ' dropped. Rows missing either date are kept. Rows without an agreement are
                    ' always dropped.
                    Return Items.Where(Function(obj) If(obj.Agreement IsNot Nothing, If(Not obj.Agreement.CommissionStop_Date.HasValue Or Not obj.Agreement.InsertDate.HasValue, True, If(obj.Agreement.CommissionStop_Date.HasValue AndAlso obj.Agreement.InsertDate.HasValue, obj.Agreement.CommissionStop_Date.Value.Date.AddDays((-obj.Agreement.CommissionStop_Date.Value.Day) + 1) <> obj.Agreement.InsertDate.Value.Date.AddDays((-obj.Agreement.InsertDate.Value.Day) + 1), False)), False)).Select(Function(obj) obj.Agreement.YearSales).Sum
                End If
                ' The plain total also skips rows without an agreement.
                Return Items.Where(Function(obj) obj.Agreement IsNot Nothing).Select(Function(obj) obj.Agreement.YearSales).Sum
            ' FullSales, MonthSales and FullSalesNetto repeat the YearSales pair: the same
            ' commission-stop filter when Footer_SalesWithOutProviStop is set, otherwise the plain
            ' sum over rows that have an agreement.
            Case enumColumnTypePayment.Agreement_FullSales
                If Footer_SalesWithOutProviStop Then
                    ' Another example of the month-start test. An insert on the last day of one
                    ' month and a stop on the 1st of the next give two different month starts, so
                    ' the row stays. A stop in the same month of a different year also stays,
                    ' because the comparison uses the full date including the year.
                    Return Items.Where(Function(obj) If(obj.Agreement IsNot Nothing, If(Not obj.Agreement.CommissionStop_Date.HasValue Or Not obj.Agreement.InsertDate.HasValue, True, If(obj.Agreement.CommissionStop_Date.HasValue AndAlso obj.Agreement.InsertDate.HasValue, obj.Agreement.CommissionStop_Date.Value.Date.AddDays((-obj.Agreement.CommissionStop_Date.Value.Day) + 1) <> obj.Agreement.InsertDate.Value.Date.AddDays((-obj.Agreement.InsertDate.Value.Day) + 1), False)), False)).Select(Function(obj) obj.Agreement.FullSales).Sum
                End If
                Return Items.Where(Function(obj) obj.Agreement IsNot Nothing).Select(Function(obj) obj.Agreement.FullSales).Sum
            Case enumColumnTypePayment.Agreement_MonthSales
                If Footer_SalesWithOutProviStop Then
                    Return Items.Where(Function(obj) If(obj.Agreement IsNot Nothing, If(Not obj.Agreement.CommissionStop_Date.HasValue Or Not obj.Agreement.InsertDate.HasValue, True, If(obj.Agreement.CommissionStop_Date.HasValue AndAlso obj.Agreement.InsertDate.HasValue, obj.Agreement.CommissionStop_Date.Value.Date.AddDays((-obj.Agreement.CommissionStop_Date.Value.Day) + 1) <> obj.Agreement.InsertDate.Value.Date.AddDays((-obj.Agreement.InsertDate.Value.Day) + 1), False)), False)).Select(Function(obj) obj.Agreement.MonthSales).Sum
                End If
                Return Items.Where(Function(obj) obj.Agreement IsNot Nothing).Select(Function(obj) obj.Agreement.MonthSales).Sum
            Case enumColumnTypePayment.Agreement_FullSalesNetto
                If Footer_SalesWithOutProviStop Then
                    Return Items.Where(Function(obj) If(obj.Agreement IsNot Nothing, If(Not obj.Agreement.CommissionStop_Date.HasValue Or Not obj.Agreement.InsertDate.HasValue, True, If(obj.Agreement.CommissionStop_Date.HasValue AndAlso obj.Agreement.InsertDate.HasValue, obj.Agreement.CommissionStop_Date.Value.Date.AddDays((-obj.Agreement.CommissionStop_Date.Value.Day) + 1) <> obj.Agreement.InsertDate.Value.Date.AddDays((-obj.Agreement.InsertDate.Value.Day) + 1), False)), False)).Select(Function(obj) obj.Agreement.FullSalesNetto).Sum
                End If
                Return Items.Where(Function(obj) obj.Agreement IsNot Nothing).Select(Function(obj) obj.Agreement.FullSalesNetto).Sum
            ' These provision and advance totals ignore Footer_SalesWithOutProviStop and
            ' TargetDate. Each row with an agreement adds its value.
            Case enumColumnTypePayment.Agreement_Agent1_Provision_BoniMali_BillingMode_Value
                Return Items.Where(Function(obj) obj.Agreement IsNot Nothing).Select(Function(obj) obj.Agreement.Agent1_Provision_BoniMali_BillingMode_Value).Sum
            Case enumColumnTypePayment.Agreement_Agent1_Advance_BoniMali_BillingMode_Value
                Return Items.Where(Function(obj) obj.Agreement IsNot Nothing).Select(Function(obj) obj.Agreement.Agent1_Advance_BoniMali_BillingMode_Value).Sum
            Case enumColumnTypePayment.Agreement_Agent1_Provision_Value
                Return Items.Where(Function(obj) obj.Agreement IsNot Nothing).Select(Function(obj) obj.Agreement.Agent1_Provision_Value).Sum
            Case enumColumnTypePayment.Agreement_Agent1_Provision_Value_Display
                Return Items.Where(Function(obj) obj.Agreement IsNot Nothing).Select(Function(obj) obj.Agreement.Agent1_Provision_Value_Display).Sum
            Case enumColumnTypePayment.Agreement_Agent1_Provision_Reduction
                Return Items.Where(Function(obj) obj.Agreement IsNot Nothing).Select(Function(obj) obj.Agreement.Agent1_Provision_Reduction_Value).Sum
            ' These three provision reduction columns get an empty-string footer instead of a sum,
            ' the value columns included. The footer cell is then empty text rather than Nothing.
            Case enumColumnTypePayment.Agreement_Agent1_ProvisionReduction_Note
                Return String.Empty
            Case enumColumnTypePayment.Agreement_Agent1_ProvisionReduction_Value
                Return String.Empty
            Case enumColumnTypePayment.Agreement_Agent1_ProvisionReduction_ValueDisplay
                Return String.Empty
            ' The payment note has no total, only an empty string.
            Case enumColumnTypePayment.Note
                Return String.Empty
            Case enumColumnTypePayment.Value
                ' Manual focus bonus rows, and their cancelled form, are subtracted. Rows of 100
                ' and 50 plus a FocusBoni_Manually row of 30 give 100 + 50 - 30 = 120. Rows
                ' without an agreement are left out here, although GetValue shows their Value.
                Return Items.Where(Function(obj) obj.Agreement IsNot Nothing).Select(Function(obj) obj.Value * If(obj.PaymentType = CSStructure.enumAgreementSubProvisionPaymentType.FocusBoni_Manually Or obj.PaymentType = CSStructure.enumAgreementSubProvisionPaymentType.FocusBoni_ManuallyCanceled, -1, 1)).Sum
            ' Agent1_AdvanceMaxFullSalesDisplay is summed over all rows with an agreement. The
            ' footer has no case for its sibling with provision reduction, so that column reaches
            ' Case Else.
            Case enumColumnTypePayment.Agreement_Agent1_AdvanceMaxFullSalesDisplay
                Return Items.Where(Function(obj) obj.Agreement IsNot Nothing).Select(Function(obj) obj.Agreement.Agent1_AdvanceMaxFullSalesDisplay).Sum
            Case enumColumnTypePayment.Agreement_Agent1_MonthSalesNettoMax
                If Footer_SalesWithOutProviStop Then
                    ' Same same-month commission-stop filter as the sales columns above.
                    Return Items.Where(Function(obj) If(obj.Agreement IsNot Nothing, If(Not obj.Agreement.CommissionStop_Date.HasValue Or Not obj.Agreement.InsertDate.HasValue, True, If(obj.Agreement.CommissionStop_Date.HasValue AndAlso obj.Agreement.InsertDate.HasValue, obj.Agreement.CommissionStop_Date.Value.Date.AddDays((-obj.Agreement.CommissionStop_Date.Value.Day) + 1) <> obj.Agreement.InsertDate.Value.Date.AddDays((-obj.Agreement.InsertDate.Value.Day) + 1), False)), False)).Select(Function(obj) obj.Agreement.Agent1_MonthSalesNettoMax).Sum
                End If
                Return Items.Where(Function(obj) obj.Agreement IsNot Nothing).Select(Function(obj) obj.Agreement.Agent1_MonthSalesNettoMax).Sum
            ' Plain sum of Agent1_Advance_Value. Agent1_Advance, a separate column type, has no
            ' total.
            Case enumColumnTypePayment.Agreement_Agent1_Advance_Value
                Return Items.Where(Function(obj) obj.Agreement IsNot Nothing).Select(Function(obj) obj.Agreement.Agent1_Advance_Value).Sum
            ' Only the _Netto incoming positions are summed. The base, percent and date columns of
            ' both groups have no case here and reach Case Else.
            Case enumColumnTypePayment.Agreement_Incoming_RepeatPosition_Netto
                Return Items.Where(Function(obj) obj.Agreement IsNot Nothing).Select(Function(obj) obj.Agreement.Incoming_RepeatPosition_Netto).Sum
            Case enumColumnTypePayment.Agreement_Incoming_SingelPosition_Netto
                Return Items.Where(Function(obj) obj.Agreement IsNot Nothing).Select(Function(obj) obj.Agreement.Incoming_SingelPosition_Netto).Sum
            Case enumColumnTypePayment.Agreement_Agent1_Prov_FlatRateProductionArticle_Display_Value_Display
                ' Uses the start-month rule of GetValue, so the total equals the sum of the
                ' visible cells. Without a TargetDate every cell is 0, and so is the total.
                If TargetDate.HasValue Then
                    ' If(..., True, False) turns the nullable comparisons into a plain Boolean. A
                    ' missing StartDate makes them Nothing, which counts as False, so that row is
                    ' left out, in line with the 0 its cell shows.
                    Return Items.Where(Function(obj) If(obj.Agreement IsNot Nothing AndAlso
                                                    obj.Agreement.StartDate?.Year = TargetDate.Value.Year AndAlso
                                                    obj.Agreement.StartDate?.Month = TargetDate.Value.Month, True, False)).
                Select(Function(obj) obj.Agreement.Agent1_Prov_FlatRateProductionArticle_Display_Value_Display).Sum
                End If
                ' Integer 0, the same value GetValue gives each cell when there is no TargetDate.
                Return 0

            Case enumColumnTypePayment.Agreement_ListAppendAgreementMovements_Agent1_SpecialPayment
                If TargetDate.HasValue Then
                    ' Unlike GetValue, this total does not filter movements by PaymentType. It
                    ' adds every movement on the target date, not only the first one per
                    ' agreement, so it can differ from the sum of the cells.
                    Return Items.Where(Function(subobj) subobj.Agreement IsNot Nothing).SelectMany(Function(i) i.Agreement.ListAppendAgreementMovements_Agent1_SpecialPayment).Where(Function(obj) obj.TargetDate = TargetDate).Select(Function(obj) obj.Value).Sum()
                End If
                ' With no TargetDate the footer is 0. Each cell in GetValue is Nothing in that
                ' case, because the cell filter never matches a missing date.
                Return 0
            Case enumColumnTypePayment.Agreement_ListAppendAgreementMovements_Agent1_SpecialPaymentIncentive
                If TargetDate.HasValue Then
                    ' Same as above: every incentive movement on the target date is added,
                    ' whatever its PaymentType.
                    Return Items.Where(Function(subobj) subobj.Agreement IsNot Nothing).SelectMany(Function(i) i.Agreement.ListAppendAgreementMovements_Agent1_SpecialPaymentIncentive).Where(Function(obj) obj.TargetDate = TargetDate).Select(Function(obj) obj.Value).Sum()
                End If
                Return 0
            ' Note columns of the movement lists get an empty string, like the other text columns.
            ' The same holds for the manual focus bonus, special payment and additional advance
            ' notes below.
            Case enumColumnTypePayment.Agreement_ListAppendAgreementMovements_Agent1_SpecialPaymentIncentive_Note
                Return String.Empty
            Case enumColumnTypePayment.Agreement_ListAppendAgreementMovements_Agent1_FocusBoni
                If TargetDate.HasValue Then
                    ' Every focus bonus movement on the target date is added, whatever its
                    ' PaymentType.
                    Return Items.Where(Function(subobj) subobj.Agreement IsNot Nothing).SelectMany(Function(i) i.Agreement.ListAppendAgreementMovements_Agent1_FocusBoni).Where(Function(obj) obj.TargetDate = TargetDate).Select(Function(obj) obj.Value).Sum()
                End If
                Return 0
            Case enumColumnTypePayment.Agreement_ListAppendAgreementMovements_Agent1_FocusBoniManually
                If TargetDate.HasValue Then
                    ' Every movement in the manual focus bonus list on the target date is added.
                    ' The amounts are not negated, unlike the Value column total.
                    Return Items.Where(Function(subobj) subobj.Agreement IsNot Nothing).SelectMany(Function(i) i.Agreement.ListAppendAgreementMovements_Agent1_FocusBoniManually).Where(Function(obj) obj.TargetDate = TargetDate).Select(Function(obj) obj.Value).Sum()
                End If
                Return 0
            Case enumColumnTypePayment.Agreement_ListAppendAgreementMovements_Agent1_FocusBoniManually_Note
                Return String.Empty
            Case enumColumnTypePayment.Agreement_ListAppendAgreementMovements_Agent1_SpecialPayment_Note
                Return String.Empty
            Case enumColumnTypePayment.Agreement_ListAppendAgreementMovements_Agent1_AdditionalAdvance
                If TargetDate.HasValue Then
                    ' Every additional-advance movement on the target date is added, whatever its
                    ' PaymentType.
                    Return Items.Where(Function(subobj) subobj.Agreement IsNot Nothing).SelectMany(Function(i) i.Agreement.ListAppendAgreementMovements_Agent1_AdditionalAdvance).Where(Function(obj) obj.TargetDate = TargetDate).Select(Function(obj) obj.Value).Sum()
                End If
                Return 0
            Case enumColumnTypePayment.Agreement_ListAppendAgreementMovements_Agent1_AdditionalAdvance_Note
                Return String.Empty
            ' Only the base advance value is summed here. Agent1_Provision_Base_Value and the
            ' other Agent1 provision columns without a case reach Case Else.
            Case enumColumnTypePayment.Agreement_Agent1_Advance_Base_Value
                Return Items.Where(Function(obj) obj.Agreement IsNot Nothing).Select(Function(obj) obj.Agreement.Agent1_Advance_Base_Value).Sum
            ' Column types with no case here include agent titles, dates and most text fields.
            ' With a debugger attached, each footer call for such a column stops here, then
            ' returns Nothing after the Select.
            Case Else
                If Debugger.IsAttached Then Debugger.Break()
        End Select
        ' Reached only by column types with no total, which therefore show no footer value.
        Return Nothing
    End Function

    ''' <summary>
    ''' Builds the data-binding path from the base name. An "Agreement_" prefix becomes a nested
    ''' path, so "Agreement_Main_Nr" turns into "Agreement.Main_Nr". Replace acts on every
    ''' occurrence of the text, not only the prefix.
    ''' </summary>
    Public Overrides Function GetBindingName() As String
        ' The rewrites below act only on the text the base returns. Payment fields without a
        ' prefix pass through unchanged.
        Dim value As String = MyBase.GetBindingName()
        ' This value depends on TargetDate and the agreement's start date, so no single property
        ' path yields it. "." binds to the whole row instead. This check must run before the
        ' prefix rewrite, which would otherwise produce a property path.
        If value.EndsWith("Agreement_Agent1_Prov_FlatRateProductionArticle_Display_Value_Display") Then
            Return "."
        End If
        ' Only one branch runs. "Agreement_Agent1_Title" becomes "Agreement.Agent1_Title", and its
        ' "Agent1_" part is left alone because this branch replaces only "Agreement_".
        ' "TargetAgent_MatchCode" starts with neither prefix and is returned as is, binding to the
        ' row's own property.
        If value.StartsWith("Agreement_") Then
            Return value.Replace("Agreement_", "Agreement.")
        ElseIf value.StartsWith("Agent_") Then
            Return value.Replace("Agent_", "Agent.")
        Else
            Return value
        End If
    End Function

    ''' <summary>
    ''' Only the first style property that is set, in this order, is ever checked. Later ones are
    ''' ignored even when set. The result is Nothing when the chosen condition does not hold.
    ''' </summary>
    Public Overrides Function GetValueStyle(Item As CSStructure.clsAgreementSubProvisionPaymentWithAgreementInfos, TargetDate As Date?) As clsRangeFormatBase
        ' Stays Nothing unless the single tested condition holds. The general Style passed to the
        ' constructor is not returned by this method.
        Dim value As clsRangeFormatBase = Nothing
        ' Style_SameMonth needs a TargetDate. Without one, the chain moves on to the agent styles.
        If Style_SameMonth IsNot Nothing AndAlso TargetDate.HasValue Then
            ' A Nothing item gets no style, and GetValue is not called for it.
            If Item IsNot Nothing Then
                ' DirectCast to Date? requires this column's value to be a Date or Nothing. A text
                ' or number column with this style set throws at this line.
                If JalraTor.Shared.SharedStructure.Calendar.Date.mdlDate.IsSameMonth(TargetDate, DirectCast(GetValue(Item, TargetDate), Date?)) Then
                    ' GetValue runs with the same TargetDate, so the date compared is the one this
                    ' column would show for that month. The style is set only when IsSameMonth
                    ' reports a match.
                    value = Style_SameMonth
                End If
            End If
        ElseIf Style_Agent1_InActiv IsNot Nothing Then
            If Item IsNot Nothing Then
                ' Rows without an agreement or without this agent get no style rather than an
                ' error.
                If Item.Agreement?.Agent1 IsNot Nothing Then
                    ' The style applies only when IsProvisionActive is False. An active Agent1
                    ' leaves value as Nothing.
                    If Not Item.Agreement.Agent1.IsProvisionActive Then
                        value = Style_Agent1_InActiv
                    End If
                End If
            End If
        ElseIf Style_Agent2_InActiv IsNot Nothing Then
            If Item IsNot Nothing Then
                If Item.Agreement?.Agent2 IsNot Nothing Then
                    If Not Item.Agreement.Agent2.IsProvisionActive Then
                        value = Style_Agent2_InActiv
                    End If
                End If
            End If
        ElseIf Style_Agent3_InActiv IsNot Nothing Then
            If Item IsNot Nothing Then
                If Item.Agreement?.Agent3 IsNot Nothing Then
                    If Not Item.Agreement.Agent3.IsProvisionActive Then
                        value = Style_Agent3_InActiv
                    End If
                End If
            End If
        ElseIf Style_IsMultiAgent IsNot Nothing Then
            If Item IsNot Nothing Then
                If Item?.Agreement IsNot Nothing Then
                    ' Marks agreements shared by several agents.
                    If Item.Agreement.IsMultiAgent Then
                        value = Style_IsMultiAgent
                    End If
                End If
            End If
        End If
        ' The result is exactly one of the five conditional styles, or Nothing.
        Return value
    End Function

    ''' <summary>
    ''' Affects only the footers of YearSales, FullSales, MonthSales, FullSalesNetto and
    ''' Agent1_MonthSalesNettoMax. The cell values stay unfiltered.
    ''' </summary>
    Property Footer_SalesWithOutProviStop As Boolean = False
End Class
End Namespace
