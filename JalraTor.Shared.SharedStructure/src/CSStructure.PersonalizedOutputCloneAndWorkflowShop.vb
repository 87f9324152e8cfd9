' Extends CSStructure with plain data holders: the values for personalized output, payment head
' texts, settings for several shop and payment integrations, article list lines, and billing
' workflow settings. Most of these classes implement ICloneable by building a fresh instance and
' copying each member into it by hand, so reassigning a field on the copy leaves the source alone.
' Byte arrays such as Icon are shared by reference between source and copy. Nested objects are
' handled per class: the article list line clones its article, the personalized output passes its
' position list through CSStructure.CloneList, and the billing settings create their sub-objects
' when constructed.
Imports CSSystem
Imports CSSystem.SharedFunctions
Imports Newtonsoft.Json

Imports CSMail
Imports CSMail.CSMail_Exchange
Imports CSStyle.CSStyle_VisualStyles_Colors_PresetColors

Partial Public Class CSStructure
#Region "clsPersonalizedOutput"
    Partial Public Class clsPersonalizedOutput
        Implements ICloneable

        ''' <summary>
        ''' Creates a new instance and assigns it every property listed below, read from the current
        ''' instance. Members are copied one at a time, so a property added to the partial class
        ''' gets into the clone only if a line is added here. Otherwise the clone keeps whatever the
        ''' parameterless constructor gives it. The result is typed Object to satisfy ICloneable, so
        ''' callers cast it back to clsPersonalizedOutput.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            ' The copy starts from the default constructor state, and each assignment that follows
            ' overwrites one member of that state.
            Dim _clsPersonalizedOutput As New CSStructure.clsPersonalizedOutput

            ' The clone carries the same MainIdKey as its source, so both objects point to the
            ' same record key.
            _clsPersonalizedOutput.MainIdKey = MainIdKey

            ' Address and contact values are copied as they stand, with no trimming or
            ' reformatting.
            _clsPersonalizedOutput.Company1 = Company1
            _clsPersonalizedOutput.Company2 = Company2
            _clsPersonalizedOutput.Company3 = Company3
            _clsPersonalizedOutput.Street = Street
            _clsPersonalizedOutput.Postcode = Postcode
            _clsPersonalizedOutput.City = City
            _clsPersonalizedOutput.Salutation = Salutation
            _clsPersonalizedOutput.Title = Title
            _clsPersonalizedOutput.Firstname = Firstname
            _clsPersonalizedOutput.Lastname = Lastname
            _clsPersonalizedOutput.Phone = Phone
            _clsPersonalizedOutput.Fax = Fax
            _clsPersonalizedOutput.Internet = Internet
            _clsPersonalizedOutput.Mail = Mail
            _clsPersonalizedOutput.Customer_Number = Customer_Number

            ' The debitor number and the three free customer fields are copied apart from
            ' Customer_Number, so each keeps its own value in the clone.
            _clsPersonalizedOutput.Customer_DebitorNumber = Customer_DebitorNumber
            _clsPersonalizedOutput.Customer_Other1 = Customer_Other1
            _clsPersonalizedOutput.Customer_Other2 = Customer_Other2
            _clsPersonalizedOutput.Customer_Other3 = Customer_Other3

            ' The online access values are copied as stored. Nothing here checks or changes them.
            _clsPersonalizedOutput.Customer_OnlineAccess = Customer_OnlineAccess
            _clsPersonalizedOutput.Customer_OnlinePassword = Customer_OnlinePassword
            _clsPersonalizedOutput.Customer_OnlineEMail = Customer_OnlineEMail

            ' The bank values, including IBAN and IBANMask, are copied on their own. The clone
            ' does not rebuild the mask from the IBAN, so the two stay exactly as they were in the
            ' source.
            _clsPersonalizedOutput.BankConnection_BankName = BankConnection_BankName
            _clsPersonalizedOutput.BankConnection_BankCity = BankConnection_BankCity
            _clsPersonalizedOutput.BankConnection_BIC = BankConnection_BIC
            _clsPersonalizedOutput.BankConnection_IBAN = BankConnection_IBAN
            _clsPersonalizedOutput.BankConnection_IBANMask = BankConnection_IBANMask

            _clsPersonalizedOutput.FormOfAddress = FormOfAddress

            ' The User_ group is separate from the customer's name and contact fields above. Both
            ' groups must be copied to fill a complete output.
            _clsPersonalizedOutput.User_Salutation = User_Salutation
            _clsPersonalizedOutput.User_Title = User_Title
            _clsPersonalizedOutput.User_Firstname = User_Firstname
            _clsPersonalizedOutput.User_Lastname = User_Lastname
            _clsPersonalizedOutput.User_Phone = User_Phone
            _clsPersonalizedOutput.User_Fax = User_Fax
            _clsPersonalizedOutput.User_Mail = User_Mail
            _clsPersonalizedOutput.User_SignatureTag = User_SignatureTag

            _clsPersonalizedOutput.Document_Number = Document_Number
            _clsPersonalizedOutput.Document_Agent = Document_Agent
            _clsPersonalizedOutput.Document_AgreementNumber = Document_AgreementNumber
            _clsPersonalizedOutput.Document_OpenSum = Document_OpenSum
            ' Document_AktDunningDate and its Plus5, Plus7 and Plus14 variants are copied as
            ' stored values, not worked out again. If the base date is changed on the clone later,
            ' the variants keep the source's values until the caller sets them.
            _clsPersonalizedOutput.Document_AktDunningDate = Document_AktDunningDate
            _clsPersonalizedOutput.Document_AktDunningDatePlus5 = Document_AktDunningDatePlus5
            _clsPersonalizedOutput.Document_AktDunningDatePlus7 = Document_AktDunningDatePlus7
            _clsPersonalizedOutput.Document_AktDunningDatePlus14 = Document_AktDunningDatePlus14


            ' The collective bill number is copied on its own, apart from Document_Number.
            _clsPersonalizedOutput.Document_CollectiveBillNumber = Document_CollectiveBillNumber


            _clsPersonalizedOutput.Document_Date = Document_Date
            _clsPersonalizedOutput.Document_CustomerDate = Document_CustomerDate
            _clsPersonalizedOutput.Document_CustomerNumber = Document_CustomerNumber
            _clsPersonalizedOutput.Document_DocumentNumberFree = Document_DocumentNumberFree
            _clsPersonalizedOutput.Document_Type = Document_Type
            ' The document reference and the payment practice head text are copied like the other
            ' Document_ values.
            _clsPersonalizedOutput.Document_PaypalPlusDocumentReference = Document_PaypalPlusDocumentReference
            _clsPersonalizedOutput.Document_PaymentPractice_HeadText = Document_PaymentPractice_HeadText

            _clsPersonalizedOutput.Agreement_Name = Agreement_Name
            _clsPersonalizedOutput.Agreement_Number = Agreement_Number
            _clsPersonalizedOutput.Agreement_Info = Agreement_Info
            _clsPersonalizedOutput.Agreement_StartDate = Agreement_StartDate
            _clsPersonalizedOutput.Agreement_EndDate = Agreement_EndDate
            _clsPersonalizedOutput.Agreement_Quit = Agreement_Quit
            _clsPersonalizedOutput.Agreement_QuitDate = Agreement_QuitDate

            _clsPersonalizedOutput.Agreement_Agent = Agreement_Agent
            _clsPersonalizedOutput.Agreement_Object = Agreement_Object
            _clsPersonalizedOutput.Agreement_BillingMode = Agreement_BillingMode
            _clsPersonalizedOutput.Agreement_AgreementMode = Agreement_AgreementMode

            ' Sums and per-year sums are copied as separate properties. The clone does not derive
            ' the per-year values from Agreement_Sum or from the running time.
            _clsPersonalizedOutput.Agreement_Sum = Agreement_Sum
            _clsPersonalizedOutput.Agreement_NetSum = Agreement_NetSum
            _clsPersonalizedOutput.Agreement_PaymentPractice = Agreement_PaymentPractice
            _clsPersonalizedOutput.Agreement_GraduationDate = Agreement_GraduationDate
            _clsPersonalizedOutput.Agreement_RunningTime_Month = Agreement_RunningTime_Month
            _clsPersonalizedOutput.Agreement_SumPerYear = Agreement_SumPerYear
            _clsPersonalizedOutput.Agreement_NetSumPerYear = Agreement_NetSumPerYear

            ' The ELTADEX values are copied member by member, like everything else.
            _clsPersonalizedOutput.Agreement_ELTADEX_Location = Agreement_ELTADEX_Location
            _clsPersonalizedOutput.Agreement_ELTADEX_Spotlink = Agreement_ELTADEX_Spotlink
            _clsPersonalizedOutput.Agreement_ELTADEX_Package = Agreement_ELTADEX_Package
            _clsPersonalizedOutput.Agreement_ELTADEX_SpotLength = Agreement_ELTADEX_SpotLength
            _clsPersonalizedOutput.Agreement_ELTADEX_SpotFrequency = Agreement_ELTADEX_SpotFrequency

            ' The only member not assigned directly. When the source list exists, it is passed to
            ' CSStructure.CloneList with the position type, so the clone does not simply share the
            ' source's list reference. The If tests for Nothing first, so CloneList is never
            ' called with Nothing from here, and a missing list stays Nothing in the clone.
            _clsPersonalizedOutput.clsPersonalizedOutputPosition = If(Me.clsPersonalizedOutputPosition IsNot Nothing, CSStructure.CloneList(Of CSStructure.clsPersonalizedOutputPosition)(Me.clsPersonalizedOutputPosition), Nothing)

            _clsPersonalizedOutput.Agreement_ELTADEX_SendStartDate = Agreement_ELTADEX_SendStartDate
            _clsPersonalizedOutput.Agreement_ELTADEX_SendEndDate = Agreement_ELTADEX_SendEndDate
            _clsPersonalizedOutput.Agreement_ELTADEX_SendStartDatePlus28 = Agreement_ELTADEX_SendStartDatePlus28

            ' The TodayDatePlus values are copied, not recalculated when the clone is made. A
            ' clone made on a later day still holds the dates computed for its source.
            _clsPersonalizedOutput.Agreement_ELTADEX_TodayDatePlus7 = Agreement_ELTADEX_TodayDatePlus7
            _clsPersonalizedOutput.Agreement_ELTADEX_TodayDatePlus14 = Agreement_ELTADEX_TodayDatePlus14
            _clsPersonalizedOutput.Agreement_ELTADEX_TodayDatePlus28 = Agreement_ELTADEX_TodayDatePlus28

            _clsPersonalizedOutput.Agreement_ELTADEX_DocumentEnd = Agreement_ELTADEX_DocumentEnd
            _clsPersonalizedOutput.Agreement_ELTADEX_Flatrate = Agreement_ELTADEX_Flatrate
            _clsPersonalizedOutput.Agreement_ELTADEX_SumPerYear = Agreement_ELTADEX_SumPerYear
            _clsPersonalizedOutput.Agreement_ELTADEX_NetSumPerYear = Agreement_ELTADEX_NetSumPerYear

            ' The object block is copied whole as one value.
            _clsPersonalizedOutput.Agreement_ELTADEX_ObjectBlock = Agreement_ELTADEX_ObjectBlock

            ' The two DIGOOH totals are copied like the other agreement sums.
            _clsPersonalizedOutput.Agreement_DIGOOH_Sum_Sum = Agreement_DIGOOH_Sum_Sum
            _clsPersonalizedOutput.Agreement_DIGOOH_NetSum_Sum = Agreement_DIGOOH_NetSum_Sum

            ' Each of the three article slots is copied as a fixed group of matchcode, description
            ' and price. A fourth slot would need its own properties and its own lines here.
            _clsPersonalizedOutput.Agreement_Article1_Matchcode = Agreement_Article1_Matchcode
            _clsPersonalizedOutput.Agreement_Article1_ArticleDescription1 = Agreement_Article1_ArticleDescription1
            _clsPersonalizedOutput.Agreement_Article1_Price = Agreement_Article1_Price

            _clsPersonalizedOutput.Agreement_Article2_Matchcode = Agreement_Article2_Matchcode
            _clsPersonalizedOutput.Agreement_Article2_ArticleDescription1 = Agreement_Article2_ArticleDescription1
            _clsPersonalizedOutput.Agreement_Article2_Price = Agreement_Article2_Price

            _clsPersonalizedOutput.Agreement_Article3_Matchcode = Agreement_Article3_Matchcode
            _clsPersonalizedOutput.Agreement_Article3_ArticleDescription1 = Agreement_Article3_ArticleDescription1
            _clsPersonalizedOutput.Agreement_Article3_Price = Agreement_Article3_Price

            ' The event values are copied straight across.
            _clsPersonalizedOutput.Event_StartDate = Event_StartDate
            _clsPersonalizedOutput.Event_EndDate = Event_EndDate
            _clsPersonalizedOutput.Event_Title = Event_Title
            _clsPersonalizedOutput.Event_Text = Event_Text

            ' The ticket values, including process time in days and in hours, are copied
            ' separately. The hours are not derived from the days.
            _clsPersonalizedOutput.Ticket_IdKey = Ticket_IdKey
            _clsPersonalizedOutput.Ticket_Titel = Ticket_Titel
            _clsPersonalizedOutput.Ticket_State = Ticket_State
            _clsPersonalizedOutput.Ticket_OpeningDate = Ticket_OpeningDate
            _clsPersonalizedOutput.Ticket_LastEntryDate = Ticket_LastEntryDate
            _clsPersonalizedOutput.Ticket_LastEntryText = Ticket_LastEntryText
            _clsPersonalizedOutput.Ticket_LastEntrySource = Ticket_LastEntrySource
            _clsPersonalizedOutput.Ticket_Link = Ticket_Link
            _clsPersonalizedOutput.Ticket_ProcessTimeDay = Ticket_ProcessTimeDay
            _clsPersonalizedOutput.Ticket_ProcessTimeHour = Ticket_ProcessTimeHour
            ' The PilotList values, including the HTML block, are copied as stored.
            _clsPersonalizedOutput.PilotList_HtmlBlock_Calculate = PilotList_HtmlBlock_Calculate
            _clsPersonalizedOutput.PilotList_TargetYear = PilotList_TargetYear
            _clsPersonalizedOutput.PilotList_TargetMonthName = PilotList_TargetMonthName
            _clsPersonalizedOutput.PilotList_NextMonthSalary = PilotList_NextMonthSalary
            _clsPersonalizedOutput.PilotList_FreeText = PilotList_FreeText

            ' Returned as Object, as ICloneable requires.
            Return _clsPersonalizedOutput
        End Function

    End Class
