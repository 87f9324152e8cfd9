' Computes agent 1's commission figures for one agreement row. Rates for base, customer care,
' billing-mode bonus and schedule deduction are combined into a total rate. The shared Percent
' helper then turns rates into money on the monthly net sales, rounding to cents. The money values
' are reduced by the provision reduction, capped to a month count and scaled by the storno reserve
' settings. IsRepeated, IsUpselling, IsCommissionStop and Agent1's team-leader and sales-manager
' calculation modes zero out or skip parts along the way, and Calculated_StornoReserve_ScalPerc
' and ScalAdvance must be set before the storno reserve properties are read.
Imports System.ComponentModel
Imports CSStructure
Imports JalraTor.Shared.SharedStructure.CSMath.mdlMath
Namespace Excel.Statistic.DORLAZA
Partial Public Class clsAgreementInfoWithAddInfos
    Inherits clsAgreementBillingInfo
    Implements ICloneable
    Implements INotifyPropertyChanged

#Region "Prozent Berechnung"

    ''' <summary>
    ''' Percentages of the yearly net sales; the nullable overload lets optional rates pass straight
    ''' through, and a missing rate yields 0.
    ''' </summary>
    Private Function YearSalesNettoPercent(ByVal value As Decimal) As Decimal
        Return Percent(YearSalesNetto, value)
    End Function

    Private Function YearSalesNettoPercent(ByVal value As Decimal?) As Decimal
        Return Percent(YearSalesNetto, value)
    End Function

    ''' <summary>
    ''' Same on MonthSalesNetto, which most money values here go through, e.g. MonthSalesNetto 2000
    ''' with rate 5 gives 100.00.
    ''' </summary>
    Private Function MonthSalesNettoPercent(ByVal value As Decimal) As Decimal
        Return Percent(MonthSalesNetto, value)
    End Function

    Private Function MonthSalesNettoPercent(ByVal value As Decimal?) As Decimal
        Return Percent(MonthSalesNetto, value)
    End Function

    ''' <summary>
    ''' Returns PercentValue percent of BaseValue rounded to cents with halves away from zero:
    ''' 1234.50 and 7.5 give 12.345 × 7.5 = 92.5875, so 92.59.
    ''' </summary>
    Private Shared Function Percent(ByVal BaseValue As Decimal?, ByVal PercentValue As Decimal?) As Decimal
        If BaseValue.HasValue AndAlso PercentValue.HasValue Then
            ' Divides first, then multiplies, and rounds only the final product.
            Dim result As Decimal = BaseValue.Value / 100D
            result = Math.Round(result * PercentValue.Value, 2, MidpointRounding.AwayFromZero)

            Return result
        Else
            ' Nothing in a function returning Decimal converts to 0, so a missing base or rate
            ' yields 0, not Nothing; HasValue checks on results of this helper therefore always
            ' see a value.
            Return Nothing
        End If
    End Function

#End Region

#Region "Agent 1"

