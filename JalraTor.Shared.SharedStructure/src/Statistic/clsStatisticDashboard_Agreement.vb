' Holds one agreement's figures for the statistics dashboard: identifiers, a date span, up to
' three agents and two upsellers, and the billing and sales values exposed through
' iAgreementBilling. Clone builds a new instance by giving each agent slot the result of that
' agent's own Clone and copying every value field.
Imports CSStructure

Namespace Statistic

    Public Class clsStatisticDashboard_Agreement
        Implements ICloneable
        Implements iAgreementBilling

        Public Property IdKey As Long

        Public Property StartDate As Date?

        Public Property EndDate As Date?

        Public Property CustomerIdKey As Long

        Public Property ObjectIdKey As Long?

        Public Property TargetDate As Date
        Public Property Agent1 As clsStatisticDashboard_Agent
        Public Property Agent2 As clsStatisticDashboard_Agent
        Public Property Agent3 As clsStatisticDashboard_Agent

        Public Property Upseller1 As clsStatisticDashboard_Agent
        Public Property Upseller2 As clsStatisticDashboard_Agent

        Public Property RunTime As Integer Implements iAgreementBilling.RunTime
        Public Property PositionFullSales As Decimal Implements iAgreementBilling.PositionFullSales
        Public Property AgreementMode As enumAgreementMode = enumAgreementMode.None Implements iAgreementBilling.AgreementMode
        Public Property BillingMode As enumBillingMode = enumBillingMode.None Implements iAgreementBilling.BillingMode
        ''' <summary>
        ''' BillingCounts starts at 1 rather than 0 on a new instance. Clone overwrites it with the
        ''' source's value.
        ''' </summary>
        Public Property BillingCounts As Integer = 1 Implements iAgreementBilling.BillingCounts

        Public Property MonthSales As Decimal = 0 Implements iAgreementBilling.MonthSales
        Public Property YearSales As Decimal Implements iAgreementBilling.YearSales
        Public Property FullSales As Decimal Implements iAgreementBilling.FullSales

        Public Function Clone() As Object Implements ICloneable.Clone
            Dim Result As New clsStatisticDashboard_Agreement

            ' The ?. operator skips Clone when a slot is Nothing, and DirectCast of Nothing yields
            ' Nothing, so empty agent slots stay empty in the copy. A Clone result of another type
            ' would throw InvalidCastException.
            Result.Agent1 = DirectCast(Agent1?.Clone, clsStatisticDashboard_Agent)
            Result.Agent2 = DirectCast(Agent2?.Clone, clsStatisticDashboard_Agent)
            Result.Agent3 = DirectCast(Agent3?.Clone, clsStatisticDashboard_Agent)
            Result.Upseller1 = DirectCast(Upseller1?.Clone, clsStatisticDashboard_Agent)
            Result.Upseller2 = DirectCast(Upseller2?.Clone, clsStatisticDashboard_Agent)

            ' Value fields are copied one by one. A property added later must also be listed here,
            ' or the copy keeps its initializer default, such as BillingCounts 1 or MonthSales 0.
            Result.AgreementMode = AgreementMode
            Result.BillingMode = BillingMode
            Result.CustomerIdKey = CustomerIdKey
            Result.EndDate = EndDate
            Result.IdKey = IdKey
            Result.ObjectIdKey = ObjectIdKey
            Result.PositionFullSales = PositionFullSales
            Result.RunTime = RunTime
            Result.StartDate = StartDate
            Result.TargetDate = TargetDate
            Result.BillingCounts = BillingCounts
            Result.MonthSales = MonthSales
            Result.YearSales = YearSales
            Result.FullSales = FullSales

            ' Assigning to the function name sets the return value. It is typed Object, as
            ' ICloneable requires, so callers must cast it back.
            Clone = Result
        End Function

    End Class

End Namespace