#End Region

#Region "clsPersonalizedOutput_Document_PaymentPractice_Headtext"
    ''' <summary>
    ''' Holds string values for one payment practice head text: two discount stages plus a total,
    ''' booking and part payment values, bank connection data and billing text. Every property is a
    ''' String with no initializer, so each one is Nothing until it is set. Amounts, percentages and
    ''' dates are expected already formatted as text. The class has no Clone, so copying it means
    ''' assigning each property.
    ''' </summary>
    Public Class clsPersonalizedOutput_Document_PaymentPractice_Headtext
        Public Property DocumentNumber As String
        Public Property DocumentCollectiveBillNumber As String
        Public Property DiscountPeriodDate1 As String
        Public Property DiscountPeriodPercent1 As String
        Public Property DiscountAmount1 As String
        Public Property DiscountSum1 As String
        Public Property DiscountPeriodDate2 As String
        Public Property DiscountPeriodPercent2 As String
        Public Property DiscountAmount2 As String
        Public Property DiscountSum2 As String
        Public Property DiscountPeriodDateTotal As String
        Public Property DiscountPeriodPercentTotal As String
        Public Property DiscountAmountTotal As String
        Public Property DiscountSumTotal As String
        Public Property BookingFrom As String
        Public Property PaymentPart As String
        Public Property PaymentPartSum As String
        Public Property Currency As String
        Public Property BankConnection_BankName As String
        Public Property BankConnection_BankCity As String
        Public Property BankConnection_AccountOwner As String
        Public Property BankConnection_BankCode As String
        Public Property BankConnection_BankAccountNumber As String
        Public Property BankConnection_BIC As String
        Public Property BankConnection_IBAN As String
        Public Property BankConnection_MandateReferenceNumber As String
        Public Property CreditorID As String
        Public Property BillingText As String
        Public Property BillingSum As String
    End Class
#End Region

#Region "clsWorkflowShopPaypal"
        ''' <summary>
        ''' Settings for one payment integration: an on/off flag, an access mode, two groups of
        ''' credentials, a PaypalPLUS switch and an icon. A new instance is inactive, with
        ''' AccessType None and empty credential strings.
        ''' </summary>
        Public Class clsWorkflowShopPaypal
            Implements ICloneable

            ''' <summary>
            ''' None is 0, so it is also the value of an enum field that was never assigned. API and
            ''' RESTAPI match, by name, the prefixes of the two credential groups below.
            ''' </summary>
            Public Enum enumAccessType
                None = 0
                API = 1
                RESTAPI = 2
            End Enum

            ''' <summary>
            ''' False by default, so a fresh instance stays switched off until it is configured.
            ''' </summary>
            Public Active As Boolean = False
            Public AccessType As clsWorkflowShopPaypal.enumAccessType = enumAccessType.None
            ''' <summary>
            ''' The credential strings start as empty strings, not Nothing, so string members can be
            ''' called on them right after construction.
            ''' </summary>
            Public API_UserName As String = ""
            Public API_Password As String = ""
            Public API_Signature As String = ""
            Public API_ApplicationID As String = ""
            ''' <summary>
            ''' Sandbox and live client values sit side by side in separate fields. Filling in one
            ''' pair does not affect the other.
            ''' </summary>
            Public RESTAPI_Sandbox_ClientID As String = ""
            Public RESTAPI_Sandbox_Secret As String = ""
            Public RESTAPI_Live_ClientID As String = ""
            Public RESTAPI_Live_Secret As String = ""
            Public PaypalPLUS As Boolean = False
            ''' <summary>
            ''' Has no initializer, so it is Nothing until an image is assigned.
            ''' </summary>
            Public Icon As Byte()

            ''' <summary>
            ''' Builds a new instance and copies each field. Strings and value types can then be
            ''' reassigned on the copy without touching the source.
            ''' </summary>
            Public Function Clone() As Object Implements System.ICloneable.Clone
                Dim _clsWorkflowShopPaypal As New clsWorkflowShopPaypal
                _clsWorkflowShopPaypal.Active = Active
                _clsWorkflowShopPaypal.AccessType = AccessType
                _clsWorkflowShopPaypal.API_UserName = API_UserName
                _clsWorkflowShopPaypal.API_Password = API_Password
                _clsWorkflowShopPaypal.API_Signature = API_Signature
                _clsWorkflowShopPaypal.API_ApplicationID = API_ApplicationID
                _clsWorkflowShopPaypal.RESTAPI_Sandbox_ClientID = RESTAPI_Sandbox_ClientID
                _clsWorkflowShopPaypal.RESTAPI_Sandbox_Secret = RESTAPI_Sandbox_Secret
                _clsWorkflowShopPaypal.RESTAPI_Live_ClientID = RESTAPI_Live_ClientID
                _clsWorkflowShopPaypal.RESTAPI_Live_Secret = RESTAPI_Live_Secret
                _clsWorkflowShopPaypal.PaypalPLUS = PaypalPLUS
                ' Only the array reference is copied. Changing bytes inside the clone's Icon also
                ' changes the source's, while assigning a new array to one of them does not affect
                ' the other.
                _clsWorkflowShopPaypal.Icon = Icon
                Return _clsWorkflowShopPaypal
            End Function
        End Class
