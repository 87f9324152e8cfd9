' Supplies the cell and footer values of one spreadsheet column for rows of type
' clsBrockenAdvance, as a subclass of the generic clsColumnInfo base keyed by
' enumColumnTypeBrockenAdvance. GetValue turns one row into a cell value for the current
' ColumnType, mostly by copying a property of the row's Agreement or of the row itself, and
' GetFooterValue aggregates the column over all rows but totals only a handful of numeric columns.
' IsBoolean, TrueValue and FalseValue describe the flag columns and their labels, and IsMethode
' marks the six columns read from payment movement lists. GetBindingName rewrites the base binding
' name into a dotted path for nested members. The class declares no fields, so every member
' depends only on ColumnType, what the base holds and its own arguments.
Imports JalraTor.Shared.SharedStructure.Excel.Statistic.Base
Imports CSStructure

Namespace Excel.Statistic.DORLAZA

    ''' <summary>
    ''' Each override below branches only on ColumnType. ColumnType, Title and an optional style are
    ''' handed to the base constructor.
    ''' </summary>
    Public Class clsColumnInfoBrockenAdvance
        Inherits clsColumnInfo(Of enumColumnTypeBrockenAdvance, clsBrockenAdvance)
        ''' <summary>
        ''' True for exactly the six columns whose value, date or note comes from the
        ''' ListAppendPaymentMovements_PayedAdvanceStorno or
        ''' ListAppendPaymentMovements_PayedAdvanceStornoHoldBack lists. These are the same columns
        ''' that GetValue resolves with a LINQ query instead of a plain property read. Every other
        ''' column type returns False.
        ''' </summary>
        Public Overrides ReadOnly Property IsMethode As Boolean
            Get
                Select Case ColumnType
                    Case enumColumnTypeBrockenAdvance.ListAppendPaymentMovements_PayedAdvanceStorno,
                         enumColumnTypeBrockenAdvance.ListAppendPaymentMovements_PayedAdvanceStorno_Date,
                         enumColumnTypeBrockenAdvance.ListAppendPaymentMovements_PayedAdvanceStorno_Note,
                         enumColumnTypeBrockenAdvance.ListAppendPaymentMovements_PayedAdvanceStornoHoldBack,
                         enumColumnTypeBrockenAdvance.ListAppendPaymentMovements_PayedAdvanceStornoHoldBack_Date,
                         enumColumnTypeBrockenAdvance.ListAppendPaymentMovements_PayedAdvanceStornoHoldBack_Note
                        Return True
                    Case Else
                        Return False
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Flag columns are the four Agreement_Is types listed here. GetValue already turns them
        ''' into text, Ja or Nein for three of them and Verlängert or Neu for Agreement_IsRepeated.
        ''' Agreement_IsUpselling and AgreementIsRepeat are not in the list, so they are not
        ''' reported as boolean, even though GetValue also renders AgreementIsRepeat as Verlängert
        ''' or Neu.
        ''' </summary>
        Public Overrides ReadOnly Property IsBoolean As Boolean
            Get
                Return {enumColumnTypeBrockenAdvance.Agreement_IsStorno,
                        enumColumnTypeBrockenAdvance.Agreement_IsRepeated,
                        enumColumnTypeBrockenAdvance.Agreement_IsCommissionStop,
                        enumColumnTypeBrockenAdvance.Agreement_IsCommissionCancellation}.
                            Contains(ColumnType)
            End Get
        End Property

        Public Overrides ReadOnly Property TrueValue As String
            Get

                ' Only Agreement_IsRepeated gets its own label, and it matches the text GetValue
                ' returns for that column. The other flag columns fall back to the base label.
                If ColumnType = enumColumnTypeBrockenAdvance.Agreement_IsRepeated Then Return "Verlängert"
                Return MyBase.TrueValue
            End Get
        End Property
        Public Overrides ReadOnly Property FalseValue As String
            Get

                ' Paired with TrueValue. Keep both in step with the Verlängert and Neu strings in
                ' GetValue, or the labels and the cell text disagree.
                If ColumnType = enumColumnTypeBrockenAdvance.Agreement_IsRepeated Then Return "Neu"
                Return MyBase.FalseValue
            End Get
        End Property
        ''' <summary>
        ''' Returns the cell value of one row for this column, or Nothing when the row is Nothing.
        ''' TargetDate is not read here. Most cases copy one property unchanged. Flag columns become
        ''' words, week columns become strings, and payment movement columns take the first entry of
        ''' the matching payment type.
        ''' </summary>
        Public Overrides Function GetValue(itms As clsBrockenAdvance, TargetDate As Date?) As Object
            If itms IsNot Nothing Then
                ' This nested single-line If returns Nothing only when the row has no Agreement
                ' and the column is in this list. Every case below that reads itms.Agreement
                ' without its own null check must be listed here, or it would dereference Nothing.
                ' Columns not listed, such as the row's own values and the payment movements, are
                ' still evaluated without an Agreement. Agreement_CommissionStop_Note and
                ' Agreement_CommissionCancellation_Note are absent: their cases test Agreement
                ' themselves and yield String.Empty instead of Nothing.
                If itms.Agreement Is Nothing Then If {enumColumnTypeBrockenAdvance.Agreement_Segment_Title,
                                          enumColumnTypeBrockenAdvance.Agreement_SegmentPartner_Title,
                                          enumColumnTypeBrockenAdvance.Agreement_InfoText,
                                          enumColumnTypeBrockenAdvance.Agreement_Main_Nr,
                                          enumColumnTypeBrockenAdvance.Agreement_Main_Title,
                                          enumColumnTypeBrockenAdvance.Agreement_AgreementAdditionalName,
                                          enumColumnTypeBrockenAdvance.Agreement_IsCommissionStop,
                                          enumColumnTypeBrockenAdvance.Agreement_IsCommissionCancellation,
                                          enumColumnTypeBrockenAdvance.Agreement_Branche_Title,
                                          enumColumnTypeBrockenAdvance.Agreement_MBA,
                                          enumColumnTypeBrockenAdvance.Agreement_ProvisionReduction_Note,
                                          enumColumnTypeBrockenAdvance.Agreement_ProvisionReduction_Type,
                                          enumColumnTypeBrockenAdvance.Agreement_ProvisionReduction_Value,
                                          enumColumnTypeBrockenAdvance.Agreement_IsRepeated,
                                          enumColumnTypeBrockenAdvance.Agreement_InsertDateWK,
                                          enumColumnTypeBrockenAdvance.Agreement_InsertDate,
                                          enumColumnTypeBrockenAdvance.Agreement_StartDateWK,
                                          enumColumnTypeBrockenAdvance.Agreement_StartDate,
                                          enumColumnTypeBrockenAdvance.Agreement_EndDate,
                                          enumColumnTypeBrockenAdvance.Agreement_RunTime,
                                          enumColumnTypeBrockenAdvance.Agreement_YearSales,
                                          enumColumnTypeBrockenAdvance.Agreement_FullSales,
                                          enumColumnTypeBrockenAdvance.Agreement_MonthSales,
                                          enumColumnTypeBrockenAdvance.Agreement_FullSalesNetto,
                                          enumColumnTypeBrockenAdvance.Agreement_Object_Payout,
                                          enumColumnTypeBrockenAdvance.Agreement_PaymentTypeTitle,
                                          enumColumnTypeBrockenAdvance.Agreement_Agent1_Provision_Base_Value,
                                          enumColumnTypeBrockenAdvance.Agreement_Agent1_Provision_BoniMali_NewAgreement_Value,
                                          enumColumnTypeBrockenAdvance.Agreement_Agent1_Provision_BoniMali_RepeatAgreement_Value,
                                          enumColumnTypeBrockenAdvance.Agreement_Agent1_Provision_BoniMali_CustomerCare_Value,
                                          enumColumnTypeBrockenAdvance.Agreement_Agent1_Provision_BoniMali_CustomerCare_Repeat_Value,
                                          enumColumnTypeBrockenAdvance.Agreement_Agent1_Provision_BoniMali_CustomerCare_Display_Value,
                                          enumColumnTypeBrockenAdvance.Agreement_Agent1_Provision_ToShedule_Value,
                                          enumColumnTypeBrockenAdvance.Agreement_Agent1_Advance_ToShedule_Value,
                                          enumColumnTypeBrockenAdvance.Agreement_Agent1_Provision_BoniMali_BillingMode_Value,
                                          enumColumnTypeBrockenAdvance.Agreement_Agent1_Advance_BoniMali_BillingMode_Value,
                                          enumColumnTypeBrockenAdvance.Agreement_Agent1_Provision_Value,
                                          enumColumnTypeBrockenAdvance.Agreement_Agent1_Provision_Reduction,
                                          enumColumnTypeBrockenAdvance.Agreement_Agent1_Provision_Value_Display,
                                          enumColumnTypeBrockenAdvance.Agreement_Incoming_RepeatPosition,
                                          enumColumnTypeBrockenAdvance.Agreement_Incoming_RepeatPosition_Netto,
                                          enumColumnTypeBrockenAdvance.Agreement_Incoming_RepeatPosition_Date,
                                          enumColumnTypeBrockenAdvance.Agreement_Incoming_SingelPosition,
                                          enumColumnTypeBrockenAdvance.Agreement_Incoming_SingelPosition_Netto,
                                          enumColumnTypeBrockenAdvance.Agreement_Incoming_SingelPosition_Date,
                                          enumColumnTypeBrockenAdvance.Agreement_BillingModeTitle,
                                          enumColumnTypeBrockenAdvance.Agreement_PayTypeTitle,
                                          enumColumnTypeBrockenAdvance.Agreement_Reduction,
                                          enumColumnTypeBrockenAdvance.Agreement_Art_ValueSum,
                                          enumColumnTypeBrockenAdvance.Agreement_Agent1_Title,
                                          enumColumnTypeBrockenAdvance.Agreement_Agent1_AgentTypeTitle,
                                          enumColumnTypeBrockenAdvance.Agreement_Agent3_Title,
                                          enumColumnTypeBrockenAdvance.Agreement_Agent3_AgentTypeTitle,
                                          enumColumnTypeBrockenAdvance.Agreement_Agent1_Teamleiter_Title,
                                          enumColumnTypeBrockenAdvance.Agreement_Agent3_Teamleiter_Title,
                                          enumColumnTypeBrockenAdvance.Agreement_Agent2_Title,
                                          enumColumnTypeBrockenAdvance.Agreement_Agent2_AgentTypeTitle,
                                          enumColumnTypeBrockenAdvance.Agreement_CancelDate,
                                          enumColumnTypeBrockenAdvance.Agreement_CancelDeadline,
                                          enumColumnTypeBrockenAdvance.Agreement_CancelDeadlineDate,
                                          enumColumnTypeBrockenAdvance.Agreement_Object_Title,
                                          enumColumnTypeBrockenAdvance.Agreement_Object_Nr,
                                          enumColumnTypeBrockenAdvance.Agreement_StornoDate,
                                          enumColumnTypeBrockenAdvance.Agreement_IsStorno,
                                          enumColumnTypeBrockenAdvance.Agreement_Nr,
                                          enumColumnTypeBrockenAdvance.Agreement_IsUpselling,
                                          enumColumnTypeBrockenAdvance.Agreement_AgreementType,
                                          enumColumnTypeBrockenAdvance.Agreement_StornoInfo}.
                                            Contains(ColumnType) Then Return Nothing
                ' The same early return applies to TargetAgent_Title. Its case also uses ?., so a
                ' missing TargetAgent yields Nothing by either path.
                If itms.TargetAgent Is Nothing Then
                    If {enumColumnTypeBrockenAdvance.TargetAgent_Title}.
                        Contains(ColumnType) Then Return Nothing
                End If
                ' Each case returns directly, so the order of the cases does not change the
                ' result.
                Select Case ColumnType
                    Case enumColumnTypeBrockenAdvance.Agreement_Segment_Title
                        Return itms.Agreement.Segment_Title
                    Case enumColumnTypeBrockenAdvance.Agreement_SegmentPartner_Title
                        Return itms.Agreement.SegmentPartner_Title
                    Case enumColumnTypeBrockenAdvance.Agreement_InfoText
                        Return itms.Agreement.InfoText
                    Case enumColumnTypeBrockenAdvance.Agreement_Main_Nr
                        Return itms.Agreement.Main_Nr
                    Case enumColumnTypeBrockenAdvance.Agreement_Main_Title
                        Return itms.Agreement.Main_Title
                    Case enumColumnTypeBrockenAdvance.Agreement_AgreementAdditionalName
                        Return itms.Agreement.AgreementAdditionalName
                    ' Flag columns return the words Ja or Nein rather than a Boolean, so the sheet
                    ' receives text.
                    Case enumColumnTypeBrockenAdvance.Agreement_IsCommissionStop
                        Return If(itms.Agreement.IsCommissionStop, "Ja", "Nein")
                    Case enumColumnTypeBrockenAdvance.Agreement_IsCommissionCancellation
                        Return If(itms.Agreement.IsCommissionCancellation, "Ja", "Nein")
                    Case enumColumnTypeBrockenAdvance.Agreement_Branche_Title
                        Return itms.Agreement.Branche_Title
                    Case enumColumnTypeBrockenAdvance.Agreement_MBA
                        Return itms.Agreement.MBA
                    Case enumColumnTypeBrockenAdvance.Agreement_ProvisionReduction_Note
                        Return itms.Agreement.ProvisionReduction_Note
                    Case enumColumnTypeBrockenAdvance.Agreement_ProvisionReduction_Type
                        Return itms.Agreement.ProvisionReduction_Type
                    Case enumColumnTypeBrockenAdvance.Agreement_ProvisionReduction_Value
                        Return itms.Agreement.ProvisionReduction_Value
                    ' This uses the same Verlängert and Neu wording that TrueValue and FalseValue
                    ' return for this column.
                    Case enumColumnTypeBrockenAdvance.Agreement_IsRepeated
                        Return If(itms.Agreement.IsRepeated, "Verlängert", "Neu")
                    Case enumColumnTypeBrockenAdvance.Agreement_InsertDateWK
                        ' A week value is turned into its ToString text. A missing week becomes
                        ' String.Empty rather than Nothing, and Agreement_StartDateWK below
                        ' follows the same rule.
                        Return If(itms.Agreement.InsertDateWK IsNot Nothing, itms.Agreement.InsertDateWK.ToString, String.Empty)
                    Case enumColumnTypeBrockenAdvance.Agreement_InsertDate
                        Return itms.Agreement.InsertDate
                    Case enumColumnTypeBrockenAdvance.Agreement_StartDateWK
                        Return If(itms.Agreement.StartDateWK IsNot Nothing, itms.Agreement.StartDateWK.ToString, String.Empty)
                    Case enumColumnTypeBrockenAdvance.Agreement_StartDate
                        Return itms.Agreement.StartDate
                    Case enumColumnTypeBrockenAdvance.Agreement_EndDate
                        Return itms.Agreement.EndDate
                    Case enumColumnTypeBrockenAdvance.Agreement_RunTime
                        Return itms.Agreement.RunTime
                    Case enumColumnTypeBrockenAdvance.Agreement_YearSales
                        Return itms.Agreement.YearSales
                    Case enumColumnTypeBrockenAdvance.Agreement_FullSales
                        Return itms.Agreement.FullSales
                    Case enumColumnTypeBrockenAdvance.Agreement_MonthSales
                        Return itms.Agreement.MonthSales
                    Case enumColumnTypeBrockenAdvance.Agreement_FullSalesNetto
                        Return itms.Agreement.FullSalesNetto
                    Case enumColumnTypeBrockenAdvance.Agreement_Object_Payout
                        Return itms.Agreement.Object_Payout
                    Case enumColumnTypeBrockenAdvance.Agreement_PaymentTypeTitle
                        Return itms.Agreement.PaymentTypeTitle
                    Case enumColumnTypeBrockenAdvance.Agreement_Agent1_Provision_Base_Value
                        Return itms.Agreement.Agent1_Provision_Base_Value
                    Case enumColumnTypeBrockenAdvance.Agreement_Agent1_Provision_BoniMali_NewAgreement_Value
                        Return itms.Agreement.Agent1_Provision_BoniMali_NewAgreement_Value
                    Case enumColumnTypeBrockenAdvance.Agreement_Agent1_Provision_BoniMali_RepeatAgreement_Value
                        Return itms.Agreement.Agent1_Provision_BoniMali_RepeatAgreement_Value
                    Case enumColumnTypeBrockenAdvance.Agreement_Agent1_Provision_BoniMali_CustomerCare_Value
                        Return itms.Agreement.Agent1_Provision_BoniMali_CustomerCare_Value
                    Case enumColumnTypeBrockenAdvance.Agreement_Agent1_Provision_BoniMali_CustomerCare_Repeat_Value
                        Return itms.Agreement.Agent1_Provision_BoniMali_CustomerCare_Repeat_Value
                    Case enumColumnTypeBrockenAdvance.Agreement_Agent1_Provision_BoniMali_CustomerCare_Display_Value
                        Return itms.Agreement.Agent1_Provision_BoniMali_CustomerCare_Display_Value
                    Case enumColumnTypeBrockenAdvance.Agreement_Agent1_Provision_ToShedule_Value
                        Return itms.Agreement.Agent1_Provision_ToShedule_Value
                    Case enumColumnTypeBrockenAdvance.Agreement_Agent1_Advance_ToShedule_Value
                        Return itms.Agreement.Agent1_Advance_ToShedule_Value
                    Case enumColumnTypeBrockenAdvance.Agreement_Agent1_Provision_BoniMali_BillingMode_Value
                        Return itms.Agreement.Agent1_Provision_BoniMali_BillingMode_Value
                    Case enumColumnTypeBrockenAdvance.Agreement_Agent1_Advance_BoniMali_BillingMode_Value
                        Return itms.Agreement.Agent1_Advance_BoniMali_BillingMode_Value
                    Case enumColumnTypeBrockenAdvance.Agreement_Agent1_Provision_Value
                        Return itms.Agreement.Agent1_Provision_Value
                    ' The column name and the property name differ here: this column reads
                    ' Agent1_Provision_Reduction_Value. GetFooterValue sums the same property for
                    ' this column.
                    Case enumColumnTypeBrockenAdvance.Agreement_Agent1_Provision_Reduction
                        Return itms.Agreement.Agent1_Provision_Reduction_Value
                    Case enumColumnTypeBrockenAdvance.Agreement_Agent1_Provision_Value_Display
                        Return itms.Agreement.Agent1_Provision_Value_Display
                    Case enumColumnTypeBrockenAdvance.Agreement_Incoming_RepeatPosition
                        Return itms.Agreement.Incoming_RepeatPosition
                    Case enumColumnTypeBrockenAdvance.Agreement_Incoming_RepeatPosition_Netto
                        Return itms.Agreement.Incoming_RepeatPosition_Netto
                    Case enumColumnTypeBrockenAdvance.Agreement_Incoming_RepeatPosition_Date
                        Return itms.Agreement.Incoming_RepeatPosition_Date
                    Case enumColumnTypeBrockenAdvance.Agreement_Incoming_SingelPosition
                        Return itms.Agreement.Incoming_SingelPosition
                    Case enumColumnTypeBrockenAdvance.Agreement_Incoming_SingelPosition_Netto
                        Return itms.Agreement.Incoming_SingelPosition_Netto
                    Case enumColumnTypeBrockenAdvance.Agreement_Incoming_SingelPosition_Date
                        Return itms.Agreement.Incoming_SingelPosition_Date
                    Case enumColumnTypeBrockenAdvance.Agreement_BillingModeTitle
                        Return itms.Agreement.BillingModeTitle
                    Case enumColumnTypeBrockenAdvance.Agreement_PayTypeTitle
                        Return itms.Agreement.PayTypeTitle
                    Case enumColumnTypeBrockenAdvance.Agreement_Reduction
                        Return itms.Agreement.Reduction
                    Case enumColumnTypeBrockenAdvance.Agreement_Art_ValueSum
                        Return itms.Agreement.Art_ValueSum
                    Case enumColumnTypeBrockenAdvance.Agreement_Agent1_Title
                        Return itms.Agreement.Agent1_Title
                    Case enumColumnTypeBrockenAdvance.Agreement_Agent1_AgentTypeTitle
                        Return itms.Agreement.Agent1_AgentTypeTitle
                    Case enumColumnTypeBrockenAdvance.Agreement_Agent3_Title
                        Return itms.Agreement.Agent3_Title
                    Case enumColumnTypeBrockenAdvance.Agreement_Agent3_AgentTypeTitle
                        Return itms.Agreement.Agent3_AgentTypeTitle
                    Case enumColumnTypeBrockenAdvance.Agreement_Agent1_Teamleiter_Title
                        Return itms.Agreement.Agent1_Teamleiter_Title
                    Case enumColumnTypeBrockenAdvance.Agreement_Agent3_Teamleiter_Title
                        Return itms.Agreement.Agent3_Teamleiter_Title
                    Case enumColumnTypeBrockenAdvance.Agreement_Agent2_Title
                        Return itms.Agreement.Agent2_Title
                    Case enumColumnTypeBrockenAdvance.Agreement_Agent2_AgentTypeTitle
                        Return itms.Agreement.Agent2_AgentTypeTitle
                    Case enumColumnTypeBrockenAdvance.Agreement_CancelDate
                        Return itms.Agreement.CancelDate
                    Case enumColumnTypeBrockenAdvance.Agreement_CancelDeadline
                        Return itms.Agreement.CancelDeadline
                    Case enumColumnTypeBrockenAdvance.Agreement_CancelDeadlineDate
                        Return itms.Agreement.CancelDeadlineDate
                    Case enumColumnTypeBrockenAdvance.Agreement_Object_Title
                        Return itms.Agreement.Object_Title
                    Case enumColumnTypeBrockenAdvance.Agreement_Object_Nr
                        Return itms.Agreement.Object_Nr
                    Case enumColumnTypeBrockenAdvance.Agreement_StornoDate
                        Return itms.Agreement.StornoDate
                    Case enumColumnTypeBrockenAdvance.Agreement_IsStorno
                        Return If(itms.Agreement.IsStorno, "Ja", "Nein")
                    Case enumColumnTypeBrockenAdvance.Agreement_StornoInfo
                        ' Surrounding whitespace is removed from the storno info before it is
                        ' returned.
                        Return itms.Agreement.StornoInfo.Trim
                    Case enumColumnTypeBrockenAdvance.Agreement_Nr
                        Return itms.Agreement.Nr
                    Case enumColumnTypeBrockenAdvance.Agreement_IsUpselling
                        ' This is returned as the raw value, unlike the Agreement flag columns
                        ' above, which become text.
                        Return itms.Agreement.IsUpselling
                    Case enumColumnTypeBrockenAdvance.Agreement_AgreementType
                        Return itms.Agreement.AgreementType
                    Case enumColumnTypeBrockenAdvance.AgreementIsRepeat
                        ' This reads AgreementIsRepeat of the row itself, not of its Agreement, so
                        ' it still yields a label when Agreement is Nothing. It shares the
                        ' Verlängert and Neu wording.
                        Return If(itms.AgreementIsRepeat, "Verlängert", "Neu")
                    Case enumColumnTypeBrockenAdvance.BasicProvision
                        ' From here through RunTime the values come from the row's own properties,
                        ' so the Agreement guard above does not apply to them.
                        Return itms.BasicProvision
                    Case enumColumnTypeBrockenAdvance.BrockenAdvance
                        Return itms.BrockenAdvance
                    Case enumColumnTypeBrockenAdvance.BruttoValue
                        Return itms.BruttoValue
                    Case enumColumnTypeBrockenAdvance.CalculateEndDate
                        Return itms.CalculateEndDate
                    Case enumColumnTypeBrockenAdvance.CalculateFullAgreementValue
                        Return itms.CalculateFullAgreementValue
                    Case enumColumnTypeBrockenAdvance.CalculateFullProv
                        Return itms.CalculateFullProv
                    Case enumColumnTypeBrockenAdvance.CalculateMonthAgreementValue
                        Return itms.CalculateMonthAgreementValue
                    Case enumColumnTypeBrockenAdvance.CalculateMonthProv
                        Return itms.CalculateMonthProv
                    Case enumColumnTypeBrockenAdvance.CalculateMulitplicate
                        Return itms.CalculateMulitplicate
                    Case enumColumnTypeBrockenAdvance.CalculateOpenMonth
                        Return itms.CalculateOpenMonth
                    Case enumColumnTypeBrockenAdvance.CalculateProvPercent
                        Return itms.CalculateProvPercent
                    Case enumColumnTypeBrockenAdvance.CalculateSplitBillingsCount
                        Return itms.CalculateSplitBillingsCount
                    Case enumColumnTypeBrockenAdvance.CalculateUpcommingProv
                        Return itms.CalculateUpcommingProv
                    Case enumColumnTypeBrockenAdvance.CustomerCare
                        Return itms.CustomerCare
                    Case enumColumnTypeBrockenAdvance.LastCalculateDate
                        Return itms.LastCalculateDate
                    Case enumColumnTypeBrockenAdvance.ListAppendPaymentMovements_PayedAdvanceStorno
                        ' Takes the first movement of type AdvanceStorno from the row's list and
                        ' returns its Value. The Select is an identity projection, and ?. yields
                        ' Nothing when no entry matches or the list is empty. The _Date and _Note
                        ' cases repeat the same query and read TargetDate and Note, so all three
                        ' columns describe the same movement as long as the list order does not
                        ' change between calls.
                        Return itms.ListAppendPaymentMovements_PayedAdvanceStorno.Where(Function(obj) obj.PaymentType = enumAgreementSubProvisionPaymentType.AdvanceStorno).
                            Select(Function(obj) obj).FirstOrDefault?.Value

                    Case enumColumnTypeBrockenAdvance.ListAppendPaymentMovements_PayedAdvanceStorno_Date
                        Return itms.ListAppendPaymentMovements_PayedAdvanceStorno.Where(Function(obj) obj.PaymentType = enumAgreementSubProvisionPaymentType.AdvanceStorno).
                            Select(Function(obj) obj).FirstOrDefault?.TargetDate
                    Case enumColumnTypeBrockenAdvance.ListAppendPaymentMovements_PayedAdvanceStorno_Note
                        Return itms.ListAppendPaymentMovements_PayedAdvanceStorno.Where(Function(obj) obj.PaymentType = enumAgreementSubProvisionPaymentType.AdvanceStorno).
                            Select(Function(obj) obj).FirstOrDefault?.Note
                    Case enumColumnTypeBrockenAdvance.ListAppendPaymentMovements_PayedAdvanceStornoHoldBack
                        ' This follows the same pattern on the hold-back list, filtered by
                        ' AdvanceStorno_Holdback instead. A row with several hold-back entries
                        ' shows only the first one here, while the footer sums all of them.
                        Return itms.ListAppendPaymentMovements_PayedAdvanceStornoHoldBack.Where(Function(obj) obj.PaymentType = enumAgreementSubProvisionPaymentType.AdvanceStorno_Holdback).
                            Select(Function(obj) obj).FirstOrDefault?.Value
                    Case enumColumnTypeBrockenAdvance.ListAppendPaymentMovements_PayedAdvanceStornoHoldBack_Date
                        Return itms.ListAppendPaymentMovements_PayedAdvanceStornoHoldBack.Where(Function(obj) obj.PaymentType = enumAgreementSubProvisionPaymentType.AdvanceStorno_Holdback).
                             Select(Function(obj) obj).FirstOrDefault?.TargetDate
                    Case enumColumnTypeBrockenAdvance.ListAppendPaymentMovements_PayedAdvanceStornoHoldBack_Note
                        Return itms.ListAppendPaymentMovements_PayedAdvanceStornoHoldBack.Where(Function(obj) obj.PaymentType = enumAgreementSubProvisionPaymentType.AdvanceStorno_Holdback).
                             Select(Function(obj) obj).FirstOrDefault?.Note
                    Case enumColumnTypeBrockenAdvance.NettoValue
                        Return itms.NettoValue
                    Case enumColumnTypeBrockenAdvance.PayedAdvance
                        Return itms.PayedAdvance
                    Case enumColumnTypeBrockenAdvance.PayedAdvanceAdditional
                        Return itms.PayedAdvanceAdditional
                    Case enumColumnTypeBrockenAdvance.PayedAdvanceStorno
                        Return itms.PayedAdvanceStorno
                    Case enumColumnTypeBrockenAdvance.PayedProv
                        Return itms.PayedProv
                    Case enumColumnTypeBrockenAdvance.PayedProvAdditonal
                        Return itms.PayedProvAdditonal
                    Case enumColumnTypeBrockenAdvance.PayedProvStorno
                        Return itms.PayedProvStorno
                    Case enumColumnTypeBrockenAdvance.PayedProvStornoOpen
                        Return itms.PayedProvStornoOpen
                    Case enumColumnTypeBrockenAdvance.Provision_Boni
                        Return itms.Provision_Boni
                    Case enumColumnTypeBrockenAdvance.Provision_Mali
                        Return itms.Provision_Mali
                    Case enumColumnTypeBrockenAdvance.RunTime
                        Return itms.RunTime
                    Case enumColumnTypeBrockenAdvance.TargetAgent_Title
                        ' The ?. operator yields Nothing when TargetAgent is missing, although the
                        ' guard above already returns early in that case.
                        Return itms.TargetAgent?.Title
                    Case enumColumnTypeBrockenAdvance.Agreement_CommissionStop_Note
                        ' These two note columns handle a missing Agreement here and return
                        ' String.Empty. The other Agreement columns return Nothing for a missing
                        ' Agreement through the list guard.
                        Return If(itms.Agreement IsNot Nothing, itms.Agreement.CommissionStop_Note, String.Empty)
                    Case enumColumnTypeBrockenAdvance.Agreement_CommissionCancellation_Note
                        Return If(itms.Agreement IsNot Nothing, itms.Agreement.CommissionCancellation_Note, String.Empty)
                    Case Else
                        ' Any column type without a case lands here. With a debugger attached,
                        ' Stop halts execution at this line so the unhandled type is noticed;
                        ' otherwise the cell value is Nothing.
                        If Debugger.IsAttached Then Stop
                        Return Nothing
                End Select
            End If
            ' Reached only when itms is Nothing, because every branch of the Select returns.
            Return Nothing
        End Function
        Sub New()
            ' The parameterless constructor passes straight through to the base constructor.
            MyBase.new()
        End Sub
        ''' <summary>
        ''' When Style is omitted, Nothing is passed to the base. GetValueStyle adds no per-cell
        ''' style either.
        ''' </summary>
        Sub New(ColumnType As enumColumnTypeBrockenAdvance, Title As String, Optional Style As clsRangeFormatBase = Nothing)
            MyBase.new(ColumnType, Title, Style)
        End Sub
        ''' <summary>
        ''' Returns the footer value of this column over all rows, or Nothing when Items is Nothing.
        ''' Only the numeric columns listed get a total. The six payment movement columns return a
        ''' sum, 0 or String.Empty, and every other column type falls to Case Else. TargetDate
        ''' matters only for the two payment movement totals.
        ''' </summary>
        Public Overrides Function GetFooterValue(Items As IEnumerable(Of clsBrockenAdvance), TargetDate As System.Nullable(Of Date)) As Object
            If Items IsNot Nothing Then
                Select Case ColumnType
                    Case enumColumnTypeBrockenAdvance.Agreement_YearSales
                        ' Agreement-based totals skip rows that have no Agreement instead of
                        ' failing on them. Example: rows with YearSales of 1200 and 800, plus one
                        ' row without an Agreement, give 2000.
                        Return (From i In Items.Where(Function(obj) obj.Agreement IsNot Nothing)
                                Select i.Agreement.YearSales).Sum
                    Case enumColumnTypeBrockenAdvance.Agreement_FullSales
                        Return (From i In Items.Where(Function(obj) obj.Agreement IsNot Nothing)
                                Select i.Agreement.FullSales).Sum
                    Case enumColumnTypeBrockenAdvance.Agreement_MonthSales
                        Return (From i In Items.Where(Function(obj) obj.Agreement IsNot Nothing)
                                Select i.Agreement.MonthSales).Sum
                    Case enumColumnTypeBrockenAdvance.Agreement_FullSalesNetto
                        Return (From i In Items.Where(Function(obj) obj.Agreement IsNot Nothing)
                                Select i.Agreement.FullSalesNetto).Sum
                    Case enumColumnTypeBrockenAdvance.Agreement_Agent1_Provision_BoniMali_BillingMode_Value
                        Return (From i In Items.Where(Function(obj) obj.Agreement IsNot Nothing)
                                Select i.Agreement.Agent1_Provision_BoniMali_BillingMode_Value).Sum
                    Case enumColumnTypeBrockenAdvance.Agreement_Agent1_Advance_BoniMali_BillingMode_Value
                        Return (From i In Items.Where(Function(obj) obj.Agreement IsNot Nothing)
                                Select i.Agreement.Agent1_Advance_BoniMali_BillingMode_Value).Sum
                    Case enumColumnTypeBrockenAdvance.Agreement_Agent1_Provision_Value
                        Return (From i In Items.Where(Function(obj) obj.Agreement IsNot Nothing)
                                Select i.Agreement.Agent1_Provision_Value).Sum
                    Case enumColumnTypeBrockenAdvance.Agreement_Agent1_Provision_Reduction
                        Return (From i In Items.Where(Function(obj) obj.Agreement IsNot Nothing)
                                Select i.Agreement.Agent1_Provision_Reduction_Value).Sum
                    Case enumColumnTypeBrockenAdvance.Agreement_Agent1_Provision_Value_Display
                        Return (From i In Items.Where(Function(obj) obj.Agreement IsNot Nothing)
                                Select i.Agreement.Agent1_Provision_Value_Display).Sum
                    Case enumColumnTypeBrockenAdvance.CalculateUpcommingProv
                        ' These two totals read the row's own values, so every row counts,
                        ' including rows without an Agreement.
                        Return Items.Sum(Function(i) i.CalculateUpcommingProv)
                    Case enumColumnTypeBrockenAdvance.BrockenAdvance
                        Return Items.Sum(Function(i) i.BrockenAdvance)
                    Case enumColumnTypeBrockenAdvance.ListAppendPaymentMovements_PayedAdvanceStorno
                        ' Without a TargetDate the footer is the integer 0. With one, every
                        ' movement in every row's list is summed with no PaymentType filter, while
                        ' GetValue shows only the first AdvanceStorno entry per row. So the footer
                        ' equals the sum of the cells only when each list holds at most one entry,
                        ' of that type. Example: lists {50, 20} and {30} give 100 here, but the
                        ' cells show 50 and 30.
                        If TargetDate IsNot Nothing Then
                            Return Items.SelectMany(Function(i) i.ListAppendPaymentMovements_PayedAdvanceStorno).Select(Function(obj) obj.Value).Sum
                        End If
                        Return 0

                    Case enumColumnTypeBrockenAdvance.ListAppendPaymentMovements_PayedAdvanceStorno_Note
                        ' Date and note columns get no total and show String.Empty in the footer.
                        Return String.Empty

                    Case enumColumnTypeBrockenAdvance.ListAppendPaymentMovements_PayedAdvanceStorno_Date
                        Return String.Empty


                    Case enumColumnTypeBrockenAdvance.ListAppendPaymentMovements_PayedAdvanceStornoHoldBack
                        ' The AdvanceStorno rule applies here to the hold-back list: 0 without a
                        ' TargetDate, otherwise the unfiltered sum of every entry's Value.
                        If TargetDate IsNot Nothing Then
                            Return Items.SelectMany(Function(i) i.ListAppendPaymentMovements_PayedAdvanceStornoHoldBack).Select(Function(obj) obj.Value).Sum
                        End If
                        Return 0

                    Case enumColumnTypeBrockenAdvance.ListAppendPaymentMovements_PayedAdvanceStornoHoldBack_Date
                        Return String.Empty

                    Case enumColumnTypeBrockenAdvance.ListAppendPaymentMovements_PayedAdvanceStornoHoldBack_Note
                        Return String.Empty

                    Case Else
                        ' Every column without a footer rule lands here, including all text, date
                        ' and most numeric columns. Stop halts an attached debugger, and the
                        ' footer value is Nothing.
                        If Debugger.IsAttached Then Stop
                        Return Nothing
                End Select
            End If
            ' Reached only when Items is Nothing.
            Return Nothing
        End Function
        Public Overrides Function GetValueStyle(Item As clsBrockenAdvance, TargetDate As Date?) As clsRangeFormatBase
            ' This class supplies no per-cell formatting and returns Nothing for every row and
            ' date.
            Return Nothing
        End Function
        Public Overrides Function GetBindingName() As String
            ' The base binding name is rewritten for nested members. The first matching prefix
            ' wins, checked in the order Agreement_, Agent_, TargetAgent_. A name starting with
            ' TargetAgent_ does not start with Agent_, so it reaches its own branch. Example: a
            ' base name TargetAgent_Title becomes TargetAgent.Title, and a name with none of these
            ' prefixes, such as BrockenAdvance, is returned unchanged.
            Dim res = MyBase.GetBindingName
            If res.StartsWith("Agreement_") Then
                ' Replace changes every occurrence of Agreement_ in the name, not only the leading
                ' one. The other underscores stay in place: Agreement_Agent1_Title becomes
                ' Agreement.Agent1_Title.
                Return res.Replace("Agreement_", "Agreement.")
            ElseIf res.StartsWith("Agent_") Then
                ' Every occurrence of Agent_ is replaced the same way.
                Return res.Replace("Agent_", "Agent.")

            ElseIf res.StartsWith("TargetAgent_") Then
                Return res.Replace("TargetAgent_", "TargetAgent.")
            Else
                Return res
            End If
        End Function


    End Class


End Namespace
