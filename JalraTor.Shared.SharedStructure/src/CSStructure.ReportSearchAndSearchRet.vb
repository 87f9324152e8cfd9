' Holds the option and result classes used by search, report and statistic screens, all nested
' inside CSStructure. Most classes are plain field holders: Boolean switches that pick which
' fields to search, show or print, strings holding SQL text, and nested clsSQLSelectDefinition
' objects for selection criteria. Many of them implement ICloneable. Their Clone builds a new
' instance through New, copies each Boolean, string or enum, and gives every nested object the
' result of that object's own Clone, so the copy does not keep the source's references. The
' clsSearchRet family carries one row of search results and has no Clone. Search and print flags
' start False, while the clsUsedFields flags start True.
Partial Public Class CSStructure

    Partial Public Class clsWorkflowUserSearchFilterCustomerAssociationInfo
        Implements System.ICloneable

        ''' <summary>
        ''' Each instance gets its own definition from this initializer; Clone later replaces the
        ''' copy's fresh one with a clone of this one.
        ''' </summary>
        Public clsSQLSelectDefinition_Association As New clsSQLSelectDefinition()

        Public Sub New()
            ' A Boolean already defaults to False, so this assignment only makes the starting
            ' state explicit; Clone overwrites it on copies.
            checkCustomerAssociationNumber = False
        End Sub

        ''' <summary>
        ''' New runs the constructor first, so the copy briefly holds False and a fresh definition
        ''' before both are overwritten from the source. If the association definition has been set
        ''' to Nothing, the Clone call on it throws NullReferenceException before anything is
        ''' returned.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim newClass As New clsWorkflowUserSearchFilterCustomerAssociationInfo

            newClass.checkCustomerAssociationNumber = Me.checkCustomerAssociationNumber
            ' CType turns the Object returned by Clone back into the field type and throws
            ' InvalidCastException if the runtime type does not fit.
            newClass.clsSQLSelectDefinition_Association = CType(Me.clsSQLSelectDefinition_Association.Clone(), clsSQLSelectDefinition)

            Return newClass
        End Function

    End Class
    ''' <summary>
    ''' Three Boolean switches plus three nested selection definitions, one each for the object, the
    ''' agent and the payment practice.
    ''' </summary>
    Public Class clsWorkflowUserSearchFilterMainAgreement
        Implements System.ICloneable

        Public checkAgreementName As Boolean
        Public checkAgreementNumber As Boolean
        Public checkAgreementInfo As Boolean
        ''' <summary>
        ''' All three definitions are created per instance by their initializers, so a new filter
        ''' never holds Nothing here unless a caller assigns it.
        ''' </summary>
        Public clsSQLSelectDefinition_Object As New clsSQLSelectDefinition
        Public clsSQLSelectDefinition_Agent As New clsSQLSelectDefinition
        Public clsSQLSelectDefinition_PaymentPractice As New clsSQLSelectDefinition

        Public Sub New()
            checkAgreementName = False
            checkAgreementNumber = False
            checkAgreementInfo = False
        End Sub

        ''' <summary>
        ''' The flags are copied by value and the definitions are cloned in field order. If any
        ''' definition is Nothing, the call throws at that line and no partial copy reaches the
        ''' caller.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim newClass As New clsWorkflowUserSearchFilterMainAgreement

            newClass.checkAgreementName = Me.checkAgreementName
            newClass.checkAgreementNumber = Me.checkAgreementNumber
            newClass.checkAgreementInfo = Me.checkAgreementInfo
            newClass.clsSQLSelectDefinition_Object = CType(Me.clsSQLSelectDefinition_Object.Clone, clsSQLSelectDefinition)
            newClass.clsSQLSelectDefinition_Agent = CType(Me.clsSQLSelectDefinition_Agent.Clone, clsSQLSelectDefinition)
            newClass.clsSQLSelectDefinition_PaymentPractice = CType(Me.clsSQLSelectDefinition_PaymentPractice.Clone, clsSQLSelectDefinition)

            Return newClass
        End Function
    End Class

    ''' <summary>
    ''' Anzucigende Felder für die Tickets
    ''' </summary>
    Public Class clsWorkflowUserSearchFilterTicket
        Implements System.ICloneable

        ''' <summary>
        ''' Both switches start False through the constructor below.
        ''' </summary>
        Public checkIdKey As Boolean
        Public checkTitle As Boolean
        Public clsSQLSelectDefinition_TicketType As New clsSQLSelectDefinition

        Public Sub New()
            checkIdKey = False
            checkTitle = False
        End Sub

        ''' <summary>
        ''' Booleans copy by value, so only the ticket type definition needs its own Clone to keep
        ''' the copy from sharing it.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim newClass As New clsWorkflowUserSearchFilterTicket

            newClass.checkIdKey = Me.checkIdKey
            newClass.checkTitle = Me.checkTitle
            newClass.clsSQLSelectDefinition_TicketType = CType(Me.clsSQLSelectDefinition_TicketType.Clone, clsSQLSelectDefinition)

            Return newClass
        End Function

    End Class

    ''' <summary>
    ''' Pairs one Boolean with a nested address selection; copying goes one level deep into
    ''' clsReportSearchMainAddress.
    ''' </summary>
    Public Class clsReportSearchMain
        Implements System.ICloneable

        Public MainSelect As Boolean
        ''' <summary>
        ''' Created with each instance, so MainAddress is never Nothing on a freshly built object.
        ''' </summary>
        Public MainAddress As New clsReportSearchMainAddress

        Public Sub New()
            MainSelect = False
        End Sub

        Public Function Clone() As Object Implements System.ICloneable.Clone
            ' The object initializer runs the constructor first, which sets MainSelect to False
            ' and builds a new MainAddress, then assigns both members. The constructor's
            ' MainAddress is thrown away in favour of the cloned one. Example: a source with
            ' MainSelect True and MainAddress.AddressSelect True gives a copy with True and True.
            ' Setting the copy's AddressSelect to False leaves the source True, because
            ' clsReportSearchMainAddress.Clone returns a new instance.
            Return New clsReportSearchMain With {
                .MainSelect = Me.MainSelect,
                .MainAddress = CType(Me.MainAddress.Clone(), clsReportSearchMainAddress)
                }
        End Function
    End Class

    ''' <summary>
    ''' Holds only Booleans, so Clone yields a fully independent copy.
    ''' </summary>
    Public Class clsReportSearchArticle
        Implements System.ICloneable

        ''' <summary>
        ''' Select is a Visual Basic keyword, so the field name must be bracketed here; after a dot,
        ''' as in the Clone initializer, no brackets are needed.
        ''' </summary>
        Public [Select] As Boolean
        Public Stock As Boolean
        Public StockInventory As Boolean

        Public Sub New()
            [Select] = False
            Stock = False
            StockInventory = False
        End Sub

        ''' <summary>
        ''' The constructor sets all three flags to False first, and the initializer then replaces
        ''' each one with the source value.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Return New clsReportSearchArticle With {
                .Select = Me.Select,
                .Stock = Me.Stock,
                .StockInventory = Me.StockInventory
                }
        End Function
    End Class

    ''' <summary>
    ''' Three Booleans and no references, so the copy from Clone shares nothing with the source;
    ''' clsReportSearchMain depends on this for its own copy.
    ''' </summary>
    Public Class clsReportSearchMainAddress
        Implements System.ICloneable

        Public AddressSelect As Boolean
        Public CommunicationSelect As Boolean
        Public SelectionSelect As Boolean

        Public Sub New()
            AddressSelect = False
            CommunicationSelect = False
            SelectionSelect = False
        End Sub

        Public Function Clone() As Object Implements System.ICloneable.Clone
            Return New clsReportSearchMainAddress With {
                .AddressSelect = Me.AddressSelect,
                .CommunicationSelect = Me.CommunicationSelect,
                .SelectionSelect = Me.SelectionSelect
                }
        End Function
    End Class

    ''' <summary>
    ''' Anzuzeigenden Formen
    ''' </summary>
    Public Class clsWorkflowImageShow
        Implements System.ICloneable
        ''' <summary>
        ''' Fifteen background image switches: six for commercial agency documents, six for billing
        ''' documents and three for report layouts. The constructor and Clone each list all fifteen,
        ''' so a switch added here but left out of Clone would come back False in every copy.
        ''' </summary>
        Public PrintBackGroundImage_DocumentCommercialAgency_Offering As Boolean
        Public PrintBackGroundImage_DocumentCommercialAgency_Order As Boolean
        Public PrintBackGroundImage_DocumentCommercialAgency_Delivery As Boolean
        Public PrintBackGroundImage_DocumentCommercialAgency_Bill As Boolean
        Public PrintBackGroundImage_DocumentCommercialAgency_Credit As Boolean
        Public PrintBackGroundImage_DocumentCommercialAgency_FollowingPage As Boolean
        Public PrintBackGroundImage_DocumentBilling_Offering As Boolean
        Public PrintBackGroundImage_DocumentBilling_Order As Boolean
        Public PrintBackGroundImage_DocumentBilling_Delivery As Boolean
        Public PrintBackGroundImage_DocumentBilling_Bill As Boolean
        Public PrintBackGroundImage_DocumentBilling_Credit As Boolean
        Public PrintBackGroundImage_DocumentBilling_FollowingPage As Boolean
        Public PrintBackGroundImage_ReportLayout1 As Boolean
        Public PrintBackGroundImage_ReportLayout2 As Boolean
        Public PrintBackGroundImage_ReportLayout3 As Boolean

        ''' <summary>
        ''' Sets each of the fifteen switches to False, matching the Boolean default.
        ''' </summary>
        Public Sub New()
            PrintBackGroundImage_DocumentCommercialAgency_Offering = False
            PrintBackGroundImage_DocumentCommercialAgency_Order = False
            PrintBackGroundImage_DocumentCommercialAgency_Delivery = False
            PrintBackGroundImage_DocumentCommercialAgency_Bill = False
            PrintBackGroundImage_DocumentCommercialAgency_Credit = False
            PrintBackGroundImage_DocumentCommercialAgency_FollowingPage = False
            PrintBackGroundImage_DocumentBilling_Offering = False
            PrintBackGroundImage_DocumentBilling_Order = False
            PrintBackGroundImage_DocumentBilling_Delivery = False
            PrintBackGroundImage_DocumentBilling_Bill = False
            PrintBackGroundImage_DocumentBilling_Credit = False
            PrintBackGroundImage_DocumentBilling_FollowingPage = False
            PrintBackGroundImage_ReportLayout1 = False
            PrintBackGroundImage_ReportLayout2 = False
            PrintBackGroundImage_ReportLayout3 = False
        End Sub

        Public Function Clone() As Object Implements System.ICloneable.Clone
            ' Each switch is copied by value, so the copy never shares state with the source.
            Return New clsWorkflowImageShow With {
                .PrintBackGroundImage_DocumentCommercialAgency_Offering = Me.PrintBackGroundImage_DocumentCommercialAgency_Offering,
                .PrintBackGroundImage_DocumentCommercialAgency_Order = Me.PrintBackGroundImage_DocumentCommercialAgency_Order,
                .PrintBackGroundImage_DocumentCommercialAgency_Delivery = Me.PrintBackGroundImage_DocumentCommercialAgency_Delivery,
                .PrintBackGroundImage_DocumentCommercialAgency_Bill = Me.PrintBackGroundImage_DocumentCommercialAgency_Bill,
                .PrintBackGroundImage_DocumentCommercialAgency_Credit = Me.PrintBackGroundImage_DocumentCommercialAgency_Credit,
                .PrintBackGroundImage_DocumentCommercialAgency_FollowingPage = Me.PrintBackGroundImage_DocumentCommercialAgency_FollowingPage,
                .PrintBackGroundImage_DocumentBilling_Offering = Me.PrintBackGroundImage_DocumentBilling_Offering,
                .PrintBackGroundImage_DocumentBilling_Order = Me.PrintBackGroundImage_DocumentBilling_Order,
                .PrintBackGroundImage_DocumentBilling_Delivery = Me.PrintBackGroundImage_DocumentBilling_Delivery,
                .PrintBackGroundImage_DocumentBilling_Bill = Me.PrintBackGroundImage_DocumentBilling_Bill,
                .PrintBackGroundImage_DocumentBilling_Credit = Me.PrintBackGroundImage_DocumentBilling_Credit,
                .PrintBackGroundImage_DocumentBilling_FollowingPage = Me.PrintBackGroundImage_DocumentBilling_FollowingPage,
                .PrintBackGroundImage_ReportLayout1 = Me.PrintBackGroundImage_ReportLayout1,
                .PrintBackGroundImage_ReportLayout2 = Me.PrintBackGroundImage_ReportLayout2,
                .PrintBackGroundImage_ReportLayout3 = Me.PrintBackGroundImage_ReportLayout3
                }
        End Function

    End Class

    ''' <summary>
    ''' Selection Class for Sales Volume (KA, RG, GU, LS)
    ''' </summary>
    Public Class clsSalesVolumeSelection
        Implements System.ICloneable
        Public GroundDocumentCharacter As String = "" '[KA]/[RG]/[GU]
        Public DocumentType As String = "" '[Offering]/[Order]/[Delivery]/[Bill]
        ''' <summary>
        ''' Selection has no initializer, so it is Nothing on a new instance, unlike the two strings
        ''' above, which start as empty strings.
        ''' </summary>
        Public Selection As String
        Public clsSQLSelectDefinition_Year As New clsSQLSelectDefinition

        Public Function Clone() As Object Implements System.ICloneable.Clone
            ' Strings are immutable in .NET, so copying their references is enough; changing a
            ' string field on one instance assigns a new string and leaves the other untouched.
            ' Only the year definition gets its own Clone.
            Dim newclass As New clsSalesVolumeSelection
            newclass.GroundDocumentCharacter = Me.GroundDocumentCharacter 'Deep Copy
            newclass.DocumentType = Me.DocumentType 'Deep Copy
            newclass.Selection = Me.Selection 'Deep Copy
            ' DirectCast needs the returned object to be a clsSQLSelectDefinition or a type
            ' derived from it, otherwise it throws InvalidCastException.
            newclass.clsSQLSelectDefinition_Year = DirectCast(Me.clsSQLSelectDefinition_Year.Clone(), clsSQLSelectDefinition)
            Return newclass
        End Function
    End Class

    ''' <summary>
    ''' Selection Class for Sales Different Volume (KA, RG, GU, LS)
    ''' </summary>
    Public Class clsSalesDiffVolumeSelection
        Implements System.ICloneable
        ''' <summary>
        ''' Seven independent selection definitions, one per filter criterion, each created per
        ''' instance by its initializer.
        ''' </summary>
        Public clsSQLSelectDefinition_GroundDocumentCharacter As New clsSQLSelectDefinition
        Public clsSQLSelectDefinition_DocumentType As New clsSQLSelectDefinition
        Public clsSQLSelectDefinition_Distributor As New clsSQLSelectDefinition
        Public clsSQLSelectDefinition_Agent As New clsSQLSelectDefinition
        Public clsSQLSelectDefinition_MaterialGroup As New clsSQLSelectDefinition
        Public clsSQLSelectDefinition_StartsWithString As New clsSQLSelectDefinition
        Public clsSQLSelectDefinition_Year As New clsSQLSelectDefinition

        ''' <summary>
        ''' Each of the seven definitions is cloned in field order. There are no flags or strings
        ''' here, so the copy is made up only of cloned definitions.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim newclass As New clsSalesDiffVolumeSelection
            newclass.clsSQLSelectDefinition_GroundDocumentCharacter = DirectCast(Me.clsSQLSelectDefinition_GroundDocumentCharacter.Clone(), clsSQLSelectDefinition)
            newclass.clsSQLSelectDefinition_DocumentType = DirectCast(Me.clsSQLSelectDefinition_DocumentType.Clone(), clsSQLSelectDefinition)
            newclass.clsSQLSelectDefinition_Distributor = DirectCast(Me.clsSQLSelectDefinition_Distributor.Clone(), clsSQLSelectDefinition)
            newclass.clsSQLSelectDefinition_Agent = DirectCast(Me.clsSQLSelectDefinition_Agent.Clone(), clsSQLSelectDefinition)
            newclass.clsSQLSelectDefinition_MaterialGroup = DirectCast(Me.clsSQLSelectDefinition_MaterialGroup.Clone(), clsSQLSelectDefinition)
            newclass.clsSQLSelectDefinition_StartsWithString = DirectCast(Me.clsSQLSelectDefinition_StartsWithString.Clone(), clsSQLSelectDefinition)
            newclass.clsSQLSelectDefinition_Year = DirectCast(Me.clsSQLSelectDefinition_Year.Clone(), clsSQLSelectDefinition)
            Return newclass
        End Function
    End Class

    ''' <summary>
    ''' Two top-level switches, each followed by five per-document settings of type
    ''' clsPrintStatisticCharacter.
    ''' </summary>
    Public Class clsPrintStatisticType
        Implements System.ICloneable

        Public CommercialAgency As Boolean
        Public CommercialAgency_Offering As New clsPrintStatisticCharacter
        Public CommercialAgency_Order As New clsPrintStatisticCharacter
        Public CommercialAgency_Delivery As New clsPrintStatisticCharacter
        Public CommercialAgency_Bill As New clsPrintStatisticCharacter
        Public CommercialAgency_Credit As New clsPrintStatisticCharacter
        Public Billing As Boolean
        Public Billing_Offering As New clsPrintStatisticCharacter
        Public Billing_Order As New clsPrintStatisticCharacter
        Public Billing_Delivery As New clsPrintStatisticCharacter
        Public Billing_Bill As New clsPrintStatisticCharacter
        Public Billing_Credit As New clsPrintStatisticCharacter

        ''' <summary>
        ''' Only the two top-level switches need resetting; the ten nested settings come from the
        ''' field initializers.
        ''' </summary>
        Public Sub New()
            CommercialAgency = False
            Billing = False
        End Sub

        ''' <summary>
        ''' The two switches are copied by value and each of the ten nested settings is cloned.
        ''' Because clsPrintStatisticCharacter holds only Booleans, the result is fully separate
        ''' from the source. Example: a source with Billing_Bill.Sum True gives a copy with Sum True
        ''' there, and setting the copy's value to False leaves the source's value True.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim newClass As New clsPrintStatisticType()
            newClass.CommercialAgency = Me.CommercialAgency
            newClass.CommercialAgency_Offering = DirectCast(Me.CommercialAgency_Offering.Clone, clsPrintStatisticCharacter)
            newClass.CommercialAgency_Order = DirectCast(Me.CommercialAgency_Order.Clone, clsPrintStatisticCharacter)
            newClass.CommercialAgency_Delivery = DirectCast(Me.CommercialAgency_Delivery.Clone, clsPrintStatisticCharacter)
            newClass.CommercialAgency_Bill = DirectCast(Me.CommercialAgency_Bill.Clone, clsPrintStatisticCharacter)
            newClass.CommercialAgency_Credit = DirectCast(Me.CommercialAgency_Credit.Clone, clsPrintStatisticCharacter)

            newClass.Billing = Me.Billing
            newClass.Billing_Offering = DirectCast(Me.Billing_Offering.Clone, clsPrintStatisticCharacter)
            newClass.Billing_Order = DirectCast(Me.Billing_Order.Clone, clsPrintStatisticCharacter)
            newClass.Billing_Delivery = DirectCast(Me.Billing_Delivery.Clone, clsPrintStatisticCharacter)
            newClass.Billing_Bill = DirectCast(Me.Billing_Bill.Clone, clsPrintStatisticCharacter)
            newClass.Billing_Credit = DirectCast(Me.Billing_Credit.Clone, clsPrintStatisticCharacter)

            Return newClass
        End Function
    End Class
    Public Class clsPrintStatisticCharacter
        Implements System.ICloneable

        ''' <summary>
        ''' Six print options for one document type; all start False through the constructor.
        ''' </summary>
        Public checked As Boolean
        Public Sum As Boolean
        Public Net As Boolean
        Public Lot As Boolean
        Public ProvisionSum_CommercialAgency As Boolean
        Public ProvisionSum_Agent As Boolean

        Public Sub New()
            checked = False
            Sum = False
            Net = False
            Lot = False
            ProvisionSum_CommercialAgency = False
            ProvisionSum_Agent = False
        End Sub

        Public Function Clone() As Object Implements ICloneable.Clone
            ' Every member is a Boolean, so this initializer produces an independent copy in one
            ' step.
            Return New clsPrintStatisticCharacter() With {
                .checked = Me.checked,
                .Sum = Me.Sum,
                .Net = Me.Net,
                .Lot = Me.Lot,
                .ProvisionSum_CommercialAgency = Me.ProvisionSum_CommercialAgency,
                .ProvisionSum_Agent = Me.ProvisionSum_Agent
            }
        End Function
    End Class

    ''' <summary>
    ''' Structure to hold all needed sqlstatements for the reminders
    ''' </summary>
    Public Class clsSqlSearchReminderIdentifier
        Implements System.ICloneable
        ''' <summary>
        ''' All four SQL text fields start as empty strings, so reading one before it is assigned
        ''' gives an empty string rather than Nothing.
        ''' </summary>
        Public SqlSearchReminderEvent As String = ""
        Public SqlSearchReminderCommercialAgency As String = ""
        Public SqlSearchReminderBilling As String = ""
        Public SqlSearchReminderOrdering As String = ""

        ''' <summary>
        ''' Plain string copies are enough here, because strings cannot be changed in place.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim newInfo As New clsSqlSearchReminderIdentifier
            newInfo.SqlSearchReminderEvent = Me.SqlSearchReminderEvent
            newInfo.SqlSearchReminderCommercialAgency = Me.SqlSearchReminderCommercialAgency
            newInfo.SqlSearchReminderBilling = Me.SqlSearchReminderBilling
            newInfo.SqlSearchReminderOrdering = Me.SqlSearchReminderOrdering
            Return newInfo
        End Function
    End Class

    ''' <summary>
    ''' Both fields are strings, so serialization covers the whole object without extra work.
    ''' </summary>
    <Serializable()>
    Public Class clsReportVolume
        Implements ICloneable

        Public Volume As String = ""
        Public PrinterInfo As String = ""

        Public Function Clone() As Object Implements ICloneable.Clone
            ' The local named Volume hides the field of the same name inside this method, so the
            ' source field has to be read through Me.
            Dim Volume As New clsReportVolume
            Volume.Volume = Me.Volume
            Volume.PrinterInfo = Me.PrinterInfo
            Return Volume
        End Function
    End Class

    ''' <summary>
    ''' Groups eight default selections: six of type clsReportSelection and one each for main
    ''' agreements and events.
    ''' </summary>
    Public Class clsReportSelectionDefault
        Implements System.ICloneable
        Public clsReportSelection_Main As New clsReportSelection
        Public clsReportSelection_Address As New clsReportSelection
        Public clsReportSelection_CP As New clsReportSelection
        Public clsReportSelection_Article As New clsReportSelection
        Public clsReportSelection_ArticleSerialNumber As New clsReportSelection
        Public clsReportSelection_ArticleSet As New clsReportSelection
        Public clsReportSelectionMainAgreement As New clsReportSelectionMainAgreement
        Public clsReportSelectionEvent As New clsReportSelectionEvent

        ''' <summary>
        ''' Every member is replaced by its own Clone result cast back with CType, so the copy keeps
        ''' none of the source's references. A member set to Nothing makes the call throw.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim newInfo As New clsReportSelectionDefault
            newInfo.clsReportSelection_Main = CType(Me.clsReportSelection_Main.Clone, clsReportSelection)
            newInfo.clsReportSelection_Address = CType(Me.clsReportSelection_Address.Clone, clsReportSelection)
            newInfo.clsReportSelection_CP = CType(Me.clsReportSelection_CP.Clone, clsReportSelection)
            newInfo.clsReportSelection_Article = CType(Me.clsReportSelection_Article.Clone, clsReportSelection)
            newInfo.clsReportSelection_ArticleSerialNumber = CType(Me.clsReportSelection_ArticleSerialNumber.Clone, clsReportSelection)
            newInfo.clsReportSelection_ArticleSet = CType(Me.clsReportSelection_ArticleSet.Clone, clsReportSelection)
            newInfo.clsReportSelectionMainAgreement = CType(Me.clsReportSelectionMainAgreement.Clone, clsReportSelectionMainAgreement)
            newInfo.clsReportSelectionEvent = CType(Me.clsReportSelectionEvent.Clone, clsReportSelectionEvent)
            Return newInfo


        End Function
    End Class

    ''' <summary>
    ''' Three document selections, for billing, commercial agency and booking, and three numbered
    ''' dunning selections.
    ''' </summary>
    Public Class clsReportSelectionDefault_Document
        Implements System.ICloneable
        Public clsReportDocumentSelection_Billing As New clsReportDocumentSelection
        Public clsReportDocumentSelection_CommercialAgency As New clsReportDocumentSelection
        Public clsReportDocumentSelection_Booking As New clsReportDocumentSelection

        Public clsReportDunningSelection_1 As New clsReportDunningSelection
        Public clsReportDunningSelection_2 As New clsReportDunningSelection
        Public clsReportDunningSelection_3 As New clsReportDunningSelection

        ''' <summary>
        ''' Each of the six members is cloned in declaration order and cast back to its declared
        ''' type.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim newInfo As New clsReportSelectionDefault_Document
            newInfo.clsReportDocumentSelection_Billing = CType(Me.clsReportDocumentSelection_Billing.Clone, clsReportDocumentSelection)
            newInfo.clsReportDocumentSelection_CommercialAgency = CType(Me.clsReportDocumentSelection_CommercialAgency.Clone, clsReportDocumentSelection)
            newInfo.clsReportDocumentSelection_Booking = CType(Me.clsReportDocumentSelection_Booking.Clone, clsReportDocumentSelection)
            newInfo.clsReportDunningSelection_1 = CType(Me.clsReportDunningSelection_1.Clone, clsReportDunningSelection)
            newInfo.clsReportDunningSelection_2 = CType(Me.clsReportDunningSelection_2.Clone, clsReportDunningSelection)
            newInfo.clsReportDunningSelection_3 = CType(Me.clsReportDunningSelection_3.Clone, clsReportDunningSelection)
            Return newInfo

        End Function
    End Class

    ''' <summary>
    ''' Has no Clone, so assigning an instance shares the same nested clsArticleSearchMain.
    ''' </summary>
    Public Class clsArticleSearch
        Public clsArticleSearchMain As New clsArticleSearchMain
    End Class
    ''' <summary>
    ''' Ten Boolean switches for article fields plus SQL text fields; the class has no Clone.
    ''' </summary>
    Public Class clsArticleSearchMain


        Public MatchCode As Boolean
        Public Description1 As Boolean
        Public Description2 As Boolean
        Public Description3 As Boolean
        Public Description4 As Boolean
        Public Description5 As Boolean
        Public ArticleNumber As Boolean
        Public DistributorArticleNumber As Boolean
        Public ArticleCode As Boolean
        Public EAN As Boolean
        Private _SQLStringMainType_Article As String = ""
        Public ReadOnly Property SQLStringMainType_Article() As String
            Get
                Return ""
            End Get
        End Property
        ''' <summary>
        ''' Both SQL strings start empty, so they are never Nothing on a new instance.
        ''' </summary>
        Public SQLStringProductType As String = ""
        Public SQLStringDistributor As String = ""


        ''' <summary>
        ''' Resets all ten field switches to False; the string fields take their values from the
        ''' initializers.
        ''' </summary>
        Public Sub New()
            MatchCode = False
            Description1 = False
            Description2 = False
            Description3 = False
            Description4 = False
            Description5 = False
            ArticleNumber = False
            DistributorArticleNumber = False
            ArticleCode = False
            EAN = False


        End Sub
    End Class

    ''' <summary>
    ''' Bundles the six parts of one search result. Each part is created with New, so no part is
    ''' Nothing on a fresh result. The class has no Clone, so assigning an instance shares all six
    ''' parts.
    ''' </summary>
    Public Class clsSearchRet
        Public clsSearchRet_Main As New clsSearchRet_Main
        Public clsSearchRet_Address As New clsSearchRet_Address
        Public clsSearchRet_CustomerAdditionalInfo As New clsSearchRet_CustomerAdditionalInfo
        Public clsSearchRet_BillingAdditionalInfo As New clsSearchRet_BillingAdditionalInfo
        Public clsSearchRet_AdditionalInfo As New clsSearchRet_AdditionalInfo
        Public clsSearchRet_CustomerSubDistributorAdditionalInfo As New clsSearchRet_CustomerSubDistributorAdditionalInfo
    End Class
    Public Class clsSearchRet_Main
        Public IdKey As String = ""
        Public MatchCode As String = ""
        Public Marked As Boolean = False
        ''' <summary>
        ''' Has no initializer, so it stays Nothing until a caller assigns it, unlike the string
        ''' fields, which start empty.
        ''' </summary>
        Public clsSaveInfo As clsSaveInfo
    End Class

    Public Class clsSearchRet_Address
        Public IdKey As String = ""
        Public Company1 As String = ""
        Public Company2 As String = ""
        Public Company3 As String = ""
        Public PostCode As String = ""
        Public City As String = ""
        Public Street As String = ""
        Public District As String = ""
        Public FederalState As String = ""
        Public State As String = ""
        ''' <summary>
        ''' Starts at enumAdditionalInfoDisplay.None.
        ''' </summary>
        Public Identifier As enumAdditionalInfoDisplay = enumAdditionalInfoDisplay.None
        Public Availability As String = ""
        Public Standard As Boolean = False
        ''' <summary>
        ''' Like clsSearchRet_Main, this is Nothing until assigned.
        ''' </summary>
        Public clsSaveInfo As clsSaveInfo
    End Class


    Public Class clsSearchRet_CustomerSubDistributorAdditionalInfo
        ''' <summary>
        ''' Here IdKey is a Long that starts at -1, unlike the String IdKey of the main and address
        ''' results, which starts empty.
        ''' </summary>
        Public IdKey As Long = -1
        Public CustomerNumber As String = ""
        Public Distributor As String = ""
    End Class

    Public Class clsSearchRet_CustomerAdditionalInfo
        Public CustomerNumber As String = ""
        Public DebitorNumber As String = ""
        Public Category As String = ""
        Public ContactInfo As String = ""
        Public Other1 As String = ""
        Public Other2 As String = ""
        Public Other3 As String = ""
        Public MainCharacter As String = ""
        Public Trade As String = ""
        Public Group As String = ""
        Public Tour As String = ""
        ''' <summary>
        ''' Lock is a Visual Basic keyword, so the field name is bracketed.
        ''' </summary>
        Public [Lock] As Boolean = False
        Public LockInfo As String = ""
    End Class
    ''' <summary>
    ''' Three string fields, each starting as an empty string.
    ''' </summary>
    Public Class clsSearchRet_BillingAdditionalInfo
        Public PaymentPractice As String = ""
        Public DeliveryCondition As String = ""
        Public Dispatch As String = ""
    End Class


    ''' <summary>
    ''' Seven string fields, each starting as an empty string, so none is Nothing on a new instance.
    ''' </summary>
    Public Class clsSearchRet_AdditionalInfo
        Public Owner1 As String = ""
        Public Owner2 As String = ""
        Public RegisterJustice As String = ""
        Public RegisterNumber As String = ""
        Public SalesTaxIdentificationNumber As String = ""
        Public TaxNumber As String = ""
        Public GLN As String = ""
    End Class
    ''' <summary>
    ''' Holds a match string, a filter choice, a day count and a show-all switch, and can be copied
    ''' with Clone.
    ''' </summary>
    Public Class clsSearchFilter
        Implements ICloneable

        Public Match As String = ""
        Public SearchFilter As enumSearchFilter = enumSearchFilter.None
        ''' <summary>
        ''' Starts at 0; ShowAll below starts True, the reverse of the False defaults used by the
        ''' other filter classes.
        ''' </summary>
        Public NotOlderThanDays As Int64 = 0
        Public ShowAll As Boolean = True

        ''' <summary>
        ''' Left empty, because all defaults come from the field initializers above.
        ''' </summary>
        Public Sub New()

        End Sub

        ''' <summary>
        ''' All four members are values or immutable strings, so the copy is independent of the
        ''' source after a simple field-by-field copy.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim newclass As New clsSearchFilter
            newclass.Match = Me.Match
            newclass.SearchFilter = Me.SearchFilter
            newclass.NotOlderThanDays = Me.NotOlderThanDays
            newclass.ShowAll = Me.ShowAll
            Return newclass
        End Function
    End Class


    ''' <summary>
    ''' Two Int64 counters that start at 0; there is no Clone, so assigning an instance shares it.
    ''' </summary>
    Public Class clsBgwSearchEventInfo
        Public CurrentRecord As Int64 = 0
        Public CurrentListViewFieldValue As Int64 = 0

    End Class

    ''' <summary>
    ''' Root of a tree of flags: one top-level switch and two sources, each of which holds a type
    ''' with five switches. Every flag in this tree starts True.
    ''' </summary>
    Public Class clsUsedFields_Statistic
        Public Statistic As Boolean = True
        Public clsUsedFields_Statistic_CA As New clsUsedFields_StatisticSource
        Public clsUsedFields_Statistic_B As New clsUsedFields_StatisticSource
    End Class

    ''' <summary>
    ''' Each source owns its own clsUsedFields_StatisticType, created per instance by the
    ''' initializer.
    ''' </summary>
    Public Class clsUsedFields_StatisticSource
        Public Statistic As Boolean = True
        Public clsUsedFields_StatisticType As New clsUsedFields_StatisticType
    End Class

    ''' <summary>
    ''' Five document type switches, all starting True; there is no Clone, so copies made by
    ''' assignment share the same object.
    ''' </summary>
    Public Class clsUsedFields_StatisticType
        Public Offering As Boolean = True
        Public Order As Boolean = True
        Public Delivery As Boolean = True
        Public Billing As Boolean = True
        Public Credit As Boolean = True
    End Class
    Partial Public Class clsUsedTables

    End Class


End Class