#End Region

#Region "clsWorkflowShopGoogle"
        ''' <summary>
        ''' Settings for one shop integration: an on/off flag, account fields and an Automatic flag.
        ''' The strings start empty and both flags start False.
        ''' </summary>
        Public Class clsWorkflowShopGoogle
            Implements ICloneable

            Public Active As Boolean = False
            Public EMail As String = ""
            Public Password As String = ""
            Public ShopName As String = ""
            Public AccountID As String = ""
            Public MetaKey As String = ""
            Public Automatic As Boolean = False

            ''' <summary>
            ''' Copies each of the seven fields into a new instance. A field added to the class must
            ''' also be added here.
            ''' </summary>
            Public Function Clone() As Object Implements System.ICloneable.Clone
                Dim _clsWorkflowShopGoogle As New clsWorkflowShopGoogle
                _clsWorkflowShopGoogle.Active = Active
                _clsWorkflowShopGoogle.EMail = EMail
                _clsWorkflowShopGoogle.Password = Password
                _clsWorkflowShopGoogle.ShopName = ShopName
                _clsWorkflowShopGoogle.AccountID = AccountID
                _clsWorkflowShopGoogle.MetaKey = MetaKey
                _clsWorkflowShopGoogle.Automatic = Automatic
                Return _clsWorkflowShopGoogle
            End Function
        End Class
