' Holds one dated billing amount for an agreement, with an optional pay-on-bill flag, an optional
' segment key, a billing mode and an integer SplitPayment, for the DORLAZA statistic. Every
' property is a plain pass-through to its private field, with no validation or change logic.
' ToString renders only the date and the sum.
Namespace Excel.Statistic.DORLAZA
    <Serializable>
Public Class clsAgreementBillingInfoSubDate

#Region "Field"

    Private _TargetDate As Date
    Private _SumValue As Decimal
    ''' <summary>
    ''' Nullable, so an unknown value stays distinct from False; readers must check HasValue before
    ''' using Value.
    ''' </summary>
    Private _IsPayOnBill As Boolean?
    ''' <summary>
    ''' Nothing means no segment is recorded; a set key is not checked against anything here.
    ''' </summary>
    Private _Segment_IdKey As Long?
    Private _BillingMode As CSStructure.enumBillingMode
    Private _SplitPayment As Integer
    Private _AgreementIdKey As Long

#End Region ' Field

#Region "Property"

    Public Property TargetDate As Date
        Get
            Return _TargetDate
        End Get
        Set(value As Date)
            _TargetDate = value
        End Set
    End Property

    Public Property SumValue As Decimal
        Get
            Return _SumValue
        End Get
        Set(value As Decimal)
            _SumValue = value
        End Set
    End Property

    Public Property IsPayOnBill As Boolean?
        Get
            Return _IsPayOnBill
        End Get
        Set(value As Boolean?)
            _IsPayOnBill = value
        End Set
    End Property

    Public Property Segment_IdKey As Long?
        Get
            Return _Segment_IdKey
        End Get
        Set(value As Long?)
            _Segment_IdKey = value
        End Set
    End Property

    Public Property BillingMode As CSStructure.enumBillingMode
        Get
            Return _BillingMode
        End Get
        Set(value As CSStructure.enumBillingMode)
            _BillingMode = value
        End Set
    End Property

    Public Property SplitPayment As Integer
        Get
            Return _SplitPayment
        End Get
        Set(value As Integer)
            _SplitPayment = value
        End Set
    End Property

    Public Property AgreementIdKey As Long
        Get
            Return _AgreementIdKey
        End Get
        Set(value As Long)
            _AgreementIdKey = value
        End Set
    End Property

#End Region ' Property

    Public Overrides Function ToString() As String
        ' Day, month and four-digit year are joined by literal colons because the escaped colons
        ' are not culture time separators; the sum always shows two decimals in the current
        ' culture, so 12.5 gives "12.50 €", or "12,50 €" under a comma culture.
        Return String.Format("{0:dd\:MM\:yyyy}: {1:f2} €", Me.TargetDate, Me.SumValue)
    End Function

End Class
End Namespace