#Region "Provision"

    ''' <summary>
    ''' Customer-care bonus rate for agent 1, using the repeat rate for repeated agreements. Stays 0
    ''' when Agent1 is Nothing, in team-leader or sales-manager calculation mode, or when
    ''' DoCalculateBoni is False; it never returns Nothing.
    ''' </summary>
    Public ReadOnly Property Agent1_Prov_CustomerCare_Display As Decimal?
        Get
            Dim result As Decimal = 0D

            If Me.Agent1 IsNot Nothing Then
                If Me.Agent1.IsTeamLeaderCalculation = False And Me.Agent1.IsSalesManagerCalculation = False Then
                    If DoCalculateBoni Then
                        If IsRepeated = True Then
                            result += Me.Agent1.Prov_CustomerCare_Repeat
                        Else
                            result += Me.Agent1.Prov_CustomerCare
                        End If
                    End If
                End If
            End If

            Return result
        End Get
    End Property

    ''' <summary>
    ''' Flat-rate article rate, forced to 0 for team-leader or sales-manager calculations and for
    ''' repeated agreements.
    ''' </summary>
    Public ReadOnly Property Agent1_Prov_FlatRateArticle_Display As Decimal?
        Get
            ' The null-conditional calls give Nothing when Agent1 is Nothing, and an If on Nothing
            ' counts as False, so a missing Agent1 falls through to the rate at the end unless the
            ' agreement is repeated.
            Dim result As Boolean? = If(Me.Agent1?.IsTeamLeaderCalculation = True, True, If(Me.Agent1?.IsSalesManagerCalculation = True, True, Nothing))

            result = If(IsRepeated = True, True, result)
            If result Then
                Return Decimal.Zero
            End If

            Return Me.Agent1_Prov_FlatRateArticle
        End Get
    End Property

    ''' <summary>
    ''' Same rule as the flat-rate display, applied to the production article rate.
    ''' </summary>
    Public ReadOnly Property Agent1_Prov_ProductionArticle_Display As Decimal?
        Get
            Dim result As Boolean? = If(Me.Agent1?.IsTeamLeaderCalculation = True, True, If(Me.Agent1?.IsSalesManagerCalculation = True, True, Nothing))

            result = If(IsRepeated = True, True, result)
            If result Then
                Return Decimal.Zero
            End If

            Return Me.Agent1_Prov_ProductionArticle
        End Get
    End Property

    ''' <summary>
    ''' Applies the displayed rate to the article value; 0 when either is missing.
    ''' </summary>
    Public ReadOnly Property Agent1_Prov_FlatRateArticle_Display_Value As Decimal?
        Get
            Return Percent(Me.Article_FlatRate_Value, Me.Agent1_Prov_FlatRateArticle_Display)
        End Get
    End Property

    Public ReadOnly Property Agent1_Prov_ProductionArticle_Display_Value As Decimal?
        Get
            Return Percent(Me.Article_Production_Value, Me.Agent1_Prov_ProductionArticle_Display)
        End Get
    End Property

    ''' <summary>
    ''' Bonuses apply only when the agent-key type matches the agreement's kind. Plain agreements
    ''' accept None, Agent1, Agent3 and their team-leader and sales-manager keys; upselling
    ''' agreements accept only the two upsellers' keys. Upselling with a non-upseller key, or the
    ''' reverse, gives False.
    ''' </summary>
    Public ReadOnly Property DoCalculateBoni As Boolean
        Get
            Dim Agent1BoniIdKeys() As enumAgent1IdKeyType = {enumAgent1IdKeyType.None,
                                                             enumAgent1IdKeyType.Agent1,
                                                             enumAgent1IdKeyType.TeamLeader1,
                                                             enumAgent1IdKeyType.TeamLeader2,
                                                             enumAgent1IdKeyType.SalesManager,
                                                             enumAgent1IdKeyType.Agent3,
                                                             enumAgent1IdKeyType.Agent3_TeamLeader1,
                                                             enumAgent1IdKeyType.Agent3_TeamLeader2,
                                                             enumAgent1IdKeyType.Agent3_SalesManager}

            Dim UpsellerBoniIdKeys() As enumAgent1IdKeyType = {enumAgent1IdKeyType.Upseller1,
                                                               enumAgent1IdKeyType.Upseller1_TeamLeader1,
                                                               enumAgent1IdKeyType.Upseller1_TeamLeader2,
                                                               enumAgent1IdKeyType.Upseller1_SalesManager,
                                                               enumAgent1IdKeyType.Upseller2,
                                                               enumAgent1IdKeyType.Upseller2_TeamLeader1,
                                                               enumAgent1IdKeyType.Upseller2_TeamLeader2,
                                                               enumAgent1IdKeyType.Upseller2_SalesManager}

            Return (Me.IsUpselling = False AndAlso Agent1BoniIdKeys.Contains(Me.Agent1_IdKey_Type)) Or (Me.IsUpselling AndAlso UpsellerBoniIdKeys.Contains(Me.Agent1_IdKey_Type))
        End Get
    End Property

    ''' <summary>
    ''' Combined flat-rate and production amount. _IsRepeated is False for repeated agreements and
    ''' Nothing when Agent1 is Nothing; otherwise it is True only outside team-leader and
    ''' sales-manager mode, and only True reaches the calculation.
    ''' </summary>
    Public ReadOnly Property Agent1_Prov_FlatRateProductionArticle_Display_Value_Display As Decimal
        Get
            Dim result As Decimal = 0D
            Dim _IsRepeated As Boolean? = If(Me.IsRepeated = True, False, Not (Me.Agent1?.IsTeamLeaderCalculation OrElse Me.Agent1?.IsSalesManagerCalculation))
            If (_IsRepeated Is Nothing OrElse _IsRepeated = True) Then
                If Me.DoCalculateBoni AndAlso Not _IsRepeated Is Nothing Then
                    ' With a non-zero lower limit only the excess of the two article values
                    ' counts: 80 + 50 = 130 against a limit of 100 gives 30, while 90 against 100
                    ' gives 0. Without a limit the two percentage amounts are added instead.
                    If Me.Agent1_Prov_ProductionFlatRateArticle_LowerLimit.HasValue AndAlso
                        Me.Agent1_Prov_ProductionFlatRateArticle_LowerLimit.Value <> 0D Then
                        Dim Normal As Decimal = Me.Article_FlatRate_Value + Me.Article_Production_Value
                        If Normal > Me.Agent1_Prov_ProductionFlatRateArticle_LowerLimit.Value Then
                            result = Normal - Me.Agent1_Prov_ProductionFlatRateArticle_LowerLimit.Value
                        End If
                    Else
                        If Me.Agent1_Prov_FlatRateArticle_Display_Value.HasValue Then
                            result += Me.Agent1_Prov_FlatRateArticle_Display_Value.Value
                        End If

                        If Me.Agent1_Prov_ProductionArticle_Display_Value.HasValue Then
                            result += Me.Agent1_Prov_ProductionArticle_Display_Value.Value
                        End If
                    End If
                End If
            End If

            Return result
        End Get
    End Property

    ''' <summary>
    ''' Total rate of agent 1: base rate plus bonus/malus plus the negative schedule part. A missing
    ''' or zero base short-circuits to 0, so bonuses never stand alone here.
    ''' </summary>
    Public ReadOnly Property Agent1_Provision As Decimal
        Get
            Dim result As Decimal = 0D
            If Me.Agent1_Prov_Base.HasValue Then
                result = Me.Agent1_Prov_Base.Value
            End If

            If result <> 0D Then
                result += Me.Agent1_Provision_Calc_BoniMali
                result += Me.Agent1_Provision_Calc_ToShedule
            End If

            Return result
        End Get
    End Property

    ''' <summary>
    ''' Picks the one bonus rate matching BillingMode; a mode not listed or a missing rate
    ''' contributes 0.
    ''' </summary>
    Public ReadOnly Property Agent1_Provision_Calc_BoniMali_BillingMode As Decimal
        Get
            Dim result As Decimal = 0D

            Select Case Me.BillingMode
                Case enumBillingMode.HalfYearly
                    If Me.Agent1_Prov_BillingMode_HalfYear.HasValue Then result += Me.Agent1_Prov_BillingMode_HalfYear.Value
                Case enumBillingMode.Monthly
                    If Me.Agent1_Prov_BillingMode_Month.HasValue Then result += Me.Agent1_Prov_BillingMode_Month.Value
                Case enumBillingMode.OneTime
                    If Me.Agent1_Prov_BillingMode_Singel.HasValue Then result += Me.Agent1_Prov_BillingMode_Singel.Value
                Case enumBillingMode.OneTimeInPart
                    If Me.Agent1_Prov_BillingMode_SingelSplit.HasValue Then result += Me.Agent1_Prov_BillingMode_SingelSplit.Value
                Case enumBillingMode.Quarter
                    If Me.Agent1_Prov_BillingMode_Quarter.HasValue Then result += Me.Agent1_Prov_BillingMode_Quarter.Value
                Case enumBillingMode.Yearly
                    If Me.Agent1_Prov_BillingMode_Year.HasValue Then result += Me.Agent1_Prov_BillingMode_Year.Value
            End Select

            Return result
        End Get
    End Property

    ''' <summary>
    ''' Only when an Agent2 key greater than 0 is set is agent 1's schedule rate subtracted, e.g.
    ''' 1.5 becomes -1.5; otherwise 0.
    ''' </summary>
    Public ReadOnly Property Agent1_Provision_Calc_ToShedule As Decimal
        Get
            Dim result As Decimal = 0D
            If Me.Agent2_IdKey.HasValue AndAlso Me.Agent2_IdKey.Value > 0 Then
                If Me.Agent1_Prov_ToShedule.HasValue Then
                    result -= Me.Agent1_Prov_ToShedule.Value
                End If
            End If

            Return result
        End Get
    End Property

    ''' <summary>
    ''' Customer-care display rate plus the billing-mode bonus. The billing-mode part is left out
    ''' for upselling agreements whose licence advance base is exactly 0; a missing base compares as
    ''' Nothing, which does not suppress it.
    ''' </summary>
    Public ReadOnly Property Agent1_Provision_Calc_BoniMali As Decimal
        Get
            Dim result As Decimal = 0D
            Select Case True
                Case Else
                    result += Me.Agent1_Prov_CustomerCare_Display

                    Dim agent1Boni As Boolean = True

                    If Me.IsUpselling AndAlso Me.Agent1_Advance_BaseByLicence = 0D Then
                        agent1Boni = False
                    End If

                    If agent1Boni Then
                        result += Me.Agent1_Provision_Calc_BoniMali_BillingMode

                        result += Me.Agent1_Provision_Calc_BoniMali_BillingMode
                    End If
            End Select

            Return result
        End Get
    End Property

    ''' <summary>
    ''' Advance-side counterpart: billing-mode bonus only, without customer care, under the same
    ''' upselling gate.
    ''' </summary>
    Public ReadOnly Property Agent1_Advance_Calc_BoniMali As Decimal
        Get
            Dim result As Decimal = 0D

            Dim agent1Boni As Boolean = True
            If Me.IsUpselling AndAlso Me.Agent1_Advance_BaseByLicence = 0D Then agent1Boni = False

            If agent1Boni Then
                result += Me.Agent1_Provision_Calc_BoniMali_BillingMode
            End If

            Return result
        End Get
    End Property

    ''' <summary>
    ''' Unlike Agent1_Provision, the bonus and schedule parts are added even when the licence base
    ''' is missing or 0.
    ''' </summary>
    Public ReadOnly Property Agent1_Advance As Decimal
        Get
            Dim result As Decimal = 0D
            If Me.Agent1_Advance_BaseByLicence.HasValue Then
                result = Me.Agent1_Advance_BaseByLicence.Value
            End If

            result += Me.Agent1_Advance_Calc_BoniMali

            result += Me.Agent1_Provision_Calc_ToShedule

            Return result
        End Get
    End Property

    ''' <summary>
    ''' Hands the focus-bonus rate and the agreement's state to Calculate_Prov_FocusBoni;
    ''' Agent1_Provision is evaluated here, so its whole chain runs on each read.
    ''' </summary>
    Public ReadOnly Property Agent1_Boni_Focus_Value As Decimal
        Get
            Return Calculate_Prov_FocusBoni(Me.Agent1_Prov_FocusBoni,
                                            Me.IsRepeated,
                                            Me.BillingMode,
                                            Me.FullSalesNetto,
                                            Me.FocusBoni_Mvp,
                                            Me.MonthSales,
                                            Me.IsCommissionCancellation,
                                            Me.IsCommissionStop,
                                            Me.Agent1_Provision,
                                            Me.IsUpselling,
                                            Me.Agent1_IdKey_Type)
        End Get
    End Property

    ''' <summary>
    ''' Provision rate turned into money on the monthly net sales.
    ''' </summary>
    Public ReadOnly Property Agent1_Provision_Value As Decimal
        Get
            Return Me.MonthSalesNettoPercent(Me.Agent1_Provision)
        End Get
    End Property

    ''' <summary>
    ''' Reduction note shown only in normal agent mode; it is empty when Agent1 is Nothing, because
    ''' the lifted comparison is Nothing and AndAlso then fails.
    ''' </summary>
    Public ReadOnly Property Agent1_ProvisionReduction_Note As String
        Get
            Dim result As String = String.Empty
            If Me.Agent1?.IsTeamLeaderCalculation = False AndAlso Me.Agent1?.IsSalesManagerCalculation = False Then
                result = Me.ProvisionReduction_Note
            End If

            Return result
        End Get
    End Property

    ''' <summary>
    ''' Monthly reduction amount. A Percent type takes that percentage of Agent1_Provision_Value; a
    ''' Sum type spreads the whole sum evenly over RunTime months, e.g. 240 over 24 gives 10. The
    ''' result then goes through CsRound with 2 places.
    ''' </summary>
    Public ReadOnly Property Agent1_ProvisionReduction_Value As Decimal
        Get
            Dim result As Decimal = 0D
            If Me.Agent1?.IsTeamLeaderCalculation = False AndAlso Me.Agent1?.IsSalesManagerCalculation = False Then
                Select Case Me.ProvisionReduction_Type
                    Case enumInputCharacter.Percent
                        result = Me.Percent(Me.Agent1_Provision_Value, Me.ProvisionReduction_Value)
                    Case enumInputCharacter.Sum
                        result = Me.ProvisionReduction_Value / Me.RunTime
                End Select
            End If

            Return CSMath.mdlMath.CsRound(CDbl(result), 2, enumSalesIdentifier.None)
        End Get
    End Property

    ''' <summary>
    ''' Formats the reduction input with two decimals and a % or € suffix, using the current
    ''' culture; other types or modes give an empty string.
    ''' </summary>
    Public ReadOnly Property Agent1_ProvisionReduction_ValueDisplay As String
        Get
            Dim result As String = String.Empty

            If Me.Agent1?.IsTeamLeaderCalculation = False AndAlso Me.Agent1?.IsSalesManagerCalculation = False Then
                Select Case Me.ProvisionReduction_Type
                    Case enumInputCharacter.Percent
                        result = String.Format("{0:F2} %", ProvisionReduction_Value)
                    Case enumInputCharacter.Sum
                        result = String.Format("{0:F2} €", ProvisionReduction_Value)
                End Select
            End If

            Return result
        End Get
    End Property

    ''' <summary>
    ''' Same calculation as Agent1_ProvisionReduction_Value without the CsRound step; this unrounded
    ''' figure feeds Agent1_Provision_Value_Display.
    ''' </summary>
    Public ReadOnly Property Agent1_Provision_Reduction_Value As Decimal
        Get
            Dim result As Decimal = 0D
            If Me.Agent1?.IsTeamLeaderCalculation = False AndAlso Me.Agent1?.IsSalesManagerCalculation = False Then
                Select Case Me.ProvisionReduction_Type
                    Case enumInputCharacter.Percent
                        result = Me.Percent(Me.Agent1_Provision_Value, Me.ProvisionReduction_Value)
                    Case enumInputCharacter.Sum
                        result = Me.ProvisionReduction_Value / Me.RunTime
                End Select
            End If

            Return result
        End Get
    End Property

    ''' <summary>
    ''' Net monthly provision after reduction. When the provision is 0 the reduction is skipped, so
    ''' a zero provision is shown as 0 rather than as a bare negative reduction.
    ''' </summary>
    Public ReadOnly Property Agent1_Provision_Value_Display As Decimal
        Get
            Dim result As Decimal = 0D
            If Me.Agent1_Provision_Value = 0D Then

                result = Me.Agent1_Provision_Value
            Else
                result = Me.Agent1_Provision_Value - Me.Agent1_Provision_Reduction_Value
            End If

            Return result
        End Get
    End Property

    Public ReadOnly Property Agent1_Provision_Base_Value As Decimal
        Get
            Return Me.MonthSalesNettoPercent(Me.Agent1_Prov_Base)
        End Get
    End Property

#Region "BoniMali"

    Public ReadOnly Property Agent1_Provision_BoniMali_CustomerCare_Display_Value As Decimal
        Get
            Return Me.MonthSalesNettoPercent(Me.Agent1_Prov_CustomerCare_Display)
        End Get
    End Property

    Public ReadOnly Property Agent1_Provision_BoniMali_CustomerCare_Repeat_Value As Decimal
        Get
            Return Me.MonthSalesNettoPercent(Me.Agent1_Prov_CustomerCare_Repeat)
        End Get
    End Property

    Public ReadOnly Property Agent1_Provision_BoniMali_CustomerCare_Value As Decimal
        Get
            Return Me.MonthSalesNettoPercent(Me.Agent1_Prov_CustomerCare)
        End Get
    End Property

    Public ReadOnly Property Agent1_Provision_BoniMali_NewAgreement_Value As Decimal
        Get
            Return Me.MonthSalesNettoPercent(Me.Agent1_Prov_NewAgreement)
        End Get
    End Property

    Public ReadOnly Property Agent1_Provision_BoniMali_RepeatAgreement_Value As Decimal
        Get
            Return Me.MonthSalesNettoPercent(Me.Agent1_Prov_RepeatAgreement)
        End Get
    End Property

#End Region

#Region "ToShedule"

    ''' <summary>
    ''' Both advance values return 0 (Nothing as Decimal) while commission is stopped.
    ''' </summary>
    Public ReadOnly Property Agent1_Advance_BoniMali_BillingMode_Value As Decimal
        Get
            If Me.IsCommissionStop = False Then Return Me.Agent1_Provision_BoniMali_BillingMode_Value
            Return Nothing
        End Get
    End Property

    Public ReadOnly Property Agent1_Advance_ToShedule_Value As Decimal
        Get
            If Me.IsCommissionStop = False Then Return Me.Agent1_Provision_ToShedule_Value
            Return Nothing
        End Get
    End Property

    Public ReadOnly Property Agent1_Provision_BoniMali_BillingMode_Value As Decimal
        Get
            Return Me.MonthSalesNettoPercent(Me.Agent1_Provision_Calc_BoniMali_BillingMode)
        End Get
    End Property

    'ToShedule
    Public ReadOnly Property Agent1_Provision_ToShedule_Value As Decimal
        Get
            Return Me.MonthSalesNettoPercent(Me.Agent1_Provision_Calc_ToShedule)
        End Get
    End Property