#End Region

#Region "clsWorkflowShopMagento"
        ''' <summary>
        ''' Connection settings for one shop: an on/off flag plus a URL, user and password, which
        ''' start as empty strings.
        ''' </summary>
        Public Class clsWorkflowShopMagento
            Implements ICloneable

            Public Active As Boolean = False
            Public URL As String = ""
            Public User As String = ""
            Public Password As String = ""

            ''' <summary>
            ''' Copies all four fields into a new instance.
            ''' </summary>
            Public Function Clone() As Object Implements System.ICloneable.Clone
                Dim _clsWorkflowShopMagento As New clsWorkflowShopMagento
                _clsWorkflowShopMagento.Active = Active
                _clsWorkflowShopMagento.URL = URL
                _clsWorkflowShopMagento.User = User
                _clsWorkflowShopMagento.Password = Password
                Return _clsWorkflowShopMagento
            End Function
        End Class
#End Region

#Region "clsWorkflowShopLadenzeile"
        ''' <summary>
        ''' Holds only two flags, both False by default.
        ''' </summary>
        Public Class clsWorkflowShopLadenzeile
            Implements ICloneable

            Public Active As Boolean = False
            Public Automatic As Boolean = False

            ''' <summary>
            ''' Copies both flags into a new instance.
            ''' </summary>
            Public Function Clone() As Object Implements System.ICloneable.Clone
                Dim _clsWorkflowShopLadenzeile As New clsWorkflowShopLadenzeile
                _clsWorkflowShopLadenzeile.Active = Active
                _clsWorkflowShopLadenzeile.Automatic = Automatic
                Return _clsWorkflowShopLadenzeile
            End Function
        End Class
#End Region

#Region "clsWorkflowShopThrustedShop"
        ''' <summary>
        ''' Holds an on/off flag and one Id string, which starts empty.
        ''' </summary>
        Public Class clsWorkflowShopThrustedShop
            Implements ICloneable

            Public Active As Boolean = False
            Public Id As String = ""

            ''' <summary>
            ''' Copies both fields into a new instance.
            ''' </summary>
            Public Function Clone() As Object Implements System.ICloneable.Clone
                Dim _clsWorkflowShopThrustedShop As New clsWorkflowShopThrustedShop
                _clsWorkflowShopThrustedShop.Active = Active
                _clsWorkflowShopThrustedShop.Id = Id
                Return _clsWorkflowShopThrustedShop
            End Function
        End Class
#End Region

#Region "clsWorkflowShopFacebook"
        ''' <summary>
        ''' Holds an on/off flag and a URL string, which starts empty.
        ''' </summary>
        Public Class clsWorkflowShopFacebook
            Implements ICloneable

            Public Active As Boolean = False
            Public URL As String = ""

            ''' <summary>
            ''' Copies both fields into a new instance.
            ''' </summary>
            Public Function Clone() As Object Implements System.ICloneable.Clone
                Dim _clsWorkflowShopFacebook As New clsWorkflowShopFacebook
                _clsWorkflowShopFacebook.Active = Active
                _clsWorkflowShopFacebook.URL = URL
                Return _clsWorkflowShopFacebook
            End Function

        End Class
#End Region

#Region "clsWorkflowShopDirectBankTransfer"
        ''' <summary>
        ''' Settings for a bank transfer integration: customer and project numbers, two password
        ''' strings and an icon. The strings start empty and the icon starts as Nothing.
        ''' </summary>
        Public Class clsWorkflowShopDirectBankTransfer
            Implements ICloneable

            Public Active As Boolean = False
            Public CustomerNumber As String = ""
            Public ProjectNumber As String = ""
            Public ProjectPasswort As String = ""
            Public InformationPasswort As String = ""
            Public Icon As Byte()

            ''' <summary>
            ''' An explicit empty constructor, so the field initializers above are all that sets up
            ''' a new instance.
            ''' </summary>
            Public Sub New()
            End Sub

            ''' <summary>
            ''' Builds the copy with an object initializer instead of assigning each field in turn.
            ''' As in the class above, Icon is copied by reference, so source and clone share one
            ''' byte array.
            ''' </summary>
            Public Function Clone() As Object Implements System.ICloneable.Clone
                Return New clsWorkflowShopDirectBankTransfer With {.Active = Active,
                                                       .CustomerNumber = CustomerNumber,
                                                       .ProjectNumber = ProjectNumber,
                                                       .ProjectPasswort = ProjectPasswort,
                                                       .InformationPasswort = InformationPasswort,
                                                       .Icon = Icon}
            End Function

        End Class
