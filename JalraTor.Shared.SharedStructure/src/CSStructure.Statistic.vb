' Holds nested data classes for activity and listing settings, yearly and monthly statistic sums,
' flags that pick which statistic figures to show, dated value ranges, net and gross pairs,
' agreements, model figures and domain records. Nearly every class implements ICloneable. Its
' Clone builds a fresh instance, copies value fields directly and calls Clone on nested objects
' instead of copying their references, so editing a copy leaves the source unchanged. Option
' Strict Off lets Clone's Object results be assigned to typed fields without a cast, as
' clsStatisticSum.Clone does for ArchiveDate. The classes share no state, and nothing requires
' calls in a set order beyond constructing an object before cloning it.
Option Strict Off
Option Explicit On
Imports JalraTor.Shared.SharedStructure.CSStructure
Imports JalraTor.Shared.SharedStructure.Calendar
Imports JalraTor.Shared.SharedStructure.Calendar.Date

Partial Public Class CSStructure

    Partial Public Class clsActive
        Implements ICloneable

        Public Active As Boolean = False

        ''' <summary>
        ''' Each of these clsCSDate fields starts as its own new instance, so it is never Nothing
        ''' after construction. Clone depends on this because it calls Clone on each date without
        ''' checking for Nothing.
        ''' </summary>
        Public clsCSDate_ActiveDate As New clsCSDate

        Public clsCSDate_ActiveFrom As New clsCSDate

        Public clsCSDate_ActiveTill As New clsCSDate

        Public ShowMaterialGroupHirachy As String = ""

        Public Favourite As Boolean = False

        Public GoogleActive As Boolean = False
        Public GoogleId As String = ""
        Public clsCSDate_GoogleLastUpdate As New clsCSDate
        Public clsGoogleShopCategory As New clsGoogleShopCategory

        Public LadenzeileActive As Boolean = False
        Public clsLadenzeileCategory As New clsLadenzeileCategory

        ''' <summary>
        ''' Copies fields one by one, so a field added to this class keeps its initializer value in
        ''' the copy until a line is added here. Dates and the two category objects are cloned
        ''' rather than shared. Each of these must be non-Nothing, because Clone calls their Clone
        ''' directly.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim clsActive_New As New clsActive

            clsActive_New.Active = Me.Active

            clsActive_New.clsCSDate_ActiveDate = DirectCast(Me.clsCSDate_ActiveDate.Clone, clsCSDate)
            clsActive_New.clsCSDate_ActiveFrom = DirectCast(Me.clsCSDate_ActiveFrom.Clone, clsCSDate)
            clsActive_New.clsCSDate_ActiveTill = DirectCast(Me.clsCSDate_ActiveTill.Clone, clsCSDate)

            clsActive_New.ShowMaterialGroupHirachy = Me.ShowMaterialGroupHirachy

            clsActive_New.Favourite = Me.Favourite

            clsActive_New.GoogleActive = Me.GoogleActive
            clsActive_New.GoogleId = Me.GoogleId
            clsActive_New.clsCSDate_GoogleLastUpdate = DirectCast(Me.clsCSDate_GoogleLastUpdate.Clone, clsCSDate)
            clsActive_New.clsGoogleShopCategory = DirectCast(Me.clsGoogleShopCategory.Clone, clsGoogleShopCategory)

            clsActive_New.LadenzeileActive = Me.LadenzeileActive
            clsActive_New.clsLadenzeileCategory = DirectCast(Me.clsLadenzeileCategory.Clone, clsLadenzeileCategory)
            clsActive_New.LadenzeileCostPerClick = Me.LadenzeileCostPerClick

            Clone = clsActive_New

        End Function

    End Class

    ''' <summary>
    ''' Pairs a name with a fixed array of clsStatisticSum objects, one slot per year index.
    ''' </summary>
    Public Class clsStatistic
        Implements ICloneable

        Public Name As String = ""

        ''' <summary>
        ''' The bound 16 gives 17 slots, indexed 0 through 16.
        ''' </summary>
        Public clsStatisticSum_Year(16) As clsStatisticSum

        ''' <summary>
        ''' Fills every slot with its own new clsStatisticSum, so no slot is Nothing and no two
        ''' slots share an instance. The loop bound is computed from Length - 1 = 16, so resizing
        ''' the array declaration needs no change here.
        ''' </summary>
        Public Sub New()
            For i As Short = 0 To CShort(clsStatisticSum_Year.Length - 1)
                clsStatisticSum_Year(i) = New clsStatisticSum
            Next
        End Sub

        Public Function Clone() As Object Implements ICloneable.Clone
            Dim clsStatistic_New As New clsStatistic

            clsStatistic_New.Name = Me.Name
            ' If the source array is Nothing, the copy gets Nothing too. Otherwise CloneList's
            ' result becomes a new array, so the copy never shares the source array object.
            clsStatistic_New.clsStatisticSum_Year = If(Me.clsStatisticSum_Year IsNot Nothing, CloneList(Me.clsStatisticSum_Year).ToArray, Nothing)

            Clone = clsStatistic_New
        End Function
    End Class

    Public Class clsShowStatisticYear
        Implements ICloneable

        ''' <summary>
        ''' Has no initializer, so Year is Nothing until a caller assigns an array.
        ''' </summary>
        Public Year() As Boolean

        Public Function Clone() As Object Implements ICloneable.Clone
            Dim clsShowStatisticYear As New clsShowStatisticYear
            ' The null-conditional makes a Nothing array stay Nothing. Otherwise Array.Clone makes
            ' a new Boolean array, and because Boolean is a value type, changing the copy's
            ' entries does not touch the original.
            clsShowStatisticYear.Year = DirectCast(Me.Year?.Clone, Boolean())

            Clone = clsShowStatisticYear
        End Function

    End Class

    ''' <summary>
    ''' Groups one clsStatisticShowSum per document kind, split into a CommercialAgency set and a
    ''' Billing set, plus two standalone Boolean switches.
    ''' </summary>
    Public Class clsStatisticShow
        Implements ICloneable

        Public StatisticShow_CommercialAgency_Offering As New clsStatisticShowSum
        Public StatisticShow_CommercialAgency_Order As New clsStatisticShowSum
        Public StatisticShow_CommercialAgency_Delivery As New clsStatisticShowSum
        Public StatisticShow_CommercialAgency_Bill As New clsStatisticShowSum
        Public StatisticShow_CommercialAgency_Credit As New clsStatisticShowSum
        Public StatisticShow_CommercialAgency_MainAgreement As New clsStatisticShowSum

        Public StatisticShow_Billing_Offering As New clsStatisticShowSum
        Public StatisticShow_Billing_Order As New clsStatisticShowSum
        Public StatisticShow_Billing_Delivery As New clsStatisticShowSum
        Public StatisticShow_Billing_Bill As New clsStatisticShowSum
        Public StatisticShow_Billing_Credit As New clsStatisticShowSum
        Public StatisticShow_Billing_Cash As New clsStatisticShowSum
        Public StatisticShow_Billing_CashCancellation As New clsStatisticShowSum
        Public StatisticShow_Billing_Booking As New clsStatisticShowSum
        ''' <summary>
        ''' These two switches are plain Booleans rather than clsStatisticShowSum objects, so Clone
        ''' copies them by value.
        ''' </summary>
        Public StatisticShow_Billing_IncomingPayments_Sum As Boolean = False
        Public StatisticShow_Billing_VoucherAccounting_Sum As Boolean = False


        Public StatisticShow_Billing_MainAgreement As New clsStatisticShowSum

        ''' <summary>
        ''' Clones every clsStatisticShowSum field individually. A field left out here would keep
        ''' the fresh default instance from its New initializer in the copy instead of the source's
        ''' settings.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim clsStatisticShow_New As New clsStatisticShow

            clsStatisticShow_New.StatisticShow_CommercialAgency_Offering = DirectCast(Me.StatisticShow_CommercialAgency_Offering.Clone, clsStatisticShowSum)
            clsStatisticShow_New.StatisticShow_CommercialAgency_Order = DirectCast(Me.StatisticShow_CommercialAgency_Order.Clone, clsStatisticShowSum)
            clsStatisticShow_New.StatisticShow_CommercialAgency_Delivery = DirectCast(Me.StatisticShow_CommercialAgency_Delivery.Clone, clsStatisticShowSum)
            clsStatisticShow_New.StatisticShow_CommercialAgency_Bill = DirectCast(Me.StatisticShow_CommercialAgency_Bill.Clone, clsStatisticShowSum)
            clsStatisticShow_New.StatisticShow_CommercialAgency_Credit = DirectCast(Me.StatisticShow_CommercialAgency_Credit.Clone, clsStatisticShowSum)
            clsStatisticShow_New.StatisticShow_CommercialAgency_MainAgreement = DirectCast(Me.StatisticShow_CommercialAgency_MainAgreement.Clone, clsStatisticShowSum)

            clsStatisticShow_New.StatisticShow_Billing_Offering = DirectCast(Me.StatisticShow_Billing_Offering.Clone, clsStatisticShowSum)
            clsStatisticShow_New.StatisticShow_Billing_Order = DirectCast(Me.StatisticShow_Billing_Order.Clone, clsStatisticShowSum)
            clsStatisticShow_New.StatisticShow_Billing_Delivery = DirectCast(Me.StatisticShow_Billing_Delivery.Clone, clsStatisticShowSum)
            clsStatisticShow_New.StatisticShow_Billing_Bill = DirectCast(Me.StatisticShow_Billing_Bill.Clone, clsStatisticShowSum)
            clsStatisticShow_New.StatisticShow_Billing_Credit = DirectCast(Me.StatisticShow_Billing_Credit.Clone, clsStatisticShowSum)
            clsStatisticShow_New.StatisticShow_Billing_Cash = DirectCast(Me.StatisticShow_Billing_Cash.Clone, clsStatisticShowSum)
            clsStatisticShow_New.StatisticShow_Billing_CashCancellation = DirectCast(Me.StatisticShow_Billing_CashCancellation.Clone, clsStatisticShowSum)
            clsStatisticShow_New.StatisticShow_Billing_Booking = DirectCast(Me.StatisticShow_Billing_Booking.Clone, clsStatisticShowSum)
            clsStatisticShow_New.StatisticShow_Billing_IncomingPayments_Sum = Me.StatisticShow_Billing_IncomingPayments_Sum
            clsStatisticShow_New.StatisticShow_Billing_VoucherAccounting_Sum = Me.StatisticShow_Billing_VoucherAccounting_Sum

            clsStatisticShow_New.StatisticShow_Billing_MainAgreement = DirectCast(Me.StatisticShow_Billing_MainAgreement.Clone, clsStatisticShowSum)

            Clone = clsStatisticShow_New

        End Function

    End Class

    ''' <summary>
    ''' Twelve independent Boolean flags, all False by default, so a new instance shows none of
    ''' these figures until a flag is set.
    ''' </summary>
    Public Class clsStatisticShowSum
        Implements ICloneable

        Public ShowSum As Boolean = False
        Public ShowNetSum As Boolean = False
        Public ShowTotalSum As Boolean = False
        Public ShowGrossProfit As Boolean = False
        Public ShowLot As Boolean = False
        Public ShowAgencyProvisionSum As Boolean = False
        Public ShowAgentProvisionSum As Boolean = False
        Public ShowPlanSum As Boolean = False
        Public ShowPlanNetSum As Boolean = False
        Public ShowCount As Boolean = False
        Public ShowAgreementStart As Boolean = False
        Public ShowAgreementEnd As Boolean = False

        Public Function Clone() As Object Implements ICloneable.Clone
            ' All fields are Booleans, so this object initializer yields a fully independent copy
            ' with no shared references.
            Return New clsStatisticShowSum With {
                .ShowSum = Me.ShowSum,
                .ShowNetSum = Me.ShowNetSum,
                .ShowTotalSum = Me.ShowTotalSum,
                .ShowGrossProfit = Me.ShowGrossProfit,
                .ShowLot = Me.ShowLot,
                .ShowAgencyProvisionSum = Me.ShowAgencyProvisionSum,
                .ShowAgentProvisionSum = Me.ShowAgentProvisionSum,
                .ShowPlanSum = Me.ShowPlanSum,
                .ShowPlanNetSum = Me.ShowPlanNetSum,
                .ShowCount = Me.ShowCount,
                .ShowAgreementStart = Me.ShowAgreementStart,
                .ShowAgreementEnd = Me.ShowAgreementEnd
            }

        End Function

    End Class

    ''' <summary>
    ''' Carries a work status, a monthly amount array with a parallel archive flag array, and an
    ''' optional archive date.
    ''' </summary>
    Public Class clsStatisticSum
        Implements ICloneable

        Public StatisticWorkStatus As enumStatisticWorkStatus = enumStatisticWorkStatus.None

        ''' <summary>
        ''' The bound 13 gives 14 slots, indexed 0 through 13. Archiv uses the same bound, so index
        ''' i in both arrays refers to the same slot.
        ''' </summary>
        Public MonthSum(13) As Decimal
        Public Archiv(13) As Boolean
        ''' <summary>
        ''' Unlike the clsCSDate fields in the other classes, this one starts as Nothing. Code
        ''' reading it must allow for that.
        ''' </summary>
        Public ArchiveDate As clsCSDate = Nothing

        Public Function Clone() As Object Implements ICloneable.Clone

            Dim clsStatisticSum_New As New clsStatisticSum

            clsStatisticSum_New.StatisticWorkStatus = Me.StatisticWorkStatus

            ' The ?. before ToArray means the copy gets Nothing when CloneListOrNull returns
            ' Nothing. Otherwise it gets a new array, not the source's.
            clsStatisticSum_New.MonthSum = Me.MonthSum.CloneListOrNull?.ToArray
            clsStatisticSum_New.Archiv = Me.Archiv.CloneListOrNull?.ToArray
            ' Clone returns Object. Assigning it to a clsCSDate field without DirectCast compiles
            ' only because Option Strict is Off. A Nothing ArchiveDate stays Nothing through the
            ' ?. call.
            clsStatisticSum_New.ArchiveDate = Me.ArchiveDate?.Clone

            Clone = clsStatisticSum_New
        End Function

    End Class

    Public Class clsStatisticSumRanges
        Implements ICloneable

        ''' <summary>
        ''' Returns Nothing when Entrys is Nothing or empty, because the getter then ends
        ''' without a Return. If Entrys has items but none has a StartDate, Min runs over an
        ''' empty sequence of Date? and returns Nothing.
        ''' </summary>
        Public ReadOnly Property StartDate As Date?
            Get
                If Entrys IsNot Nothing AndAlso Entrys.Any Then
                    Return Entrys.Where(Function(obj) obj.StartDate.HasValue).Select(Function(obj) obj.StartDate).Min
                End If
            End Get
        End Property

        ''' <summary>
        ''' Mirrors StartDate but takes the latest EndDate. Entries whose EndDate has no value are
        ''' skipped. If Entrys is Nothing or empty, the getter ends without a Return and yields
        ''' Nothing. If no entry has an EndDate, Max over the empty Date? sequence also gives
        ''' Nothing. Example: with three entries, one without an EndDate, the later of the other two
        ''' is returned.
        ''' </summary>
        Public ReadOnly Property EndDate As Date?
            Get
                If Entrys IsNot Nothing AndAlso Entrys.Any Then
                    Return Entrys.Where(Function(obj) obj.EndDate.HasValue).Select(Function(obj) obj.EndDate).Max
                End If
            End Get
        End Property

        ''' <summary>
        ''' Declared as IEnumerable, so each read of StartDate or EndDate enumerates the sequence
        ''' twice, once for Any and once for the Where chain. A deferred query is re-run on every
        ''' read.
        ''' </summary>
        Public Property Entrys As IEnumerable(Of clsStatisticSumRangeEntry)

        Public Function Clone() As Object Implements ICloneable.Clone
            ' Hands Entrys to CloneListOrNull. Only Entrys is set in the copy, and StartDate and
            ' EndDate are recomputed from it on each read.
            Return New clsStatisticSumRanges With {
                .Entrys = Me.Entrys.CloneListOrNull
            }
        End Function

    End Class

    ''' <summary>
    ''' A single amount attached to an optional start and end date. It implements iDateRange through
    ''' its two nullable date properties.
    ''' </summary>
    Public Class clsStatisticSumRangeEntry
        Implements ICloneable
        Implements iDateRange

        Public Property StartDate As Date? Implements iDateRange.StartDate
        Public Property EndDate As Date? Implements iDateRange.EndDate
        Public Property Value As Decimal

        Public Function Clone() As Object Implements ICloneable.Clone
            ' All three properties are value types or nullable value types, so this initializer
            ' produces an independent copy.
            Return New clsStatisticSumRangeEntry() With {
                .EndDate = Me.EndDate,
                .StartDate = Me.StartDate,
                .Value = Me.Value
            }
        End Function

    End Class

    Public Class clsNetGross
        Implements ICloneable

        Public Active As Boolean = False
        ''' <summary>
        ''' Assigning Nothing to a Decimal gives 0, so Net and Gross both start at zero.
        ''' </summary>
        Public Net As Decimal = Nothing
        Public Gross As Decimal = Nothing
        Public GrossInput As Boolean = False

        Public Function Clone() As Object Implements System.ICloneable.Clone
            Return New clsNetGross With {
                .Active = Me.Active,
                .Net = Me.Net,
                .Gross = Me.Gross,
                .GrossInput = Me.GrossInput
            }

        End Function

    End Class

    Public Class clsStatisticCharacter
        Implements ICloneable

        Public DocumentSource As enumDocumentSource = enumDocumentSource.None
        Public DocumentType As enumDocumentType = enumDocumentType.None
        Public StatisticCharacter As enumStatisticType = enumStatisticType.None
        ''' <summary>
        ''' Assigning Nothing to a Boolean gives False, so SalesPlan starts as False.
        ''' </summary>
        Public SalesPlan As Boolean = Nothing
        Public Function Clone() As Object Implements System.ICloneable.Clone

            Return New clsStatisticCharacter With {
                .DocumentSource = Me.DocumentSource,
                .DocumentType = Me.DocumentType,
                .StatisticCharacter = Me.StatisticCharacter,
                .SalesPlan = Me.SalesPlan
            }

        End Function
    End Class

    Public Class clsAgreement
        Implements ICloneable

        ''' <summary>
        ''' IdKey starts at -1 rather than 0. Clone carries that value over unchanged, along with
        ''' the strings, which can be shared safely because .NET strings are immutable.
        ''' </summary>
        Public IdKey As Long = -1
        Public AgreementName As String = ""
        Public AgreementAdditionalName As String = ""
        Public AgreementNumber As String = ""
        Public AgreementInfo As String = ""
        Public AgreementType As enumAgreementType = enumAgreementType.None
        Public Function Clone() As Object Implements System.ICloneable.Clone

            Return New clsAgreement With {
                .IdKey = Me.IdKey,
                .AgreementName = Me.AgreementName,
                .AgreementAdditionalName = Me.AgreementAdditionalName,
                .AgreementNumber = Me.AgreementNumber,
                .AgreementInfo = Me.AgreementInfo,
                .AgreementType = Me.AgreementType
            }

        End Function
    End Class

    Public Class clsModel
        Implements ICloneable

        Public PlacedDate As New clsCSDate()
        Public PlacedDocumentIdKey As Long = -1
        Public PlacedDocumentNumber As String = ""
        Public PlacedDocumentNumberFree As String = ""

        Public PlacedBillDate_First As New clsCSDate()
        Public PlacedBillDocumentIdKey_First As Long = -1

        Public PlacedBillDate_Last As New clsCSDate()
        Public PlacedBillDocumentIdKey_Last As Long = -1

        Public LotModel As Decimal = Nothing
        Public PriceModel As Decimal = Nothing
        Public SumModel As Decimal = Nothing
        Public AllowanceSumModel As Decimal = Nothing
        Public NetModel As Decimal = Nothing

        Public LotSales As Decimal = Nothing
        Public PriceSales As Decimal = Nothing
        Public SumSales As Decimal = Nothing
        Public AllowanceSumSales As Decimal = Nothing
        Public NetSales As Decimal = Nothing

        Public clsArticle As New clsArticle

        ''' <summary>
        ''' The three clsCSDate fields and clsArticle are cloned. The Long, String and Decimal
        ''' fields are copied directly because they are value types or immutable strings.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone

            Dim clsModel_new As New clsModel

            clsModel_new.PlacedDate = DirectCast(Me.PlacedDate.Clone, clsCSDate)
            clsModel_new.PlacedDocumentIdKey = Me.PlacedDocumentIdKey
            clsModel_new.PlacedDocumentNumber = Me.PlacedDocumentNumber
            clsModel_new.PlacedDocumentNumberFree = Me.PlacedDocumentNumberFree

            clsModel_new.PlacedBillDate_First = DirectCast(Me.PlacedBillDate_First.Clone, clsCSDate)
            clsModel_new.PlacedBillDocumentIdKey_First = Me.PlacedBillDocumentIdKey_First

            clsModel_new.PlacedBillDate_Last = DirectCast(Me.PlacedBillDate_Last.Clone, clsCSDate)
            clsModel_new.PlacedBillDocumentIdKey_Last = Me.PlacedBillDocumentIdKey_Last

            clsModel_new.LotModel = Me.LotModel
            clsModel_new.PriceModel = Me.PriceModel
            clsModel_new.SumModel = Me.SumModel
            clsModel_new.AllowanceSumModel = Me.AllowanceSumModel
            clsModel_new.NetModel = Me.NetModel

            clsModel_new.LotSales = Me.LotSales
            clsModel_new.PriceSales = Me.PriceSales
            clsModel_new.SumSales = Me.SumSales
            clsModel_new.AllowanceSumSales = Me.AllowanceSumSales
            clsModel_new.NetSales = Me.NetSales

            ' clsArticle must not be Nothing here, because its Clone is called without a check.
            ' The New initializer on the field guarantees this for freshly built instances.
            clsModel_new.clsArticle = DirectCast(Me.clsArticle.Clone, clsArticle)

            Clone = clsModel_new

        End Function

    End Class

    Public Class clsDomainSearch
        Implements ICloneable

        Public clsMain As New clsMain
        Public clsDomain As New clsDomain

        ''' <summary>
        ''' Builds the copy from the Clone results of clsMain and clsDomain, so the search object
        ''' shares neither child with its source.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim clsDomainSearch_New As New clsDomainSearch

            clsDomainSearch_New.clsMain = DirectCast(Me.clsMain.Clone, clsMain)
            clsDomainSearch_New.clsDomain = DirectCast(Me.clsDomain.Clone, clsDomain)

            Clone = clsDomainSearch_New

        End Function

    End Class

    Partial Public Class clsDomain
        Implements ICloneable

        Public IdKey As Long = -1
        Public Domainname As String = ""
        Public PassWord As String = ""
        Public FtpPassword As String = ""
        Public IP As String = ""
        Public MailServer As String = ""
        ''' <summary>
        ''' This is an auto-property with a default of 10, not a field like its neighbours. Code
        ''' that reflects over fields alone will not see it.
        ''' </summary>
        Public Property MailServerMaxSizeGB As Int64 = 10
        Public DenicCompany As String = ""
        Public DenicLastName As String = ""
        Public DenicFirstName As String = ""
        Public clsState_Denic As New clsState
        Public clsCity_Denic As New clsCity
        Public DenicPhone As String = ""
        Public DenicFax As String = ""
        Public DenicEMail As String = ""
        Public Link As Boolean = False
        Public clsMain_LinkDomain As New clsMain
        Public ConstructedBy As String = ""
        Public DomainInfo As String = ""

        Public ServerManagerIgnore As Boolean = False
        Public vhostconf As String = ""

        Public DomainActStart As Boolean = False
        Public DomainActInfo As String = ""
        Public DomainActOk As Boolean = False

        ''' <summary>
        ''' This group and the KK, ExternalKK and Delete groups below share one pattern: a Boolean
        ''' trigger, in three of them a Repeat flag, a start date, an info text, an end date, and a
        ''' status or auth-code field. Each date starts as a fresh clsCSDate.
        ''' </summary>
        Public DomainNew As Boolean = False
        Public DomainNewRepeat As Boolean = False
        Public clsCSDate_DomainNewDate As New clsCSDate
        Public DomainNewInfo As String = ""
        Public clsCSDate_DomainNewEndDate As New clsCSDate
        Public DomainNewStatusOK As Boolean = False

        Public DomainKK As Boolean = False
        Public DomainKKRepeat As Boolean = False
        Public clsCSDate_DomainKKDate As New clsCSDate
        Public DomainKKInfo As String = ""
        Public clsCSDate_DomainKKEndDate As New clsCSDate
        Public DomainKKAuthCode As String = ""
        Public DomainKKStatusOK As Boolean = False

        Public DomainExternalKK As Boolean = False
        Public clsCSDate_DomainExternalKKDate As New clsCSDate
        Public DomainExternalKKInfo As String = ""
        Public clsCSDate_DomainExternalKKEndDate As New clsCSDate
        Public DomainExternalKKAuthCode As String = ""

        Public DomainDelete As Boolean = False
        Public DomainDeleteRepeat As Boolean = False
        Public clsCSDate_DomainDeleteDate As New clsCSDate
        Public DomainDeleteInfo As String = ""
        Public clsCSDate_DomainDeleteEndDate As New clsCSDate
        Public DomainDeleteStatusOK As Boolean = False

        ''' <summary>
        ''' Has no New initializer, unlike the other object fields in this class, so it stays
        ''' Nothing until a caller assigns it.
        ''' </summary>
        Public clsSaveInfo As clsSaveInfo

    End Class


End Class
