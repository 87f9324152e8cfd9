' Two plain data classes: a row record for exporting document statistics, and a filter for the
' credit list made of segment keys and a date range. The only logic is GroupDate, which is
' computed from Document_Date on each read and used to group rows by month.
Imports JalraTor.Shared.SharedStructure.Calendar.Date

Namespace Excel.Statistic.DORLAZA

  Public Class clsExportStatistic_Document
    ''' <summary>
    ''' Computed on each read, so it always follows the current Document_Date. A document dated the
    ''' 17th of a month maps to the 1st of that same month and year, with the time of day dropped.
    ''' </summary>
    Public ReadOnly Property GroupDate As Nullable(Of Date)
      Get
        ' Assigning to the property name sets the return value, so the result is Nothing whenever
        ' Document_Date has no value.
        GroupDate = Nothing
        If Document_Date.HasValue Then
          GroupDate = New Date(Document_Date.Value.Year, Document_Date.Value.Month, 1)
        End If
      End Get
    End Property

    Public Property Agent1_IdKey As Nullable(Of Long)
    Public Property Agent2_IdKey As Nullable(Of Long)
    Public Property Agent1_Name As String
    Public Property Agent2_Name As String

    Public Property Upseller1_IdKey As Nullable(Of Long)
    Public Property Upseller2_IdKey As Nullable(Of Long)
    Public Property Upseller1_Name As String
    Public Property Upseller2_Name As String

    Public Property CustomerNumber As String
    Public Property PhoneNumber As String

    Public Property Main_IdKey As Long
    Public Property Main_MatchCode As String

    Public Property Main_Group_Name As String

    Public Property Document_Date As Nullable(Of Date)

    Public Property Document_Key As Long
    Public Property Document_Nr As String
    Public Property DocumentPosition_AutoTextTimeRange As String

    ''' <summary>
    ''' Type and source start as None, so a row whose type or source was never set can be told apart
    ''' from a real one.
    ''' </summary>
    Public Property Document_Type As CSStructure.enumDocumentType = CSStructure.enumDocumentType.None
    Public Property Document_Source As CSStructure.enumDocumentSource = CSStructure.enumDocumentSource.None
    ''' <summary>
    ''' There is no explicit initializer here, so a new instance holds the enum's zero value.
    ''' </summary>
    Public Property DunningState As CSStructure.enumDocumentBillStatus

    Public Property Vat As Nullable(Of Decimal)

    Public Property SumNetto As Decimal
    Public Property SumVat As Decimal
    Public Property SumTotal As Decimal

    Public Property PaymentType As CSStructure.enumPaymentCharacter
    Public Property SumPayment As Decimal

    Public Property RL_Sum As Decimal
    Public Property Rl_Cost As Decimal

    Public Property Document_Reason As String

    Public Property PaymentStatus As Boolean

    Public Property CustomerBlocking As Boolean = False
    Public Property CustomerBlockingReason As String

    Public Property Agreement_Nr As String


    Public Property Object_IdKey As Nullable(Of Long)
    Public Property Object_MatchCode As String
    Public Property Object_Nr As String

    Public Property Object_DefaultAddress_Name1 As String
    Public Property Object_DefaultAddress_Name2 As String
    Public Property Object_DefaultAddress_Street As String
    Public Property Object_DefaultAddress_StreetNr As String
    Public Property Object_DefaultAddress_StreetNrAdditional As String
    Public Property Object_DefaultAddress_ZIP As String
    Public Property Object_DefaultAddress_City As String

  End Class

  Public Class clsFilter_CreditList
    Implements iDateRange

    ''' <summary>
    ''' This defaults to Nothing rather than to an empty sequence. Enumerating it without a Nothing
    ''' check would throw.
    ''' </summary>
    Public Property Segment_IdKeys As IEnumerable(Of Long) = Nothing
    ''' <summary>
    ''' Both bounds come from iDateRange and are nullable, so either end of the range may be left
    ''' unset.
    ''' </summary>
    Public Property StartDate As Date? Implements iDateRange.StartDate
    Public Property EndDate As Date? Implements iDateRange.EndDate

  End Class

End Namespace