#End Region

    'Advance
    Public ReadOnly Property Agent1_Advance_Value As Decimal
        Get
            ' Advance rate as money on the monthly net sales, 0 while commission is stopped.
            If Me.IsCommissionStop = False Then Return Me.MonthSalesNettoPercent(Me.Agent1_Advance)
            Return Nothing
        End Get
    End Property

    ''' <summary>
    ''' Optional cap on the number of advance months.
    ''' </summary>
    Public Property Agent1_AdvanceMaxMonth As Integer?

    ''' <summary>
    ''' Month count for advance totals. The cap is used only when it is above 0 and below RunTime:
    ''' cap 6 with RunTime 24 gives 6, while a cap of 30, 0 or Nothing gives 24.
    ''' </summary>
    Public ReadOnly Property Agent1_AdvanceCalMonthFull As Integer?
        Get
            If Me.Agent1_AdvanceMaxMonth.HasValue AndAlso
                Me.Agent1_AdvanceMaxMonth.Value > 0 AndAlso
                Me.Agent1_AdvanceMaxMonth.Value < Me.RunTime Then
                Return Me.Agent1_AdvanceMaxMonth

            End If

            Return Me.RunTime
        End Get
    End Property

    ''' <summary>
    ''' Advance over the capped months, e.g. 50 per month × 6 = 300.
    ''' </summary>
    Public ReadOnly Property Agent1_AdvanceMaxFullSales As Decimal
        Get
            Return Me.Agent1_Advance_Value * Me.Agent1_AdvanceCalMonthFull.Value
        End Get
    End Property

    ''' <summary>
    ''' Reads Agent1 without a null check, so Agent1 must be set. Team-leader and sales-manager
    ''' modes get 0. Otherwise a Percent type takes that share of the capped total, and a Sum type
    ''' is taken whole rather than divided by RunTime as in the monthly reduction.
    ''' </summary>
    Public ReadOnly Property Agent1_AdvanceMaxFullSales_Reduction As Decimal
        Get
            Dim result As Decimal = 0D
            Select Case True
                Case Me.Agent1.IsTeamLeaderCalculation,
                     Me.Agent1.IsSalesManagerCalculation

                Case Else
                    Select Case Me.ProvisionReduction_Type
                        Case enumInputCharacter.Percent
                            result = Me.Percent(Me.Agent1_AdvanceMaxFullSales, Me.ProvisionReduction_Value)
                        Case enumInputCharacter.Sum
                            result = Me.ProvisionReduction_Value
                    End Select
            End Select

            Return result
        End Get
    End Property

    ''' <summary>
    ''' Subtracts only when both the total and the reduction are non-zero: 300 with 10 % gives 300 -
    ''' 30 = 270.
    ''' </summary>
    Public ReadOnly Property Agent1_AdvanceMaxFullSales_WithProvisionReduction As Decimal
        Get
            Dim result As Decimal = Me.Agent1_AdvanceMaxFullSales

            If Me.Agent1_AdvanceMaxFullSales_Reduction <> 0D AndAlso result <> 0D Then
                result -= Me.Agent1_AdvanceMaxFullSales_Reduction
            End If

            Return result
        End Get
    End Property

    ''' <summary>
    ''' Both display variants give 0 for repeated agreements and while commission is stopped.
    ''' </summary>
    Public ReadOnly Property Agent1_AdvanceMaxFullSalesDisplay As Decimal
        Get
            If Me.IsRepeated = False Then
                If Me.IsCommissionStop = False Then
                    Return Me.Agent1_AdvanceMaxFullSales
                Else
                    Return Nothing
                End If
            Else
                Return Nothing
            End If
        End Get
    End Property

    Public ReadOnly Property Agent1_AdvanceMaxFullSales_WithProvisionReductionDisplay As Decimal
        Get
            If Me.IsRepeated = False Then
                If Me.IsCommissionStop = False Then
                    Return Me.Agent1_AdvanceMaxFullSales_WithProvisionReduction
                Else
                    Return Nothing
                End If
            Else
                Return Nothing
            End If
        End Get
    End Property

    ''' <summary>
    ''' Monthly net sales over the same capped month count as Agent1_AdvanceCalMonthFull, e.g. 250 ×
    ''' 6 = 1500.
    ''' </summary>
    Public ReadOnly Property Agent1_MonthSalesNettoMax As Decimal
        Get
            If Me.Agent1_AdvanceMaxMonth.HasValue AndAlso
                Me.Agent1_AdvanceMaxMonth.Value > 0 AndAlso
                Me.Agent1_AdvanceMaxMonth.Value < Me.RunTime Then
                Return Me.MonthSalesNetto * Me.Agent1_AdvanceMaxMonth.Value
            Else
                Return Me.MonthSalesNetto * Me.RunTime
            End If
        End Get
    End Property