#End Region

#Region "clsArticleList"
        ''' <summary>
        ''' One line of an article list: the amounts for quantity, price, sum, two allowance sums
        ''' and net, together with the article the line refers to.
        ''' </summary>
        Public Class clsArticleList
            Implements ICloneable
            ''' <summary>
            ''' These Decimal amounts are only stored and copied here. Nothing in this class
            ''' computes Sum or Net from Lot and Price.
            ''' </summary>
            Public Lot As Decimal
            Public Price As Decimal
            Public Sum As Decimal
            Public AllowanceSum As Decimal
            Public Allowance2Sum As Decimal
            Public Net As Decimal

            Public clsArticle As CSStructure.clsArticle

            ''' <summary>
            ''' Sets each amount to 0 explicitly and creates a new article, so a freshly built line
            ''' never has clsArticle as Nothing.
            ''' </summary>
            Public Sub New()
                Lot = 0
                Price = 0
                Sum = 0
                AllowanceSum = 0
                Allowance2Sum = 0
                Net = 0

                ' Each line gets its own article object, so two new lines never share one.
                clsArticle = New CSStructure.clsArticle
            End Sub

            ''' <summary>
            ''' Copies the six amounts and replaces the new line's article with the article's own
            ''' Clone. The copy therefore does not hold the source's article reference.
            ''' </summary>
            Public Function Clone() As Object Implements System.ICloneable.Clone
                Dim _clsArticleList As New clsArticleList
                With _clsArticleList
                    .Lot = Lot
                    .Price = Price
                    .Sum = Sum
                    .AllowanceSum = AllowanceSum
                    .Allowance2Sum = Allowance2Sum
                    .Net = Net
                    ' Needs clsArticle to be set. The constructor makes sure of that, but if the
                    ' public field is later set to Nothing, this line throws a
                    ' NullReferenceException.
                    .clsArticle = clsArticle.Clone
                End With
                Return _clsArticleList
            End Function
        End Class
