Imports JalraTor.Shared.SharedStructure.Calendar.Date
Imports JalraTor.Shared.SharedStructure.Excel.Statistic.DateColumnStructure
Imports JalraTor.Shared.SharedStructure.Win
Imports JalraTor.Shared.SharedStructure.Agreement.BaseStructure
Imports JalraTor.Shared.SharedStructure.Agreement.AgreementStructure
Imports JalraTor.Shared.SharedStructure.Agreement.AgentProvision.Base
Imports CSStructure
Imports JalraTor.Shared.SharedStructure.Agreement.AgentProvision.BoniMaliStructure

Namespace Excel.Statistic.DORLAZA

    ''' <summary>
    ''' Column definition for the agreement statistics export. Each instance binds one
    ''' enumColumnTypeAgreement to a title and styles, and supplies the cell value, the footer
    ''' value, the binding name and the cell style for a clsAgreementInfoWithAddInfos row. Several
    ''' values depend on the TargetDate passed in, so the same column can give different cells and
    ''' footers for different target months.
    ''' </summary>
    <Serializable>
    Public Class clsColumnInfoAgreement
        Inherits clsColumnInfo(Of enumColumnTypeAgreement, clsAgreementInfoWithAddInfos)

        ''' <summary>
        ''' Used only when a TargetDate is given. It applies to a cell when IsSameMonth returns true
        ''' for the TargetDate and the cell value read as a date. Because GetValueStyle tests the
        ''' styles in a fixed order, setting this style means none of the agent or multi-agent
        ''' styles below is ever tested while a TargetDate is present.
        ''' </summary>
        Public Property Style_SameMonth As clsRangeFormatBase = Nothing
        ''' <summary>
        ''' Applies when the agreement has an Agent1 whose IsProvisionActive is false. It is only
        ''' tested when Style_SameMonth is Nothing or no TargetDate is given.
        ''' </summary>
        Public Property Style_Agent1_InActiv As clsRangeFormatBase = Nothing
        ''' <summary>
        ''' Applies when the agreement has an Agent2 whose IsProvisionActive is false. GetValueStyle
        ''' reaches it only when the SameMonth branch is skipped and Style_Agent1_InActiv is
        ''' Nothing. The ElseIf chain picks a branch by which style is set, not by which condition
        ''' matches. So a set Agent1 style hides this one even on rows where Agent1 is active or
        ''' missing.
        ''' </summary>
        Public Property Style_Agent2_InActiv As clsRangeFormatBase = Nothing
        ''' <summary>
        ''' Applies when the agreement has an Agent3 whose IsProvisionActive is false. It is reached
        ''' only when the SameMonth branch is skipped and both the Agent1 and Agent2 styles are
        ''' Nothing. A row without Agent3 gets no style from it, just like a row whose Agent3 is
        ''' active.
        ''' </summary>
        Public Property Style_Agent3_InActiv As clsRangeFormatBase = Nothing
        ''' <summary>
        ''' Lowest priority style. It is tested only when all four styles above are Nothing, or when
        ''' Style_SameMonth is set but no TargetDate is given.
        ''' </summary>
        Public Property Style_IsMultiAgent As clsRangeFormatBase = Nothing

        ''' <summary>
        ''' When True, the sales footers (YearSales, FullSales, MonthSales, FullSalesNetto,
        ''' Agent1_MonthSalesNettoMax) leave out agreements whose commission stop date falls in the
        ''' same calendar month as their insert date. Cell values are not affected; only the footer
        ''' sums are.
        ''' </summary>
        Public Property Footer_SalesWithOutProviStop As Boolean = False

        ''' <summary>
        ''' determin if The Column Value contains Boolean
        ''' </summary>
        ''' <returns></returns>
        Public Overrides ReadOnly Property IsBoolean As Boolean
            Get
                ' Columns whose GetValue returns TrueValue or FalseValue text instead of the raw
                ' flag. This list must match the branches in GetValue that return TrueValue or
                ' FalseValue. IsUpselling is not in it because its cell returns the raw value.
                Return {enumColumnTypeAgreement.IsStorno,
                        enumColumnTypeAgreement.IsRepeated,
                        enumColumnTypeAgreement.IsCommissionStop,
                        enumColumnTypeAgreement.IsCommissionCancellation,
                        enumColumnTypeAgreement.IsProviStornoManuallyDone,
                        enumColumnTypeAgreement.DidSegmentChanged}.Contains(ColumnType)
            End Get
        End Property

        ''' <summary>
        ''' determin if The Column Value contains Methode
        ''' </summary>
        ''' <returns></returns>
        Public Overrides ReadOnly Property IsMethode As Boolean
            Get
                ' Columns whose value comes from a call that takes the TargetDate, or from a
                ' movement list filtered by it, rather than from a plain property. Some of these
                ' also get "." as their binding name in GetBindingName.
                Select Case ColumnType
                    ' Nineteen column types are listed. The ten Get... calls and the flat-rate
                    ' column are exactly the eleven cases that GetBindingName maps to ".". The
                    ' eight movement value and note columns are listed here too, but they keep the
                    ' base binding name. A new TargetDate column therefore has to be added to this
                    ' list, to GetBindingName where needed, and to GetValue and GetFooterValue.
                    Case enumColumnTypeAgreement.ListAppendAgreementMovements_Agent1_SpecialPayment,
                         enumColumnTypeAgreement.ListAppendAgreementMovements_Agent1_SpecialPayment_Note,
                         enumColumnTypeAgreement.ListAppendAgreementMovements_Agent1_AdditionalAdvance,
                         enumColumnTypeAgreement.ListAppendAgreementMovements_Agent1_AdditionalAdvance_Note,
                         enumColumnTypeAgreement.Agent1_Prov_FlatRateProductionArticle_Display_Value_Display,
                         enumColumnTypeAgreement.ListAppendAgreementMovements_Agent1_SpecialPaymentIncentive,
                         enumColumnTypeAgreement.ListAppendAgreementMovements_Agent1_SpecialPaymentIncentive_Note,
                         enumColumnTypeAgreement.ListAppendAgreementMovements_Agent1_FocusBoniManually_Note,
                         enumColumnTypeAgreement.GetAdvanceCalMonthByAgent1AtLastDateToTargetDate,
                         enumColumnTypeAgreement.GetAdvanceByAgent1AtLastDateToTargetDate,
                         enumColumnTypeAgreement.GetAdvanceByMonthReductionByAgent1AtLastDateToTargetDate,
                         enumColumnTypeAgreement.GetAdvanceByMonthWithProvisionReductionDisplayByAgent1AtLastDateToTargetDate,
                         enumColumnTypeAgreement.GetAdvanceByAgent1AtDate,
                         enumColumnTypeAgreement.GetAdvanceByMonthReductionByAgent1AtDate,
                         enumColumnTypeAgreement.GetAdvanceByMonthWithProvisionReductionDisplayByAgent1AtTargetDate,
                         enumColumnTypeAgreement.GetCalculated_Agent1_AdvanceMaxFullSalesDisplay_StornoReserve,
                         enumColumnTypeAgreement.GetCalculated_Agent1_AdvanceMaxFullSalesDisplay_AfterStornoReserve,
                         enumColumnTypeAgreement.ListAppendAgreementMovements_Agent1_FocusBoniManually,
                         enumColumnTypeAgreement.GetAdvanceCalMonthByAgent1AtDate
                        ' Every listed column reports True, whether its value comes from a Get...
                        ' call with the TargetDate or from a first-match lookup in a movement
                        ' list.
                        Return True
                    ' All other columns report False. This includes the plain property columns
                    ' next to them, such as Agent1_AdvanceMaxFullSalesDisplay or the
                    ' Calculated_..._StornoReserve properties, even where their footer is computed
                    ' in GetFooterValue.
                    Case Else
                        Return False
                End Select
            End Get
        End Property

#Region "Oevrrides"

        ''' <summary>
        ''' Only IsRepeated gets its own text. The other five columns in IsBoolean (IsStorno,
        ''' IsCommissionStop, IsCommissionCancellation, IsProviStornoManuallyDone,
        ''' DidSegmentChanged) use the base class text. GetValue returns this property as the cell
        ''' content for all six, so changing the text here changes what the exported cells contain.
        ''' </summary>
        Public Overrides ReadOnly Property TrueValue As String
            Get
                ' Repeated agreements show "Verlängert" and new ones show "Neu". Every other
                ' boolean column uses the base class text.
                If ColumnType = enumColumnTypeAgreement.IsRepeated Then
                    Return "Verlängert"
                End If

                ' Every other column type falls back to the inherited text, including column types
                ' that are not boolean at all and never call this property.
                Return MyBase.TrueValue
            End Get
        End Property

        ''' <summary>
        ''' This is the counterpart of TrueValue and must be kept in step with it, so that
        ''' IsRepeated keeps a matched pair of texts. Every other column reads the base FalseValue.
        ''' </summary>
        Public Overrides ReadOnly Property FalseValue As String
            Get
                If ColumnType = enumColumnTypeAgreement.IsRepeated Then
                    Return "Neu"
                End If

                Return MyBase.FalseValue
            End Get
        End Property

#End Region

        ''' <summary>
        ''' Leaves every style Nothing and Footer_SalesWithOutProviStop False.
        ''' </summary>
        Public Sub New()
        End Sub

        ''' <summary>
        ''' All style arguments are optional, so a column can be built from only a type and a title.
        ''' A style that is not passed stays Nothing, and GetValueStyle then skips its branch. The
        ''' order of the optional parameters follows the order in which GetValueStyle tests the
        ''' styles.
        ''' </summary>
        Public Sub New(ByVal ColumnType As enumColumnTypeAgreement,
                       ByVal Title As String,
                       Optional ByVal Style As clsRangeFormatBase = Nothing,
                       Optional ByVal Style_SameMonth As clsRangeFormatBase = Nothing,
                       Optional ByVal Style_Agent1_InActiv As clsRangeFormatBase = Nothing,
                       Optional ByVal Style_Agent2_InActiv As clsRangeFormatBase = Nothing,
                       Optional ByVal Style_Agent3_InActiv As clsRangeFormatBase = Nothing,
                       Optional ByVal Style_IsMultiAgent As clsRangeFormatBase = Nothing)
            ' The base class keeps the column type, title and default style. Only the five
            ' conditional styles are stored here.
            MyBase.New(ColumnType,
                       Title,
                       Style)

            ' Me. is required here because each parameter has the same name as its property.
            ' Without it, the parameter would be assigned to itself and the property would stay
            ' Nothing.
            Me.Style_SameMonth = Style_SameMonth
            Me.Style_Agent1_InActiv = Style_Agent1_InActiv
            Me.Style_Agent2_InActiv = Style_Agent2_InActiv
            Me.Style_Agent3_InActiv = Style_Agent3_InActiv

            Me.Style_IsMultiAgent = Style_IsMultiAgent
        End Sub

        ''' <summary>
        ''' returns the FooterValue
        ''' </summary>
        ''' <param name="Items"></param>
        ''' <returns></returns>
        Public Overrides Function GetFooterValue(Items As IEnumerable(Of clsAgreementInfoWithAddInfos), TargetDate As Date?) As Object

            ' A missing item list gives no footer at all, not zero.
            If Items Is Nothing Then Return Nothing

            ' Each case returns directly, so the column type alone decides the footer. There are
            ' four kinds: plain Sum or Average over a row property or a TargetDate call; sums
            ' filtered by the commission-stop month rule; Display advance sums capped by a single
            ' agent limit; and movement sums matched on TargetDate. Sum over an empty Items gives
            ' 0, and nullable values that are Nothing are skipped.
            Select Case ColumnType
                ' With Footer_SalesWithOutProviStop set, the sum skips agreements stopped in their
                ' own insert month. Otherwise it sums every row.
                Case enumColumnTypeAgreement.YearSales
                    ' Footer_SalesWithOutProviStop is read on every call, so changing it between
                    ' exports changes the footers without building the column again.
                    If Footer_SalesWithOutProviStop = True Then
                        ' Or and OrElse share one precedence level, so this reads as (no stop date
                        ' Or no insert date) OrElse months differ. An agreement missing either
                        ' date is always counted. AddDays(-Day + 1) moves a date to day 1 of its
                        ' month: day 17 becomes day 1 after AddDays(-16). The two day-1 values are
                        ' compared, so a stop on day 28 of the insert month is excluded, while a
                        ' stop on day 1 of the following month is counted.
                        Return (From obj As clsAgreementInfoWithAddInfos In Items Where Not obj.CommissionStop_Date.HasValue Or
                                                                                        Not obj.InsertDate.HasValue OrElse
                                                                                        obj.CommissionStop_Date.Value.Date.AddDays((obj.CommissionStop_Date.Value.Day * -1) + 1) <> obj.InsertDate.Value.Date.AddDays((obj.InsertDate.Value.Day * -1) + 1) Select obj.YearSales).Sum
                    Else
                        ' Unfiltered sum over all rows.
                        Return (From obj As clsAgreementInfoWithAddInfos In Items Select obj.YearSales).Sum
                    End If
                ' FullSales uses the same month filter. Five footers repeat this expression
                ' (YearSales, FullSales, MonthSales, FullSalesNetto, Agent1_MonthSalesNettoMax),
                ' so any change to the rule has to be made in each copy to keep the footers
                ' consistent.
                Case enumColumnTypeAgreement.FullSales
                    If Footer_SalesWithOutProviStop = True Then
                        ' The comparison uses whole day-1 dates, not month numbers. An insert in
                        ' month 4 of one year and a stop in month 4 of the next year give
                        ' different day-1 dates, so that agreement is still counted in the footer.
                        Return (From obj As clsAgreementInfoWithAddInfos In Items Where Not obj.CommissionStop_Date.HasValue Or
                                                                                        Not obj.InsertDate.HasValue OrElse
                                                                                        obj.CommissionStop_Date.Value.Date.AddDays((obj.CommissionStop_Date.Value.Day * -1) + 1) <> obj.InsertDate.Value.Date.AddDays((obj.InsertDate.Value.Day * -1) + 1) Select obj.FullSales).Sum
                    Else
                        ' With the flag off, agreements stopped in their insert month are
                        ' included. The footer is then at least as large as with the flag on,
                        ' provided the sales values are not negative.
                        Return (From obj As clsAgreementInfoWithAddInfos In Items Select obj.FullSales).Sum
                    End If
                ' MonthSales is summed like the yearly and full figures. The footer is a total of
                ' the monthly values over all rows, not an average per row.
                Case enumColumnTypeAgreement.MonthSales
                    If Footer_SalesWithOutProviStop = True Then
                        ' .Date drops the time of day before the day shift. A stop at 23:00 on day
                        ' 1 and an insert at 08:00 on day 30 of the same month both reduce to the
                        ' same day-1 date, so the row is left out.
                        Return (From obj As clsAgreementInfoWithAddInfos In Items Where Not obj.CommissionStop_Date.HasValue Or
                                                                                        Not obj.InsertDate.HasValue OrElse
                                                                                        obj.CommissionStop_Date.Value.Date.AddDays((obj.CommissionStop_Date.Value.Day * -1) + 1) <> obj.InsertDate.Value.Date.AddDays((obj.InsertDate.Value.Day * -1) + 1) Select obj.MonthSales).Sum
                    Else
                        Return (From obj As clsAgreementInfoWithAddInfos In Items Select obj.MonthSales).Sum
                    End If
                Case enumColumnTypeAgreement.FullSalesNetto
                    If Footer_SalesWithOutProviStop = True Then
                        Return (From obj As clsAgreementInfoWithAddInfos In Items Where Not obj.CommissionStop_Date.HasValue Or
                                                                                        Not obj.InsertDate.HasValue OrElse
                                                                                        obj.CommissionStop_Date.Value.Date.AddDays((obj.CommissionStop_Date.Value.Day * -1) + 1) <> obj.InsertDate.Value.Date.AddDays((obj.InsertDate.Value.Day * -1) + 1) Select obj.FullSalesNetto).Sum
                    Else
                        ' The netto branches read the same FullSalesNetto property and differ only
                        ' in the Where clause. The cells in GetValue always show the unfiltered
                        ' per-row value.
                        Return (From obj As clsAgreementInfoWithAddInfos In Items Select obj.FullSalesNetto).Sum
                    End If
                ' Plain sum; unlike the Display variant below, it is not capped by any agent
                ' limit.
                Case enumColumnTypeAgreement.Agent1_AdvanceMaxFullSales
                    ' Every row adds its value, including rows without Agent1 and rows of
                    ' different agents, because this column builds no limit lists.
                    Return (From obj As clsAgreementInfoWithAddInfos In Items Select obj.Agent1_AdvanceMaxFullSales).Sum
                Case enumColumnTypeAgreement.Agent1_AdvanceMaxFullSalesDisplay
                    ' The footer is the sum of the column, capped by an agent advance limit only
                    ' when the limit entries collected below all belong to exactly one agent.
                    Dim ColumnValue = (From obj As clsAgreementInfoWithAddInfos In Items Select obj.Agent1_AdvanceMaxFullSalesDisplay).Sum

                    ' The limit taken depends on Agent1's role. A plain agent uses AdvanceLimit, a
                    ' team-leader calculation uses TeamLeader_AdvanceLimit, and a sales-manager
                    ' calculation uses SalesManager_AdvanceLimit. An agent flagged as both roles
                    ' matches none of the three queries. Limits that are Nothing or not above 0
                    ' are skipped, and rows without Agent1 add nothing.
                    Dim ValueListAgent = (From obj As clsAgreementInfoWithAddInfos In Items Where Not obj.Agent1 Is Nothing AndAlso Not obj.Agent1.IsTeamLeaderCalculation AndAlso Not obj.Agent1.IsSalesManagerCalculation AndAlso obj.Agent1.AdvanceLimit.HasValue AndAlso
                                 obj.Agent1.AdvanceLimit.Value > 0 Select New _clsHelpClass With {.IdKey = obj.Agent1.IdKey, .Value = obj.Agent1.AdvanceLimit}).ToList
                    ' Team-leader entries need IsTeamLeaderCalculation true,
                    ' IsSalesManagerCalculation false, and a TeamLeader_AdvanceLimit above 0. The
                    ' key stored is still Agent1.IdKey, so this entry counts as the same agent as
                    ' a plain-agent entry with that key.
                    Dim ValueListAgentTeamleader = (From obj As clsAgreementInfoWithAddInfos In Items Where Not obj.Agent1 Is Nothing AndAlso obj.Agent1.IsTeamLeaderCalculation AndAlso Not obj.Agent1.IsSalesManagerCalculation AndAlso obj.Agent1.TeamLeader_AdvanceLimit.HasValue AndAlso
                                 obj.Agent1.TeamLeader_AdvanceLimit.Value > 0 Select New _clsHelpClass With {.IdKey = obj.Agent1.IdKey, .Value = obj.Agent1.TeamLeader_AdvanceLimit}).ToList
                    ' Sales-manager entries need IsSalesManagerCalculation true,
                    ' IsTeamLeaderCalculation false, and a SalesManager_AdvanceLimit above 0. A
                    ' row whose agent has neither flag can only be counted by the plain-agent list
                    ' above.
                    Dim ValueListAgentSalesmanager = (From obj As clsAgreementInfoWithAddInfos In Items Where Not obj.Agent1 Is Nothing AndAlso Not obj.Agent1.IsTeamLeaderCalculation AndAlso obj.Agent1.IsSalesManagerCalculation AndAlso obj.Agent1.SalesManager_AdvanceLimit.HasValue AndAlso
                                 obj.Agent1.SalesManager_AdvanceLimit.Value > 0 Select New _clsHelpClass With {.IdKey = obj.Agent1.IdKey, .Value = obj.Agent1.SalesManager_AdvanceLimit}).ToList

                    ' Entries are added per agreement, not per distinct agent. Two agreements of
                    ' the same agent therefore give two entries.
                    Dim FooterValueList As New List(Of _clsHelpClass)
                    ' The lists are appended in the order plain agent, team leader, sales manager.
                    ' Within each list, Items order is kept. This order decides which entry
                    ' FirstOrDefault picks when the limit is compared below.
                    If Not ValueListAgent Is Nothing AndAlso ValueListAgent.Any Then FooterValueList.AddRange(ValueListAgent)
                    If Not ValueListAgentTeamleader Is Nothing AndAlso ValueListAgentTeamleader.Any Then FooterValueList.AddRange(ValueListAgentTeamleader)
                    If Not ValueListAgentSalesmanager Is Nothing AndAlso ValueListAgentSalesmanager.Any Then FooterValueList.AddRange(ValueListAgentSalesmanager)

                    ' The cap applies only when the entries belong to exactly one agent, and the
                    ' smaller of sum and limit is returned. Example: sum 1200 with limit 1000 gives
                    ' 1000; sum 800 with limit 1000 gives 800.
                    If FooterValueList.Select(Function(x) x.IdKey).Distinct.Count = 1 Then
                        ' This line is reached only when every entry shares one IdKey, so the list
                        ' is not empty and FirstOrDefault gives an entry. Its Value is not
                        ' Nothing, because only limits above 0 were collected. CDec turns the
                        ' summed column value into a Decimal for the comparison.
                        If CDec(ColumnValue) > CDec(FooterValueList.FirstOrDefault.Value) Then
                            ' Example: two agreements of the same plain agent with limit 1000 and
                            ' values 700 and 600 give two entries with one distinct key. The sum
                            ' is 1300, and 1000 is returned.
                            Return CDec(FooterValueList.FirstOrDefault.Value)
                        Else
                            ' The sum is at or below the limit, so it is returned unchanged.
                            ' Example: values 300 and 400 with limit 1000 give 700.
                            Return CDec(ColumnValue)
                        End If
                    Else
                        ' With no limit, or with entries of more than one agent, the plain sum is
                        ' returned uncapped.
                        Return CDec(ColumnValue)
                    End If

                ' Same capping rule as Agent1_AdvanceMaxFullSalesDisplay, but each row's value is
                ' computed for the TargetDate.
                Case enumColumnTypeAgreement.GetAdvanceByAgent1AtLastDateToTargetDate
                    ' Each row's call gets the same TargetDate that GetValue passes for the cell.
                    ' With that TargetDate and no cap, this footer therefore equals the sum of the
                    ' column's cells.
                    Dim ColumnValue = (From obj As clsAgreementInfoWithAddInfos In Items Select obj.GetAdvanceByAgent1AtLastDateToTargetDate(TargetDate)).Sum

                    ' The limit lists do not depend on TargetDate. The cap is the agent's current
                    ' limit, whatever month the per-row values are computed for.
                    Dim ValueListAgent = (From obj As clsAgreementInfoWithAddInfos In Items Where Not obj.Agent1 Is Nothing AndAlso Not obj.Agent1.IsTeamLeaderCalculation AndAlso
                                                                                                  Not obj.Agent1.IsSalesManagerCalculation AndAlso obj.Agent1.AdvanceLimit.HasValue AndAlso
                                                                                                  obj.Agent1.AdvanceLimit.Value > 0 Select New _clsHelpClass With {.IdKey = obj.Agent1.IdKey,
                                                                                                                                                                   .Value = obj.Agent1.AdvanceLimit}).ToList
                    Dim ValueListAgentTeamleader = (From obj As clsAgreementInfoWithAddInfos In Items Where Not obj.Agent1 Is Nothing AndAlso obj.Agent1.IsTeamLeaderCalculation AndAlso
                                                                                                             Not obj.Agent1.IsSalesManagerCalculation AndAlso obj.Agent1.TeamLeader_AdvanceLimit.HasValue AndAlso
                                                                                                             obj.Agent1.TeamLeader_AdvanceLimit.Value > 0 Select New _clsHelpClass With {.IdKey = obj.Agent1.IdKey,
                                                                                                                                                                                         .Value = obj.Agent1.TeamLeader_AdvanceLimit}).ToList
                    Dim ValueListAgentSalesmanager = (From obj As clsAgreementInfoWithAddInfos In Items Where Not obj.Agent1 Is Nothing AndAlso Not obj.Agent1.IsTeamLeaderCalculation AndAlso
                                                                                                             obj.Agent1.IsSalesManagerCalculation AndAlso obj.Agent1.SalesManager_AdvanceLimit.HasValue AndAlso
                                                                                                             obj.Agent1.SalesManager_AdvanceLimit.Value > 0 Select New _clsHelpClass With {.IdKey = obj.Agent1.IdKey,
                                                                                                                                                                                         .Value = obj.Agent1.SalesManager_AdvanceLimit}).ToList
                    Dim FooterValueList As New List(Of _clsHelpClass)
                    If Not ValueListAgent Is Nothing AndAlso ValueListAgent.Any Then FooterValueList.AddRange(ValueListAgent)
                    If Not ValueListAgentTeamleader Is Nothing AndAlso ValueListAgentTeamleader.Any Then FooterValueList.AddRange(ValueListAgentTeamleader)
                    If Not ValueListAgentSalesmanager Is Nothing AndAlso ValueListAgentSalesmanager.Any Then FooterValueList.AddRange(ValueListAgentSalesmanager)

                    ' Example: one agreement of agent A with limit 1000 and one of agent B without
                    ' any limit. B adds no entry, only A's key remains, and so the combined sum of
                    ' both rows is capped at 1000.
                    If FooterValueList.Select(Function(x) x.IdKey).Distinct.Count = 1 Then
                        If CDec(ColumnValue) > CDec(FooterValueList.FirstOrDefault.Value) Then
                            Return CDec(FooterValueList.FirstOrDefault.Value)
                        Else
                            Return CDec(ColumnValue)
                        End If
                    Else
                        Return CDec(ColumnValue)
                    End If

                ' Same capping rule; each row's value is taken at the TargetDate.
                Case enumColumnTypeAgreement.GetAdvanceByAgent1AtDate
                    ' This case differs from the one above only in the per-row call. The limit
                    ' lists, their order and the capping rule are built the same way.
                    Dim ColumnValue = (From obj As clsAgreementInfoWithAddInfos In Items Select obj.GetAdvanceByAgent1AtDate(TargetDate)).Sum

                    Dim ValueListAgent = (From obj As clsAgreementInfoWithAddInfos In Items Where Not obj.Agent1 Is Nothing AndAlso Not obj.Agent1.IsTeamLeaderCalculation AndAlso
                                                                                                  Not obj.Agent1.IsSalesManagerCalculation AndAlso obj.Agent1.AdvanceLimit.HasValue AndAlso
                                                                                                  obj.Agent1.AdvanceLimit.Value > 0 Select New _clsHelpClass With {.IdKey = obj.Agent1.IdKey,
                                                                                                                                                                   .Value = obj.Agent1.AdvanceLimit}).ToList
                    Dim ValueListAgentTeamleader = (From obj As clsAgreementInfoWithAddInfos In Items Where Not obj.Agent1 Is Nothing AndAlso obj.Agent1.IsTeamLeaderCalculation AndAlso
                                                                                                             Not obj.Agent1.IsSalesManagerCalculation AndAlso obj.Agent1.TeamLeader_AdvanceLimit.HasValue AndAlso
                                                                                                             obj.Agent1.TeamLeader_AdvanceLimit.Value > 0 Select New _clsHelpClass With {.IdKey = obj.Agent1.IdKey,
                                                                                                                                                                                         .Value = obj.Agent1.TeamLeader_AdvanceLimit}).ToList
                    Dim ValueListAgentSalesmanager = (From obj As clsAgreementInfoWithAddInfos In Items Where Not obj.Agent1 Is Nothing AndAlso Not obj.Agent1.IsTeamLeaderCalculation AndAlso
                                                                                                             obj.Agent1.IsSalesManagerCalculation AndAlso obj.Agent1.SalesManager_AdvanceLimit.HasValue AndAlso
                                                                                                             obj.Agent1.SalesManager_AdvanceLimit.Value > 0 Select New _clsHelpClass With {.IdKey = obj.Agent1.IdKey,
                                                                                                                                                                                         .Value = obj.Agent1.SalesManager_AdvanceLimit}).ToList
                    Dim FooterValueList As New List(Of _clsHelpClass)

                    If Not ValueListAgent Is Nothing AndAlso ValueListAgent.Any Then FooterValueList.AddRange(ValueListAgent)
                    If Not ValueListAgentTeamleader Is Nothing AndAlso ValueListAgentTeamleader.Any Then FooterValueList.AddRange(ValueListAgentTeamleader)
                    If Not ValueListAgentSalesmanager Is Nothing AndAlso ValueListAgentSalesmanager.Any Then FooterValueList.AddRange(ValueListAgentSalesmanager)

                    ' Example: agreements of agent A with limit 1000 and agent B with limit 500
                    ' give two distinct keys. The plain sum is returned, however large it is.
                    If FooterValueList.Select(Function(x) x.IdKey).Distinct.Count = 1 Then
                        If CDec(ColumnValue) > CDec(FooterValueList.FirstOrDefault.Value) Then
                            Return CDec(FooterValueList.FirstOrDefault.Value)
                        Else
                            Return CDec(ColumnValue)
                        End If
                    Else
                        Return CDec(ColumnValue)
                    End If

                ' Reduction footers are plain sums with no agent-limit cap.
                Case enumColumnTypeAgreement.Agent1_AdvanceMaxFullSales_Reduction
                    Return (From obj As clsAgreementInfoWithAddInfos In Items Select obj.Agent1_AdvanceMaxFullSales_Reduction).Sum
                ' Each row is computed with the shared TargetDate and summed without a cap. With
                ' the same TargetDate the footer matches the sum of this column's cells.
                Case enumColumnTypeAgreement.GetAdvanceByMonthReductionByAgent1AtLastDateToTargetDate
                    Return (From obj As clsAgreementInfoWithAddInfos In Items Select obj.GetAdvanceByMonthReductionByAgent1AtLastDateToTargetDate(TargetDate)).Sum
                ' This is the at-date variant of the reduction above. It is also a plain sum over
                ' the rows' own calls.
                Case enumColumnTypeAgreement.GetAdvanceByMonthReductionByAgent1AtDate
                    Return (From obj As clsAgreementInfoWithAddInfos In Items Select obj.GetAdvanceByMonthReductionByAgent1AtDate(TargetDate)).Sum
                ' This footer sums Agent1_AdvanceMaxFullSales_WithProvisionReduction, the value
                ' the cell in GetValue shows.
                Case enumColumnTypeAgreement.Agent1_AdvanceMaxFullSales_WithProvisionReduction
                    Return (From obj As clsAgreementInfoWithAddInfos In Items Select obj.Agent1_AdvanceMaxFullSales_WithProvisionReduction).Sum
                ' Same single-limit capping rule as the other Display advance footers.
                Case enumColumnTypeAgreement.Agent1_AdvanceMaxFullSales_WithProvisionReductionDisplay
                    ' The cells of this column show each row's uncapped value. Only this footer
                    ' applies the single-agent limit, so it can be smaller than the sum of the
                    ' visible cells.
                    Dim ColumnValue = (From obj As clsAgreementInfoWithAddInfos In Items Select obj.Agent1_AdvanceMaxFullSales_WithProvisionReductionDisplay).Sum

                    Dim ValueListAgent = (From obj As clsAgreementInfoWithAddInfos In Items Where Not obj.Agent1 Is Nothing AndAlso Not obj.Agent1.IsTeamLeaderCalculation AndAlso Not obj.Agent1.IsSalesManagerCalculation AndAlso obj.Agent1.AdvanceLimit.HasValue AndAlso
                                                                  obj.Agent1.AdvanceLimit.Value > 0 Select New _clsHelpClass With {.IdKey = obj.Agent1.IdKey, .Value = obj.Agent1.AdvanceLimit}).ToList
                    Dim ValueListAgentTeamleader = (From obj As clsAgreementInfoWithAddInfos In Items Where Not obj.Agent1 Is Nothing AndAlso obj.Agent1.IsTeamLeaderCalculation AndAlso Not obj.Agent1.IsSalesManagerCalculation AndAlso obj.Agent1.TeamLeader_AdvanceLimit.HasValue AndAlso
                                                                           obj.Agent1.TeamLeader_AdvanceLimit.Value > 0 Select New _clsHelpClass With {.IdKey = obj.Agent1.IdKey, .Value = obj.Agent1.TeamLeader_AdvanceLimit}).ToList
                    Dim ValueListAgentSalesmanager = (From obj As clsAgreementInfoWithAddInfos In Items Where Not obj.Agent1 Is Nothing AndAlso Not obj.Agent1.IsTeamLeaderCalculation AndAlso obj.Agent1.IsSalesManagerCalculation AndAlso obj.Agent1.SalesManager_AdvanceLimit.HasValue AndAlso
                                                                           obj.Agent1.SalesManager_AdvanceLimit.Value > 0 Select New _clsHelpClass With {.IdKey = obj.Agent1.IdKey, .Value = obj.Agent1.SalesManager_AdvanceLimit}).ToList
                    Dim FooterValueList As New List(Of _clsHelpClass)
                    If Not ValueListAgent Is Nothing AndAlso ValueListAgent.Any Then FooterValueList.AddRange(ValueListAgent)
                    If Not ValueListAgentTeamleader Is Nothing AndAlso ValueListAgentTeamleader.Any Then FooterValueList.AddRange(ValueListAgentTeamleader)
                    If Not ValueListAgentSalesmanager Is Nothing AndAlso ValueListAgentSalesmanager.Any Then FooterValueList.AddRange(ValueListAgentSalesmanager)

                    ' Same decision as in the other capped footers: one distinct agent key means
                    ' the smaller of sum and limit is returned, and zero or several keys mean the
                    ' plain sum.
                    If FooterValueList.Select(Function(x) x.IdKey).Distinct.Count = 1 Then
                        If CDec(ColumnValue) > CDec(FooterValueList.FirstOrDefault.Value) Then
                            Return CDec(FooterValueList.FirstOrDefault.Value)
                        Else
                            Return CDec(ColumnValue)
                        End If
                    Else
                        Return CDec(ColumnValue)
                    End If

                ' Same single-limit capping rule, with each row computed for the TargetDate.
                Case enumColumnTypeAgreement.GetAdvanceByMonthWithProvisionReductionDisplayByAgent1AtLastDateToTargetDate
                    ' The per-row call uses the last-date variant for the TargetDate. The capping
                    ' afterwards does not depend on the date.
                    Dim ColumnValue = (From obj As clsAgreementInfoWithAddInfos In Items Select obj.GetAdvanceByMonthWithProvisionReductionDisplayByAgent1AtLastDateToTargetDate(TargetDate)).Sum

                    Dim ValueListAgent = (From obj As clsAgreementInfoWithAddInfos In Items Where Not obj.Agent1 Is Nothing AndAlso Not obj.Agent1.IsTeamLeaderCalculation AndAlso Not obj.Agent1.IsSalesManagerCalculation AndAlso obj.Agent1.AdvanceLimit.HasValue AndAlso
                                                                  obj.Agent1.AdvanceLimit.Value > 0 Select New _clsHelpClass With {.IdKey = obj.Agent1.IdKey, .Value = obj.Agent1.AdvanceLimit}).ToList
                    Dim ValueListAgentTeamleader = (From obj As clsAgreementInfoWithAddInfos In Items Where Not obj.Agent1 Is Nothing AndAlso obj.Agent1.IsTeamLeaderCalculation AndAlso Not obj.Agent1.IsSalesManagerCalculation AndAlso obj.Agent1.TeamLeader_AdvanceLimit.HasValue AndAlso
                                                                           obj.Agent1.TeamLeader_AdvanceLimit.Value > 0 Select New _clsHelpClass With {.IdKey = obj.Agent1.IdKey, .Value = obj.Agent1.TeamLeader_AdvanceLimit}).ToList
                    Dim ValueListAgentSalesmanager = (From obj As clsAgreementInfoWithAddInfos In Items Where Not obj.Agent1 Is Nothing AndAlso Not obj.Agent1.IsTeamLeaderCalculation AndAlso obj.Agent1.IsSalesManagerCalculation AndAlso obj.Agent1.SalesManager_AdvanceLimit.HasValue AndAlso
                                                                           obj.Agent1.SalesManager_AdvanceLimit.Value > 0 Select New _clsHelpClass With {.IdKey = obj.Agent1.IdKey, .Value = obj.Agent1.SalesManager_AdvanceLimit}).ToList
                    Dim FooterValueList As New List(Of _clsHelpClass)
                    If Not ValueListAgent Is Nothing AndAlso ValueListAgent.Any Then FooterValueList.AddRange(ValueListAgent)
                    If Not ValueListAgentTeamleader Is Nothing AndAlso ValueListAgentTeamleader.Any Then FooterValueList.AddRange(ValueListAgentTeamleader)
                    If Not ValueListAgentSalesmanager Is Nothing AndAlso ValueListAgentSalesmanager.Any Then FooterValueList.AddRange(ValueListAgentSalesmanager)

                    If FooterValueList.Select(Function(x) x.IdKey).Distinct.Count = 1 Then
                        If CDec(ColumnValue) > CDec(FooterValueList.FirstOrDefault.Value) Then
                            Return CDec(FooterValueList.FirstOrDefault.Value)
                        Else
                            Return CDec(ColumnValue)
                        End If
                    Else
                        Return CDec(ColumnValue)
                    End If

                ' Same single-limit capping rule, with each row computed for the TargetDate.
                Case enumColumnTypeAgreement.GetAdvanceByMonthWithProvisionReductionDisplayByAgent1AtTargetDate
                    ' The per-row call uses the target-date variant. The limit lists are identical
                    ' to those of the last-date variant above.
                    Dim ColumnValue = (From obj As clsAgreementInfoWithAddInfos In Items Select obj.GetAdvanceByMonthWithProvisionReductionDisplayByAgent1AtTargetDate(TargetDate)).Sum

                    Dim ValueListAgent = (From obj As clsAgreementInfoWithAddInfos In Items Where Not obj.Agent1 Is Nothing AndAlso Not obj.Agent1.IsTeamLeaderCalculation AndAlso Not obj.Agent1.IsSalesManagerCalculation AndAlso obj.Agent1.AdvanceLimit.HasValue AndAlso
                                                                  obj.Agent1.AdvanceLimit.Value > 0 Select New _clsHelpClass With {.IdKey = obj.Agent1.IdKey, .Value = obj.Agent1.AdvanceLimit}).ToList
                    Dim ValueListAgentTeamleader = (From obj As clsAgreementInfoWithAddInfos In Items Where Not obj.Agent1 Is Nothing AndAlso obj.Agent1.IsTeamLeaderCalculation AndAlso Not obj.Agent1.IsSalesManagerCalculation AndAlso obj.Agent1.TeamLeader_AdvanceLimit.HasValue AndAlso
                                                                           obj.Agent1.TeamLeader_AdvanceLimit.Value > 0 Select New _clsHelpClass With {.IdKey = obj.Agent1.IdKey, .Value = obj.Agent1.TeamLeader_AdvanceLimit}).ToList
                    Dim ValueListAgentSalesmanager = (From obj As clsAgreementInfoWithAddInfos In Items Where Not obj.Agent1 Is Nothing AndAlso Not obj.Agent1.IsTeamLeaderCalculation AndAlso obj.Agent1.IsSalesManagerCalculation AndAlso obj.Agent1.SalesManager_AdvanceLimit.HasValue AndAlso
                                                                           obj.Agent1.SalesManager_AdvanceLimit.Value > 0 Select New _clsHelpClass With {.IdKey = obj.Agent1.IdKey, .Value = obj.Agent1.SalesManager_AdvanceLimit}).ToList
                    Dim FooterValueList As New List(Of _clsHelpClass)
                    If Not ValueListAgent Is Nothing AndAlso ValueListAgent.Any Then FooterValueList.AddRange(ValueListAgent)
                    If Not ValueListAgentTeamleader Is Nothing AndAlso ValueListAgentTeamleader.Any Then FooterValueList.AddRange(ValueListAgentTeamleader)
                    If Not ValueListAgentSalesmanager Is Nothing AndAlso ValueListAgentSalesmanager.Any Then FooterValueList.AddRange(ValueListAgentSalesmanager)

                    If FooterValueList.Select(Function(x) x.IdKey).Distinct.Count = 1 Then
                        If CDec(ColumnValue) > CDec(FooterValueList.FirstOrDefault.Value) Then
                            Return CDec(FooterValueList.FirstOrDefault.Value)
                        Else
                            Return CDec(ColumnValue)
                        End If
                    Else
                        Return CDec(ColumnValue)
                    End If

                ' Applies the same same-month commission stop filter as the sales footers when
                ' Footer_SalesWithOutProviStop is set.
                Case enumColumnTypeAgreement.Agent1_MonthSalesNettoMax
                    ' The filter compares CommissionStop_Date with InsertDate, not with
                    ' TargetDate. The same agreements are therefore left out of this footer
                    ' whatever month is exported.
                    If Footer_SalesWithOutProviStop = True Then
                        Return (From obj As clsAgreementInfoWithAddInfos In Items Where Not obj.CommissionStop_Date.HasValue Or
                                                                                        Not obj.InsertDate.HasValue OrElse
                                                                                        obj.CommissionStop_Date.Value.Date.AddDays((obj.CommissionStop_Date.Value.Day * -1) + 1) <> obj.InsertDate.Value.Date.AddDays((obj.InsertDate.Value.Day * -1) + 1) Select obj.Agent1_MonthSalesNettoMax).Sum
                    Else
                        ' This is the unfiltered sum of Agent1_MonthSalesNettoMax over all rows.
                        Return (From obj As clsAgreementInfoWithAddInfos In Items Select obj.Agent1_MonthSalesNettoMax).Sum
                    End If

                ' The provision footers are plain sums. They are not filtered by
                ' Footer_SalesWithOutProviStop, which affects only the five sales footers.
                Case enumColumnTypeAgreement.Agent1_Provision_Value
                    Return (From obj As clsAgreementInfoWithAddInfos In Items Select obj.Agent1_Provision_Value).Sum
                Case enumColumnTypeAgreement.Agent1_Provision_Base_Value
                    Return (From obj As clsAgreementInfoWithAddInfos In Items Select obj.Agent1_Provision_Base_Value).Sum
                ' The Display value is summed as it stands, with no agent-limit cap, unlike the
                ' Display advance footers above.
                Case enumColumnTypeAgreement.Agent1_Provision_Value_Display
                    Return (From obj As clsAgreementInfoWithAddInfos In Items Select obj.Agent1_Provision_Value_Display).Sum
                Case enumColumnTypeAgreement.Agent1_Provision_Reduction_Value
                    Return (From obj As clsAgreementInfoWithAddInfos In Items Select obj.Agent1_Provision_Reduction_Value).Sum

                ' Sums every movement of every agreement whose TargetDate equals the given
                ' TargetDate exactly, including more than one movement per agreement. The cell in
                ' GetValue shows only the first match, so the footer can exceed the sum of the
                ' visible cells.
                Case enumColumnTypeAgreement.ListAppendAgreementMovements_Agent1_AdditionalAdvance
                    If TargetDate.HasValue Then
                        ' SelectMany flattens the movements of all agreements before the date
                        ' match, so several matches per agreement are all added. Example: one
                        ' agreement with movements of 100 then 50 on the TargetDate and another
                        ' with 30 gives a footer of 180, while the cells show 100 and 30.
                        Return Items.SelectMany(Function(i) i.ListAppendAgreementMovements_Agent1_AdditionalAdvance).Where(Function(obj) obj.TargetDate = TargetDate).Select(Function(obj) obj.Value).Sum
                    Else
                        ' Without a TargetDate no movement can be picked, so the footer is 0.
                        Return 0
                    End If

                Case enumColumnTypeAgreement.ListAppendAgreementMovements_Agent1_SpecialPayment
                    If TargetDate.HasValue Then
                        Return Items.SelectMany(Function(i) i.ListAppendAgreementMovements_Agent1_SpecialPayment).Where(Function(obj) obj.TargetDate = TargetDate).Select(Function(obj) obj.Value).Sum
                    Else
                        ' The Integer 0 is returned here. The branch with a TargetDate returns
                        ' whatever type the Sum over the movement values yields.
                        Return 0
                    End If

                Case enumColumnTypeAgreement.ListAppendAgreementMovements_Agent1_SpecialPaymentIncentive
                    If TargetDate.HasValue Then
                        ' The footer reads the SpecialPaymentIncentive value list. Its separate
                        ' _Note list plays no part in any footer.
                        Return Items.SelectMany(Function(i) i.ListAppendAgreementMovements_Agent1_SpecialPaymentIncentive).Where(Function(obj) obj.TargetDate = TargetDate).Select(Function(obj) obj.Value).Sum
                    Else
                        Return 0
                    End If

                ' Agent1_Boni_Focus_Value is a row property summed without a date. The manually
                ' entered FocusBoniManually movements are summed in their own case below.
                Case enumColumnTypeAgreement.Agent1_Boni_Focus_Value
                    Return (From obj As clsAgreementInfoWithAddInfos In Items Select obj.Agent1_Boni_Focus_Value).Sum

                Case enumColumnTypeAgreement.ListAppendAgreementMovements_Agent1_FocusBoniManually
                    If TargetDate.HasValue Then
                        ' Same TargetDate match as the other movement footers: every matching
                        ' FocusBoniManually movement of every agreement is added, not only the
                        ' first one per row.
                        Return Items.SelectMany(Function(i) i.ListAppendAgreementMovements_Agent1_FocusBoniManually).Where(Function(obj) obj.TargetDate = TargetDate).Select(Function(obj) obj.Value).Sum
                    Else
                        Return 0
                    End If
                ' Note columns are text, so their footer is an empty string rather than Nothing.
                Case enumColumnTypeAgreement.ListAppendAgreementMovements_Agent1_FocusBoniManually_Note
                    Return String.Empty
                Case enumColumnTypeAgreement.ListAppendAgreementMovements_Agent1_SpecialPaymentIncentive_Note
                    Return String.Empty

                Case enumColumnTypeAgreement.ListAppendAgreementMovements_Agent1_AdditionalAdvance_Note
                    Return String.Empty

                Case enumColumnTypeAgreement.ListAppendAgreementMovements_Agent1_SpecialPayment_Note
                    Return String.Empty

                ' The repeat and single incoming positions, plain and netto, are summed. Their
                ' _Percent and _Date columns have no case here and fall to Case Else.
                Case enumColumnTypeAgreement.Incoming_RepeatPosition
                    Return (From obj As clsAgreementInfoWithAddInfos In Items Select obj.Incoming_RepeatPosition).Sum
                Case enumColumnTypeAgreement.Incoming_RepeatPosition_Netto
                    Return (From obj As clsAgreementInfoWithAddInfos In Items Select obj.Incoming_RepeatPosition_Netto).Sum

                Case enumColumnTypeAgreement.Incoming_SingelPosition
                    Return (From obj As clsAgreementInfoWithAddInfos In Items Select obj.Incoming_SingelPosition).Sum
                Case enumColumnTypeAgreement.Incoming_SingelPosition_Netto
                    Return (From obj As clsAgreementInfoWithAddInfos In Items Select obj.Incoming_SingelPosition_Netto).Sum

                ' The footer for this column is the mean over the rows, not the sum.
                Case enumColumnTypeAgreement.Agent1_Advance
                    ' Average over an empty Items throws InvalidOperationException when
                    ' Agent1_Advance is a non-nullable number. When it is nullable, the result is
                    ' Nothing, and rows whose value is Nothing are left out of the mean.
                    Return (From obj As clsAgreementInfoWithAddInfos In Items Select obj.Agent1_Advance).Average
                Case enumColumnTypeAgreement.Agent1_Advance_Value
                    ' Agent1_Advance_Value is summed, while Agent1_Advance just above is averaged.
                    ' Switching a column between the two changes the footer's meaning.
                    Return (From obj As clsAgreementInfoWithAddInfos In Items Select obj.Agent1_Advance_Value).Sum
                ' The footer for this column is the mean over the rows, not the sum.
                Case enumColumnTypeAgreement.Agent1_AdvanceMaxMonth
                    ' Same Average behaviour as Agent1_Advance: an empty list throws for a
                    ' non-nullable value type.
                    Return (From obj As clsAgreementInfoWithAddInfos In Items Select obj.Agent1_AdvanceMaxMonth).Average
                Case enumColumnTypeAgreement.Agent1_Advance_Base_Value
                    Return (From obj As clsAgreementInfoWithAddInfos In Items Select obj.Agent1_Advance_Base_Value).Sum
                ' The Calculate_SumAdvanceMaxAdditional footers are plain sums of the row values,
                ' without the agent-limit cap.
                Case enumColumnTypeAgreement.Calculate_SumAdvanceMaxAdditional
                    Return (From obj As clsAgreementInfoWithAddInfos In Items Select obj.Calculate_SumAdvanceMaxAdditional).Sum
                Case enumColumnTypeAgreement.Calculate_SumAdvanceMaxAdditional_Limit
                    Return (From obj As clsAgreementInfoWithAddInfos In Items Select obj.Calculate_SumAdvanceMaxAdditional_Limit).Sum

                Case enumColumnTypeAgreement.Calculate_SumAdvanceMaxAdditional_StornoReserve
                    Return (From obj As clsAgreementInfoWithAddInfos In Items Select obj.Calculate_SumAdvanceMaxAdditional_StornoReserve).Sum
                Case enumColumnTypeAgreement.Calculate_SumAdvanceMaxAdditional_AfterStornoReserve
                    Return (From obj As clsAgreementInfoWithAddInfos In Items Select obj.Calculate_SumAdvanceMaxAdditional_AfterStornoReserve).Sum

                ' The StornoReserve and AfterStornoReserve footers are plain sums. Unlike the
                ' Agent1_AdvanceMaxFullSalesDisplay footer, they have no agent-limit cap.
                Case enumColumnTypeAgreement.Calculated_Agent1_AdvanceMaxFullSalesDisplay_StornoReserve
                    Return (From obj As clsAgreementInfoWithAddInfos In Items Select obj.Calculated_Agent1_AdvanceMaxFullSalesDisplay_StornoReserve).Sum
                Case enumColumnTypeAgreement.Calculated_Agent1_AdvanceMaxFullSalesDisplay_AfterStornoReserve
                    Return (From obj As clsAgreementInfoWithAddInfos In Items Select obj.Calculated_Agent1_AdvanceMaxFullSalesDisplay_AfterStornoReserve).Sum

                ' Each row's call gets the shared TargetDate and the results are summed uncapped,
                ' so the footer matches the sum of this column's cells.
                Case enumColumnTypeAgreement.GetCalculated_Agent1_AdvanceMaxFullSalesDisplay_StornoReserve
                    Return (From obj As clsAgreementInfoWithAddInfos In Items Select obj.GetCalculated_Agent1_AdvanceMaxFullSalesDisplay_StornoReserve(TargetDate)).Sum
                Case enumColumnTypeAgreement.GetCalculated_Agent1_AdvanceMaxFullSalesDisplay_AfterStornoReserve
                    Return (From obj As clsAgreementInfoWithAddInfos In Items Select obj.GetCalculated_Agent1_AdvanceMaxFullSalesDisplay_AfterStornoReserve(TargetDate)).Sum

                ' Only agreements whose StartDate falls in the TargetDate's year and month are
                ' summed. This matches the cell rule in GetValue, so the footer equals the sum of
                ' the non-zero cells. Example: start in month 3 with target in month 3 of the same
                ' year is counted; the same month of the next year is not.
                Case enumColumnTypeAgreement.Agent1_Prov_FlatRateProductionArticle_Display_Value_Display
                    If TargetDate.HasValue Then
                        Return (From obj As clsAgreementInfoWithAddInfos In Items Where obj.StartDate.HasValue AndAlso
                                                                                        obj.StartDate.Value.Year = TargetDate.Value.Year AndAlso
                                                                                        obj.StartDate.Value.Month = TargetDate.Value.Month Select obj.Agent1_Prov_FlatRateProductionArticle_Display_Value_Display).Sum
                    Else
                        ' Without a TargetDate, GetValue also shows 0 in every cell of this
                        ' column, so a footer of 0 matches the cells.
                        Return 0
                    End If


                ' Columns without a footer return Nothing. When a debugger is attached, it breaks
                ' here so a column that needs a footer case can be spotted.
                Case Else

                    ' This case is reached by the text, date, boolean and percent columns, for
                    ' example Segment_Title, IsStorno, Incoming_RepeatPosition_Percent, and the
                    ' GetAdvanceCalMonth columns.
                    If Debugger.IsAttached Then Debugger.Break()
                    Return Nothing

            End Select

            Return Nothing

        End Function

        ''' <summary>
        ''' gibt den Wert für die Spalte zurück
        ''' </summary>
        ''' <param name="itms"></param>
        ''' <returns></returns>
        Public Overrides Function GetValue(ByVal itms As clsAgreementInfoWithAddInfos, ByVal TargetDate As Date?) As Object

            ' A missing row gives an empty cell.
            If itms Is Nothing Then Return Nothing

            ' Most cases pass a row property through unchanged. The exceptions are the boolean
            ' text columns, the Get... calls with TargetDate, the movement first-match lookups,
            ' the flat-rate month rule, the team-leader choice by IsUpselling, the week columns
            ' turned into text, and the trimmed StornoInfo. GetValueStyle calls this method too,
            ' so changes here also change the SameMonth style test.
            Select Case ColumnType
                Case enumColumnTypeAgreement.Segment_Title
                    Return itms.Segment_Title

                Case enumColumnTypeAgreement.SegmentPartner_Title
                    Return itms.SegmentPartner_Title

                ' Boolean columns return the display text from TrueValue or FalseValue; they must
                ' also be listed in IsBoolean.
                Case enumColumnTypeAgreement.DidSegmentChanged
                    ' Only IsRepeated overrides the texts, so DidSegmentChanged shows the base
                    ' class TrueValue or FalseValue text.
                    If itms.DidSegmentChanged Then
                        Return TrueValue
                    Else
                        Return FalseValue
                    End If

                Case enumColumnTypeAgreement.AgreementAdditionalName
                    Return itms.AgreementAdditionalName

                Case enumColumnTypeAgreement.InfoText
                    Return itms.InfoText

                Case enumColumnTypeAgreement.Main_Nr
                    Return itms.Main_Nr

                Case enumColumnTypeAgreement.Main_Title
                    Return itms.Main_Title

                Case enumColumnTypeAgreement.Main_Counties
                    Return itms.Main_Counties

                Case enumColumnTypeAgreement.Object_Counties
                    Return itms.Object_Counties

                Case enumColumnTypeAgreement.IsCommissionStop
                    ' The cell shows the base class text for the flag. The date and note of the
                    ' stop are separate columns that pass their values through.
                    If itms.IsCommissionStop Then
                        Return TrueValue
                    Else
                        Return FalseValue
                    End If

                Case enumColumnTypeAgreement.CommissionStop_Date
                    Return itms.CommissionStop_Date
                Case enumColumnTypeAgreement.CommissionStop_Note
                    Return itms.CommissionStop_Note

                Case enumColumnTypeAgreement.IsCommissionCancellation
                    ' This column uses the same true or false text pattern as IsCommissionStop,
                    ' with the base class texts.
                    If itms.IsCommissionCancellation Then
                        Return TrueValue
                    Else
                        Return FalseValue
                    End If

                Case enumColumnTypeAgreement.CommissionCancellation_Date
                    Return itms.CommissionCancellation_Date
                Case enumColumnTypeAgreement.CommissionCancellation_Note
                    Return itms.CommissionCancellation_Note

                Case enumColumnTypeAgreement.IsProviStornoManuallyDone
                    ' This column also uses the base class TrueValue and FalseValue texts.
                    If itms.IsProviStornoManuallyDone Then
                        Return TrueValue
                    Else
                        Return FalseValue
                    End If

                Case enumColumnTypeAgreement.BillingStateClarified
                    Return itms.BillingStateClarified

                Case enumColumnTypeAgreement.BillingStateClarifiedTitle
                    Return itms.BillingStateClarifiedTitle

                Case enumColumnTypeAgreement.Branche_Title
                    Return itms.Branche_Title

                Case enumColumnTypeAgreement.MBA
                    Return itms.MBA

                    ' PROVISION REDUCTION

                Case enumColumnTypeAgreement.ProvisionReduction_Note
                    Return itms.ProvisionReduction_Note
                Case enumColumnTypeAgreement.ProvisionReduction_Type
                    Return itms.ProvisionReduction_Type
                Case enumColumnTypeAgreement.ProvisionReduction_Value
                    Return itms.ProvisionReduction_Value
                Case enumColumnTypeAgreement.ProvisionReduction_ValueDisplay
                    Return itms.ProvisionReduction_ValueDisplay

                Case enumColumnTypeAgreement.Agent1_ProvisionReduction_Note
                    Return itms.Agent1_ProvisionReduction_Note
                Case enumColumnTypeAgreement.Agent1_ProvisionReduction_Value
                    Return itms.Agent1_ProvisionReduction_Value
                Case enumColumnTypeAgreement.Agent1_ProvisionReduction_ValueDisplay
                    Return itms.Agent1_ProvisionReduction_ValueDisplay


                Case enumColumnTypeAgreement.IsRepeated
                    ' This is the only boolean column whose texts come from this class's TrueValue
                    ' and FalseValue overrides.
                    If itms.IsRepeated Then
                        Return TrueValue
                    Else
                        Return FalseValue
                    End If

                ' Returned as the raw value, not as TrueValue or FalseValue text.
                Case enumColumnTypeAgreement.IsUpselling
                    Return itms.IsUpselling
                Case enumColumnTypeAgreement.AgreementType
                    Return itms.AgreementType
                Case enumColumnTypeAgreement.InsertDateWK
                    ' A missing week value gives an empty string instead of Nothing.
                    If Not itms.InsertDateWK Is Nothing Then Return itms.InsertDateWK.ToString
                    Return String.Empty
                Case enumColumnTypeAgreement.InsertDate
                    ' The date is returned as stored. Date columns like this one suit
                    ' Style_SameMonth, because GetValueStyle casts the cell value to Date? before
                    ' comparing months.
                    Return itms.InsertDate
                Case enumColumnTypeAgreement.StartDateWK
                    If Not itms.StartDateWK Is Nothing Then Return itms.StartDateWK.ToString
                    Return String.Empty
                Case enumColumnTypeAgreement.StartDate
                    Return itms.StartDate

                Case enumColumnTypeAgreement.EndDate
                    Return itms.EndDate

                Case enumColumnTypeAgreement.AltStartDate
                    Return itms.AltStartDate

                Case enumColumnTypeAgreement.AltEndDate
                    Return itms.AltEndDate

                Case enumColumnTypeAgreement.RunTime
                    Return itms.RunTime

                Case enumColumnTypeAgreement.YearSales
                    ' The cells show every row's sales. Footer_SalesWithOutProviStop filters only
                    ' the footer, so with it set the footer can be smaller than the sum of these
                    ' cells.
                    Return itms.YearSales
                Case enumColumnTypeAgreement.FullSales
                    Return itms.FullSales
                Case enumColumnTypeAgreement.MonthSales
                    Return itms.MonthSales

                Case enumColumnTypeAgreement.FullSalesNetto
                    Return itms.FullSalesNetto
                Case enumColumnTypeAgreement.Object_Payout
                    Return itms.Object_Payout

                Case enumColumnTypeAgreement.PaymentTypeTitle
                    Return itms.PaymentTypeTitle

                Case enumColumnTypeAgreement.Agent1_AdvanceMaxFullSales
                    ' The cell is the row's value. The footer of this column is the uncapped plain
                    ' sum.
                    Return itms.Agent1_AdvanceMaxFullSales

                Case enumColumnTypeAgreement.Agent1_AdvanceCalMonthFull
                    Return itms.Agent1_AdvanceCalMonthFull
                Case enumColumnTypeAgreement.GetAdvanceCalMonthByAgent1AtDate
                    ' The GetAdvanceCalMonth columns and Agent1_AdvanceCalMonthFull have no footer
                    ' case, so GetFooterValue returns Nothing for them.
                    Return itms.GetAdvanceCalMonthByAgent1AtDate(TargetDate)
                Case enumColumnTypeAgreement.GetAdvanceCalMonthByAgent1AtLastDateToTargetDate
                    Return itms.GetAdvanceCalMonthByAgent1AtLastDateToTargetDate(TargetDate)
                Case enumColumnTypeAgreement.Agent1_AdvanceMaxFullSales_WithProvisionReduction
                    ' This is the uncapped WithProvisionReduction value. Its footer is also an
                    ' uncapped sum.
                    Return itms.Agent1_AdvanceMaxFullSales_WithProvisionReduction
                Case enumColumnTypeAgreement.Agent1_AdvanceMaxFullSales_WithProvisionReductionDisplay
                    Return itms.Agent1_AdvanceMaxFullSales_WithProvisionReductionDisplay
                Case enumColumnTypeAgreement.GetAdvanceByMonthWithProvisionReductionDisplayByAgent1AtLastDateToTargetDate
                    Return itms.GetAdvanceByMonthWithProvisionReductionDisplayByAgent1AtLastDateToTargetDate(TargetDate)
                Case enumColumnTypeAgreement.GetAdvanceByMonthWithProvisionReductionDisplayByAgent1AtTargetDate
                    Return itms.GetAdvanceByMonthWithProvisionReductionDisplayByAgent1AtTargetDate(TargetDate)
                Case enumColumnTypeAgreement.Agent1_AdvanceMaxFullSalesDisplay
                    ' Each cell is the row's own value. The single-agent limit is applied only
                    ' when the footer is summed.
                    Return itms.Agent1_AdvanceMaxFullSalesDisplay
                Case enumColumnTypeAgreement.GetAdvanceByAgent1AtLastDateToTargetDate
                    ' The cell and the footer call the same method with the same TargetDate, which
                    ' keeps them consistent until the footer cap applies.
                    Return itms.GetAdvanceByAgent1AtLastDateToTargetDate(TargetDate)
                Case enumColumnTypeAgreement.GetAdvanceByAgent1AtDate
                    Return itms.GetAdvanceByAgent1AtDate(TargetDate)
                Case enumColumnTypeAgreement.Agent1_AdvanceMaxFullSales_Reduction
                    Return itms.Agent1_AdvanceMaxFullSales_Reduction
                Case enumColumnTypeAgreement.GetAdvanceByMonthReductionByAgent1AtLastDateToTargetDate
                    Return itms.GetAdvanceByMonthReductionByAgent1AtLastDateToTargetDate(TargetDate)
                Case enumColumnTypeAgreement.GetAdvanceByMonthReductionByAgent1AtDate
                    Return itms.GetAdvanceByMonthReductionByAgent1AtDate(TargetDate)
                Case enumColumnTypeAgreement.Agent1_MonthSalesNettoMax
                    Return itms.Agent1_MonthSalesNettoMax

                Case enumColumnTypeAgreement.Calculated_Agent1_AdvanceMaxFullSalesDisplay_StornoReserve
                    Return itms.Calculated_Agent1_AdvanceMaxFullSalesDisplay_StornoReserve
                Case enumColumnTypeAgreement.Calculated_Agent1_AdvanceMaxFullSalesDisplay_AfterStornoReserve
                    Return itms.Calculated_Agent1_AdvanceMaxFullSalesDisplay_AfterStornoReserve
                Case enumColumnTypeAgreement.GetCalculated_Agent1_AdvanceMaxFullSalesDisplay_StornoReserve
                    Return itms.GetCalculated_Agent1_AdvanceMaxFullSalesDisplay_StornoReserve(TargetDate)
                Case enumColumnTypeAgreement.GetCalculated_Agent1_AdvanceMaxFullSalesDisplay_AfterStornoReserve
                    Return itms.GetCalculated_Agent1_AdvanceMaxFullSalesDisplay_AfterStornoReserve(TargetDate)

                ' The four Calculate_SumAdvanceMaxAdditional columns each have a plain-sum footer
                ' over the same property.
                Case enumColumnTypeAgreement.Calculate_SumAdvanceMaxAdditional
                    Return itms.Calculate_SumAdvanceMaxAdditional
                Case enumColumnTypeAgreement.Calculate_SumAdvanceMaxAdditional_Limit
                    Return itms.Calculate_SumAdvanceMaxAdditional_Limit
                Case enumColumnTypeAgreement.Calculate_SumAdvanceMaxAdditional_StornoReserve
                    Return itms.Calculate_SumAdvanceMaxAdditional_StornoReserve
                Case enumColumnTypeAgreement.Calculate_SumAdvanceMaxAdditional_AfterStornoReserve
                    Return itms.Calculate_SumAdvanceMaxAdditional_AfterStornoReserve
                ' The two movement StornoReserve columns have no footer case and get Nothing as
                ' their footer.
                Case enumColumnTypeAgreement.Calculated_ListAppendAgreementMovements_Agent1_AdditionalAdvance_StornoReserve
                    Return itms.Calculated_ListAppendAgreementMovements_Agent1_AdditionalAdvance_StornoReserve
                Case enumColumnTypeAgreement.Calculated_ListAppendAgreementMovements_Agent1_AdditionalAdvance_AfterStornoReserve
                    Return itms.Calculated_ListAppendAgreementMovements_Agent1_AdditionalAdvance_AfterStornoReserve


                ' Of the provision columns in this group, only Base_Value, Provision_Value,
                ' Value_Display and Reduction_Value have footers. The BoniMali, ToShedule and
                ' BillingMode values fall to Case Else in GetFooterValue.
                Case enumColumnTypeAgreement.Agent1_Provision_BoniMali_NewAgreement_Value
                    Return itms.Agent1_Provision_BoniMali_NewAgreement_Value
                Case enumColumnTypeAgreement.Agent1_Provision_BoniMali_RepeatAgreement_Value
                    Return itms.Agent1_Provision_BoniMali_RepeatAgreement_Value
                Case enumColumnTypeAgreement.Agent1_Provision_Base_Value
                    Return itms.Agent1_Provision_Base_Value
                Case enumColumnTypeAgreement.Agent1_Provision_BoniMali_CustomerCare_Value
                    Return itms.Agent1_Provision_BoniMali_CustomerCare_Value
                Case enumColumnTypeAgreement.Agent1_Provision_BoniMali_CustomerCare_Repeat_Value
                    Return itms.Agent1_Provision_BoniMali_CustomerCare_Repeat_Value
                Case enumColumnTypeAgreement.Agent1_Provision_BoniMali_CustomerCare_Display_Value
                    Return itms.Agent1_Provision_BoniMali_CustomerCare_Display_Value
                Case enumColumnTypeAgreement.Agent1_Provision_ToShedule_Value
                    Return itms.Agent1_Provision_ToShedule_Value
                Case enumColumnTypeAgreement.Agent1_Advance_ToShedule_Value
                    Return itms.Agent1_Advance_ToShedule_Value
                Case enumColumnTypeAgreement.Agent1_Provision_BoniMali_BillingMode_Value
                    Return itms.Agent1_Provision_BoniMali_BillingMode_Value
                Case enumColumnTypeAgreement.Agent1_Advance_BoniMali_BillingMode_Value
                    Return itms.Agent1_Advance_BoniMali_BillingMode_Value
                Case enumColumnTypeAgreement.Agent1_Provision_Value
                    Return itms.Agent1_Provision_Value
                Case enumColumnTypeAgreement.Agent1_Provision_Value_Display
                    Return itms.Agent1_Provision_Value_Display
                Case enumColumnTypeAgreement.Agent1_Provision_Reduction_Value
                    Return itms.Agent1_Provision_Reduction_Value

                ' The netto and plain positions have summed footers. The _Percent and _Date cells
                ' here have none.
                Case enumColumnTypeAgreement.Incoming_RepeatPosition
                    Return itms.Incoming_RepeatPosition
                Case enumColumnTypeAgreement.Incoming_RepeatPosition_Netto
                    Return itms.Incoming_RepeatPosition_Netto
                Case enumColumnTypeAgreement.Incoming_RepeatPosition_Percent
                    Return itms.Incoming_RepeatPosition_Percent
                Case enumColumnTypeAgreement.Incoming_RepeatPosition_Date
                    Return itms.Incoming_RepeatPosition_Date

                Case enumColumnTypeAgreement.Incoming_SingelPosition_Netto
                    Return itms.Incoming_SingelPosition_Netto
                Case enumColumnTypeAgreement.Incoming_SingelPosition_Percent
                    Return itms.Incoming_SingelPosition_Percent
                Case enumColumnTypeAgreement.Incoming_SingelPosition
                    Return itms.Incoming_SingelPosition
                Case enumColumnTypeAgreement.Incoming_SingelPosition_Date
                    Return itms.Incoming_SingelPosition_Date

                Case enumColumnTypeAgreement.BillingModeTitle
                    Return itms.BillingModeTitle
                Case enumColumnTypeAgreement.PayTypeTitle
                    Return itms.PayTypeTitle

                Case enumColumnTypeAgreement.Reduction
                    Return itms.Reduction
                Case enumColumnTypeAgreement.Art_ValueSum
                    Return itms.Art_ValueSum

                ' AGENT
                Case enumColumnTypeAgreement.Agent1_Title
                    Return itms.Agent1_Title
                Case enumColumnTypeAgreement.Agent1_AgentTypeTitle
                    Return itms.Agent1_AgentTypeTitle

                Case enumColumnTypeAgreement.Agent3_Title
                    Return itms.Agent3_Title
                Case enumColumnTypeAgreement.Agent3_AgentTypeTitle
                    Return itms.Agent3_AgentTypeTitle

                Case enumColumnTypeAgreement.Upseller1_Title
                    Return itms.Upseller1_Title
                Case enumColumnTypeAgreement.Upseller1_AgentTypeTitle
                    Return itms.Upseller1_AgentTypeTitle

                Case enumColumnTypeAgreement.Upseller2_Title
                    Return itms.Upseller2_Title
                Case enumColumnTypeAgreement.Upseller2_AgentTypeTitle
                    Return itms.Upseller2_AgentTypeTitle

                Case enumColumnTypeAgreement.Agent1_Teamleiter_Title
                    ' The null-conditional access gives Nothing when no team leader is set.
                    Return itms.TeamLeader1?.Title
                Case enumColumnTypeAgreement.Agent3_Teamleiter_Title
                    Return itms.Agent3_TeamLeader1?.Title
                Case enumColumnTypeAgreement.Agent1OrUpseller1_Teamleiter_Title
                    ' Upselling agreements show the team leader of Upseller1; all others show the
                    ' team leader of Agent1.
                    If itms.IsUpselling Then
                        ' The ?. access gives Nothing when Upseller1_TeamLeader1 is not set. The
                        ' IsUpselling flag alone decides which team leader is read.
                        Return itms.Upseller1_TeamLeader1?.Title
                    Else
                        Return itms.TeamLeader1?.Title
                    End If

                Case enumColumnTypeAgreement.Agent3OrUpseller2_Teamleiter_Title
                    ' Upselling agreements show the team leader of Upseller2; all others show the
                    ' team leader of Agent3.
                    If itms.IsUpselling Then
                        ' As in the case above, IsUpselling picks the Upseller2 team leader, and a
                        ' missing one gives Nothing.
                        Return itms.Upseller2_TeamLeader1?.Title
                    Else
                        Return itms.Agent3_TeamLeader1?.Title
                    End If

                Case enumColumnTypeAgreement.Agent2_Title
                    Return itms.Agent2_Title
                Case enumColumnTypeAgreement.Agent2_AgentTypeTitle
                    Return itms.Agent2_AgentTypeTitle

                Case enumColumnTypeAgreement.CancelDate
                    Return itms.CancelDate

                Case enumColumnTypeAgreement.CancelDeadline
                    Return itms.CancelDeadline

                Case enumColumnTypeAgreement.CancelDeadlineDate
                    Return itms.CancelDeadlineDate

                Case enumColumnTypeAgreement.TargetAgent_Title
                    Return itms.TargetAgent_Title

                Case enumColumnTypeAgreement.Object_Title
                    Return itms.Object_Title

                Case enumColumnTypeAgreement.Object_Nr
                    Return itms.Object_Nr

                Case enumColumnTypeAgreement.StornoDate
                    Return itms.StornoDate

                ' IsStorno uses the base class true or false text. StornoDate and StornoInfo are
                ' separate columns.
                Case enumColumnTypeAgreement.IsStorno
                    If itms.IsStorno Then
                        Return TrueValue
                    Else
                        Return FalseValue
                    End If

                Case enumColumnTypeAgreement.StornoInfo
                    ' Trim removes leading and trailing white space. It is called on StornoInfo
                    ' directly, so StornoInfo is expected to hold a string rather than Nothing.
                    Return itms.StornoInfo.Trim


                Case enumColumnTypeAgreement.ListAppendAgreementMovements_Agent1_SpecialPayment
                    ' Shows only the first movement whose TargetDate equals the given one; later
                    ' movements on the same date appear only in the footer sum. When TargetDate is
                    ' Nothing the comparison is Nothing, so nothing matches and the cell is empty.
                    Dim Tmp = (From obj As clsAgreementSubProvisionPayment In itms.ListAppendAgreementMovements_Agent1_SpecialPayment Where obj.TargetDate = TargetDate Select obj).FirstOrDefault
                    ' Tmp.Value is returned as it stands. A matching movement with value 0
                    ' therefore shows 0, which differs from the empty cell of no match.
                    If Not Tmp Is Nothing Then Return Tmp.Value
                    Return Nothing

                Case enumColumnTypeAgreement.ListAppendAgreementMovements_Agent1_AdditionalAdvance
                    ' This is the same first-match lookup as SpecialPayment, applied to the
                    ' AdditionalAdvance list.
                    Dim Tmp = (From obj As clsAgreementSubProvisionPayment In itms.ListAppendAgreementMovements_Agent1_AdditionalAdvance Where obj.TargetDate = TargetDate Select obj).FirstOrDefault
                    If Not Tmp Is Nothing Then Return Tmp.Value
                    Return Nothing

                Case enumColumnTypeAgreement.ListAppendAgreementMovements_Agent1_AdditionalAdvance_Note
                    ' The note is read from the same AdditionalAdvance list as the value column,
                    ' so value and note come from the same first matching movement.
                    Dim Tmp = (From obj As clsAgreementSubProvisionPayment In itms.ListAppendAgreementMovements_Agent1_AdditionalAdvance Where obj.TargetDate = TargetDate Select obj).FirstOrDefault
                    If Not Tmp Is Nothing Then Return Tmp.Note
                    Return Nothing

                Case enumColumnTypeAgreement.ListAppendAgreementMovements_Agent1_SpecialPayment_Note
                    ' Like the AdditionalAdvance note, this reads the same SpecialPayment list as
                    ' its value column, so note and value belong to the same movement.
                    Dim Tmp = (From obj As clsAgreementSubProvisionPayment In itms.ListAppendAgreementMovements_Agent1_SpecialPayment Where obj.TargetDate = TargetDate Select obj).FirstOrDefault
                    If Not Tmp Is Nothing Then Return Tmp.Note
                    Return Nothing

                Case enumColumnTypeAgreement.Agent1_Advance
                    Return itms.Agent1_Advance

                Case enumColumnTypeAgreement.Agent1_Advance_Value
                    Return itms.Agent1_Advance_Value

                Case enumColumnTypeAgreement.Agent1_AdvanceMaxMonth
                    Return itms.Agent1_AdvanceMaxMonth

                Case enumColumnTypeAgreement.Agent1_Advance_Base_Value
                    Return itms.Agent1_Advance_Base_Value

                Case enumColumnTypeAgreement.Agent1_Prov_FlatRateProductionArticle_Display_Value_Display
                    ' The flat-rate value is shown only in the calendar month of the agreement
                    ' start. Any other month, or a missing TargetDate or StartDate, gives 0 rather
                    ' than an empty cell.
                    If TargetDate.HasValue AndAlso
                        itms.StartDate.HasValue AndAlso
                        TargetDate.Value.Year = itms.StartDate.Value.Year AndAlso
                        TargetDate.Value.Month = itms.StartDate.Value.Month Then
                        Return itms.Agent1_Prov_FlatRateProductionArticle_Display_Value_Display
                    Else
                        Return 0
                    End If

                Case enumColumnTypeAgreement.ListAppendAgreementMovements_Agent1_SpecialPaymentIncentive
                    ' This is the value lookup on the SpecialPaymentIncentive list. Its footer
                    ' sums every match, not only this first one.
                    Dim Tmp = (From obj As clsAgreementSubProvisionPayment In itms.ListAppendAgreementMovements_Agent1_SpecialPaymentIncentive Where obj.TargetDate = TargetDate Select obj).FirstOrDefault
                    If Not Tmp Is Nothing Then Return Tmp.Value
                    Return Nothing

                Case enumColumnTypeAgreement.ListAppendAgreementMovements_Agent1_SpecialPaymentIncentive_Note
                    ' This note reads its own _Note list, not the list the value column reads, so
                    ' value and note need not come from the same movement.
                    Dim Tmp = (From obj As clsAgreementSubProvisionPayment In itms.ListAppendAgreementMovements_Agent1_SpecialPaymentIncentive_Note Where obj.TargetDate = TargetDate Select obj).FirstOrDefault
                    If Not Tmp Is Nothing Then Return Tmp.Note
                    Return Nothing

                Case enumColumnTypeAgreement.ListAppendAgreementMovements_Agent1_FocusBoniManually
                    ' This is the first FocusBoniManually movement on the TargetDate. When several
                    ' exist on that date, the footer adds all of them.
                    Dim Tmp = (From obj As clsAgreementSubProvisionPayment In itms.ListAppendAgreementMovements_Agent1_FocusBoniManually Where obj.TargetDate = TargetDate Select obj).FirstOrDefault
                    If Not Tmp Is Nothing Then Return Tmp.Value
                    Return Nothing


                Case enumColumnTypeAgreement.ListAppendAgreementMovements_Agent1_FocusBoniManually_Note
                    ' This note reads its own _Note list, not the list the value column reads.
                    Dim Tmp = (From obj As clsAgreementSubProvisionPayment In itms.ListAppendAgreementMovements_Agent1_FocusBoniManually_Note Where obj.TargetDate = TargetDate Select obj).FirstOrDefault
                    If Not Tmp Is Nothing Then Return Tmp.Note
                    Return Nothing

                Case enumColumnTypeAgreement.Agent1_Boni_Focus_Value
                    Return itms.Agent1_Boni_Focus_Value


                Case enumColumnTypeAgreement.EndDateByRunTime
                    Return itms.EndDateByRunTime

                Case enumColumnTypeAgreement.RestRunTime
                    Return itms.RestRunTime

                Case enumColumnTypeAgreement.RestFullSalesNetto
                    Return itms.RestFullSalesNetto

                Case enumColumnTypeAgreement.Object_OtherInfo3
                    Return itms.Object_OtherInfo3

                Case enumColumnTypeAgreement.Object_EndDate
                    Return itms.Object_EndDate

                ' Columns with no value case give an empty cell. When a debugger is attached, it
                ' breaks here so a missing case can be spotted.
                Case Else
                    If Debugger.IsAttached Then Debugger.Break()
                    Return Nothing
            End Select

        End Function

        ''' <summary>
        ''' Returns the Binding Name
        ''' </summary>
        ''' <returns></returns>
        Public Overrides Function GetBindingName() As String

            ' Columns whose value depends on the TargetDate return "." instead of the base binding
            ' name.
            Select Case ColumnType
                ' The flat-rate column is a property read, but GetValue shows it only in the start
                ' month. It returns "." along with the Get... columns.
                Case enumColumnTypeAgreement.Agent1_Prov_FlatRateProductionArticle_Display_Value_Display
                    Return "."
                ' These ten Get... columns are exactly the Get... columns in IsMethode. Each takes
                ' TargetDate in both GetValue and GetFooterValue.
                Case enumColumnTypeAgreement.GetAdvanceByAgent1AtDate,
                     enumColumnTypeAgreement.GetAdvanceByMonthReductionByAgent1AtDate,
                     enumColumnTypeAgreement.GetAdvanceCalMonthByAgent1AtLastDateToTargetDate,
                     enumColumnTypeAgreement.GetAdvanceByMonthWithProvisionReductionDisplayByAgent1AtTargetDate,
                     enumColumnTypeAgreement.GetAdvanceCalMonthByAgent1AtDate,
                     enumColumnTypeAgreement.GetAdvanceByMonthWithProvisionReductionDisplayByAgent1AtLastDateToTargetDate,
                     enumColumnTypeAgreement.GetAdvanceByMonthReductionByAgent1AtLastDateToTargetDate,
                     enumColumnTypeAgreement.GetAdvanceByAgent1AtLastDateToTargetDate,
                     enumColumnTypeAgreement.GetCalculated_Agent1_AdvanceMaxFullSalesDisplay_AfterStornoReserve,
                     enumColumnTypeAgreement.GetCalculated_Agent1_AdvanceMaxFullSalesDisplay_StornoReserve
                    Return "."

                ' Everything else uses the base class binding name. This includes the movement
                ' value and note columns, whose cells also depend on TargetDate.
                Case Else
                    Return MyBase.GetBindingName
            End Select

        End Function

        ''' <summary>
        ''' Only the first style that is set is tested, in the order SameMonth, Agent1, Agent2,
        ''' Agent3, MultiAgent. If that style's condition fails, the result is Nothing even when a
        ''' later style would match.
        ''' </summary>
        Public Overrides Function GetValueStyle(Item As clsAgreementInfoWithAddInfos, TargetDate As Date?) As clsRangeFormatBase

            ' StyleTmp is declared As Object and cast back with DirectCast at the end. A Nothing
            ' value passes the cast and stays Nothing.
            Dim StyleTmp As Object = Nothing
            ' The SameMonth branch needs both the style and a TargetDate. Without a TargetDate,
            ' control moves on to the agent styles.
            If Not Style_SameMonth Is Nothing AndAlso TargetDate.HasValue Then
                ' A Nothing Item leaves the style Nothing. GetValue would return Nothing for it as
                ' well.
                If Not Item Is Nothing Then
                    ' This branch expects the column's value to be a date or Nothing, because the
                    ' value is cast to Date? before the month comparison.
                    If IsSameMonth(TargetDate, CType(GetValue(Item, TargetDate), Date?)) Then StyleTmp = Style_SameMonth
                End If
            ElseIf Not Style_Agent1_InActiv Is Nothing Then
                ' A row without Agent1 gets no style, the same as one whose agent is active.
                If Not Item Is Nothing AndAlso
                    Not Item.Agent1 Is Nothing AndAlso
                    Not Item.Agent1.IsProvisionActive Then
                    ' Example: with both Style_Agent1_InActiv and Style_Agent2_InActiv set, a row
                    ' whose Agent1 is active and whose Agent2 is inactive gets Nothing, because
                    ' only this branch runs.
                    StyleTmp = Style_Agent1_InActiv
                End If
            ElseIf Not Style_Agent2_InActiv Is Nothing Then
                If Not Item Is Nothing AndAlso
                    Not Item.Agent2 Is Nothing AndAlso
                    Not Item.Agent2.IsProvisionActive Then
                    ' This branch is reached only when the Agent1 style is Nothing and the
                    ' SameMonth branch was skipped.
                    StyleTmp = Style_Agent2_InActiv
                End If
            ElseIf Not Style_Agent3_InActiv Is Nothing Then
                If Not Item Is Nothing AndAlso
                    Not Item.Agent3 Is Nothing AndAlso
                    Not Item.Agent3.IsProvisionActive Then
                    StyleTmp = Style_Agent3_InActiv
                End If
            ElseIf Not Style_IsMultiAgent Is Nothing Then
                ' Marks agreements that have more than one agent.
                If Not Item Is Nothing AndAlso
                    Item.IsMultiAgent Then
                    ' IsMultiAgent is a row property, so this branch needs no TargetDate and does
                    ' not call GetValue.
                    StyleTmp = Style_IsMultiAgent
                End If

            End If

            ' Nothing means the cell keeps the column's default style.
            Return DirectCast(StyleTmp, clsRangeFormatBase)

        End Function

        ''' <summary>
        ''' Holds one agent limit per qualifying agreement for the footer capping. Value is filled
        ''' only from limits that have a value greater than 0.
        ''' </summary>
        Private Class _clsHelpClass

            ''' <summary>
            ''' This holds Agent1.IdKey of the row the limit came from. GetFooterValue counts
            ''' distinct keys to decide whether to cap the sum.
            ''' </summary>
            Public Property IdKey As Long
            ''' <summary>
            ''' This holds one of AdvanceLimit, TeamLeader_AdvanceLimit or
            ''' SalesManager_AdvanceLimit, chosen by the agent's role flags.
            ''' </summary>
            Public Property Value As System.Nullable(Of Decimal)

            Public Sub New()
            End Sub

        End Class

    End Class

End Namespace
