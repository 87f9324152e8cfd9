' Carries one credit record for a statistic export as plain properties: agents, upsellers,
' customer, document and position data, sums, payment and blocking state, an object's default
' address and segment keys. Only GroupDate and SumPaymentWithoutClearing compute anything; both
' are read from other properties on every access and keep no state of their own.
Imports CSStructure

Namespace Excel.Statistic.DORLAZA

    Public Class clsCredits


        ''' <summary>
        ''' Returns the first day of Document_Date's month at midnight, giving one key per calendar
        ''' month, or Nothing when Document_Date is empty.
        ''' </summary>
        Public ReadOnly Property GroupDate As Date?
            Get
                Dim _back As Date? = Nothing
                If Document_Date.HasValue Then
                    Dim _date As Date = Document_Date.Value
                    ' Subtracting Day-1 days lands on day 1 of the same month: 17 March 14:30 has
                    ' Day 17, AddDays(-16) gives 1 March 14:30, and .Date on the next line drops
                    ' the time to 1 March 00:00.
                    _date = _date.AddDays((Document_Date.Value.Day * -1) + 1)
                    _back = New Date?(_date.Date)
                End If
                Return _back
            End Get
        End Property

        Public Property Agent1_IdKey As Long?
        Public Property Agent2_IdKey As Long?
        Public Property Agent1_Name As String
        Public Property Agent2_Name As String
        Public Property Upseller1_IdKey As Long?
        Public Property Upseller2_IdKey As Long?
        Public Property Upseller1_Name As String
        Public Property Upseller2_Name As String
        Public Property CustomerNumber As String
        Public Property PhoneNumber As String
        Public Property Main_IdKey As Long
        Public Property Main_MatchCode As String

        Public Property Document_IdKey As Long
        Public Property Document_Date As Date?
        Public Property Document_Nr As String
        Public Property DocumentPosition_AutoTextTimeRange As String
        Public Property DocumentPosition_Name4 As String
        Public Property DocumentPosition_AutoTimeStart As Date?
        Public Property DocumentPosition_AutoTimeEnd As Date?

        Public Property DunningState As enumDocumentBillStatus
        Public Property Vat As Decimal?
        ''' <summary>
        ''' SumNetto, SumVat and SumTotal are stored independently; nothing here derives one from
        ''' the others or from Vat.
        ''' </summary>
        Public Property SumNetto As Decimal
        Public Property SumVat As Decimal
        Public Property SumTotal As Decimal
        Public Property PaymentType As enumPaymentCharacter
        Public Property SumPayment As Decimal
        Public Property SumPaymentFromClearing As Decimal
        ''' <summary>
        ''' Recomputed on each read: SumPayment 100 and SumPaymentFromClearing 30 give 70, and the
        ''' result turns negative when the clearing share exceeds the payment.
        ''' </summary>
        Public ReadOnly Property SumPaymentWithoutClearing As Decimal
            Get
                Return SumPayment - SumPaymentFromClearing
            End Get
        End Property

        Public Property RL_Sum As Decimal
        Public Property Rl_Cost As Decimal
        Public Property CreditReason As String

        Public Property PaymentStatus As Boolean
        Public Property CustomerBlocking As Boolean = False
        Public Property CustomerBlockingReason As String

        Public Property Agreement_Nr As String

#Region "Object"

        Public Property Object_IdKey As Long?
        Public Property Object_Nr As String
        Public Property Object_MatchCode As String
        Public Property Object_DefaultAddress_Name1 As String
        Public Property Object_DefaultAddress_Name2 As String
        Public Property Object_DefaultAddress_Street As String
        Public Property Object_DefaultAddress_StreetNr As String
        Public Property Object_DefaultAddress_StreetNrAdditional As String
        Public Property Object_DefaultAddress_ZIP As String
        Public Property Object_DefaultAddress_City As String

#End Region

#Region "Segmente"

        Public Property Segment_IdKey As Long?
        Public Property Segment_MatchCode As String
        Public Property SegmentPartner_IdKey As Long?
        Public Property SegmentPartner_MatchCode As String

#End Region


    End Class

End Namespace
