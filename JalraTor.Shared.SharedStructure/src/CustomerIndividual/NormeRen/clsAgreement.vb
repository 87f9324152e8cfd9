Imports CSStructure

Namespace CustomerIndividual.NormeRen
''' <summary>
''' One advertising agreement. BillingMode through RunTime carry the Statistic.iAgreementBilling
''' contract, so removing one or changing its type breaks the Implements clauses.
''' </summary>
Public Class clsAgreement
    Implements Statistic.iAgreementBilling

    Public Property IdKey As Long
    Public Property Title As String
    Public Property SpotLink As String
    ''' <summary>
    ''' The agreement dates and the Send dates are separate values, and Nothing means not set, so
    ''' check HasValue before doing date arithmetic.
    ''' </summary>
    Public Property StartDate As Nullable(Of Date)
    Public Property EndDate As Nullable(Of Date)

    Public Property SendStartDate As Nullable(Of Date)
    Public Property SendEndDate As Nullable(Of Date)

    ''' <summary>
    ''' Nothing when no object is linked. The match code sits alongside the key but is not kept in
    ''' step with it here.
    ''' </summary>
    Public Property Object_IdKey As Nullable(Of Long)
    Public Property Object_MatchCode As String

    Public Property State As enumStatus
    Public Property Object_MainType_IdKey As Nullable(Of Long)
    Public Property Object_MainType_MatchCode As String
    Public Property HasFile As Boolean = False

    ''' <summary>
    ''' enumBillingMode such as MonthBilling, FullBilling, PositionFullBilling
    ''' </summary>
    Public Property BillingMode As enumBillingMode Implements Statistic.iAgreementBilling.BillingMode
    ''' <summary>
    ''' Such as Normal Agreement or Service agreement 
    ''' </summary>
    Public Property AgreementMode As enumAgreementMode Implements Statistic.iAgreementBilling.AgreementMode
    ''' <summary>
    ''' How many booking have this agreement at current identifier (year)
    ''' </summary>
    Public Property BillingCounts As Integer Implements Statistic.iAgreementBilling.BillingCounts
    ''' <summary>
    ''' Full Sales out of all agreement bookings
    ''' </summary>
    Public Property FullSales As Decimal Implements Statistic.iAgreementBilling.FullSales
    ''' <summary>
    ''' Sales with same calendar month out of all agreement bookings
    ''' </summary>
    Public Property MonthSales As Decimal Implements Statistic.iAgreementBilling.MonthSales
    ''' <summary>
    ''' Sum of full year amounts
    ''' </summary>
    Public Property YearSales As Decimal Implements Statistic.iAgreementBilling.YearSales
    ''' <summary>
    ''' Fullsales divided through RunTime in months
    ''' </summary>
    Public Property PositionFullSales As Decimal Implements Statistic.iAgreementBilling.PositionFullSales
    ''' <summary>
    ''' Montsh betwing start and end date of this agreement
    ''' </summary>
    Public Property RunTime As Integer Implements Statistic.iAgreementBilling.RunTime
    ''' <summary>
    ''' Agreement is canceled
    ''' </summary>
    Public Property IsQuit As Boolean
    ''' <summary>
    ''' Set independently of IsQuit. No code in this class keeps the flag and the date in agreement.
    ''' </summary>
    Public Property QuitDate As Nullable(Of Date)
    ''' <summary>
    ''' Choosen cancel posibility in days
    ''' </summary>
    Public Property QuitPeriod As Nullable(Of Integer)
    ''' <summary>
    ''' Is a quit posibility
    ''' </summary>
    Public Property IsRepeated As Boolean 'sollte ja nicht auf dem agreement stehen

End Class
End Namespace