#End Region

#Region "clsProgramWorkflowBilling"
        Partial Public Class clsProgramWorkflowBilling
            Implements ICloneable

            ''' <summary>
            ''' Each nested settings object is created together with the billing settings, so a
            ''' fresh instance never has these members as Nothing and no two instances share them.
            ''' </summary>
            Public clsDocumentNumbering As New CSStructure.clsDocumentNumbering

            Public clsDocumentContactEvaluation As New CSStructure.clsDocumentContactEvaluation

            ''' <summary>
            ''' The two provision settings and the gross profit setting all start at their None
            ''' member.
            ''' </summary>
            Public AgencyProvisionCharacter As CSStructure.enumProvisionCharacter = CSStructure.enumProvisionCharacter.None
            Public AgentProvisionCharacter As CSStructure.enumProvisionCharacter = CSStructure.enumProvisionCharacter.None
            Public GrossprofitCharacter As CSStructure.enumGrossprofitCharacter = CSStructure.enumGrossprofitCharacter.None

            Public clsPaymentPractice As New CSStructure.clsPaymentPractice
            Public clsDeliveryCondition As New CSStructure.clsDeliveryCondition
            Public clsDispatch As New CSStructure.clsDispatch

            ''' <summary>
            ''' The double-control, take-over and save-only-with-lot switches all start False, so
            ''' each rule is off until it is configured.
            ''' </summary>
            Public DoubleControl_ProcessNumber As Boolean = False
            Public DoubleControl_DocumentNumberCustomer As Boolean = False
            Public TakeOver_OrderInDelivery_OnlyAvailable As Boolean = False
            Public Delivery_SaveOnlyWithLot As Boolean = False
            Public Bill_SaveOnlyWithLot As Boolean = False
            Public Credit_SaveOnlyWithLot As Boolean = False
            ''' <summary>
            ''' Also starts at None, like the other enum settings here.
            ''' </summary>
            Public OrderProposalCharacter As CSStructure.enumOrderProposalCharacter = enumOrderProposalCharacter.None
            Public DocumentNumberToProcessNumber_New As Boolean = False
            ''' <summary>
            ''' Starts at None, so no process number link applies until one is chosen.
            ''' </summary>
            Public ProcessNumber_Link As CSStructure.enumProcessNumber_Link = CSStructure.enumProcessNumber_Link.None

            ''' <summary>
            ''' This is the only enum setting here that does not start at None: dunning is based on
            ''' the document date unless it is changed.
            ''' </summary>
            Public DunningBasis As CSStructure.enumDunningBasis = CSStructure.enumDunningBasis.DocumentDate

            ''' <summary>
            ''' One cost per dunning level, from first to third, each starting at 0.
            ''' </summary>
            Public DunningCost_1 As Decimal = 0
            Public DunningCost_2 As Decimal = 0
            Public DunningCost_3 As Decimal = 0

            ''' <summary>
            ''' False by default, so this option is off until it is set.
            ''' </summary>
            Public AllowanceCalculationBeforeLot As Boolean = False

            ''' <summary>
            ''' The only flag here that starts True.
            ''' </summary>
            Public LinkInfo_SameDocument_Type As Boolean = True

            ''' <summary>
            ''' A separate article for AAccountBill, created here so it is never Nothing and does
            ''' not share state with any other article.
            ''' </summary>
            Public clsArticle_AAccountBill As New CSStructure.clsArticle

            ''' <summary>
            ''' A payment practice for AAccountBill, kept apart from clsPaymentPractice above.
            ''' Changing one does not affect the other.
            ''' </summary>
            Public clsPaymentPractice_AAccountBill As New CSStructure.clsPaymentPractice

        End Class
#End Region

End Class
