' Describes one spreadsheet column of an incoming-payments statistic whose rows are
' clsIncomeingPaymentsWithAgreementInfos items, each optionally carrying a CurrentAgreement. The
' column's ColumnType drives every member. GetValue turns one row into a cell value, and
' GetFooterValue totals a fixed set of numeric columns over all rows. GetValueStyle picks a
' conditional format for a cell, calling GetValue itself for the same-month check. GetBindingName
' turns the column type name into a dotted property path into the row, and the five Style_
' properties, set through the long constructor, are the only state this class adds to its generic
' base.
Imports JalraTor.Shared.SharedStructure.Calendar.Date
Namespace Excel.Statistic.DORLAZA

    ''' <summary>
    ''' For binary serialization of an instance, the base class and every clsRangeFormatBase value
    ''' held in the style properties also have to be serializable.
    ''' </summary>
    <Serializable()>
    Public Class clsColumnInfoIncoming
        Inherits clsColumnInfo(Of enumColumnTypeIncoming, clsIncomeingPaymentsWithAgreementInfos)

        ''' <summary>
        ''' These are alternative cell formats that GetValueStyle tests in the order SameMonth,
        ''' Agent1, Agent2, Agent3, MultiAgent. Only the first one that is not Nothing is evaluated,
        ''' except that Style_SameMonth is passed over when no TargetDate is given.
        ''' </summary>
        Public Property Style_SameMonth As clsRangeFormatBase = Nothing
        ''' <summary>
        ''' Applied when the row's agreement has an Agent1 whose IsProvisionActive is False.
        ''' </summary>
        Public Property Style_Agent1_InActiv As clsRangeFormatBase = Nothing
        ''' <summary>
        ''' Applied when the row's agreement has an Agent2 whose IsProvisionActive is False.
        ''' </summary>
        Public Property Style_Agent2_InActiv As clsRangeFormatBase = Nothing
        ''' <summary>
        ''' Applied when the row's agreement has an Agent3 whose IsProvisionActive is False.
        ''' </summary>
        Public Property Style_Agent3_InActiv As clsRangeFormatBase = Nothing
        ''' <summary>
        ''' Applied when the row's agreement reports IsMultiAgent as True.
        ''' </summary>
        Public Property Style_IsMultiAgent As clsRangeFormatBase = Nothing

        ''' <summary>
        ''' Builds the footer by summing the chosen property over all rows. Agreement-level columns
        ''' skip rows without a CurrentAgreement, while payment-level columns (storno and sum
        ''' values) take every row. Example: rows with FullSales 100, 250 and one row without an
        ''' agreement give 350 for CurrentAgreement_FullSales.
        ''' </summary>
        Public Overrides Function GetFooterValue(Items As IEnumerable(Of clsIncomeingPaymentsWithAgreementInfos), TargetDate As Date?) As Object
            ' A missing collection gives an empty footer, whereas an empty collection reaches Sum
            ' and yields zero.
            If Items Is Nothing Then
                Return Nothing
            End If

            ' ColumnType, inherited from the base, selects the single property that is totalled.
            Select Case Me.ColumnType
                ' The Where filter keeps a row without an agreement from throwing when its
                ' CurrentAgreement is dereferenced in Select.
                Case enumColumnTypeIncoming.CurrentAgreement_YearSales : Return Items.Where(Function(obj) obj.CurrentAgreement IsNot Nothing).Select(Function(obj) obj.CurrentAgreement.YearSales).Sum
                Case enumColumnTypeIncoming.CurrentAgreement_FullSales : Return Items.Where(Function(obj) obj.CurrentAgreement IsNot Nothing).Select(Function(obj) obj.CurrentAgreement.FullSales).Sum
                Case enumColumnTypeIncoming.CurrentAgreement_MonthSales : Return Items.Where(Function(obj) obj.CurrentAgreement IsNot Nothing).Select(Function(obj) obj.CurrentAgreement.MonthSales).Sum
                Case enumColumnTypeIncoming.CurrentAgreement_FullSalesNetto : Return Items.Where(Function(obj) obj.CurrentAgreement IsNot Nothing).Select(Function(obj) obj.CurrentAgreement.FullSalesNetto).Sum

                Case enumColumnTypeIncoming.CurrentAgreement_Agent1_Provision_BoniMali_BillingMode_Value : Return Items.Where(Function(obj) obj.CurrentAgreement IsNot Nothing).Select(Function(obj) obj.CurrentAgreement.Agent1_Provision_BoniMali_BillingMode_Value).Sum
                Case enumColumnTypeIncoming.CurrentAgreement_Agent1_Advance_BoniMali_BillingMode_Value : Return Items.Where(Function(obj) obj.CurrentAgreement IsNot Nothing).Select(Function(obj) obj.CurrentAgreement.Agent1_Advance_BoniMali_BillingMode_Value).Sum

                Case enumColumnTypeIncoming.CurrentAgreement_Agent1_Provision_Value : Return Items.Where(Function(obj) obj.CurrentAgreement IsNot Nothing).Select(Function(obj) obj.CurrentAgreement.Agent1_Provision_Value).Sum
                ' The enum member and the property name differ here:
                ' CurrentAgreement_Agent1_Provision_Reduction totals
                ' Agent1_Provision_Reduction_Value, the same mapping GetValue uses.
                Case enumColumnTypeIncoming.CurrentAgreement_Agent1_Provision_Reduction : Return Items.Where(Function(obj) obj.CurrentAgreement IsNot Nothing).Select(Function(obj) obj.CurrentAgreement.Agent1_Provision_Reduction_Value).Sum
                Case enumColumnTypeIncoming.CurrentAgreement_Agent1_Provision_Value_Display : Return Items.Where(Function(obj) obj.CurrentAgreement IsNot Nothing).Select(Function(obj) obj.CurrentAgreement.Agent1_Provision_Value_Display).Sum

                ' Payment-level amounts live on the row itself, so no agreement filter is needed.
                Case enumColumnTypeIncoming.StornoValue : Return Items.Select(Function(obj) obj.StornoValue).Sum
                Case enumColumnTypeIncoming.StornoValue_Netto : Return Items.Select(Function(obj) obj.StornoValue_Netto).Sum
                Case enumColumnTypeIncoming.SumValue : Return Items.Select(Function(obj) obj.SumValue).Sum
                Case enumColumnTypeIncoming.SumValue_Netto : Return Items.Select(Function(obj) obj.SumValue_Netto).Sum

                ' Every column without a total lands here, including text and date columns. With a
                ' debugger attached execution pauses, otherwise the method returns Nothing below
                ' and the footer cell stays empty.
                Case Else
                    If Debugger.IsAttached Then Debugger.Break()
            End Select
            Return Nothing
        End Function

        ''' <summary>
        ''' Maps a single row to the raw value shown in this column's cell. TargetDate is not read
        ''' here.
        ''' </summary>
        Public Overrides Function GetValue(itms As clsIncomeingPaymentsWithAgreementInfos, TargetDate As Date?) As Object
            ' A missing row yields an empty cell.
            If itms Is Nothing Then Return Nothing

            ' Guards against dereferencing a missing agreement. Every column in the list below
            ' reads through itms.CurrentAgreement in the Select Case, so it returns Nothing up
            ' front. Payment-level columns such as SumValue or IncommingDate are absent from the
            ' list and still resolve for rows without an agreement. A new agreement-based column
            ' must be added both here and in the Select Case, or rows lacking an agreement will
            ' throw.
            If itms.CurrentAgreement Is Nothing Then
                ' Contains scans this array, which is built anew on every call; the repeated
                ' CurrentAgreement_MBA entries do not change the result.
                If New enumColumnTypeIncoming() {
                        enumColumnTypeIncoming.CurrentAgreement_Segment_Title,
                        enumColumnTypeIncoming.CurrentAgreement_SegmentPartner_Title,
                        enumColumnTypeIncoming.CurrentAgreement_InfoText,
                        enumColumnTypeIncoming.CurrentAgreement_Main_Nr,
                        enumColumnTypeIncoming.CurrentAgreement_Main_Title,
                        enumColumnTypeIncoming.CurrentAgreement_AgreementAdditionalName,
                        enumColumnTypeIncoming.CurrentAgreement_IsCommissionStop,
                        enumColumnTypeIncoming.CurrentAgreement_IsCommissionCancellation,
                        enumColumnTypeIncoming.CurrentAgreement_Branche_Title,
                        enumColumnTypeIncoming.CurrentAgreement_MBA,
                        enumColumnTypeIncoming.CurrentAgreement_ProvisionReduction_Note,
                        enumColumnTypeIncoming.CurrentAgreement_ProvisionReduction_Type,
                        enumColumnTypeIncoming.CurrentAgreement_ProvisionReduction_Value,
                        enumColumnTypeIncoming.CurrentAgreement_MBA,
                        enumColumnTypeIncoming.CurrentAgreement_MBA,
                        enumColumnTypeIncoming.CurrentAgreement_IsRepeated,
                        enumColumnTypeIncoming.CurrentAgreement_InsertDateWK,
                        enumColumnTypeIncoming.CurrentAgreement_InsertDate,
                        enumColumnTypeIncoming.CurrentAgreement_StartDateWK,
                        enumColumnTypeIncoming.CurrentAgreement_StartDate,
                        enumColumnTypeIncoming.CurrentAgreement_EndDate,
                        enumColumnTypeIncoming.CurrentAgreement_RunTime,
                        enumColumnTypeIncoming.CurrentAgreement_YearSales,
                        enumColumnTypeIncoming.CurrentAgreement_FullSales,
                        enumColumnTypeIncoming.CurrentAgreement_MonthSales,
                        enumColumnTypeIncoming.CurrentAgreement_FullSalesNetto,
                        enumColumnTypeIncoming.CurrentAgreement_Object_Payout,
                        enumColumnTypeIncoming.CurrentAgreement_PaymentTypeTitle,
                        enumColumnTypeIncoming.CurrentAgreement_Agent1_Provision_Base_Value,
                        enumColumnTypeIncoming.CurrentAgreement_Agent1_Provision_BoniMali_NewAgreement_Value,
                        enumColumnTypeIncoming.CurrentAgreement_Agent1_Provision_BoniMali_RepeatAgreement_Value,
                        enumColumnTypeIncoming.CurrentAgreement_Agent1_Provision_BoniMali_CustomerCare_Value,
                        enumColumnTypeIncoming.CurrentAgreement_Agent1_Provision_BoniMali_CustomerCare_Repeat_Value,
                        enumColumnTypeIncoming.CurrentAgreement_Agent1_Provision_BoniMali_CustomerCare_Display_Value,
                        enumColumnTypeIncoming.CurrentAgreement_Agent1_Provision_ToShedule_Value,
                        enumColumnTypeIncoming.CurrentAgreement_Agent1_Advance_ToShedule_Value,
                        enumColumnTypeIncoming.CurrentAgreement_Agent1_Provision_BoniMali_BillingMode_Value,
                        enumColumnTypeIncoming.CurrentAgreement_Agent1_Advance_BoniMali_BillingMode_Value,
                        enumColumnTypeIncoming.CurrentAgreement_Agent1_ProvisionReduction_Note,
                        enumColumnTypeIncoming.CurrentAgreement_Agent1_ProvisionReduction_Value,
                        enumColumnTypeIncoming.CurrentAgreement_Agent1_Provision_Value,
                        enumColumnTypeIncoming.CurrentAgreement_Agent1_Provision_Reduction,
                        enumColumnTypeIncoming.CurrentAgreement_Agent1_Provision_Value_Display,
                        enumColumnTypeIncoming.CurrentAgreement_Incoming_RepeatPosition,
                        enumColumnTypeIncoming.CurrentAgreement_Incoming_RepeatPosition_Netto,
                        enumColumnTypeIncoming.CurrentAgreement_Incoming_RepeatPosition_Date,
                        enumColumnTypeIncoming.CurrentAgreement_Incoming_SingelPosition,
                        enumColumnTypeIncoming.CurrentAgreement_Incoming_SingelPosition_Netto,
                        enumColumnTypeIncoming.CurrentAgreement_Incoming_SingelPosition_Date,
                        enumColumnTypeIncoming.CurrentAgreement_BillingModeTitle,
                        enumColumnTypeIncoming.CurrentAgreement_PayTypeTitle,
                        enumColumnTypeIncoming.CurrentAgreement_Reduction,
                        enumColumnTypeIncoming.CurrentAgreement_Art_ValueSum,
                        enumColumnTypeIncoming.CurrentAgreement_Agent1_Title,
                        enumColumnTypeIncoming.CurrentAgreement_Agent1_AgentTypeTitle,
                        enumColumnTypeIncoming.CurrentAgreement_Agent3_Title,
                        enumColumnTypeIncoming.CurrentAgreement_Agent3_AgentTypeTitle,
                        enumColumnTypeIncoming.CurrentAgreement_Agent1_Teamleiter_Title,
                        enumColumnTypeIncoming.CurrentAgreement_Agent3_Teamleiter_Title,
                        enumColumnTypeIncoming.CurrentAgreement_Agent2_Title,
                        enumColumnTypeIncoming.CurrentAgreement_Agent2_AgentTypeTitle,
                        enumColumnTypeIncoming.CurrentAgreement_CancelDate,
                        enumColumnTypeIncoming.CurrentAgreement_CancelDeadline,
                        enumColumnTypeIncoming.CurrentAgreement_CancelDeadlineDate,
                        enumColumnTypeIncoming.CurrentAgreement_Object_Title,
                        enumColumnTypeIncoming.CurrentAgreement_Object_Nr,
                        enumColumnTypeIncoming.CurrentAgreement_StornoDate,
                        enumColumnTypeIncoming.CurrentAgreement_IsStorno,
                        enumColumnTypeIncoming.CurrentAgreement_Nr,
                        enumColumnTypeIncoming.CurrentAgreement_IsUpselling,
                        enumColumnTypeIncoming.CurrentAgreement_AgreementType,
                        enumColumnTypeIncoming.CurrentAgreement_TargetAgent_Title,
                        enumColumnTypeIncoming.CurrentAgreement_StornoInfo
                    }.Contains(Me.ColumnType) Then
                    Return Nothing
                End If
            End If

            ' Each case returns the matching property as is unless noted. The Object return type
            ' boxes dates, numbers and strings alike.
            Select Case Me.ColumnType
                Case enumColumnTypeIncoming.CurrentAgreement_Segment_Title : Return itms.CurrentAgreement.Segment_Title
                Case enumColumnTypeIncoming.CurrentAgreement_SegmentPartner_Title : Return itms.CurrentAgreement.SegmentPartner_Title
                Case enumColumnTypeIncoming.CurrentAgreement_InfoText : Return itms.CurrentAgreement.InfoText
                Case enumColumnTypeIncoming.CurrentAgreement_Main_Nr : Return itms.CurrentAgreement.Main_Nr
                Case enumColumnTypeIncoming.CurrentAgreement_Main_Title : Return itms.CurrentAgreement.Main_Title
                Case enumColumnTypeIncoming.CurrentAgreement_AgreementAdditionalName : Return itms.CurrentAgreement.AgreementAdditionalName
                ' Boolean flags are rendered as German text ("Ja"/"Nein") rather than True/False,
                ' so the cell holds a string.
                Case enumColumnTypeIncoming.CurrentAgreement_IsCommissionStop : Return If(itms.CurrentAgreement.IsCommissionStop, "Ja", "Nein")
                Case enumColumnTypeIncoming.CurrentAgreement_IsCommissionCancellation : Return If(itms.CurrentAgreement.IsCommissionCancellation, "Ja", "Nein")
                Case enumColumnTypeIncoming.CurrentAgreement_Branche_Title : Return itms.CurrentAgreement.Branche_Title
                Case enumColumnTypeIncoming.CurrentAgreement_MBA : Return itms.CurrentAgreement.MBA
                Case enumColumnTypeIncoming.CurrentAgreement_ProvisionReduction_Note : Return itms.CurrentAgreement.ProvisionReduction_Note
                Case enumColumnTypeIncoming.CurrentAgreement_ProvisionReduction_Type : Return itms.CurrentAgreement.ProvisionReduction_Type
                Case enumColumnTypeIncoming.CurrentAgreement_ProvisionReduction_Value : Return itms.CurrentAgreement.ProvisionReduction_Value
                ' IsRepeated uses its own wording: True gives "Verlängert" and False gives "Neu".
                Case enumColumnTypeIncoming.CurrentAgreement_IsRepeated : Return If(itms.CurrentAgreement.IsRepeated, "Verlängert", "Neu")
                Case enumColumnTypeIncoming.CurrentAgreement_IsUpselling : Return If(itms.CurrentAgreement.IsUpselling, "Ja", "Nein")
                Case enumColumnTypeIncoming.CurrentAgreement_AgreementType : Return itms.CurrentAgreement.AgreementType

                ' Week values are turned into text via ToString, and a missing week becomes an
                ' empty string instead of Nothing. The plain date columns next to it pass their
                ' value through unchanged.
                Case enumColumnTypeIncoming.CurrentAgreement_InsertDateWK : Return If(itms.CurrentAgreement.InsertDateWK IsNot Nothing, itms.CurrentAgreement.InsertDateWK.ToString, String.Empty)
                Case enumColumnTypeIncoming.CurrentAgreement_InsertDate : Return itms.CurrentAgreement.InsertDate
                Case enumColumnTypeIncoming.CurrentAgreement_StartDateWK : Return If(itms.CurrentAgreement.StartDateWK IsNot Nothing, itms.CurrentAgreement.StartDateWK.ToString, String.Empty)
                Case enumColumnTypeIncoming.CurrentAgreement_StartDate : Return itms.CurrentAgreement.StartDate
                Case enumColumnTypeIncoming.CurrentAgreement_EndDate : Return itms.CurrentAgreement.EndDate
                Case enumColumnTypeIncoming.CurrentAgreement_RunTime : Return itms.CurrentAgreement.RunTime

                ' Sales amounts are returned as stored; the same properties are summed in
                ' GetFooterValue.
                Case enumColumnTypeIncoming.CurrentAgreement_YearSales : Return itms.CurrentAgreement.YearSales
                Case enumColumnTypeIncoming.CurrentAgreement_FullSales : Return itms.CurrentAgreement.FullSales
                Case enumColumnTypeIncoming.CurrentAgreement_MonthSales : Return itms.CurrentAgreement.MonthSales
                Case enumColumnTypeIncoming.CurrentAgreement_FullSalesNetto : Return itms.CurrentAgreement.FullSalesNetto

                Case enumColumnTypeIncoming.CurrentAgreement_Object_Payout : Return itms.CurrentAgreement.Object_Payout
                Case enumColumnTypeIncoming.CurrentAgreement_PaymentTypeTitle : Return itms.CurrentAgreement.PaymentTypeTitle

                Case enumColumnTypeIncoming.CurrentAgreement_Agent1_Provision_Base_Value : Return itms.CurrentAgreement.Agent1_Provision_Base_Value
                Case enumColumnTypeIncoming.CurrentAgreement_Agent1_Provision_BoniMali_NewAgreement_Value : Return itms.CurrentAgreement.Agent1_Provision_BoniMali_NewAgreement_Value
                Case enumColumnTypeIncoming.CurrentAgreement_Agent1_Provision_BoniMali_RepeatAgreement_Value : Return itms.CurrentAgreement.Agent1_Provision_BoniMali_RepeatAgreement_Value
                Case enumColumnTypeIncoming.CurrentAgreement_Agent1_Provision_BoniMali_CustomerCare_Value : Return itms.CurrentAgreement.Agent1_Provision_BoniMali_CustomerCare_Value
                Case enumColumnTypeIncoming.CurrentAgreement_Agent1_Provision_BoniMali_CustomerCare_Repeat_Value : Return itms.CurrentAgreement.Agent1_Provision_BoniMali_CustomerCare_Repeat_Value
                Case enumColumnTypeIncoming.CurrentAgreement_Agent1_Provision_BoniMali_CustomerCare_Display_Value : Return itms.CurrentAgreement.Agent1_Provision_BoniMali_CustomerCare_Display_Value

                Case enumColumnTypeIncoming.CurrentAgreement_Agent1_Provision_ToShedule_Value : Return itms.CurrentAgreement.Agent1_Provision_ToShedule_Value
                Case enumColumnTypeIncoming.CurrentAgreement_Agent1_Advance_ToShedule_Value : Return itms.CurrentAgreement.Agent1_Advance_ToShedule_Value
                Case enumColumnTypeIncoming.CurrentAgreement_Agent1_Provision_BoniMali_BillingMode_Value : Return itms.CurrentAgreement.Agent1_Provision_BoniMali_BillingMode_Value
                Case enumColumnTypeIncoming.CurrentAgreement_Agent1_Advance_BoniMali_BillingMode_Value : Return itms.CurrentAgreement.Agent1_Advance_BoniMali_BillingMode_Value

                Case enumColumnTypeIncoming.CurrentAgreement_Agent1_ProvisionReduction_Note : Return itms.CurrentAgreement.Agent1_ProvisionReduction_Note
                Case enumColumnTypeIncoming.CurrentAgreement_Agent1_ProvisionReduction_Value : Return itms.CurrentAgreement.Agent1_ProvisionReduction_Value

                Case enumColumnTypeIncoming.CurrentAgreement_Agent1_Provision_Value : Return itms.CurrentAgreement.Agent1_Provision_Value
                ' As in GetFooterValue, this enum member reads the differently named
                ' Agent1_Provision_Reduction_Value property.
                Case enumColumnTypeIncoming.CurrentAgreement_Agent1_Provision_Reduction : Return itms.CurrentAgreement.Agent1_Provision_Reduction_Value
                Case enumColumnTypeIncoming.CurrentAgreement_Agent1_Provision_Value_Display : Return itms.CurrentAgreement.Agent1_Provision_Value_Display

                Case enumColumnTypeIncoming.CurrentAgreement_Incoming_RepeatPosition : Return itms.CurrentAgreement.Incoming_RepeatPosition
                Case enumColumnTypeIncoming.CurrentAgreement_Incoming_RepeatPosition_Netto : Return itms.CurrentAgreement.Incoming_RepeatPosition_Netto
                Case enumColumnTypeIncoming.CurrentAgreement_Incoming_RepeatPosition_Date : Return itms.CurrentAgreement.Incoming_RepeatPosition_Date
                Case enumColumnTypeIncoming.CurrentAgreement_Incoming_SingelPosition : Return itms.CurrentAgreement.Incoming_SingelPosition
                Case enumColumnTypeIncoming.CurrentAgreement_Incoming_SingelPosition_Netto : Return itms.CurrentAgreement.Incoming_SingelPosition_Netto
                Case enumColumnTypeIncoming.CurrentAgreement_Incoming_SingelPosition_Date : Return itms.CurrentAgreement.Incoming_SingelPosition_Date
                Case enumColumnTypeIncoming.CurrentAgreement_BillingModeTitle : Return itms.CurrentAgreement.BillingModeTitle
                Case enumColumnTypeIncoming.CurrentAgreement_PayTypeTitle : Return itms.CurrentAgreement.PayTypeTitle
                Case enumColumnTypeIncoming.CurrentAgreement_Reduction : Return itms.CurrentAgreement.Reduction

                Case enumColumnTypeIncoming.CurrentAgreement_Art_ValueSum : Return itms.CurrentAgreement.Art_ValueSum

                Case enumColumnTypeIncoming.CurrentAgreement_Agent1_Title : Return itms.CurrentAgreement.Agent1_Title
                Case enumColumnTypeIncoming.CurrentAgreement_Agent1_AgentTypeTitle : Return itms.CurrentAgreement.Agent1_AgentTypeTitle
                Case enumColumnTypeIncoming.CurrentAgreement_Agent3_Title : Return itms.CurrentAgreement.Agent3_Title
                Case enumColumnTypeIncoming.CurrentAgreement_Agent3_AgentTypeTitle : Return itms.CurrentAgreement.Agent3_AgentTypeTitle

                Case enumColumnTypeIncoming.CurrentAgreement_Agent1_Teamleiter_Title : Return itms.CurrentAgreement.Agent1_Teamleiter_Title
                Case enumColumnTypeIncoming.CurrentAgreement_Agent3_Teamleiter_Title : Return itms.CurrentAgreement.Agent3_Teamleiter_Title

                Case enumColumnTypeIncoming.CurrentAgreement_Agent2_Title : Return itms.CurrentAgreement.Agent2_Title
                Case enumColumnTypeIncoming.CurrentAgreement_Agent2_AgentTypeTitle : Return itms.CurrentAgreement.Agent2_AgentTypeTitle

                Case enumColumnTypeIncoming.CurrentAgreement_CancelDate : Return itms.CurrentAgreement.CancelDate
                Case enumColumnTypeIncoming.CurrentAgreement_CancelDeadline : Return itms.CurrentAgreement.CancelDeadline
                Case enumColumnTypeIncoming.CurrentAgreement_CancelDeadlineDate : Return itms.CurrentAgreement.CancelDeadlineDate
                Case enumColumnTypeIncoming.CurrentAgreement_Object_Title : Return itms.CurrentAgreement.Object_Title
                Case enumColumnTypeIncoming.CurrentAgreement_Object_Nr : Return itms.CurrentAgreement.Object_Nr

                Case enumColumnTypeIncoming.CurrentAgreement_StornoDate : Return itms.CurrentAgreement.StornoDate
                Case enumColumnTypeIncoming.CurrentAgreement_IsStorno : Return If(itms.CurrentAgreement.IsStorno, "Ja", "Nein")
                ' Surrounding whitespace is trimmed from the storno text before it is shown.
                Case enumColumnTypeIncoming.CurrentAgreement_StornoInfo : Return itms.CurrentAgreement.StornoInfo.Trim

                ' These columns read the payment row itself, not its agreement, so they work
                ' whether or not CurrentAgreement is set.
                Case enumColumnTypeIncoming.PayTypeTitle : Return itms.PayTypeTitle
                Case enumColumnTypeIncoming.IncommingDate : Return itms.IncommingDate
                Case enumColumnTypeIncoming.SumValue : Return itms.SumValue
                Case enumColumnTypeIncoming.SumValue_Netto : Return itms.SumValue_Netto
                Case enumColumnTypeIncoming.StornoDate : Return itms.StornoDate
                Case enumColumnTypeIncoming.StornoValue : Return itms.StornoValue
                Case enumColumnTypeIncoming.StornoValue_Netto : Return itms.StornoValue_Netto

                ' Nr and TargetAgent_Title are agreement columns too and are covered by the guard
                ' list above.
                Case enumColumnTypeIncoming.CurrentAgreement_Nr : Return itms.CurrentAgreement.Nr
                Case enumColumnTypeIncoming.CurrentAgreement_TargetAgent_Title : Return itms.CurrentAgreement.TargetAgent_Title
                ' Unhandled column types pause in the debugger when one is attached and otherwise
                ' return Nothing.
                Case Else
                    If Debugger.IsAttached Then Debugger.Break()
            End Select
            Return Nothing
        End Function

        ''' <summary>
        ''' All style properties stay at Nothing, so GetValueStyle returns Nothing for every cell
        ''' until they are set.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub


        ''' <summary>
        ''' Column type, title and base style go to the base class. The five conditional styles are
        ''' stored here and read only by GetValueStyle.
        ''' </summary>
        Public Sub New(ColumnType As enumColumnTypeIncoming, Title As String, Optional Style As clsRangeFormatBase = Nothing, Optional Style_SameMonth As clsRangeFormatBase = Nothing, Optional Style_Agent1_InActiv As clsRangeFormatBase = Nothing, Optional Style_Agent2_InActiv As clsRangeFormatBase = Nothing, Optional Style_Agent3_InActiv As clsRangeFormatBase = Nothing, Optional Style_IsMultiAgent As clsRangeFormatBase = Nothing)
            MyBase.New(ColumnType, Title, Style)
            Me.Style_SameMonth = Style_SameMonth
            Me.Style_Agent1_InActiv = Style_Agent1_InActiv
            Me.Style_Agent2_InActiv = Style_Agent2_InActiv
            Me.Style_Agent3_InActiv = Style_Agent3_InActiv
            Me.Style_IsMultiAgent = Style_IsMultiAgent
        End Sub

        ''' <summary>
        ''' Turns the base binding name into a property path by replacing every "CurrentAgreement_"
        ''' with "CurrentAgreement.". For example, "CurrentAgreement_Object_Title" becomes
        ''' "CurrentAgreement.Object_Title", while "SumValue" is returned unchanged. Replace acts on
        ''' every occurrence, not only on a leading prefix.
        ''' </summary>
        Public Overrides Function GetBindingName() As String
            Dim tmp As String = MyBase.GetBindingName
            Return tmp.Replace("CurrentAgreement_", "CurrentAgreement.")
        End Function

        ''' <summary>
        ''' Picks a conditional format for one cell or returns Nothing. The ElseIf chain only
        ''' evaluates the first style that is configured. Example: with Style_SameMonth and
        ''' Style_Agent1_InActiv both set and a TargetDate given, a cell outside the target month
        ''' gets Nothing even when Agent1 is inactive, because the agent branch is never reached.
        ''' </summary>
        Public Overrides Function GetValueStyle(Item As clsIncomeingPaymentsWithAgreementInfos, TargetDate As Date?) As clsRangeFormatBase
            ' Holds the chosen style; it stays Nothing when the condition of the selected branch
            ' is not met.
            Dim tmp As Object = Nothing
            ' The same-month check needs a TargetDate. Without one, the chain falls through to the
            ' agent styles even when Style_SameMonth is set.
            If Style_SameMonth IsNot Nothing AndAlso TargetDate IsNot Nothing Then
                ' The value compared with TargetDate is this column's own cell value from
                ' GetValue, so the result depends on what ColumnType returns. A row whose needed
                ' agreement is missing passes Nothing here.
                If Item IsNot Nothing AndAlso IsSameMonth(TargetDate, GetValue(Item, TargetDate)) Then tmp = Style_SameMonth
            ElseIf Style_Agent1_InActiv IsNot Nothing Then
                ' Each agent check requires the row, its agreement and that agent to exist; any
                ' missing link leaves the cell unstyled.
                If Item IsNot Nothing AndAlso Item.CurrentAgreement IsNot Nothing AndAlso Item.CurrentAgreement.Agent1 IsNot Nothing Then
                    If Not Item.CurrentAgreement.Agent1.IsProvisionActive Then
                        tmp = Style_Agent1_InActiv
                    End If
                End If
            ElseIf Style_Agent2_InActiv IsNot Nothing Then
                If Item IsNot Nothing AndAlso Item.CurrentAgreement IsNot Nothing AndAlso Item.CurrentAgreement.Agent2 IsNot Nothing Then
                    If Not Item.CurrentAgreement.Agent2.IsProvisionActive Then
                        tmp = Style_Agent2_InActiv
                    End If
                End If
            ElseIf Style_Agent3_InActiv IsNot Nothing Then
                If Item IsNot Nothing AndAlso Item.CurrentAgreement IsNot Nothing AndAlso Item.CurrentAgreement.Agent3 IsNot Nothing Then
                    If Not Item.CurrentAgreement.Agent3.IsProvisionActive Then
                        tmp = Style_Agent3_InActiv
                    End If
                End If
            ElseIf Style_IsMultiAgent IsNot Nothing Then
                ' Multi-agent styling needs only an agreement, not any particular agent.
                If Item IsNot Nothing AndAlso Item.CurrentAgreement IsNot Nothing Then
                    If Item.CurrentAgreement.IsMultiAgent Then
                        tmp = Style_IsMultiAgent
                    End If
                End If
            End If
            ' tmp is declared Object but only ever holds Nothing or one of the clsRangeFormatBase
            ' properties, so the implicit conversion on return keeps its type.
            Return tmp
        End Function

    End Class

End Namespace
