' Collects tour-plan filter criteria (SQL select definitions, tri-state flags, numeric ranges and
' date bounds) and pairs them with a small range type that carries its own on/off switch.
Namespace CSInterface.Wolf
  Public Class clsFilter_TourPlan

    Public Property CostCentreIdKey As Long
    ''' <summary>
    ''' Unlike Agent1, Association and State, this starts as Nothing, so reading its members needs a
    ''' null check first.
    ''' </summary>
    Public Property Distributor As CSStructure.clsSQLSelectDefinition
    Public Property Agent1 As New CSStructure.clsSQLSelectDefinition
    Public Property Association As New CSStructure.clsSQLSelectDefinition
    Public Property State As New CSStructure.clsSQLSelectDefinition
    ''' <summary>
    ''' New Nullable(Of Boolean) holds no value, so these four flags start as Nothing rather than
    ''' False.
    ''' </summary>
    Public Property DistributorActive As New Nullable(Of Boolean)
    Public Property Active As New Nullable(Of Boolean)
    Public Property DispoCancellated As New Nullable(Of Boolean)
    Public Property MORERelevant As New Nullable(Of Boolean)
    Public Property SalesArea As clsFilterAkvieRange
    Public Property SalesAreaCovered As clsFilterAkvieRange
    Public Property SalesAreaOther1 As clsFilterAkvieRange
    Public Property SalesAreaOther2 As clsFilterAkvieRange
    Public Property PostCode As String = Nothing
    Public Property VisitReportContainment As Boolean
    Public Property VisitReportContainmentActYear As Boolean
    Public Property VisitReportContainmentFrom As Date?
    Public Property VisitReportContainmentTo As Date?
    Public Property PeriodSalesSumFrom As Date?
    Public Property PeriodSalesSumTo As Date?
    ''' <summary>
    ''' Unlike the other Boolean switches, this one defaults to True.
    ''' </summary>
    Public Property WithoutSales As Boolean = True

  End Class
  Public Class clsFilterAkvieRange

    Public Property IsActiv As Boolean
    Public Property StartValue As Double
    Public Property EndValue As Double

  End Class
End Namespace
