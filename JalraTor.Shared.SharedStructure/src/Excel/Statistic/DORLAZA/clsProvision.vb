' Records one provision amount for an agreement and an agent, dated by ProvDate. Setting ProvDate
' also stores its month and year in private auto-properties, which the read-only TargetMonth and
' TargetYear expose. Those two values therefore change only through the ProvDate setter.
Namespace Excel.Statistic.DORLAZA
    <Serializable>
    Public Class clsProvision

#Region "Field"
        Private _ProvDate As Date
        Private _ProvValue As Decimal

        Private _Agreement_IdKey As Long
        Private _Agent_IdKey As Long

#End Region ' Field

#Region "Property"

        Public Property ProvDate As Date
            Get
                Return _ProvDate
            End Get
            Set(value As Date)
                ' Assigning the current date again leaves everything as it is; on a new instance,
                ' until a date other than the default is assigned, TargetMonth and TargetYear stay
                ' 0.
                If value <> _ProvDate Then
                    _ProvDate = value
                    ' A date in month 7 of year 2023 gives TargetMonth 7 and TargetYear 2023.
                    _TargetMonth = _ProvDate.Month
                    _TargetYear = _ProvDate.Year
                End If
            End Set
        End Property

        Public Property ProvValue As Decimal
            Get
                Return _ProvValue
            End Get
            Set(value As Decimal)
                _ProvValue = value
            End Set
        End Property


        Public Property Agreement_IdKey As Long
            Get
                Return _Agreement_IdKey
            End Get
            Set(value As Long)
                _Agreement_IdKey = value
            End Set
        End Property


        Public Property Agent_IdKey As Long
            Get
                Return _Agent_IdKey
            End Get
            Set(value As Long)
                _Agent_IdKey = value
            End Set
        End Property

        ''' <summary>
        ''' Backing store written only by the ProvDate setter, which keeps it consistent with
        ''' ProvDate.
        ''' </summary>
        Private Property _TargetMonth As Integer

        Public ReadOnly Property TargetMonth As Integer
            Get
                Return _TargetMonth
            End Get
        End Property


        Private Property _TargetYear As Integer

        Public ReadOnly Property TargetYear As Integer
            Get
                Return _TargetYear
            End Get
        End Property

#End Region ' Property

    End Class
End Namespace
