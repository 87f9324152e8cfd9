Imports JalraTor.Shared.SharedStructure.Excel.Statistic.DORLAZA
Imports JalraTor.Shared.SharedStructure.Calendar

''' <summary>
''' SharedStructure: DORLAZA billing, commission split, open items, payments, column models,
''' calendar texts and the interface mappings.
''' </summary>
Public Class DorlazaTests

    ''' <summary>
    ''' Every test here runs under German culture, so decimal commas such as "1,5 Stunden" and "1,5
    ''' Tage" match the expected strings; one interface test switches to English culture for itself.
    ''' </summary>
    Public Sub New()
        Threading.Thread.CurrentThread.CurrentCulture = New CultureInfo("de-DE")
    End Sub

    <Fact>
    Public Sub Billing_MonthlyScheduleAndTotals()
        ' A 12-month agreement of 1200 netto billed monthly: 1200 / 12 gives twelve items of 100,
        ' the last due on 1 December, and the end date derived from the run time is 31 December.
        Dim a As New clsAgreementBillingInfo With {
            .StartDate = #2024-01-01#, .EndDate = #2024-12-31#, .RunTime = 12,
            .BillingMode = enumBillingMode.Monthly, .AgreementMode = enumAgreementMode.SumOneTime,
            .PositionNettoFullValue = 1200D, .PaymentType_PayType = enumPaymentCharacter.DebitEntry}
        Assert.Equal(12, a.RealRunTime)
        Dim items = a.ListItemNettos
        Assert.Equal(12, items.Count)
        Assert.All(items, Sub(i) Assert.Equal(New Decimal?(100D), i.SumValue))
        Assert.Equal(#2024-12-01#, items.Last.TargetDate)
        ' With debit entry as payment type, the first item is expected to be paid on the bill.
        Assert.Equal(True, items(0).IsPayOnBill)
        Assert.Equal(1200D, a.FullSalesNetto)
        Assert.Equal(100D, a.MonthSalesNetto)
        Assert.Equal(New Date?(#2024-12-31#), a.EndDateByRunTime)
    End Sub

    <Fact>
    Public Sub Billing_StornoEndsSchedule()
        ' A storno on 1 March cuts the same twelve-month schedule to three items (January,
        ' February and March), so the storno month itself is still billed.
        Dim a As New clsAgreementBillingInfo With {
            .StartDate = #2024-01-01#, .EndDate = #2024-12-31#, .RunTime = 12,
            .BillingMode = enumBillingMode.Monthly, .AgreementMode = enumAgreementMode.SumOneTime,
            .PositionNettoFullValue = 1200D, .IsStorno = True, .StornoDate = #2024-03-01#}
        Assert.Equal(3, a.ListItemNettos.Count)
    End Sub

    <Fact>
    Public Sub Billing_RunTimeCountsWholeMonths()
        ' Run time counts only whole months: 15 March 2024 to 14 March 2025 gives 12, 15 March to
        ' 13 April falls short of one month and gives 0, and a missing end date also gives 0.
        Dim a As New clsAgreementBillingInfo With {.StartDate = #2024-03-15#, .EndDate = #2025-03-14#}
        Assert.Equal(12, a.RealRunTime)
        a.EndDate = #2024-04-13#
        Assert.Equal(0, a.RealRunTime)
        a.EndDate = Nothing
        Assert.Equal(0, a.RealRunTime)
    End Sub

    <Fact>
    Public Sub Commission_SplitPerRole()
        ' With two agents and one upseller, the agents share half of the 1000 position (250 each)
        ' and the upseller takes the other 500; the source agreement keeps its full 1000, so the
        ' split leaves it untouched.
        Dim a As New clsAgreementInfoWithAddInfos With {.PositionFullValue = 1000D, .PositionNettoFullValue = 840D, .Agent1_IdKey = 1, .Agent3_IdKey = 3, .Upseller1_IdKey = 4}
        Dim lst = clsAgreementInfoWithAddInfos.GetAgreementListByAgent(a)
        Assert.Equal(3, lst.Count)
        Assert.Equal(New Decimal() {250D, 250D, 500D}, lst.Select(Function(x) x.PositionFullValue).ToArray)
        Assert.Equal(1000D, a.PositionFullValue)
    End Sub

    <Fact>
    Public Sub Commission_SplitWithSecondUpsellerOnly()
        ' With one agent and only the second upseller the split is 500 and 500; adding a third
        ' agent gives 250/250/500 again, so the upseller's half does not depend on which upseller
        ' slot is filled.
        Dim a As New clsAgreementInfoWithAddInfos With {.PositionFullValue = 1000D, .PositionNettoFullValue = 840D, .Agent1_IdKey = 1, .Upseller2_IdKey = 5}
        Dim lst = clsAgreementInfoWithAddInfos.GetAgreementListByAgent(a)
        Assert.Equal(New Decimal() {500D, 500D}, lst.Select(Function(x) x.PositionFullValue).ToArray)
        Dim b As New clsAgreementInfoWithAddInfos With {.PositionFullValue = 1000D, .Agent1_IdKey = 1, .Agent3_IdKey = 3, .Upseller2_IdKey = 5}
        Assert.Equal(New Decimal() {250D, 250D, 500D}, clsAgreementInfoWithAddInfos.GetAgreementListByAgent(b).Select(Function(x) x.PositionFullValue).ToArray)
        ' A lone agent is not split: the list holds the very same instance, not a copy.
        Dim single1 As New clsAgreementInfoWithAddInfos With {.PositionFullValue = 1000D, .Agent1_IdKey = 1}
        Dim one = clsAgreementInfoWithAddInfos.GetAgreementListByAgent(single1)
        Assert.Same(single1, one.Single)
    End Sub

    <Fact>
    Public Sub Commission_TeamLeaderRecordsTakeTheLeadersRates()
        ' Team leader records carry the leader's id in Agent1_IdKey, a type that tells the first
        ' leader from the second, and that leader's own new-agreement rate, in order 7 then 8; the
        ' source keeps agent 1.
        Dim a As New clsAgreementInfoWithAddInfos With {.PositionFullValue = 1000D, .Agent1_IdKey = 1,
            .TeamLeader1_IdKey = 7, .TeamLeader2_IdKey = 8, .TeamLeader1_Prov_NewAgreement = 3D, .TeamLeader2_Prov_NewAgreement = 2D}
        Dim tl = clsAgreementInfoWithAddInfos.GetAgreementListByTeamLeader(a)
        Assert.Equal(New Long() {7, 8}, tl.Select(Function(x) x.Agent1_IdKey.Value).ToArray)
        Assert.Equal(clsAgreementInfoWithAddInfos.enumAgent1IdKeyType.TeamLeader1, tl(0).Agent1_IdKey_Type)
        Assert.Equal(clsAgreementInfoWithAddInfos.enumAgent1IdKeyType.TeamLeader2, tl(1).Agent1_IdKey_Type)
        Assert.Equal(New Decimal?(3D), tl(0).Agent1_Prov_NewAgreement)
        Assert.Equal(New Decimal?(2D), tl(1).Agent1_Prov_NewAgreement)
        Assert.Equal(New Long?(1), a.Agent1_IdKey)

        ' An upselling agreement of the agent himself pays no team leader.
        a.IsUpselling = True
        Assert.Empty(clsAgreementInfoWithAddInfos.GetAgreementListByTeamLeader(a))
    End Sub

    <Fact>
    Public Sub Commission_NewAndRepeatRateOnMonthlyNetto()
        ' The rate is a percentage of the monthly netto: 1200 / 12 = 100, so 10 % gives 10 for a
        ' new agreement and 5 % gives 5 once IsRepeated is set.
        Dim a As New clsAgreementInfoWithAddInfos With {
            .StartDate = #2024-01-01#, .EndDate = #2024-12-31#, .RunTime = 12,
            .BillingMode = enumBillingMode.Monthly, .AgreementMode = enumAgreementMode.SumOneTime,
            .PositionNettoFullValue = 1200D, .Agent1_IdKey = 1,
            .Agent1_Prov_NewAgreement = 10D, .Agent1_Prov_RepeatAgreement = 5D}
        Assert.Equal(10D, a.Agent1_Provision_Value)
        a.IsRepeated = True
        Assert.Equal(5D, a.Agent1_Provision_Value)
    End Sub

    <Fact>
    Public Sub OpenItems_DunningStateAndOpenSum()
        ' A bill of 100 with a first dunning on 1 February carrying a fee of 15, and one payment
        ' of 40 on 10 February.
        Dim o As New clsOpos With {.Document_Type = enumDocumentType.Bill, .SumTotal = 100D,
            .DunningDate_Dunning1 = #2024-02-01#, .DunningValue_Dunning1 = 15D}
        o.ListPayment = New List(Of clsOposPayments) From {New clsOposPayments With {.Incoming_Date = #2024-02-10#, .Incoming_Sum = 40D}}
        ' Before the dunning date the bill is plainly outstanding; on the dunning date itself it
        ' moves to dunning status 1.
        Assert.Equal(enumDocumentBillStatus.Outstanding, o.GetDunningStateByTargetDate(#2024-01-15#))
        Assert.Equal(enumDocumentBillStatus.OutstandingDunningStatus1, o.GetDunningStateByTargetDate(#2024-02-01#))
        Assert.Equal(100D, o.GetOpenSum(#2024-01-15#))
        ' The open sum on 10 February is 100 + 15 dunning fee − 40 paid = 75; on 15 January
        ' neither the fee nor the payment counts yet, which leaves 100.
        Assert.Equal(75D, o.GetOpenSum(#2024-02-10#))
        ' Marking the payment done makes the state Ok from the payment date on, while one day
        ' earlier the dunning state still holds.
        o.IsPaymentDone = True
        Assert.Equal(enumDocumentBillStatus.Ok, o.GetDunningStateByTargetDate(#2024-02-10#))
        Assert.Equal(enumDocumentBillStatus.OutstandingDunningStatus1, o.GetDunningStateByTargetDate(#2024-02-09#))
        ' A credit note reports the same open sum with a negative sign.
        o.Document_Type = enumDocumentType.Credit
        Assert.Equal(-75D, o.GetOpenSum(#2024-02-10#))
    End Sub

    <Fact>
    Public Sub Payments_SplitAndNetto()
        ' 300 split in three gives parts of 100; a one-month window from 1 February holds one
        ' part, and a window from January to May holds all three.
        Dim b As New clsBilling With {.IdKey = 1, .BillDate = #2024-01-15#, .SumTotal = 300D, .SplitCounter = 3}
        Dim inFeb = b.GetPayments(#2024-02-01#, #2024-03-01#).ToList
        Assert.Single(inFeb)
        Assert.Equal(100D, inFeb(0).Value)
        Assert.Equal(3, b.GetPayments(#2024-01-01#, #2024-05-01#).Count)
        ' Netto comes from the gross and the VAT rate: 119 / 1.19 = 100, and for a storno 238 /
        ' 1.19 = 200.
        Dim p As New clsIncomeingPayments With {.SumValue = 119D, .MwSt = 19D}
        Assert.Equal(100D, p.SumValue_Netto)
        Dim s As New clsIncomeingPaymentsStorno With {.StornoValue = 238D, .MwSt = 19D}
        Assert.Equal(New Decimal?(200D), s.StornoValue_Netto)
        ' IsBankEnter is expected to be true for the cash register payment character and false for
        ' bank.
        Assert.True(clsIncomeingPayments.IsBankEnter(enumPaymentCharacter.CashRegister))
        Assert.False(clsIncomeingPayments.IsBankEnter(enumPaymentCharacter.Bank))
    End Sub

    <Fact>
    Public Sub Payments_MultiAgentPaymentIsHalvedPerAgent()
        ' A multi-agent agreement splits the payment into halves: 107 becomes 53.5 twice, the
        ' storno of 20 becomes 10 each, and each half points to the matching entry of the
        ' agreement's AgreementList.
        Dim agr As New clsAgreementInfoWithAddInfos With {.PositionFullValue = 1000D, .Agent1_IdKey = 1, .Agent3_IdKey = 3, .IsMultiAgent = True}
        Dim pay As New clsIncomeingPaymentsWithAgreementInfos With {.SumValue = 107D, .MwSt = 7D, .StornoValue = 20D, .Agreement = agr}
        Dim split = clsIncomeingPaymentsWithAgreementInfos.GetIncommingList(pay)
        Assert.Equal(New Decimal() {53.5D, 53.5D}, split.Select(Function(x) x.SumValue).ToArray)
        ' Each half keeps the payment's 7 %.
        Assert.Equal(New Decimal() {50D, 50D}, split.Select(Function(x) x.SumValue_Netto).ToArray)
        Assert.Equal(New Decimal?(10D), split(1).StornoValue)
        Assert.Same(agr.AgreementList(1), split(1).Agreement)
        ' The source payment keeps its 107, and without the multi-agent flag the same payment
        ' instance comes back alone.
        Assert.Equal(107D, pay.SumValue)

        agr.IsMultiAgent = False
        Assert.Same(pay, clsIncomeingPaymentsWithAgreementInfos.GetIncommingList(pay).Single)
    End Sub

    <Fact>
    Public Sub ColumnModel_ValueFooterAndName()
        ' The column reads SumValue from each row, the footer sums the rows (10 + 5 = 15), and the
        ' binding name equals the column type's enum name.
        Dim col As New clsColumnInfoIncoming(enumColumnTypeIncoming.SumValue, "Summe")
        Dim rows = {New clsIncomeingPaymentsWithAgreementInfos With {.SumValue = 10D}, New clsIncomeingPaymentsWithAgreementInfos With {.SumValue = 5D}}
        Assert.Equal(10D, col.GetValue(rows(0), Nothing))
        Assert.Equal(15D, col.GetFooterValue(rows, Nothing))
        Assert.Equal("SumValue", col.GetBindingName)
        ' Through the generic column interface, the column reports the same type and the same
        ' values.
        Dim asInterface As Excel.iColumnInfo(Of enumColumnTypeIncoming, clsIncomeingPaymentsWithAgreementInfos) = col
        Assert.Equal(enumColumnTypeIncoming.SumValue, asInterface.ColumnType)
        Assert.Equal(5D, asInterface.GetValue(rows(1), Nothing))
    End Sub

    <Fact>
    Public Sub ColumnModel_PaymentColumnReadsItsOwnField()
        Dim row As New clsAgreementSubProvisionPaymentWithAgreementInfos With {.Value = 42D, .Note = "Bonus"}
        ' Payment columns read the row's own Value and Note.
        Dim valueCol As New clsColumnInfoProvisionPayment(enumColumnTypePayment.Value, "Betrag")
        Assert.Equal("Value", valueCol.GetBindingName)
        Assert.Equal(42D, valueCol.GetValue(row, Nothing))
        Assert.Equal("Bonus", New clsColumnInfoProvisionPayment(enumColumnTypePayment.Note, "Notiz").GetValue(row, Nothing))
        ' Agreement columns of a row without agreement stay empty.
        Assert.Null(New clsColumnInfoProvisionPayment(enumColumnTypePayment.Agreement_Segment_Title, "Segment").GetValue(row, Nothing))
    End Sub

    <Fact>
    Public Sub ColumnModel_SameMonthStyleAndCellAddress()
        ' The fourth constructor argument is the style used when the row's date falls in the same
        ' month as the reference date: 10 March against 31 March returns it, while 1 April or no
        ' reference date returns Nothing.
        Dim sameMonth As New Excel.clsRangeFormatBase(IsBold:=True)
        Dim dateCol As New clsColumnInfoProvisionPayment(enumColumnTypePayment.TargetDate, "Datum", Nothing, sameMonth)
        Dim row As New clsAgreementSubProvisionPaymentWithAgreementInfos With {.TargetDate = #2024-03-10#}
        Assert.Same(sameMonth, dateCol.GetValueStyle(row, #2024-03-31#))
        Assert.Null(dateCol.GetValueStyle(row, #2024-04-01#))
        Assert.Null(dateCol.GetValueStyle(row, Nothing))
        ' The range address takes start row 2, start column 27, then 3 rows and 2 columns; column
        ' 27 is AA (it follows A to Z), so the range spans AA2 to AB4.
        Assert.Equal("AA2:AB4", New Excel.clsRangeAddress(2, 27, 3, 2).GetExcelAddressString)
    End Sub

    <Fact>
    Public Sub Calendar_SeriesTextAndComparison()
        ' A weekly series every second week on Mondays is written in German, starting "Jede 2
        ' Woche, Montags", and a duration of 90 minutes reads "1,5 Stunden".
        Dim s As New clsMeetingSeries With {.SeriesType = enumSeriesType.Weekly, .SeriesType_Weekly_Range = 2, .SeriesType_Weekly_IsMonday = True, .Durability = 90}
        Assert.StartsWith("Jede 2 Woche, Montags", s.ToString)
        Assert.Equal("1,5 Stunden", s.GetDurabilityString)
        ' A clone compares equal; a differing start date makes the two unequal, and so does a
        ' differing end date once the end type is target date.
        Dim t = DirectCast(s.Clone, clsMeetingSeries)
        Assert.True(clsMeetingSeries.IsEquals(s, t))
        t.StartDate = #2024-01-01#
        Assert.False(clsMeetingSeries.IsEquals(s, t))
        s.StartDate = #2024-01-01# : s.EndType = enumSeriesType_EndType.TargetDate : t.EndType = enumSeriesType_EndType.TargetDate
        t.EndDate = #2024-06-30#
        Assert.False(clsMeetingSeries.IsEquals(s, t))
    End Sub

    <Fact>
    Public Sub Calendar_DurabilityInDaysRoundsItsFraction()
        ' Durations of a day or more are shown in days: 2160 minutes is 1.5 days, 1441 minutes
        ' (1.0007) reads "1 Tag" and 2879 (1.9993) reads "2 Tage", so small fractions round away.
        Dim s As New clsMeetingSeries With {.Durability = 2160}
        Assert.Equal("1,5 Tage", s.GetDurabilityString)
        s.Durability = 1441
        Assert.Equal("1 Tag", s.GetDurabilityString)
        s.Durability = 2879
        Assert.Equal("2 Tage", s.GetDurabilityString)
    End Sub

    <Fact>
    Public Sub Calendar_HolidaysAndSpecialDays()
        ' A holiday flagged for BY matches both the state code and the full name "Bayern" but not
        ' another state; once IsOverAll is set, it matches Thüringen as well.
        Dim h As New clsHoliday With {.BY = True}
        Assert.True(h.IsOwneState("BY"))
        Assert.True(h.IsOwneState("Bayern"))
        Assert.False(h.IsOwneState("BE"))
        Assert.False(h.IsOverAll)
        h.IsOverAll = True
        Assert.True(h.IsOwneState("Thüringen"))
    End Sub

    <Fact>
    Public Sub Validation_WeekArticleAndFilters()
        ' "12_" with a matching run time of 12 gives no state and a run time of 24 gives the
        ' mismatch state. Dropping the underscore gives the missing-char state even though the run
        ' time still differs. A missing sales info key wins over both.
        Dim art As New Validate.Dorlaza.clsValidateDorlazaWeekArticle With {.Art_Name2 = "12_", .ArtInfo_IdKey = 1, .ArtInfo_RunTime = 12}
        Assert.Equal(Validate.Dorlaza.enumValidateDorlazaWeekArticleState.None, art.State)
        art.ArtInfo_RunTime = 24
        Assert.Equal(Validate.Dorlaza.enumValidateDorlazaWeekArticleState.SalesInfoVeUnequalArticleName2, art.State)
        art.Art_Name2 = "12"
        Assert.Equal(Validate.Dorlaza.enumValidateDorlazaWeekArticleState.ArticleName2MissingStartingChar, art.State)
        art.ArtInfo_IdKey = Nothing
        Assert.Equal(Validate.Dorlaza.enumValidateDorlazaWeekArticleState.NoSalesInfo, art.State)
        ' With all three keys set the filter is okay; a delivery key of 0 makes it not okay.
        Dim f As New clsFilter_MoreProtocolSearch With {.EventType_IdKey = 1, .Delivery_IdKey = 2, .Customer_IdKey = 3}
        Assert.True(f.IsOkay)
        f.Delivery_IdKey = 0
        Assert.False(f.IsOkay)
    End Sub

    <Fact>
    Public Sub Interfaces_EvrevoAndWolfMappings()
        ' The received date string "05.03.2024" parses day-first to 5 March, the string reads back
        ' unchanged, and a blank string gives no date.
        Dim c As New CSInterface.DORLAZA.Evrevo.Contract With {.Str_DatumEingang = "05.03.2024"}
        Assert.Equal(New Date?(#2024-03-05#), c.DatumEingang)
        Assert.Equal("05.03.2024", c.Str_DatumEingang)
        c.Str_DatumEingang = " "
        Assert.Null(c.DatumEingang)
        ' The Wolf full name is built as "LastName, FirstName".
        Dim w As New CSInterface.Wolf.CustomerData With {.Agent_FirstName = "Anna", .Agent_LastName = "Muster"}
        Assert.Equal("Muster, Anna", w.Agent_FullName)
        ' Terminierer 1 maps to the scheduling agent type and 0 clears it. Once the type is set to
        ' call center, writing Terminierer 0 keeps call center, and Terminierer still reads 0.
        Dim agent As New CSInterface.DORLAZA.Evrevo.clsAgentSync With {.Terminierer = 1}
        Assert.Equal(New clsMainAgentAdditionalInfo.enumAgentType?(clsMainAgentAdditionalInfo.enumAgentType.ToShedule), agent.AgentType)
        agent.Terminierer = 0
        Assert.Null(agent.AgentType)
        agent.AgentType = clsMainAgentAdditionalInfo.enumAgentType.CallCenter
        agent.Terminierer = 0
        Assert.Equal(0, agent.Terminierer)
        Assert.Equal(New clsMainAgentAdditionalInfo.enumAgentType?(clsMainAgentAdditionalInfo.enumAgentType.CallCenter), agent.AgentType)
    End Sub

    <Fact>
    Public Sub Interfaces_EvrevoDateReadsDayFirstUnderEnglishCulture()
        ' Under en-US culture the date still parses day-first, so the parsing does not follow the
        ' thread culture.
        Threading.Thread.CurrentThread.CurrentCulture = New CultureInfo("en-US")
        Dim c As New CSInterface.DORLAZA.Evrevo.Contract With {.Str_DatumEingang = "05.03.2024"}
        Assert.Equal(New Date?(#2024-03-05#), c.DatumEingang)
        Assert.Equal("05.03.2024", c.Str_DatumEingang)
    End Sub

    <Fact>
    Public Sub ColumnModel_SourceDateFallsBackToOwnDate()
        ' The source date falls back to the row's own target date while the base payment has none;
        ' once the base payment has a date, that date is shown. CObj boxes the expected date to
        ' compare it with GetValue's object result.
        Dim row As New clsAgreementSubProvisionPaymentWithAgreementInfos With {.TargetDate = #2024-03-10#, .BasePayment = New clsAgreementSubProvisionPayment}
        Dim col As New clsColumnInfoProvisionPayment(enumColumnTypePayment.SourceDate, "Ursprung")
        Assert.Equal(CObj(#2024-03-10#), col.GetValue(row, Nothing))
        row.BasePayment.TargetDate = #2024-01-10#
        Assert.Equal(CObj(#2024-01-10#), col.GetValue(row, Nothing))
    End Sub

    <Fact>
    Public Sub StatisticAgreement_CloneKeepsSales()
        ' The clone carries over the billing count and the month, year and full sales.
        Dim a As New Statistic.clsStatisticDashboard_Agreement With {.BillingCounts = 4, .MonthSales = 10D, .YearSales = 120D, .FullSales = 480D}
        Dim c = DirectCast(a.Clone, Statistic.clsStatisticDashboard_Agreement)
        Assert.Equal(4, c.BillingCounts)
        Assert.Equal(10D, c.MonthSales)
        Assert.Equal(120D, c.YearSales)
        Assert.Equal(480D, c.FullSales)
    End Sub

    <Fact>
    Public Sub Advance_NothingBeforeTheFirstInterval()
        ' For a commercial agent's agreement starting 10 March with a run time of 12, the advance
        ' counts all 12 months by 1 May. On 15 February, before the start, both the months and the
        ' advance are 0.
        Dim a As New clsAgreementInfoWithAddInfos With {.StartDate = #2024-03-10#, .RunTime = 12,
            .Agent1 = New clsAgentWithAddInfos With {.AgentGroup = clsMainAgentAdditionalInfo.enumAgentGroup.CommercialAgent}}
        Assert.Equal(12, a.GetAdvanceCalMonthByAgent1AtLastDateToTargetDate(#2024-05-01#))
        Assert.Equal(0, a.GetAdvanceCalMonthByAgent1AtLastDateToTargetDate(#2024-02-15#))
        Assert.Equal(0D, a.GetAdvanceByAgent1AtLastDateToTargetDate(#2024-02-15#))
    End Sub

    <Fact>
    Public Sub OpenItems_ToPayValueWithBookedUpDateButNoAmount()
        ' A booked-up dunning date without a booked-up amount leaves the whole 100 still to pay.
        Dim o As New clsOpos With {.Document_Type = enumDocumentType.Bill, .SumTotal = 100D, .DunningDate_BookedUp = #2024-02-01#}
        Assert.Equal(100D, o.GetToPayValue(#2024-03-01#))
    End Sub

    <Fact>
    Public Sub FocusBoniStorno_EachEditedRowKeepsItsOwnEntryAndARemovalIsSaved()
        ' Two canceled focus bonus entries of 10 and 20 for agent 4 feed the storno rows read
        ' below.
        Dim f As New clsBrockenFocusBoni With {.Agent = New clsAgentWithAddInfos With {.IdKey = 4}, .Agent_IdKey = 4}
        f.ListAppendAgreementMovements = New List(Of clsAgreementSubProvisionPayment) From {
            New clsAgreementSubProvisionPayment With {.Agent_IdKey = 4, .PaymentType = enumAgreementSubProvisionPaymentType.FocusBoni_Canceled, .Value = 10D, .TargetDate = #2024-01-01#},
            New clsAgreementSubProvisionPayment With {.Agent_IdKey = 4, .PaymentType = enumAgreementSubProvisionPaymentType.FocusBoni_Canceled, .Value = 20D, .TargetDate = #2024-02-01#}}
        ' Editing cloned rows and assigning them back writes 11 and 21 into each row's own entry
        ' rather than into a single one.
        Dim rows = f.ListAppendPaymentMovements_PayedFocusBoniStorno.CloneListOrNull
        rows(0).Value = 11D
        rows(1).Value = 21D
        f.ListAppendPaymentMovements_PayedFocusBoniStorno = rows
        Assert.Equal(New Decimal() {11D, 21D}, f.ListAppendAgreementMovements.Select(Function(x) x.Value).ToArray)

        ' The flag is reset first, so the last assertion proves that the removal set it again.
        f.DoSave_ListAppendAgreementMovements = False
        ' Clearing the second row's target date and assigning through the date property removes
        ' that entry, leaving only 11.
        rows(1).TargetDate = Nothing
        f.ListAppendPaymentMovements_PayedFocusBoniStorno_Date = rows
        Assert.Equal(New Decimal() {11D}, f.ListAppendAgreementMovements.Select(Function(x) x.Value).ToArray)
        Assert.True(f.DoSave_ListAppendAgreementMovements)
    End Sub

End Class