#Region "Berechnungen"

    ''' <summary>
    ''' Sums the Value of every additional-advance movement; a Nothing or empty list gives 0.
    ''' </summary>
    Private ReadOnly Property Calculate_ListAppendAgreementMovements_Agent1_AdditionalAdvance() As Decimal
        Get
            Dim result As Decimal = 0D
            If Me.ListAppendAgreementMovements_Agent1_AdditionalAdvance IsNot Nothing AndAlso Me.ListAppendAgreementMovements_Agent1_AdditionalAdvance.Any = True Then
                result = Me.ListAppendAgreementMovements_Agent1_AdditionalAdvance.Sum(Function(i) i.Value)
            End If

            Return result
        End Get
    End Property

    ''' <summary>
    ''' Displayed reduced advance plus additional advances, so repeated or stopped agreements
    ''' contribute only the movements.
    ''' </summary>
    Public ReadOnly Property Calculate_SumAdvanceMaxAdditional As Decimal
        Get
            Return Me.Agent1_AdvanceMaxFullSales_WithProvisionReductionDisplay + Calculate_ListAppendAgreementMovements_Agent1_AdditionalAdvance
        End Get
    End Property

    ''' <summary>
    ''' Calculated_StornoReserve_ScalAdvance defaults to 0, and Decimal division by 0 throws, so it
    ''' must be set before this or any dependent property is read.
    ''' </summary>
    Public ReadOnly Property Calculate_SumAdvanceMaxAdditional_Limit As Decimal
        Get
            Return Calculate_SumAdvanceMaxAdditional / Calculated_StornoReserve_ScalAdvance
        End Get
    End Property

    ''' <summary>
    ''' Reserve share of the scaled sum: 1200 / 2 = 600 with ScalPerc 0.1 gives 60. A ScalPerc of 0,
    ''' below 0 or exactly 1 yields 0, so the result is never Nothing.
    ''' </summary>
    Public ReadOnly Property Calculate_SumAdvanceMaxAdditional_StornoReserve As Decimal?
        Get
            Dim result As Decimal? = Nothing
            If Me.Calculated_StornoReserve_ScalPerc > 0D AndAlso Me.Calculated_StornoReserve_ScalPerc <> 1D Then
                result = Me.Calculate_SumAdvanceMaxAdditional_Limit * Me.Calculated_StornoReserve_ScalPerc
            Else
                result = 0D
            End If

            Return result
        End Get
    End Property

    ''' <summary>
    ''' Scaled sum minus reserve, e.g. 600 - 60 = 540.
    ''' </summary>
    Public ReadOnly Property Calculate_SumAdvanceMaxAdditional_AfterStornoReserve As Decimal
        Get
            Dim result As Decimal = Me.Calculate_SumAdvanceMaxAdditional_Limit
            If Me.Calculate_SumAdvanceMaxAdditional_StornoReserve.HasValue Then
                result -= Me.Calculate_SumAdvanceMaxAdditional_StornoReserve.Value
            End If

            Return result
        End Get
    End Property

    ''' <summary>
    ''' Reserve fraction and divisor for the storno reserve; the caller must set both before the
    ''' calculated properties are read.
    ''' </summary>
    Public Property Calculated_StornoReserve_ScalPerc As Decimal
    Public Property Calculated_StornoReserve_ScalAdvance As Decimal

    ''' <summary>
    ''' Same scaling for the displayed advance alone. Here only ScalPerc above 0 is checked, so a
    ''' ScalPerc of 1 gives a reserve equal to the scaled amount.
    ''' </summary>
    Public ReadOnly Property Calculated_Agent1_AdvanceMaxFullSalesDisplay_StornoReserve As Decimal?
        Get
            Dim result As Decimal? = Nothing

            If Me.Calculated_StornoReserve_ScalPerc > 0D Then
                result = (Me.Agent1_AdvanceMaxFullSales_WithProvisionReductionDisplay / Me.Calculated_StornoReserve_ScalAdvance) * Me.Calculated_StornoReserve_ScalPerc
            Else
                result = 0D
            End If

            Return result
        End Get
    End Property

    ''' <summary>
    ''' Always has a value, because the reserve above is never Nothing; with ScalPerc 1 the result
    ''' is 0.
    ''' </summary>
    Public ReadOnly Property Calculated_Agent1_AdvanceMaxFullSalesDisplay_AfterStornoReserve As Decimal?
        Get
            Dim result As Decimal? = Nothing

            If Me.Calculated_Agent1_AdvanceMaxFullSalesDisplay_StornoReserve.HasValue Then
                result = (Me.Agent1_AdvanceMaxFullSales_WithProvisionReductionDisplay / Me.Calculated_StornoReserve_ScalAdvance) - Me.Calculated_Agent1_AdvanceMaxFullSalesDisplay_StornoReserve.Value
            End If

            Return result
        End Get
    End Property

#End Region

#End Region

#End Region

End Class
End Namespace
