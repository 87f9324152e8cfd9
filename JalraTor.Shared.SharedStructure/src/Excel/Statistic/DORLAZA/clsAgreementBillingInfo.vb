' Holds one agreement's billing data for a statistics export and derives run times, display
' labels, sales figures and a schedule of payment installments from it. The input properties are
' set first; the derived read-only properties then read them, and many of them read each other:
' the sales figures go through BillingCounts and MonthSales, and the installment lists go through
' RealRunTime, BEZ and StornoDate. ListItems, ListItemNettos, BillingCounts, MonthSales and
' MonthSalesNetto are computed on first read and cached in private fields, so every input has to
' be set before any of these is read. Later changes to the inputs are not reflected in the cached
' values.
Imports CSStructure

Namespace Excel.Statistic.DORLAZA

    <Serializable>
    Public Class clsAgreementBillingInfo
        ''' <summary>
        ''' Copied into AgreementIdKey of every installment, so each entry of ListItems and
        ''' ListItemNettos can be traced back to this row.
        ''' </summary>
        Public Property IdKey As Int64
        Public Property InfoText As String
        ''' <summary>
        ''' Der Vertrag
        ''' </summary>
        Public Property Main_IdKey As Int64
        ''' <summary>
        ''' Vertragsnummer
        ''' </summary>
        Public Property Main_Nr As String
        ''' <summary>
        ''' Vertragsbezeichnung
        ''' </summary>
        Public Property Main_Title As String
        ''' <summary>
        ''' System, welches ursächlich zur Berechnung ist. Also ggf. auch die Grundgebühr.
        ''' </summary>
        Public Property Object_IdKey As Int64?
        ''' <summary>
        ''' Bezeichnung des Systems
        ''' </summary>
        Public Property Object_Title As String
        ''' <summary>
        ''' Kennung des Systems
        ''' </summary>
        Public Property Object_Nr As String
        ''' <summary>
        ''' Provision
        ''' </summary>
        Public Property Object_Payout As Decimal
        ''' <summary>
        ''' Segment
        ''' </summary>
        Public Property Segment_IdKey As Int64?
        ''' <summary>
        ''' Segmentanzeigetext
        ''' </summary>
        Public Property Segment_Title As String
        ''' <summary>
        ''' Segmentpartner
        ''' </summary>
        Public Property SegmentPartner_Idkey As Int64?
        ''' <summary>
        ''' Anzeigetext vom Segmentpartner
        ''' </summary>
        Public Property SegmentPartner_Title As String

        Public Property PaymentType_PayType As CSStructure.enumPaymentCharacter = enumPaymentCharacter.None
        ''' <summary>
        ''' Number of parts each billing period is split into. It divides the amount per installment
        ''' and sets how many consecutive monthly installments start each period. Values below 1
        ''' make both installment lists fall back to a single full-value entry.
        ''' </summary>
        Public Property PaymentType_SplitPayment As Integer = 1
        ''' <summary>
        ''' Contract run time in months. It is the basis of BillingCounts, MonthSales and the
        ''' 36/48-month caps. The installment lists use the measured RealRunTime instead.
        ''' </summary>
        Public Property RunTime As Decimal? = 1
        Public Property AgreementMode As CSStructure.enumAgreementMode = enumAgreementMode.None
        Public Property BillingMode As CSStructure.enumBillingMode = enumBillingMode.None
        Public Property StartDate As Date?
        Public Property StartDateWK As JalraTor.[Shared].SharedStructure.Calendar.[Date].clsTargetWeek
        Public Property EndDate As Date?
        ''' <summary>
        ''' Last day covered when the contract runs for RunTime months from StartDate, with the time
        ''' of day dropped. For example, a start on the 15th with RunTime 12 ends on the 14th of the
        ''' same month one year later.
        ''' </summary>
        Public ReadOnly Property EndDateByRunTime() As Date?
            Get
                Dim rValue As Date? = Nothing

                ' A missing RunTime makes the comparison Nothing, which If treats as False, so
                ' there is no end date. AddMonths takes an Integer, so a fractional RunTime is
                ' converted implicitly first.
                If StartDate.HasValue And RunTime > 0 Then
                    rValue = StartDate?.Date.AddMonths(RunTime).AddDays(-1)
                End If

                Return rValue
            End Get
        End Property
        Public Property IsRepeated As Boolean
        Public Property IsUpselling As Boolean
        ''' <summary>
        ''' Maps the two flags to a German label: both set, only upselling, only repeated, or
        ''' neither ("Neu").
        ''' </summary>
        Public ReadOnly Property AgreementType As String
            Get
                Dim rValue As String = String.Empty

                If IsRepeated AndAlso IsUpselling Then
                    rValue = "verlängerter Upselling"
                ElseIf IsUpselling Then
                    rValue = "Upselling"
                ElseIf IsRepeated Then
                    rValue = "Verlängert"
                ElseIf IsRepeated = False AndAlso IsUpselling = False Then
                    rValue = "Neu"
                End If

                Return rValue
            End Get
        End Property
        ''' <summary>
        ''' A cancelled agreement gets no single-entry installment at all. In the multi-installment
        ''' loops, installments dated after StornoDate are dropped.
        ''' </summary>
        Public Property IsStorno As Boolean = False
        Public Property StornoDate As Date?
        Public Property StornoInfo As String = String.Empty
        Public Property IsCommissionCancellation As Boolean
        Public Property CommissionCancellation_Date As Date?
        Public Property CommissionCancellation_Note As String
        Public Property IsCommissionStop As Boolean
        Public Property CommissionStop_Date As Date?
        Public Property CommissionStop_Note As String


        Public Property CancelDate As Date?
        Public Property CancelDeadline As Integer
        ''' <summary>
        ''' Gross total of the position. It feeds ListItems and the FullSales, MonthSales and
        ''' YearSales chain.
        ''' </summary>
        Public Property PositionFullValue As Decimal
        ''' <summary>
        ''' Net total of the position. It feeds ListItemNettos and all the Netto sales properties.
        ''' </summary>
        Public Property PositionNettoFullValue As Decimal
        Public Property Art1_IdKey As Int64?
        Public Property Art1_Value As Decimal?
        Public Property Art2_IdKey As Int64?
        Public Property Art2_Value As Decimal?
        Public Property Art3_Idkey As Int64?
        Public Property Art3_Value As Decimal?


        ''' <summary>
        ''' German display text for the payment type. Any value not listed, including None, gives
        ''' "Unbekannt".
        ''' </summary>
        Public ReadOnly Property PayTypeTitle As String
            Get
                Select Case PaymentType_PayType
                    Case Is = enumPaymentCharacter.Bank
                        Return "Überweisung normal"
                    Case Is = enumPaymentCharacter.DebitEntry
                        Return "BEZ (Abbuchung)"
                    Case Is = enumPaymentCharacter.Collection
                        Return "BEZ (Einzug)"
                    Case Is = enumPaymentCharacter.Cheque
                        Return "Scheck"
                    Case Is = enumPaymentCharacter.ChequeOrder
                        Return "Order-Scheck"
                    Case Is = enumPaymentCharacter.Cash
                        Return "Bar"
                    Case Is = enumPaymentCharacter.CashOnDelivery
                        Return "Nachnahme"
                    Case Is = enumPaymentCharacter.CashInAdvance
                        Return "Vorkasse"
                    Case Is = enumPaymentCharacter.Exchange
                        Return "Wechsel"
                    Case Is = enumPaymentCharacter.Clearing
                        Return "Verrechnung"
                    Case Is = enumPaymentCharacter.CreditCard
                        Return "Kreditkarte"
                    Case Is = enumPaymentCharacter.EcCard
                        Return "EC-Karte"
                    Case Is = enumPaymentCharacter.Bonus
                        Return "Gutschein"
                    Case Is = enumPaymentCharacter.PayPal
                        Return "PayPal"
                    Case Is = enumPaymentCharacter.DirectBankTransfer
                        Return "Sofortüberweisung"
                    Case Else
                        Return "Unbekannt"
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Tri-state direct-debit flag passed to each installment as IsPayOnBill: True for debit
        ''' entry and collection, False for plain bank transfer, Nothing for every other payment
        ''' type.
        ''' </summary>
        Public ReadOnly Property BEZ As Boolean?
            Get
                Dim rValue As Boolean? = Nothing

                Select Case PaymentType_PayType
                    Case Is = enumPaymentCharacter.Bank
                        rValue = False
                    Case Is = enumPaymentCharacter.DebitEntry, enumPaymentCharacter.Collection
                        rValue = True
                    Case Else
                        rValue = Nothing
                End Select

                Return rValue
            End Get
        End Property

        ''' <summary>
        ''' Measured months between StartDate and EndDate as returned by mdlDate.RuntimeInMonth. A
        ''' Nothing result becomes 0; a negative result is passed through unchanged.
        ''' </summary>
        Public ReadOnly Property RealRunTime As Integer
            Get
                Dim rValue As Integer = 0

                Dim tmpDateDiffMonth As Integer? = SharedStructure.Calendar.[Date].mdlDate.RuntimeInMonth(StartDate, EndDate)

                ' -1 kann aus techn. Gründen entstehen
                If tmpDateDiffMonth.HasValue Then rValue = tmpDateDiffMonth

                Return rValue
            End Get
        End Property

        ''' <summary>
        ''' Months still to run: RunTime minus RealRunTime, for example 24 - 10 = 14. When
        ''' RealRunTime is 0 or negative the full RunTime is returned, and a missing RunTime gives
        ''' 0.
        ''' </summary>
        Public ReadOnly Property RestRunTime As Integer
            Get
                Dim rValue As Integer = 0

                If RunTime.HasValue Then
                    rValue = RunTime

                    If RealRunTime > 0 Then

                        rValue = rValue - RealRunTime

                    End If
                End If


                Return rValue
            End Get
        End Property

        ''' <summary>
        ''' StartDate moved back to the first day of its month. A start on the 17th becomes the 1st;
        ''' a start on the 1st is returned as is.
        ''' </summary>
        Public ReadOnly Property ChangeStartDate As Date?
            Get
                If StartDate.HasValue Then
                    If StartDate.Value.Day > 1 Then
                        Return New Date(StartDate.Value.Year, StartDate.Value.Month, 1)
                    Else
                        Return StartDate
                    End If

                Else
                    Return Nothing
                End If
            End Get
        End Property

        ''' <summary>
        ''' End of RealRunTime whole months counted from ChangeStartDate. With RealRunTime 6 it is
        ''' the last day of the fifth month after the start month, so six full calendar months are
        ''' covered.
        ''' </summary>
        Public ReadOnly Property ChangeEndDate As Date?
            Get
                If ChangeStartDate.HasValue Then
                    Return ChangeStartDate.Value.AddMonths(RealRunTime).AddDays(-1)
                Else
                    Return Nothing
                End If
            End Get
        End Property

        Public Property CancelDeadlineDate As Date?

        Private _ListItemNettos As List(Of clsAgreementBillingInfoSubDate) = Nothing
        ''' <summary>
        ''' Net installment schedule, built once and cached. Per BillingMode, the Select sets how
        ''' many installments there are, how much each one is and how many months lie between them.
        ''' The loop then places them from StartDate onwards. Any case that leaves the count unset
        ''' or at 1 yields at most one entry with the full net value on StartDate. Without a
        ''' StartDate the list stays empty.
        ''' </summary>
        Public ReadOnly Property ListItemNettos As List(Of clsAgreementBillingInfoSubDate)
            Get
                If _ListItemNettos Is Nothing Then
                    _ListItemNettos = New List(Of clsAgreementBillingInfoSubDate)


                    If StartDate.HasValue Then

                        ' Guarding SplitPayment >= 1 keeps the divisions and the Mod by
                        ' SplitPayment below from ever seeing zero or a negative value.
                        If PaymentType_SplitPayment >= 1 Then


                            ' intToSend is the number of installments and decToSend the amount of
                            ' each. intStepDay is the month step per installment and is 1 wherever
                            ' it is set. intStepMonth is an extra gap added after each group of
                            ' SplitPayment installments, so each group starts a new period.
                            Dim intStepDay As Integer? = Nothing
                            Dim intStepMonth As Integer? = Nothing
                            Dim intToSend As Integer? = Nothing
                            Dim decToSend As Decimal? = Nothing

                            Select Case BillingMode
                                ' Half-yearly: the gap is 6 - SplitPayment months, so each group
                                ' of SplitPayment monthly installments starts six months after the
                                ' previous one.
                                Case Is = enumBillingMode.HalfYearly
                                    If PaymentType_SplitPayment < 6 Then
                                        intStepMonth = 6 - PaymentType_SplitPayment
                                    End If

                                    Dim intCounts As Integer

                                    ' Whole half-years in RealRunTime, for example 20 gives (20 -
                                    ' 2) / 6 = 3. Below 6 months the count is 0, nothing is set
                                    ' and the single full-value entry is used.
                                    intCounts = Math.Round((RealRunTime - (RealRunTime Mod 6)) / 6, 0)

                                    If intCounts > 0 Then

                                        intToSend = intCounts * PaymentType_SplitPayment
                                        intStepDay = 1
                                        decToSend = PositionNettoFullValue / PaymentType_SplitPayment

                                        ' With SumOneTime the position value is the total for the
                                        ' whole term and is spread over all periods. Otherwise it
                                        ' is charged again in every period. For example, value
                                        ' 1200, split 2, 4 half-years gives 8 installments of 150
                                        ' instead of 600.
                                        If AgreementMode = enumAgreementMode.SumOneTime Then
                                            decToSend = decToSend / intCounts
                                        End If
                                    End If

                                ' Monthly: one installment per measured month, with no extra gap.
                                ' SplitPayment divides the amount but does not multiply the count.
                                Case Is = enumBillingMode.Monthly
                                    If RealRunTime > 0 Then
                                        intToSend = RealRunTime
                                        intStepDay = 1
                                        decToSend = PositionNettoFullValue / PaymentType_SplitPayment
                                        If AgreementMode = enumAgreementMode.SumOneTime Then
                                            decToSend = decToSend / RealRunTime
                                        End If
                                    End If

                                ' One-time: SplitPayment consecutive monthly parts of the value.
                                ' With SplitPayment 1 the count is 1, the loop guard fails and the
                                ' single full-value entry is used.
                                Case Is = enumBillingMode.OneTime
                                    intToSend = PaymentType_SplitPayment

                                    intStepDay = 1
                                    decToSend = PositionNettoFullValue / intToSend

                                ' Two periods six months apart, each paid in SplitPayment parts.
                                ' For example, with split 1 the gap is 5, so the offsets are 0 and
                                ' 1 + 5 = 6 months, each carrying half of the value.
                                Case Is = enumBillingMode.OneTimeInPart
                                    If PaymentType_SplitPayment < 6 Then
                                        intStepMonth = 6 - PaymentType_SplitPayment
                                    End If
                                    intToSend = PaymentType_SplitPayment * 2

                                    intStepDay = 1
                                    decToSend = PositionNettoFullValue / PaymentType_SplitPayment / 2

                                ' Quarterly, as half-yearly but with 3-month periods. For example,
                                ' RealRunTime 12 with split 1 gives 4 installments with a gap of
                                ' 2, at month offsets 0, 3, 6 and 9.
                                Case Is = enumBillingMode.Quarter
                                    If PaymentType_SplitPayment < 3 Then
                                        intStepMonth = 3 - PaymentType_SplitPayment
                                    End If

                                    Dim intCounts As Integer

                                    intCounts = Math.Round((RealRunTime - (RealRunTime Mod 3)) / 3, 0)

                                    If intCounts > 0 Then

                                        intToSend = intCounts * PaymentType_SplitPayment
                                        intStepDay = 1
                                        decToSend = PositionNettoFullValue / PaymentType_SplitPayment

                                        If AgreementMode = enumAgreementMode.SumOneTime Then
                                            decToSend = decToSend / intCounts
                                        End If

                                    End If


                                ' Yearly periods need at least 12 measured months. With 36 months
                                ' and split 1 the gap is 11, so the offsets are 0, 12 and 24.
                                Case Is = enumBillingMode.Yearly
                                    If RealRunTime >= 12 Then
                                        If PaymentType_SplitPayment < 12 Then
                                            intStepMonth = 12 - PaymentType_SplitPayment
                                        End If

                                        Dim intCounts As Integer

                                        intCounts = Math.Round((RealRunTime - (RealRunTime Mod 12)) / 12, 0)

                                        If intCounts > 0 Then

                                            intToSend = intCounts * PaymentType_SplitPayment
                                            intStepDay = 1
                                            decToSend = PositionNettoFullValue / PaymentType_SplitPayment

                                            If AgreementMode = enumAgreementMode.SumOneTime Then
                                                decToSend = decToSend / intCounts
                                            End If

                                        End If
                                    Else
                                        ' Shorter than a year: SplitPayment consecutive monthly
                                        ' parts of the full value, with no gap.
                                        intToSend = PaymentType_SplitPayment
                                        intStepDay = 1
                                        decToSend = PositionNettoFullValue / PaymentType_SplitPayment

                                    End If

                            End Select

                            ' A BillingMode that sets nothing leaves intToSend as Nothing. The
                            ' comparison then yields Nothing, If treats it as False, and the
                            ' ElseIf branch adds the single full-value entry.
                            If intToSend > 1 AndAlso decToSend.HasValue AndAlso intStepDay.HasValue Then

                                For i As Integer = 0 To intToSend - 1

                                    Dim intPartStep As Integer = 0
                                    If intStepMonth.HasValue AndAlso intStepMonth.Value > 0 Then
                                        ' Number of completed groups times the gap. For example,
                                        ' with split 2 and gap 4, installment i = 3 lies in group
                                        ' 1, so it is placed at 3 + 4 = 7 months.
                                        intPartStep = (i - (i Mod PaymentType_SplitPayment)) / PaymentType_SplitPayment * intStepMonth.Value
                                    End If

                                    ' AddMonths keeps the day of StartDate and clamps it to the
                                    ' end of shorter months.
                                    Dim tmpDate As Date = StartDate.Value.AddMonths((i * intStepDay.Value) + intPartStep)

                                    ' The schedule is in date order, so the first date after
                                    ' StornoDate ends the loop and leaves the later installments
                                    ' out. A cancellation without a StornoDate keeps them all.
                                    If IsStorno AndAlso StornoDate.HasValue Then
                                        If tmpDate > StornoDate.Value Then
                                            Exit For
                                        End If
                                    End If

                                    Dim tmpSubDate As New clsAgreementBillingInfoSubDate With {
                                                        .IsPayOnBill = BEZ,
                                                        .SumValue = decToSend,
                                                        .TargetDate = tmpDate,
                                                        .Segment_IdKey = Segment_IdKey,
                                                        .BillingMode = BillingMode,
                                                        .SplitPayment = PaymentType_SplitPayment,
                                                        .AgreementIdKey = IdKey
                                                        }


                                    _ListItemNettos.Add(tmpSubDate)
                                Next
                            ElseIf IsStorno = False Then
                                Dim tmpSubDate As New clsAgreementBillingInfoSubDate With {
                                                        .IsPayOnBill = BEZ,
                                                        .SumValue = PositionNettoFullValue,
                                                        .TargetDate = StartDate.Value,
                                                        .Segment_IdKey = Segment_IdKey,
                                                        .BillingMode = BillingMode,
                                                        .SplitPayment = PaymentType_SplitPayment,
                                                        .AgreementIdKey = IdKey
                                                        }


                                _ListItemNettos.Add(tmpSubDate)
                            End If
                        Else
                            ' With SplitPayment below 1 only one full-value entry on StartDate is
                            ' made, and only while the agreement is not cancelled.
                            If IsStorno = False Then
                                Dim tmpSubDate As New clsAgreementBillingInfoSubDate With {
                                                        .IsPayOnBill = BEZ,
                                                        .SumValue = PositionNettoFullValue,
                                                        .TargetDate = StartDate.Value,
                                                        .Segment_IdKey = Segment_IdKey,
                                                        .BillingMode = BillingMode,
                                                        .SplitPayment = PaymentType_SplitPayment,
                                                        .AgreementIdKey = IdKey
                                                        }


                                _ListItemNettos.Add(tmpSubDate)
                            End If

                        End If
                    End If

                End If

                Return _ListItemNettos
            End Get
        End Property

        Private Const cnst_SingleMonthInterval As Integer = 1

        Private _ListItems As List(Of clsAgreementBillingInfoSubDate) = Nothing
        ''' <summary>
        ''' Gross counterpart of ListItemNettos, built once from PositionFullValue with the same
        ''' schedule rules. The period counts are kept as Double and rounded when multiplied by
        ''' SplitPayment.
        ''' </summary>
        Public ReadOnly Property ListItems As List(Of clsAgreementBillingInfoSubDate)
            Get
                If _ListItems Is Nothing Then
                    _ListItems = New List(Of clsAgreementBillingInfoSubDate)


                    If StartDate.HasValue Then

                        If PaymentType_SplitPayment >= 1 Then


                            Dim intStepDay As Integer? = Nothing
                            Dim intStepMonth As Integer? = Nothing

                            Dim intToSend As Integer? = Nothing
                            Dim decToSend As Decimal? = Nothing

                            Select Case BillingMode
                                Case Is = enumBillingMode.HalfYearly
                                    If PaymentType_SplitPayment < 6 Then
                                        intStepMonth = 6 - PaymentType_SplitPayment
                                    End If

                                    Dim dblCounts As Double

                                    ' Exact division, because the remainder is taken off first.
                                    ' For example, RealRunTime 14 gives (14 - 2) / 6 = 2.
                                    dblCounts = (RealRunTime - (RealRunTime Mod 6)) / 6

                                    If dblCounts > 0 Then

                                        intToSend = Math.Round(dblCounts * PaymentType_SplitPayment, 0)
                                        intStepDay = 1
                                        decToSend = PositionFullValue / PaymentType_SplitPayment

                                        If AgreementMode = enumAgreementMode.SumOneTime Then
                                            ' The SumOneTime share is computed in Double and
                                            ' converted back to Decimal. Double is less precise
                                            ' than Decimal, so the last digits can differ from the
                                            ' net list.
                                            Dim dblValue As Double? = Convert.ToDouble(decToSend)
                                            Dim dblTmpValue As Double? = dblValue / dblCounts
                                            decToSend = dblTmpValue
                                        End If
                                    End If

                                ' Same monthly rule as in ListItemNettos: RealRunTime
                                ' installments, each PositionFullValue / SplitPayment, further
                                ' divided by RealRunTime under SumOneTime.
                                Case Is = enumBillingMode.Monthly
                                    If RealRunTime > 0 Then
                                        intToSend = RealRunTime
                                        intStepDay = 1
                                        decToSend = PositionFullValue / PaymentType_SplitPayment
                                        If AgreementMode = enumAgreementMode.SumOneTime Then
                                            decToSend = decToSend / RealRunTime
                                        End If
                                    End If

                                Case Is = enumBillingMode.OneTime
                                    intToSend = PaymentType_SplitPayment

                                    intStepDay = 1
                                    decToSend = PositionFullValue / intToSend

                                Case Is = enumBillingMode.OneTimeInPart
                                    If PaymentType_SplitPayment < 6 Then
                                        intStepMonth = 6 - PaymentType_SplitPayment
                                    End If
                                    intToSend = PaymentType_SplitPayment * 2

                                    intStepDay = 1
                                    decToSend = PositionFullValue / PaymentType_SplitPayment / 2

                                Case Is = enumBillingMode.Quarter
                                    If PaymentType_SplitPayment < 3 Then
                                        intStepMonth = 3 - PaymentType_SplitPayment
                                    End If

                                    Dim dblCounts As Double

                                    dblCounts = (RealRunTime - (RealRunTime Mod 3)) / 3

                                    If dblCounts > 0 Then

                                        intToSend = Math.Round(dblCounts * PaymentType_SplitPayment, 0)
                                        intStepDay = 1
                                        decToSend = PositionFullValue / PaymentType_SplitPayment

                                        If AgreementMode = enumAgreementMode.SumOneTime Then
                                            Dim dblValue As Double? = Convert.ToDouble(decToSend)
                                            Dim dblTmpValue As Double? = dblValue / dblCounts
                                            decToSend = dblTmpValue
                                        End If

                                    End If


                                Case Is = enumBillingMode.Yearly
                                    If RealRunTime >= 12 Then
                                        If PaymentType_SplitPayment < 12 Then
                                            intStepMonth = 12 - PaymentType_SplitPayment
                                        End If

                                        Dim dblCounts As Double

                                        dblCounts = (RealRunTime - (RealRunTime Mod 12)) / 12

                                        If dblCounts > 0 Then

                                            intToSend = Math.Round(dblCounts * PaymentType_SplitPayment, 0)
                                            intStepDay = 1
                                            decToSend = PositionFullValue / PaymentType_SplitPayment

                                            If AgreementMode = enumAgreementMode.SumOneTime Then
                                                Dim dblValue As Double? = Convert.ToDouble(decToSend)
                                                Dim dblTmpValue As Double? = dblValue / dblCounts
                                                decToSend = dblTmpValue
                                            End If

                                        End If
                                    Else
                                        intToSend = PaymentType_SplitPayment

                                        intStepDay = 1
                                        decToSend = PositionFullValue / PaymentType_SplitPayment
                                    End If
                            End Select

                            ' Same guard as in ListItemNettos: an unset or single count falls
                            ' through to the single entry below.
                            If intToSend > 1 AndAlso decToSend.HasValue AndAlso intStepDay.HasValue Then

                                For i As Integer = 0 To intToSend - 1

                                    Dim intPartStep As Integer = 0
                                    If intStepMonth.HasValue AndAlso intStepMonth.Value > 0 Then
                                        intPartStep = (i - (i Mod PaymentType_SplitPayment)) / PaymentType_SplitPayment * intStepMonth.Value
                                    End If

                                    Dim tmpDate As Date = StartDate.Value.AddMonths((i * intStepDay.Value) + intPartStep)

                                    If IsStorno AndAlso StornoDate.HasValue Then
                                        If tmpDate > StornoDate.Value Then
                                            Exit For
                                        End If
                                    End If

                                    Dim tmpSubDate As New clsAgreementBillingInfoSubDate With {
                                                        .IsPayOnBill = BEZ,
                                                        .SumValue = decToSend,
                                                        .TargetDate = tmpDate,
                                                        .Segment_IdKey = Segment_IdKey,
                                                        .BillingMode = BillingMode,
                                                        .SplitPayment = PaymentType_SplitPayment,
                                                        .AgreementIdKey = IdKey
                                                        }

                                    _ListItems.Add(tmpSubDate)
                                Next
                            Else
                                ' A single-entry case on a cancelled agreement leaves the list
                                ' empty.
                                If IsStorno = False Then
                                    Dim tmpSubDate As New clsAgreementBillingInfoSubDate With {
                                                    .IsPayOnBill = BEZ,
                                                    .SumValue = PositionFullValue,
                                                    .TargetDate = StartDate.Value,
                                                    .Segment_IdKey = Segment_IdKey,
                                                    .BillingMode = BillingMode,
                                                    .SplitPayment = PaymentType_SplitPayment,
                                                    .AgreementIdKey = IdKey
                                                    }

                                    _ListItems.Add(tmpSubDate)
                                End If

                            End If
                        Else
                            ' With SplitPayment below 1, one gross full-value entry is added if
                            ' the agreement is not cancelled.
                            If IsStorno = False Then
                                Dim tmpSubDate As New clsAgreementBillingInfoSubDate With {
                                                    .IsPayOnBill = BEZ,
                                                    .SumValue = PositionFullValue,
                                                    .TargetDate = StartDate.Value,
                                                    .Segment_IdKey = Segment_IdKey,
                                                    .BillingMode = BillingMode,
                                                    .SplitPayment = PaymentType_SplitPayment,
                                                    .AgreementIdKey = IdKey
                                                    }

                                _ListItems.Add(tmpSubDate)
                            End If

                        End If
                    End If


                End If

                Return _ListItems
            End Get
        End Property

        ''' <summary>
        ''' Quality flag for the evaluation. Starts as False, and the getters here only ever assign
        ''' False to it: for an unknown billing mode, for a run time that is not a whole number of
        ''' periods, and for a missing or zero RunTime.
        ''' </summary>
        Protected Property IsValuesOkay As Boolean = False
        Private _BillingCounts As Integer? = Nothing
        ''' <summary>
        ''' Number of billing periods in the contract run time, computed once and cached. It uses
        ''' RunTime, not RealRunTime. Billing modes not listed, other than None, keep the default of
        ''' 1.
        ''' </summary>
        Public ReadOnly Property BillingCounts As Integer
            Get
                If _BillingCounts Is Nothing Then
                    Dim intDevident As Integer = 6
                    Dim intValueToSubstract As Integer = 0
                    Dim intValue As Integer = 1

                    Select Case BillingMode
                        Case Is = enumBillingMode.HalfYearly
                            ' Months left over that do not fill a whole period. For example,
                            ' Quarter with RunTime 14 gives remainder 2 and 4 periods, and the
                            ' remainder marks the values as not okay.
                            intValueToSubstract = RunTime Mod 6
                            intDevident = 6

                            intValue = (RunTime - intValueToSubstract) / intDevident

                        Case Is = enumBillingMode.OneTime
                            intValueToSubstract = 0
                            intValue = 1

                        Case Is = enumBillingMode.Monthly
                            intValueToSubstract = 0

                            intValue = RunTime

                        Case Is = enumBillingMode.OneTimeInPart
                            intValueToSubstract = 0
                            intValue = 2

                        Case Is = enumBillingMode.Quarter
                            intValueToSubstract = RunTime Mod 3
                            intDevident = 3

                            intValue = (RunTime - intValueToSubstract) / intDevident

                        Case Is = enumBillingMode.Yearly
                            intValueToSubstract = RunTime Mod 12
                            intDevident = 12

                            intValue = (RunTime - intValueToSubstract) / intDevident

                        ' No billing mode means no periods, so FullSales and FullSalesNetto become
                        ' 0 in the per-bill cases.
                        Case Is = enumBillingMode.None
                            IsValuesOkay = False
                            intValue = 0

                    End Select

                    If intValueToSubstract > 0 Then
                        IsValuesOkay = False
                    End If

                    _BillingCounts = intValue
                End If

                Return _BillingCounts
            End Get
        End Property

        ''' <summary>
        ''' Sum of the three Art values, where a missing value counts as 0.
        ''' </summary>
        Public ReadOnly Property Art_ValueSum As Decimal
            Get
                Dim rValue As Decimal = 0

                If Art1_Value.HasValue Then
                    rValue = rValue + Art1_Value.Value
                End If

                If Art2_Value.HasValue Then
                    rValue = rValue + Art2_Value.Value
                End If

                If Art3_Value.HasValue Then
                    rValue = rValue + Art3_Value.Value
                End If

                Return rValue
            End Get
        End Property

        Private _MonthSales As Decimal? = Nothing
        ''' <summary>
        ''' Average gross sales per month of contract run time, computed once and cached. For
        ''' example, FullSales 1200 over RunTime 24 gives 50.
        ''' </summary>
        Public ReadOnly Property MonthSales As Decimal
            Get
                If _MonthSales Is Nothing Then

                    Dim decValue As Decimal = 0

                    ' A missing RunTime makes the comparison Nothing and takes the else branch.
                    ' The monthly value stays 0 and the row is marked as not okay.
                    If RunTime > 0 Then
                        decValue = FullSales / RunTime
                    Else
                        'Beträge ohne Laufzeit ignorieren für Auswertung!
                        IsValuesOkay = False
                    End If

                    _MonthSales = decValue
                End If


                Return _MonthSales
            End Get
        End Property

        ''' <summary>
        ''' Gross sales of at most one year: MonthSales times RunTime, capped at 12 months. For
        ''' example, 50 per month gives 300 for RunTime 6 and 600 for RunTime 24.
        ''' </summary>
        Public ReadOnly Property YearSales As Decimal
            Get
                Dim decValue As Decimal = MonthSales

                Dim intValue As Decimal? = If(RunTime >= 12, 12, RunTime)

                decValue = decValue * intValue

                Return decValue
            End Get
        End Property

        ''' <summary>
        ''' Gross total over the run time. Under SumOneTime the position value is the whole amount;
        ''' under SumPerBill it is charged once per billing period. For example, a quarterly
        ''' SumPerBill value of 100 over 12 months gives 400.
        ''' </summary>
        Public ReadOnly Property FullSales As Decimal
            Get
                Dim rValue As Decimal = 0

                Select Case AgreementMode
                    Case Is = enumAgreementMode.SumOneTime
                        rValue = PositionFullValue
                    Case Is = enumAgreementMode.SumPerBill
                        rValue = PositionFullValue * BillingCounts
                    Case Else
                        Select Case BillingMode
                            ' Without an agreement mode, one-time billing modes count the value
                            ' once and all other modes count it once per period.
                            Case Is = enumBillingMode.OneTime, enumBillingMode.OneTimeInPart
                                rValue = PositionFullValue
                            Case Else
                                rValue = PositionFullValue * BillingCounts
                        End Select
                End Select

                Return rValue
            End Get
        End Property


        Private _MonthSalesNetto As Decimal? = Nothing
        ''' <summary>
        ''' Net counterpart of MonthSales, cached on first read: FullSalesNetto divided by RunTime,
        ''' or 0 when there is no positive run time.
        ''' </summary>
        Public ReadOnly Property MonthSalesNetto As Decimal
            Get
                If _MonthSalesNetto Is Nothing Then

                    Dim decValue As Decimal = 0

                    If RunTime > 0 Then
                        decValue = FullSalesNetto / RunTime
                    Else
                        'Beträge ohne Laufzeit ignorieren für Auswertung!
                        IsValuesOkay = False
                    End If

                    _MonthSalesNetto = decValue
                End If


                Return _MonthSalesNetto
            End Get
        End Property

        ''' <summary>
        ''' Net sales of at most one year: MonthSalesNetto times RunTime, capped at 12 months.
        ''' </summary>
        Public ReadOnly Property YearSalesNetto As Decimal
            Get
                Dim decValue As Decimal = MonthSalesNetto

                Dim intValue As Decimal? = If(RunTime >= 12, 12, RunTime)

                Return decValue * intValue

            End Get
        End Property

        ''' <summary>
        ''' Net counterpart of FullSales, applying the same agreement-mode and billing-mode rules to
        ''' PositionNettoFullValue.
        ''' </summary>
        Public ReadOnly Property FullSalesNetto As Decimal
            Get
                Dim rValue As Decimal = 0

                Select Case AgreementMode
                    Case Is = enumAgreementMode.SumOneTime
                        rValue = PositionNettoFullValue
                    Case Is = enumAgreementMode.SumPerBill
                        rValue = PositionNettoFullValue * BillingCounts
                    Case Else
                        Select Case BillingMode
                            Case Is = enumBillingMode.OneTime, enumBillingMode.OneTimeInPart
                                rValue = PositionNettoFullValue
                            Case Else
                                rValue = PositionNettoFullValue * BillingCounts
                        End Select
                End Select

                Return rValue
            End Get
        End Property

        ''' <summary>
        ''' Net sales still outstanding, valued at the average monthly rate. For example, 100 per
        ''' month with 14 months left gives 1400; no remaining months gives 0.
        ''' </summary>
        Public ReadOnly Property RestFullSalesNetto As Decimal
            Get
                If RestRunTime > 0 Then

                    Return MonthSalesNetto * RestRunTime

                Else
                    Return 0
                End If
            End Get
        End Property

        ''' <summary>
        ''' Net sales capped at 36 months. For example, RunTime 60 at 100 per month gives 3600
        ''' instead of 6000. A missing RunTime takes the else branch, and MonthSalesNetto is then 0.
        ''' </summary>
        Public ReadOnly Property FullSalesNettoTo36 As Decimal
            Get
                If RunTime < 36 Then
                    Return FullSalesNetto
                Else
                    Return MonthSalesNetto * 36
                End If
            End Get
        End Property

        ''' <summary>
        ''' Net sales capped at 48 months, by the same rule as the 36-month cap.
        ''' </summary>
        Public ReadOnly Property FullSalesNettoTo48 As Decimal
            Get
                If RunTime < 48 Then
                    Return FullSalesNetto
                Else
                    Return MonthSalesNetto * 48
                End If
            End Get
        End Property

    End Class

End Namespace
