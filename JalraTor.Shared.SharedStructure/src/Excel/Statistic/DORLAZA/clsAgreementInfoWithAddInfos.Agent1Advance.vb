' Computes Agent1 advance amounts for an agreement from a per-year schedule of advance months, and
' builds the same schedule for the other sub-agents. GetYearInterval turns RunTime, an interval
' start date and an optional month cap into a dictionary from interval start to month count, and
' the lazily cached YearInterVal properties hold that result. The Agent1 lookups work in one of
' two ways: some take an exact interval start, while the AtLastDateToTargetDate ones first map a
' target date to the latest start on or before it through GetLastDateToTargetDate. Both then
' multiply the month count by the monthly advance and subtract any provision reduction. With no
' target date they fall back to whole-agreement totals, and the storno-reserve members split an
' advance into a reserve share and a remainder using the scaling values.
Imports CSMail
Imports CSStructure.clsMainAgentAdditionalInfo
Imports CSStyle
Imports JalraTor.Shared.SharedStructure.Excel.Statistic.PilotList.clsInputListOrder

Namespace Excel.Statistic.DORLAZA
    Partial Public Class clsAgreementInfoWithAddInfos
        Inherits clsAgreementBillingInfo
        Implements ICloneable
        Implements ComponentModel.INotifyPropertyChanged

        Public Enum enumSetMode
            None
            Value
            Note
        End Enum

        ''' <summary>
        ''' Reserve share of the additional advance: the amount divided by the scaling advance,
        ''' times the scaling percent. When ScalPerc is 0 or less the reserve is 0, so the result is
        ''' never Nothing. Example: 600 with ScalAdvance 1 and ScalPerc 0.1 gives 60.
        ''' </summary>
        Public ReadOnly Property Calculated_ListAppendAgreementMovements_Agent1_AdditionalAdvance_StornoReserve As Decimal?
            Get
                Dim out As Decimal? = Nothing


                If Me.Calculated_StornoReserve_ScalPerc > 0 Then
                    out = Me.Calculate_ListAppendAgreementMovements_Agent1_AdditionalAdvance / Me.Calculated_StornoReserve_ScalAdvance * Me.Calculated_StornoReserve_ScalPerc
                Else
                    out = 0
                End If
                Return out

            End Get
        End Property
        ''' <summary>
        ''' Remainder after the reserve: the scaled amount minus the reserve. The reserve property
        ''' assigns a value in both branches, so this subtraction always runs. With the numbers
        ''' above it gives 600 - 60 = 540.
        ''' </summary>
        Public ReadOnly Property Calculated_ListAppendAgreementMovements_Agent1_AdditionalAdvance_AfterStornoReserve As Decimal?
            Get
                Dim out As Decimal? = Nothing
                If Me.Calculated_ListAppendAgreementMovements_Agent1_AdditionalAdvance_StornoReserve.HasValue Then
                    out = Me.Calculate_ListAppendAgreementMovements_Agent1_AdditionalAdvance / Me.Calculated_StornoReserve_ScalAdvance - Me.Calculated_ListAppendAgreementMovements_Agent1_AdditionalAdvance_StornoReserve.Value
                End If

                Return out
            End Get
        End Property

        ''' <summary>
        ''' Cap read by GetYearInterval when it is called with the Agent2 sub-agent index, which
        ''' builds Agent3_YearInterVal.
        ''' </summary>
        Public Property Agent3_AdvanceMaxMonth As Integer?
            Get
                Return _Agent3_AdvanceMaxMonth
            End Get
            Set(value As Integer?)
                _Agent3_AdvanceMaxMonth = value
            End Set
        End Property
        ''' <summary>
        ''' Caps for the Upseller1 and Upseller2 schedules. Nothing or 0 means no cap, which gives
        ''' 12 months per full year.
        ''' </summary>
        Public Property Upseller1_AdvanceMaxMonth As Integer?
            Get
                Return _Upseller1_AdvanceMaxMonth
            End Get
            Set(value As Integer?)
                _Upseller1_AdvanceMaxMonth = value
            End Set
        End Property
        Public Property Upseller2_AdvanceMaxMonth As Integer?
            Get
                Return _Upseller2_AdvanceMaxMonth
            End Get
            Set(value As Integer?)
                _Upseller2_AdvanceMaxMonth = value
            End Set
        End Property

        Public ReadOnly Property Agent1_Advance_Base_Value As Decimal
            Get
                ' When IsCommissionStop is True no Return runs, so the getter yields the Decimal
                ' default of 0.
                If Not Me.IsCommissionStop Then
                    Return Me.MonthSalesNettoPercent(Me.Agent1_Advance_BaseByLicence)
                End If
            End Get
        End Property

        Public Function GetLastDateToTargetDate(ByVal TargetDate As Date?) As Date?
            Dim out As Date? = Nothing

            If Me.Agent1_YearInterVal IsNot Nothing Then


                If TargetDate.HasValue Then

                    ' Picks the latest interval start that is not after the target. If none
                    ' qualifies, FirstOrDefault returns the default Date, which IndexOf does not
                    ' find unless it is itself a key, so the result stays Nothing. Example: with
                    ' starts at year 0 and year 1 and a target six months into year 1, the year-1
                    ' start is returned.
                    Dim foundDate = Me.Agent1_YearInterVal.Keys.Where(Function(obj) obj <= TargetDate.Value).OrderByDescending(Function(obj) obj).FirstOrDefault

                    Dim i = Array.IndexOf(Me.Agent1_YearInterVal.Keys.ToArray, foundDate)
                    If i >= 0 Then
                        out = foundDate
                    Else
                        ''Nichts finden - KEIN FEHLER! Kann bedeuten, dass in diesem Geschäftsfall die Provision zu einem anderen Termin ausbezahlt wird
                    End If

                Else
                    'Abbruchkriterum1 - kein Target-Datum Berücksichtigung für Vorschussauszahlung
                    'Ist nicht im XML als Parameter XML TargetDate
                End If

            Else
                'Abbruchkriterum2 - keine Vorschussmonate
            End If

            Return out


        End Function
        Public Function GetAdvanceCalMonthByAgent1AtLastDateToTargetDate(ByVal TargetDate As Date?) As Integer
            Dim LastIntervalDate = Me.GetLastDateToTargetDate(TargetDate)
            ' Returns 0 when a target is given but comes before every interval start. Without this
            ' guard, the Nothing date would reach the no-target branch of
            ' GetAdvanceCalMonthByAgent1AtDate and return the full month count instead.
            If TargetDate.HasValue AndAlso Not LastIntervalDate.HasValue AndAlso Me.Agent1_YearInterVal IsNot Nothing Then Return 0
            Return Me.GetAdvanceCalMonthByAgent1AtDate(LastIntervalDate)
        End Function
        ''' <summary>
        ''' Needs an exact interval start date, so a date inside an interval gives 0. A Nothing date
        ''' takes the no-target branch and returns the full month count, not 0. The
        ''' AtLastDateToTargetDate functions return 0 themselves when a target date is given but no
        ''' interval starts on or before it.
        ''' </summary>
        Public Function GetAdvanceCalMonthByAgent1AtDate(ByVal TargetDate As Date?) As Integer
            Dim out As Integer

            If Me.Agent1_YearInterVal IsNot Nothing Then


                If TargetDate.HasValue Then


                    ' Only membership matters here; the position i is not used for the month
                    ' count, unlike in the advance and reduction lookups.
                    Dim i = Array.IndexOf(Me.Agent1_YearInterVal.Keys.ToArray, TargetDate.Value)
                    If i >= 0 Then
                        Dim MaxMonth As Integer = Me.Agent1_YearInterVal(TargetDate.Value)


                        out = MaxMonth
                    Else
                        ''Nichts finden - KEIN FEHLER! Kann bedeuten, dass in diesem Geschäftsfall die Provision zu einem anderen Termin ausbezahlt wird
                        out = 0
                    End If

                Else
                    'Abbruchkriterum1 - kein Target-Datum Berücksichtigung für Vorschussauszahlung
                    'Ist nicht im XML als Parameter XML TargetDate
                    out = Me.Agent1_AdvanceCalMonthFull
                End If

            Else
                'Abbruchkriterum2 - keine Vorschussmonate
                out = Me.Agent1_AdvanceCalMonthFull
            End If

            Return out

        End Function
        Public Function GetAdvanceByAgent1AtLastDateToTargetDate(ByVal TargetDate As Date?) As Decimal
            Dim LastIntervalDate = Me.GetLastDateToTargetDate(TargetDate)

            ' Same guard for the advance amount. It keeps a target before the first interval from
            ' falling through to Agent1_AdvanceMaxFullSalesDisplay.
            If TargetDate.HasValue AndAlso Not LastIntervalDate.HasValue AndAlso Me.Agent1_YearInterVal IsNot Nothing Then Return 0
            Return Me.GetAdvanceByAgent1AtDate(LastIntervalDate)
        End Function
        Public Function GetAdvanceByAgent1AtDate(ByVal TargetDate As Date?) As Decimal
            Dim out As Decimal

            If Me.Agent1_YearInterVal IsNot Nothing Then


                If TargetDate.HasValue Then


                    ' i is the key's position in the Keys sequence and is passed on as the
                    ' interval index. GetAdvanceByMonthByAgent1 ignores it, but the reduction
                    ' calculation charges a fixed-sum reduction only at index 0.
                    Dim i = Array.IndexOf(Me.Agent1_YearInterVal.Keys.ToArray, TargetDate.Value)
                    If i >= 0 Then
                        Dim MaxMonth As Integer = Me.Agent1_YearInterVal(TargetDate.Value)
                        out = Me.GetAdvanceByMonthByAgent1(MaxMonth, i)
                    Else
                        ''Nichts finden - KEIN FEHLER! Kann bedeuten, dass in diesem Geschäftsfall die Provision zu einem anderen Termin ausbezahlt wird
                        out = 0
                    End If

                Else
                    'Abbruchkriterum1 - kein Target-Datum Berücksichtigung für Vorschussauszahlung
                    'Ist nicht im XML als Parameter XML TargetDate
                    out = Me.Agent1_AdvanceMaxFullSalesDisplay
                End If

            Else
                'Abbruchkriterum2 - keine Vorschussmonate
                out = Me.Agent1_AdvanceMaxFullSalesDisplay
            End If

            Return out

        End Function
        ''' <summary>
        ''' Advance for one interval is the monthly advance times that interval's month count; index
        ''' plays no part. Example: 50 per month over 12 months gives 600.
        ''' </summary>
        Public Function GetAdvanceByMonthByAgent1(ByVal Month As Integer, index As Integer) As Decimal
            Return Me.Agent1_Advance_Value * Month
        End Function
        Public Function GetAdvanceByMonthReductionByAgent1(ByVal Month As Integer, Index As Integer) As Decimal
            Dim out As Decimal = 0
            ' A Percent reduction scales with the interval's advance. A Sum reduction is charged
            ' once, on the interval at index 0, so later intervals get 0. Any other reduction type
            ' gives 0.
            Select Case Me.ProvisionReduction_Type
                Case CSStructure.enumInputCharacter.Percent
                    out = Me.Percent(Me.GetAdvanceByMonthByAgent1(Month, Index), Me.ProvisionReduction_Value)
                Case CSStructure.enumInputCharacter.Sum
                    If Index = 0 Then
                        out = Me.ProvisionReduction_Value
                    End If
            End Select
            Return out

        End Function
        Public Function GetAdvanceByMonthReductionByAgent1AtLastDateToTargetDate(ByVal TargetDate As Date?) As Decimal
            Dim LastIntervalDate = Me.GetLastDateToTargetDate(TargetDate)

            ' Same guard for the reduction, so a target before the first interval does not return
            ' Agent1_AdvanceMaxFullSales_Reduction.
            If TargetDate.HasValue AndAlso Not LastIntervalDate.HasValue AndAlso Me.Agent1_YearInterVal IsNot Nothing Then Return 0
            Return Me.GetAdvanceByMonthReductionByAgent1AtDate(LastIntervalDate)
        End Function
        Public Function GetAdvanceByMonthReductionByAgent1AtDate(ByVal TargetDate As Date?) As Decimal
            Dim out As Decimal


            ' Mirrors GetAdvanceByAgent1AtDate but returns the reduction. With no target date it
            ' falls back to the whole-agreement reduction.
            If Me.Agent1_YearInterVal IsNot Nothing Then


                If TargetDate.HasValue Then


                    Dim i = Array.IndexOf(Me.Agent1_YearInterVal.Keys.ToArray, TargetDate.Value)
                    If i >= 0 Then
                        Dim MaxMonth As Integer = Me.Agent1_YearInterVal(TargetDate.Value)
                        out = Me.GetAdvanceByMonthReductionByAgent1(MaxMonth, i)
                    Else
                        ''Nichts finden - KEIN FEHLER! Kann bedeuten, dass in diesem Geschäftsfall die Provision zu einem anderen Termin ausbezahlt wird
                        out = 0
                    End If

                Else
                    'Abbruchkriterum1 - kein Target-Datum Berücksichtigung für Vorschussauszahlung
                    'Ist nicht im XML als Parameter XML TargetDate
                    out = Me.Agent1_AdvanceMaxFullSales_Reduction
                End If

            Else
                'Abbruchkriterum2 - keine Vorschussmonate
                out = Me.Agent1_AdvanceMaxFullSales_Reduction
            End If

            Return out

        End Function
        ''' <summary>
        ''' Net advance for one interval. Example: 600 with a Sum reduction of 100 gives 500 at
        ''' index 0 and 600 at index 1.
        ''' </summary>
        Public Function GetAdvanceByMonthWithProvisionReductionWithAgent1(ByVal Month As Integer, Index As Integer) As Decimal
            Dim out As Decimal = Me.GetAdvanceByMonthByAgent1(Month, Index)
            Dim ReductionValue = Me.GetAdvanceByMonthReductionByAgent1(Month, Index)
            If ReductionValue <> 0 Then
                out -= ReductionValue
                ' A negative result is not clamped. When a debugger is attached, execution stops
                ' here so the case can be inspected; otherwise the negative value is returned as
                ' is.
                If System.Diagnostics.Debugger.IsAttached AndAlso out < 0 Then System.Diagnostics.Debugger.Break()
            End If

            Return out
        End Function
        ''' <summary>
        ''' Passes straight through to the net calculation, so the display value equals the computed
        ''' one.
        ''' </summary>
        Public Function GetAdvanceByMonthWithProvisionReductionDisplayByAgent1(ByVal Month As Integer, Index As Integer) As Decimal
            Return Me.GetAdvanceByMonthWithProvisionReductionWithAgent1(Month, Index)
        End Function

        Public Function GetCalculated_Agent1_AdvanceMaxFullSalesDisplay_StornoReserve(ByVal TargetDate As Date?) As Decimal?
            Dim out As Decimal? = Nothing

            If Me.Calculated_StornoReserve_ScalPerc > 0 Then
                ' Uses the exact-start lookup, so a TargetDate that is not itself an interval
                ' start yields a 0 advance and therefore a 0 reserve. A caller with an arbitrary
                ' date has to map it to an interval start first.
                out = Me.GetAdvanceByMonthWithProvisionReductionDisplayByAgent1AtTargetDate(TargetDate) / Me.Calculated_StornoReserve_ScalAdvance * Me.Calculated_StornoReserve_ScalPerc
            Else
                out = 0
            End If

            Return out
        End Function
        Public Function GetCalculated_Agent1_AdvanceMaxFullSalesDisplay_AfterStornoReserve(ByVal TargetDate As Date?) As Decimal?
            Dim out As Decimal? = Nothing
            Dim StornoReserve = Me.GetCalculated_Agent1_AdvanceMaxFullSalesDisplay_StornoReserve(TargetDate)
            If StornoReserve.HasValue Then
                ' Recomputes the net advance instead of reusing a stored one. Because the reserve
                ' always has a value, this result is never Nothing.
                out = Me.GetAdvanceByMonthWithProvisionReductionDisplayByAgent1AtTargetDate(TargetDate) / Me.Calculated_StornoReserve_ScalAdvance - StornoReserve.Value
            End If

            Return out
        End Function
        Public Function GetAdvanceByMonthWithProvisionReductionDisplayByAgent1AtLastDateToTargetDate(ByVal TargetDate As Date?) As Decimal
            Dim LastIntervalDate = Me.GetLastDateToTargetDate(TargetDate)

            ' Maps the target to its interval start first, unlike the storno-reserve functions
            ' above, and returns 0 when no start precedes the target.
            If TargetDate.HasValue AndAlso Not LastIntervalDate.HasValue AndAlso Me.Agent1_YearInterVal IsNot Nothing Then Return 0
            Return Me.GetAdvanceByMonthWithProvisionReductionDisplayByAgent1AtTargetDate(LastIntervalDate)
        End Function
        Public Function GetAdvanceByMonthWithProvisionReductionDisplayByAgent1AtTargetDate(ByVal TargetDate As Date?) As Decimal
            Dim out As Decimal


            If Me.Agent1_YearInterVal IsNot Nothing Then


                If TargetDate.HasValue Then


                    Dim i = Array.IndexOf(Me.Agent1_YearInterVal.Keys.ToArray, TargetDate.Value)
                    If i >= 0 Then
                        Dim MaxMonth As Integer = Me.Agent1_YearInterVal(TargetDate.Value)
                        ' The schedule position i feeds the Sum reduction, so only the first
                        ' interval's net value loses the fixed sum.
                        out = Me.GetAdvanceByMonthWithProvisionReductionWithAgent1(MaxMonth, i)
                    Else
                        ''Nichts finden - KEIN FEHLER! Kann bedeuten, dass in diesem Geschäftsfall die Provision zu einem anderen Termin ausbezahlt wird
                        out = 0
                    End If

                Else
                    'Abbruchkriterum1 - kein Target-Datum Berücksichtigung für Vorschussauszahlung
                    'Ist nicht im XML als Parameter XML TargetDate
                    out = Me.Agent1_AdvanceMaxFullSales_WithProvisionReductionDisplay
                End If

            Else
                'Abbruchkriterum2 - keine Vorschussmonate
                out = Me.Agent1_AdvanceMaxFullSales_WithProvisionReductionDisplay
            End If

            Return out

        End Function

        ''' <summary>
        ''' Returns the first day of the start month with the time removed, boxed as Object;
        ''' GetYearInterval unboxes it with DirectCast to Date?. Example: a date on day 17 moves
        ''' back 16 days to day 1. Agent groups not listed here give Nothing.
        ''' </summary>
        Public Function GetYearIntervalStartDate(ByVal AgentGroup As CSStructure.clsMainAgentAdditionalInfo.enumAgentGroup) As Object
            Dim out As Date? = Nothing

            Select Case AgentGroup
                Case CSStructure.clsMainAgentAdditionalInfo.enumAgentGroup.CommercialAgent, CSStructure.clsMainAgentAdditionalInfo.enumAgentGroup.CollegeStudent_SelfEmployed
                    If Me.StartDate.HasValue Then
                        out = Me.StartDate.Value.AddDays((Me.StartDate.Value.Day - 1) * -1).Date
                    End If
                Case CSStructure.clsMainAgentAdditionalInfo.enumAgentGroup.Employee, CSStructure.clsMainAgentAdditionalInfo.enumAgentGroup.CollegeStudent_Employed
                    ' Employees use the start date only for repeated agreements; otherwise the
                    ' insert date anchors the schedule.
                    If Me.IsRepeated Then
                        If Me.StartDate.HasValue Then
                            out = Me.StartDate.Value.AddDays((Me.StartDate.Value.Day - 1) * -1).Date
                        End If
                    Else
                        If Me.InsertDate.HasValue Then
                            out = Me.InsertDate.Value.AddDays((Me.InsertDate.Value.Day - 1) * -1).Date
                        End If
                    End If
            End Select

            Return out
        End Function
        ''' <summary>
        ''' Builds the schedule as interval start mapped to month count. The dictionary is empty
        ''' when agent is Nothing, when RunTime is 0 or less, or when no start date can be found.
        ''' </summary>
        Private Function GetYearInterval(ByVal agent As clsAgentWithAddInfos, ByVal agentIndex As CSStructure.enumAgreementSubAgent) As Dictionary(Of Date, Integer)
            Dim IntervalStart As Date?
            Dim YearIntervalMaxMonth As Integer?
            Dim out As Dictionary(Of Date, Integer) = New Dictionary(Of Date, Integer)
            If agent IsNot Nothing AndAlso Me.RunTime > 0 Then

                IntervalStart = DirectCast(Me.GetYearIntervalStartDate(agent.AgentGroup), Date?)
                ' Agent2 reads Agent3_AdvanceMaxMonth. Any index not listed leaves the cap
                ' Nothing, which gives plain 12-month years.
                Select Case agentIndex
                    Case CSStructure.enumAgreementSubAgent.Agent1
                        YearIntervalMaxMonth = Me.Agent1_AdvanceMaxMonth
                    Case CSStructure.enumAgreementSubAgent.Agent2
                        YearIntervalMaxMonth = Me.Agent3_AdvanceMaxMonth
                    Case CSStructure.enumAgreementSubAgent.Upseller1
                        YearIntervalMaxMonth = Me.Upseller1_AdvanceMaxMonth
                    Case CSStructure.enumAgreementSubAgent.Upseller2
                        YearIntervalMaxMonth = Me.Upseller2_AdvanceMaxMonth
                End Select


                If IntervalStart.HasValue Then
                    ' A run shorter than a year gets a single entry holding the whole RunTime at
                    ' the start date.
                    If Me.RunTime >= 12 Then
                        ''bestimmung des max-Datum der monatsanzahl
                        Dim IntervalStopMonth As Date? = Nothing
                        ' IntervalStopMonth marks where a capped run of months ends. It is used
                        ' below to skip years that begin before that point.
                        If YearIntervalMaxMonth IsNot Nothing AndAlso YearIntervalMaxMonth > 0 Then
                            IntervalStopMonth = IntervalStart.Value.AddMonths(YearIntervalMaxMonth)
                        End If

                        ' Loops once per full year of RunTime. Months left over after the last
                        ' full year get no entry. Example: RunTime 30 gives years 0 and 1 only, 12
                        ' months each.
                        For i As Integer = 0 To (Me.RunTime - Me.RunTime Mod 12) / 12 - 1
                            Dim StartDate = IntervalStart.Value.AddYears(i)
                            Dim MonthCount As Integer = 12
                            Dim MonthSubstract As Integer = 12
                            ' Year 0 takes the whole cap, which may exceed 12, and the cap then
                            ' shrinks by 12. If the cap reaches RunTime, year 0 takes RunTime and
                            ' the cap drops by its whole value, ending at 0.
                            If i = 0 AndAlso YearIntervalMaxMonth IsNot Nothing AndAlso YearIntervalMaxMonth > 0 Then
                                If YearIntervalMaxMonth < Me.RunTime Then
                                    MonthCount = YearIntervalMaxMonth
                                Else
                                    MonthCount = Me.RunTime
                                    MonthSubstract = YearIntervalMaxMonth
                                End If

                            ElseIf i > 0 AndAlso YearIntervalMaxMonth IsNot Nothing AndAlso YearIntervalMaxMonth > 0 Then
                                ' While cap months remain, later years get nothing, because year 0
                                ' already holds those months.
                                MonthCount = 0
                            ElseIf i > 0 AndAlso IntervalStopMonth.HasValue AndAlso IntervalStopMonth > StartDate Then
                                ' Uncapped years that start before the capped months end also get
                                ' nothing. Example: RunTime 36 with a cap of 18 gives year 0 18
                                ' months. The cap drops to 6, so year 1 is skipped, and then to
                                ' -6. Year 2 starts after month 18 and gets 12.
                                MonthCount = 0
                            End If
                            ' Zero-month years are left out. Lookups for their start dates
                            ' therefore find no key and return 0.
                            If MonthCount > 0 Then
                                out.Add(StartDate, MonthCount)
                            End If
                            ' The cap goes down every year and can drop below 0, which disables
                            ' the i > 0 cap branch from then on.
                            If YearIntervalMaxMonth IsNot Nothing AndAlso YearIntervalMaxMonth > 0 Then YearIntervalMaxMonth -= MonthSubstract
                        Next
                    Else
                        ''EINMALIGE ABRECHNUNG
                        out.Add(IntervalStart.Value, Me.RunTime)
                    End If
                End If
            End If
            Return out
        End Function
        Public ReadOnly Property Agent1_YearInterVal As Dictionary(Of Date, Integer)
            Get
                ' Built on first read and cached. Later reads through this getter return the same
                ' dictionary, so RunTime, the start dates and the caps must be set before the
                ' first read. GetYearInterval always returns a dictionary, so the getter does not
                ' yield Nothing.
                If Me._Agent1_YearInterVal Is Nothing Then
                    Me._Agent1_YearInterVal = Me.GetYearInterval(Me.Agent1, CSStructure.enumAgreementSubAgent.Agent1)
                End If
                Return Me._Agent1_YearInterVal
            End Get
        End Property
        Public ReadOnly Property Agent3_YearInterVal As Dictionary(Of Date, Integer)
            Get
                If Me._Agent3_YearInterVal Is Nothing Then
                    ' Agent3 is paired with the Agent2 sub-agent index, which selects
                    ' Agent3_AdvanceMaxMonth as its cap.
                    Me._Agent3_YearInterVal = Me.GetYearInterval(Me.Agent3, CSStructure.enumAgreementSubAgent.Agent2)
                End If
                Return Me._Agent3_YearInterVal
            End Get
        End Property
        Public ReadOnly Property Upseller1_YearInterVal As Dictionary(Of Date, Integer)
            Get
                If Me._Upseller1_YearInterVal Is Nothing Then
                    ' Same lazy caching as the Agent1 schedule, capped by
                    ' Upseller1_AdvanceMaxMonth.
                    Me._Upseller1_YearInterVal = Me.GetYearInterval(Me.Upseller1, CSStructure.enumAgreementSubAgent.Upseller1)
                End If
                Return Me._Upseller1_YearInterVal
            End Get
        End Property

        Public ReadOnly Property Upseller2_YearInterVal As Dictionary(Of Date, Integer)
            Get
                If Me._Upseller2_YearInterVal Is Nothing Then
                    ' Same lazy caching, capped by Upseller2_AdvanceMaxMonth.
                    Me._Upseller2_YearInterVal = Me.GetYearInterval(Me.Upseller2, CSStructure.enumAgreementSubAgent.Upseller2)
                End If
                Return Me._Upseller2_YearInterVal
            End Get
        End Property

    End Class
End Namespace
