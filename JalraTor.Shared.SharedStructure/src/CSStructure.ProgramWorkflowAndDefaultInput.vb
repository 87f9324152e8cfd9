Imports System.Drawing.Printing
Imports CSKernel
Imports JalraTor.[Shared]
Imports JalraTor.[Shared].Classes
Imports System.Windows.Forms.Screen
Imports System.Math
Imports JalraTor.Classes.CSMail.Classes
Partial Public Class CSStructure

#Region "Wird in DataConnector bei Programmaufspaltung benötigt"

    ''' <summary>Programmspezifische anpassungen</summary>
    Partial Public Class clsProgramWorkflowBilling
        Implements ICloneable

#Region "Bilanzierung"

        ''' <summary>
        ''' Clone calls Clone on seven nested settings objects, so each of them must be set before
        ''' copying. The declarations here give them no initial value, and a Nothing field throws
        ''' NullReferenceException.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            ' Starts from a fresh instance, so any field not assigned in the With block below
            ' keeps the value a new object gets rather than the value held by Me.
            Dim P As New clsProgramWorkflowBilling
            With P
                ' Nested settings go through their own Clone, so the copy holds the instances
                ' those Clone methods return. Enums, Booleans, Decimals and Strings are assigned
                ' directly, being values or immutable.
                .clsDocumentNumbering = Me.clsDocumentNumbering.Clone
                .clsDocumentContactEvaluation = Me.clsDocumentContactEvaluation.Clone
                .AgencyProvisionCharacter = Me.AgencyProvisionCharacter
                .AgentProvisionCharacter = Me.AgentProvisionCharacter
                .GrossprofitCharacter = Me.GrossprofitCharacter
                .clsPaymentPractice = Me.clsPaymentPractice.Clone
                .clsDeliveryCondition = Me.clsDeliveryCondition.Clone
                .clsDispatch = Me.clsDispatch.Clone
                .DoubleControl_ProcessNumber = Me.DoubleControl_ProcessNumber
                .DoubleControl_DocumentNumberCustomer = Me.DoubleControl_DocumentNumberCustomer
                .TakeOver_OrderInDelivery_OnlyAvailable = Me.TakeOver_OrderInDelivery_OnlyAvailable
                .Delivery_SaveOnlyWithLot = Me.Delivery_SaveOnlyWithLot
                .Bill_SaveOnlyWithLot = Me.Bill_SaveOnlyWithLot
                .Credit_SaveOnlyWithLot = Me.Credit_SaveOnlyWithLot
                ' OrderProposalCharacter, DunningBasis and the three dunning costs have no
                ' counterpart in clsProgramWorkflowCommercialAgency, so only this class's Clone
                ' copies them.
                .OrderProposalCharacter = Me.OrderProposalCharacter
                .DocumentNumberToProcessNumber_New = Me.DocumentNumberToProcessNumber_New
                .ProcessNumber_Link = Me.ProcessNumber_Link
                ' Each dunning cost level is its own field and needs its own line; a fourth level
                ' would need both a new field and a new assignment here.
                .DunningBasis = Me.DunningBasis
                .DunningCost_1 = Me.DunningCost_1
                .DunningCost_2 = Me.DunningCost_2
                .DunningCost_3 = Me.DunningCost_3
                .AllowanceCalculationBeforeLot = Me.AllowanceCalculationBeforeLot
                .LinkInfo_SameDocument_Type = Me.LinkInfo_SameDocument_Type
                .clsArticle_AAccountBill = Me.clsArticle_AAccountBill.Clone
                .clsPaymentPractice_AAccountBill = Me.clsPaymentPractice_AAccountBill.Clone
            End With
            ' Returned as Object because of ICloneable; callers cast back, for example
            ' DirectCast(settings.Clone(), clsProgramWorkflowBilling), to use the typed copy.
            Return P
        End Function

#End Region

    End Class

    ''' <summary>
    ''' Holds the same kind of workflow switches as the billing settings, and every field has an
    ''' initializer. A new instance therefore already has all its nested objects, and Clone works on
    ''' it straight away unless a caller has set one of the public nested fields to Nothing.
    ''' </summary>
    Public Class clsProgramWorkflowCommercialAgency
        Implements ICloneable

#Region "Bilanzierung"
        ''' <summary>
        ''' The nested objects are created at declaration, and Clone below calls Clone on them
        ''' without any Nothing check.
        ''' </summary>
        Public clsDocumentNumbering As New clsDocumentNumbering
        Public clsDocumentContactEvaluation As New clsDocumentContactEvaluation
        ''' <summary>
        ''' All three provision characters and the gross-profit character start at None on a new
        ''' instance.
        ''' </summary>
        Public AgencyProvisionCharacter As CSStructure.enumProvisionCharacter = enumProvisionCharacter.None
        Public AgentProvisionCharacter As CSStructure.enumProvisionCharacter = enumProvisionCharacter.None
        ''' <summary>
        ''' Agent2ProvisionCharacter exists only in this class; the billing and cash settings carry
        ''' just the agency and agent characters.
        ''' </summary>
        Public Agent2ProvisionCharacter As CSStructure.enumProvisionCharacter = enumProvisionCharacter.None
        Public GrossprofitCharacter As CSStructure.enumGrossprofitCharacter = enumGrossprofitCharacter.None
        Public clsPaymentPractice As New clsPaymentPractice
        Public clsDeliveryCondition As New clsDeliveryCondition
        Public clsDispatch As New clsDispatch
        ''' <summary>
        ''' The DoubleControl, TakeOver, SaveOnlyWithLot and DocumentNumberToProcessNumber switches
        ''' all start False; only LinkInfo_SameDocument_Type starts True.
        ''' </summary>
        Public DoubleControl_ProcessNumber As Boolean = False
        Public DoubleControl_DocumentNumberCustomer As Boolean = False
        Public TakeOver_OrderInDelivery_OnlyAvailable As Boolean = False
        Public Delivery_SaveOnlyWithLot As Boolean = False
        Public Bill_SaveOnlyWithLot As Boolean = False
        Public Credit_SaveOnlyWithLot As Boolean = False
        Public DocumentNumberToProcessNumber_New As Boolean = False
        Public ProcessNumber_Link As enumProcessNumber_Link = enumProcessNumber_Link.None     'Gibt an welche Verlinkung bei Transfer von Rechnung zur Gutschrift nötig ist.
        Public AllowanceCalculationBeforeLot As Boolean = False
        ''' <summary>
        ''' LinkInfo_SameDocument_Type is the only Boolean in this class that starts True; the
        ''' billing class declares the same field without an initializer, so there it starts False.
        ''' </summary>
        Public LinkInfo_SameDocument_Type As Boolean = True
        Public Function Clone() As Object Implements ICloneable.Clone
            ' A field left out of this block stays at its initializer in the copy. Each new field
            ' therefore needs a line here as well, or the copy silently differs from the original.
            Dim P As New clsProgramWorkflowCommercialAgency
            With P
                ' Five nested objects go through Clone: numbering, contact evaluation, payment
                ' practice, delivery condition and dispatch. All five are created at declaration,
                ' so cloning a fresh instance does not throw.
                .clsDocumentNumbering = Me.clsDocumentNumbering.Clone
                .clsDocumentContactEvaluation = Me.clsDocumentContactEvaluation.Clone
                .AgencyProvisionCharacter = Me.AgencyProvisionCharacter
                .AgentProvisionCharacter = Me.AgentProvisionCharacter
                .Agent2ProvisionCharacter = Me.Agent2ProvisionCharacter
                .GrossprofitCharacter = Me.GrossprofitCharacter
                .clsPaymentPractice = Me.clsPaymentPractice.Clone
                .clsDeliveryCondition = Me.clsDeliveryCondition.Clone
                .clsDispatch = Me.clsDispatch.Clone
                .DoubleControl_ProcessNumber = Me.DoubleControl_ProcessNumber
                .DoubleControl_DocumentNumberCustomer = Me.DoubleControl_DocumentNumberCustomer
                .TakeOver_OrderInDelivery_OnlyAvailable = Me.TakeOver_OrderInDelivery_OnlyAvailable
                .Delivery_SaveOnlyWithLot = Me.Delivery_SaveOnlyWithLot
                .Bill_SaveOnlyWithLot = Me.Bill_SaveOnlyWithLot
                .Credit_SaveOnlyWithLot = Me.Credit_SaveOnlyWithLot
                .DocumentNumberToProcessNumber_New = Me.DocumentNumberToProcessNumber_New
                .ProcessNumber_Link = Me.ProcessNumber_Link
                .AllowanceCalculationBeforeLot = Me.AllowanceCalculationBeforeLot
                ' Copied even though a new instance already starts True, because the original may
                ' have been set to False; without this line such a copy would come back True.
                .LinkInfo_SameDocument_Type = Me.LinkInfo_SameDocument_Type
            End With
            Return P
        End Function
#End Region

    End Class

    ''' <summary>
    ''' Keeps one clsImage per document kind (offering, order, delivery, bill, credit) plus one for
    ''' following pages, each created at declaration.
    ''' </summary>
    Public Class clsProgramWorkflowPrintBackGroundImageDocument
        Implements ICloneable
        Public PrintBackGroundImage_Offering As New clsImage
        Public PrintBackGroundImage_Order As New clsImage
        Public PrintBackGroundImage_Delivery As New clsImage
        Public PrintBackGroundImage_Bill As New clsImage
        Public PrintBackGroundImage_Credit As New clsImage
        Public PrintBackGroundImage_FollowingPage As New clsImage

        ''' <summary>
        ''' All six image fields are overwritten, so the fresh clsImage objects that the copy's
        ''' initializers created are replaced right away.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim P As New clsProgramWorkflowPrintBackGroundImageDocument
            ' The images are assigned as they are, without Clone. If clsImage is a reference type,
            ' copy and original share the same image objects, so a change through one shows in the
            ' other.
            P.PrintBackGroundImage_Offering = Me.PrintBackGroundImage_Offering
            P.PrintBackGroundImage_Order = Me.PrintBackGroundImage_Order
            P.PrintBackGroundImage_Delivery = Me.PrintBackGroundImage_Delivery
            P.PrintBackGroundImage_Bill = Me.PrintBackGroundImage_Bill
            P.PrintBackGroundImage_Credit = Me.PrintBackGroundImage_Credit
            P.PrintBackGroundImage_FollowingPage = Me.PrintBackGroundImage_FollowingPage
            Return P
        End Function

    End Class

    ''' <summary>
    ''' Cash workflow settings: two numbering objects, provision characters, payment, delivery,
    ''' dispatch, note and customer objects, three display texts, a global-numbering switch, two
    ''' reports and a sales identifier. Every settings object is created at declaration, and the
    ''' strings start as "" rather than Nothing.
    ''' </summary>
    Public Class clsProgramWorkflowCash
        Implements ICloneable

        ''' <summary>
        ''' Sales and return numbering are separate objects, and Clone copies each through its own
        ''' Clone call.
        ''' </summary>
        Public clsNumberingCash As New clsNumbering
        Public clsNumberingCashRetoure As New clsNumbering
        Public AgencyProvisionCharacter As enumProvisionCharacter = enumProvisionCharacter.None
        Public AgentProvisionCharacter As enumProvisionCharacter = enumProvisionCharacter.None
        Public clsPaymentPractice As New clsPaymentPractice
        Public clsDeliveryCondition As New clsDeliveryCondition
        Public clsDispatch As New clsDispatch
        Public clsDocumentNote As New clsDocumentNote
        Public clsMain_Customer As New clsMain
        ''' <summary>
        ''' The three display texts start as empty strings, so code reading them on a new instance
        ''' gets "" and not Nothing.
        ''' </summary>
        Public DisplayTextRetirementRow1 As String = ""
        Public DisplayTextRetirementRow2 As String = ""
        Public DisplayTextEnd As String = ""
        Public CashNumberingGlobal As Boolean = False
        Public clsReport_DocumentCash As New clsReport
        Public clsReport_Cash As New clsReport
        ''' <summary>
        ''' SalesIdentifier starts at Trader here, while clsDefaultCustomerInput starts the same
        ''' enum at None.
        ''' </summary>
        Public SalesIdentifier As enumSalesIdentifier = enumSalesIdentifier.Trader

        ''' <summary>
        ''' Each of the sixteen fields has a line below. Nine of them are settings objects that go
        ''' through Clone, and the other seven are assigned directly.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim P As New clsProgramWorkflowCash
            With P
                .clsNumberingCash = Me.clsNumberingCash.Clone
                .clsNumberingCashRetoure = Me.clsNumberingCashRetoure.Clone
                .AgencyProvisionCharacter = Me.AgencyProvisionCharacter
                .AgentProvisionCharacter = Me.AgentProvisionCharacter
                .clsPaymentPractice = Me.clsPaymentPractice.Clone
                .clsDeliveryCondition = Me.clsDeliveryCondition.Clone
                .clsDispatch = Me.clsDispatch.Clone
                .clsDocumentNote = Me.clsDocumentNote.Clone
                .clsMain_Customer = Me.clsMain_Customer.Clone
                .DisplayTextRetirementRow1 = Me.DisplayTextRetirementRow1
                .DisplayTextRetirementRow2 = Me.DisplayTextRetirementRow2
                .DisplayTextEnd = Me.DisplayTextEnd
                .CashNumberingGlobal = Me.CashNumberingGlobal
                .clsReport_DocumentCash = Me.clsReport_DocumentCash.Clone
                .clsReport_Cash = Me.clsReport_Cash.Clone
                ' Copied last. Without this line the copy would fall back to Trader, the declared
                ' default, whatever the original holds.
                .SalesIdentifier = Me.SalesIdentifier
            End With
            Return P
        End Function

    End Class

    ''' <summary>
    ''' Per-computer cash settings: register state, numbering, scan prefix and postfix, timing
    ''' values, payment switches, and connection settings for the EC terminal, display and cash
    ''' drawer. It also holds info-field selections for article, customer, agent and user, each
    ''' group with a compact-mode switch, two compact slots and five normal slots.
    ''' </summary>
    Public Class clsWorkflowComputer_Cash
        Implements ICloneable

        Public isCashActive As Boolean = False
        Public clsNumbering_Cash As New clsNumbering
        Public clsNumbering_CashRetoure As New clsNumbering
        Public ScanPrefix As String = ""
        Public ScanPostfix As String = ""
        ''' <summary>
        ''' AnimationTime is a Long and TimeToLock a Short, and both start at 0. A Short holds at
        ''' most 32767, so converting a larger number into TimeToLock fails with an overflow instead
        ''' of storing it.
        ''' </summary>
        Public AnimationTime As Long = 0
        Public TimeToLock As Short = 0
        Public clsBonusBoilerplate As New clsBonusBoilerplate
        Public clsStock As New clsStock
        ''' <summary>
        ''' The three payment switches are independent Booleans that all start False. Nothing in
        ''' this class stops AllowEc and AllowEcExtern from being True together.
        ''' </summary>
        Public AllowCash As Boolean = False
        Public AllowEcExtern As Boolean = False
        Public AllowEc As Boolean = False
        Public EcPIN As String = ""
        ''' <summary>
        ''' Each of the three devices has a connection setting and its own clsCOM object. The clsCOM
        ''' objects exist even while the connection setting is None.
        ''' </summary>
        Public enumEcConnect As enumConnect = enumConnect.None
        Public clsEcConnectComPort As New clsCOM
        Public enumDisplayConnect As enumConnect = enumConnect.None
        Public enumDisplayType As enumDisplayType = enumDisplayType.None
        Public clsDisplayConnectComPort As New clsCOM
        Public enumCashRegisterDrawerConnect As enumConnect = enumConnect.None
        Public enumCashRegisterDrawerType As enumCashRegisterDrawerType = enumCashRegisterDrawerType.None
        Public clsCashRegisterDrawerConnectComPort As New clsCOM
        ''' <summary>
        ''' The same pattern repeats for customer, agent and user: one compact-mode switch, then two
        ''' compact fields and five normal fields, every one starting at None.
        ''' </summary>
        Public ShowArticle_CompactMode As Boolean = False
        Public Article_Compact_Field1 As enumCash_ArticleInfoField = enumCash_ArticleInfoField.None
        Public Article_Compact_Field2 As enumCash_ArticleInfoField = enumCash_ArticleInfoField.None
        Public Article_Normal_Field1 As enumCash_ArticleInfoField = enumCash_ArticleInfoField.None
        Public Article_Normal_Field2 As enumCash_ArticleInfoField = enumCash_ArticleInfoField.None
        Public Article_Normal_Field3 As enumCash_ArticleInfoField = enumCash_ArticleInfoField.None
        Public Article_Normal_Field4 As enumCash_ArticleInfoField = enumCash_ArticleInfoField.None
        Public Article_Normal_Field5 As enumCash_ArticleInfoField = enumCash_ArticleInfoField.None
        Public ShowCustomer_CompactMode As Boolean = False
        Public Customer_Compact_Field1 As enumCash_CustomerInfoField = enumCash_CustomerInfoField.None
        Public Customer_Compact_Field2 As enumCash_CustomerInfoField = enumCash_CustomerInfoField.None
        Public Customer_Normal_Field1 As enumCash_CustomerInfoField = enumCash_CustomerInfoField.None
        Public Customer_Normal_Field2 As enumCash_CustomerInfoField = enumCash_CustomerInfoField.None
        Public Customer_Normal_Field3 As enumCash_CustomerInfoField = enumCash_CustomerInfoField.None
        Public Customer_Normal_Field4 As enumCash_CustomerInfoField = enumCash_CustomerInfoField.None
        Public Customer_Normal_Field5 As enumCash_CustomerInfoField = enumCash_CustomerInfoField.None
        Public ShowAgent_CompactMode As Boolean = False
        Public Agent_Compact_Field1 As enumCash_AgentInfoField = enumCash_AgentInfoField.None
        Public Agent_Compact_Field2 As enumCash_AgentInfoField = enumCash_AgentInfoField.None
        Public Agent_Normal_Field1 As enumCash_AgentInfoField = enumCash_AgentInfoField.None
        Public Agent_Normal_Field2 As enumCash_AgentInfoField = enumCash_AgentInfoField.None
        Public Agent_Normal_Field3 As enumCash_AgentInfoField = enumCash_AgentInfoField.None
        Public Agent_Normal_Field4 As enumCash_AgentInfoField = enumCash_AgentInfoField.None
        Public Agent_Normal_Field5 As enumCash_AgentInfoField = enumCash_AgentInfoField.None
        Public ShowUser_CompactMode As Boolean = False
        Public User_Compact_Field1 As enumCash_UserInfoField = enumCash_UserInfoField.None
        Public User_Compact_Field2 As enumCash_UserInfoField = enumCash_UserInfoField.None
        Public User_Normal_Field1 As enumCash_UserInfoField = enumCash_UserInfoField.None
        Public User_Normal_Field2 As enumCash_UserInfoField = enumCash_UserInfoField.None
        Public User_Normal_Field3 As enumCash_UserInfoField = enumCash_UserInfoField.None
        Public User_Normal_Field4 As enumCash_UserInfoField = enumCash_UserInfoField.None
        Public User_Normal_Field5 As enumCash_UserInfoField = enumCash_UserInfoField.None
        Public CombineArticleInPositionInput As Boolean = False
        Public clsFASAccount As New clsFASAccount
        ''' <summary>
        ''' Decimal keeps base-ten amounts exact: 0.1 + 0.2 stored here is exactly 0.3, with no
        ''' binary rounding left over.
        ''' </summary>
        Public OpeningBalanceSum As Decimal = 0

        ''' <summary>
        ''' Every field has its own line below. A field added to the class but not here comes back
        ''' at its declared default in the copy; isCashActive, for example, would read False even
        ''' when the original is True.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim P As New clsWorkflowComputer_Cash
            With P
                .isCashActive = Me.isCashActive
                ' Eight nested objects go through Clone: both numberings, bonus boilerplate,
                ' stock, the three clsCOM objects and the FAS account. A Nothing in any of them
                ' throws NullReferenceException here.
                .clsNumbering_Cash = Me.clsNumbering_Cash.Clone
                .clsNumbering_CashRetoure = Me.clsNumbering_CashRetoure.Clone
                .ScanPrefix = Me.ScanPrefix
                .ScanPostfix = Me.ScanPostfix
                .AnimationTime = Me.AnimationTime
                .TimeToLock = Me.TimeToLock
                .clsBonusBoilerplate = Me.clsBonusBoilerplate.Clone
                .clsStock = Me.clsStock.Clone
                .AllowCash = Me.AllowCash
                .AllowEcExtern = Me.AllowEcExtern
                .AllowEc = Me.AllowEc
                .EcPIN = Me.EcPIN
                .enumEcConnect = Me.enumEcConnect
                .clsEcConnectComPort = Me.clsEcConnectComPort.Clone
                .enumDisplayConnect = Me.enumDisplayConnect
                .enumDisplayType = Me.enumDisplayType
                .clsDisplayConnectComPort = Me.clsDisplayConnectComPort.Clone
                .enumCashRegisterDrawerConnect = Me.enumCashRegisterDrawerConnect
                .enumCashRegisterDrawerType = Me.enumCashRegisterDrawerType
                .clsCashRegisterDrawerConnectComPort = Me.clsCashRegisterDrawerConnectComPort.Clone
                .ShowArticle_CompactMode = Me.ShowArticle_CompactMode
                .Article_Compact_Field1 = Me.Article_Compact_Field1
                .Article_Compact_Field2 = Me.Article_Compact_Field2
                .Article_Normal_Field1 = Me.Article_Normal_Field1
                .Article_Normal_Field2 = Me.Article_Normal_Field2
                .Article_Normal_Field3 = Me.Article_Normal_Field3
                .Article_Normal_Field4 = Me.Article_Normal_Field4
                .Article_Normal_Field5 = Me.Article_Normal_Field5
                .ShowCustomer_CompactMode = Me.ShowCustomer_CompactMode
                .Customer_Compact_Field1 = Me.Customer_Compact_Field1
                .Customer_Compact_Field2 = Me.Customer_Compact_Field2
                .Customer_Normal_Field1 = Me.Customer_Normal_Field1
                .Customer_Normal_Field2 = Me.Customer_Normal_Field2
                .Customer_Normal_Field3 = Me.Customer_Normal_Field3
                .Customer_Normal_Field4 = Me.Customer_Normal_Field4
                .Customer_Normal_Field5 = Me.Customer_Normal_Field5
                .ShowAgent_CompactMode = Me.ShowAgent_CompactMode
                .Agent_Compact_Field1 = Me.Agent_Compact_Field1
                .Agent_Compact_Field2 = Me.Agent_Compact_Field2
                .Agent_Normal_Field1 = Me.Agent_Normal_Field1
                .Agent_Normal_Field2 = Me.Agent_Normal_Field2
                .Agent_Normal_Field3 = Me.Agent_Normal_Field3
                .Agent_Normal_Field4 = Me.Agent_Normal_Field4
                .Agent_Normal_Field5 = Me.Agent_Normal_Field5
                .ShowUser_CompactMode = Me.ShowUser_CompactMode
                .User_Compact_Field1 = Me.User_Compact_Field1
                .User_Compact_Field2 = Me.User_Compact_Field2
                .User_Normal_Field1 = Me.User_Normal_Field1
                .User_Normal_Field2 = Me.User_Normal_Field2
                .User_Normal_Field3 = Me.User_Normal_Field3
                .User_Normal_Field4 = Me.User_Normal_Field4
                .User_Normal_Field5 = Me.User_Normal_Field5
                .CombineArticleInPositionInput = Me.CombineArticleInPositionInput
                .clsFASAccount = Me.clsFASAccount.Clone
                .OpeningBalanceSum = Me.OpeningBalanceSum
            End With
            Return P
        End Function

    End Class


    ''' <summary>
    ''' Three fields, a test flag and two strings, all copied by plain assignment in Clone.
    ''' </summary>
    Public Class clsEbayConstant
        Implements ICloneable
        ''' <summary>
        ''' Test is the only field in this class that does not start empty; it is True on a new
        ''' object and the copy takes over its current value.
        ''' </summary>
        Public Test As Boolean = True
        Public Token As String = ""
        Public PaypalUsername As String = ""
        ''' <summary>
        ''' All three fields are assigned, so a copy keeps Test as the original holds it, for
        ''' example False after it was switched off.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim p As New clsEbayConstant
            p.Test = Me.Test
            p.Token = Me.Token
            p.PaypalUsername = Me.PaypalUsername
            Return p
        End Function

    End Class

#End Region

#Region "Default"
#Region "Eingabedefaults"

    ''' <summary>
    ''' Default input settings: a display character, three nested objects for state, language and
    ''' main type, two automatic-text strings, a city switch, three double-control settings, each
    ''' with a case-sensitive partner, and an invoicing delivery choice.
    ''' </summary>
    Public Class clsDefaultInput
        Implements ICloneable
        Public AddressCharacter As enumAdditionalInfoDisplay = enumAdditionalInfoDisplay.None
        Public clsState As New clsState
        Public clsLanguage As New clsLanguage
        Public clsMainType As New clsMainType
        Public AddressAutomatic As String = ""
        Public MatchCodeAutomatic As String = ""
        ''' <summary>
        ''' setDefaultCityFromStandardAddress starts True, while every other Boolean in this class
        ''' starts False.
        ''' </summary>
        Public setDefaultCityFromStandardAddress As Boolean = True
        ''' <summary>
        ''' DoubleControl_Combi is a String, while DoubleControl_Number and
        ''' DoubleControl_DatevNumber are Booleans; each of the three has its own _CaseSensitive
        ''' Boolean.
        ''' </summary>
        Public DoubleControl_Combi As String = ""
        Public DoubleControl_Combi_CaseSensitive As Boolean = False
        Public DoubleControl_Number As Boolean = False
        Public DoubleControl_Number_CaseSensitive As Boolean = False
        Public DoubleControl_DatevNumber As Boolean = False
        Public DoubleControl_DatevNumber_CaseSensitive As Boolean = False
        Public InvoicingDelivery As enumDocumentDelivery = enumDocumentDelivery.None

        ''' <summary>
        ''' All fourteen fields get a line. The three nested objects go through Clone, and the rest
        ''' are assigned directly.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim DI As New clsDefaultInput
            With DI
                .AddressCharacter = Me.AddressCharacter
                .clsState = Me.clsState.Clone
                .clsLanguage = Me.clsLanguage.Clone
                .clsMainType = Me.clsMainType.Clone
                .AddressAutomatic = Me.AddressAutomatic
                ' The assignments here follow a different order than the declarations. They are
                ' independent of each other, so the order has no effect.
                .setDefaultCityFromStandardAddress = Me.setDefaultCityFromStandardAddress
                .MatchCodeAutomatic = Me.MatchCodeAutomatic
                .DoubleControl_Combi = Me.DoubleControl_Combi
                .DoubleControl_Combi_CaseSensitive = Me.DoubleControl_Combi_CaseSensitive
                .DoubleControl_Number = Me.DoubleControl_Number
                .DoubleControl_Number_CaseSensitive = Me.DoubleControl_Number_CaseSensitive
                .DoubleControl_DatevNumber = Me.DoubleControl_DatevNumber
                .DoubleControl_DatevNumber_CaseSensitive = Me.DoubleControl_DatevNumber_CaseSensitive
                .InvoicingDelivery = Me.InvoicingDelivery
            End With
            Return DI
        End Function

    End Class
    ''' <summary>
    ''' Billing defaults: payment practice, delivery condition, dispatch and currency objects, plus
    ''' four Boolean switches that all start False.
    ''' </summary>
    Public Class clsDefaultBillingInput
        Implements ICloneable
        Public clsPaymentPractice As New clsPaymentPractice
        Public clsDeliveryCondition As New clsDeliveryCondition
        Public clsDispatch As New clsDispatch
        Public SalesTaxCalculate As Boolean = False
        Public DunningLetter As Boolean = False
        Public clsCurrency As New clsCurrency
        Public DoubleControl_ProcessNumber As Boolean = False
        ''' <summary>
        ''' Named DoubleControl_CustomerDocumentNumber here, while both billing workflow classes
        ''' call the matching field DoubleControl_DocumentNumberCustomer, so the two cannot be
        ''' matched by name.
        ''' </summary>
        Public DoubleControl_CustomerDocumentNumber As Boolean = False

        ''' <summary>
        ''' Four nested objects go through Clone and four Booleans are assigned. A Nothing in any of
        ''' the nested fields throws NullReferenceException.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim DBI As New clsDefaultBillingInput
            With DBI
                .clsPaymentPractice = Me.clsPaymentPractice.Clone
                .clsDeliveryCondition = Me.clsDeliveryCondition.Clone
                .clsDispatch = Me.clsDispatch.Clone
                .SalesTaxCalculate = Me.SalesTaxCalculate
                .DunningLetter = Me.DunningLetter
                .clsCurrency = Me.clsCurrency.Clone
                .DoubleControl_ProcessNumber = Me.DoubleControl_ProcessNumber
                .DoubleControl_CustomerDocumentNumber = Me.DoubleControl_CustomerDocumentNumber
            End With
            Return DBI
        End Function

    End Class
    ''' <summary>
    ''' Holds a single sales identifier that starts at None, so Clone amounts to copying one value
    ''' into a fresh instance.
    ''' </summary>
    Public Class clsDefaultCustomerInput
        Implements ICloneable
        Public SalesIdentifier As enumSalesIdentifier = enumSalesIdentifier.None

        Public Function Clone() As Object Implements ICloneable.Clone
            Dim DCI As New clsDefaultCustomerInput
            With DCI
                .SalesIdentifier = Me.SalesIdentifier
            End With
            Return DCI
        End Function

    End Class

    ''' <summary>
    ''' Holds one URL string that starts empty; Clone puts it into a new instance.
    ''' </summary>
    Public Class clsDefaultInternetShopInput
        Implements ICloneable
        Public URLFacebook As String = ""

        Public Function Clone() As Object Implements ICloneable.Clone
            Dim DCI As New clsDefaultInternetShopInput
            With DCI
                .URLFacebook = Me.URLFacebook
            End With
            Return DCI
        End Function

    End Class

#End Region

#End Region

    <Serializable> Partial Public Class clsSMTPMailAdjustmentAdvMultiTargetes
        Inherits clsSMTPMailAdjustment

#Region "Optionen"
        ''' <summary>
        ''' XML serialization needs a public parameterless constructor; this one provides it and
        ''' runs the base constructor for the inherited mail settings.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        ''' <summary>
        ''' The value is derived from the other settings, so it is left out of XML and SOAP
        ''' serialization and never stored.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnore, System.Xml.Serialization.SoapIgnore>
        Public ReadOnly Property IsSettingOkay As Boolean
            Get
                ' Starts False, so a failed check and the Catch path end with the same result.
                Dim b As Boolean = False
                ' The Try turns any exception from reading these members, or from Targets.Any,
                ' into a False result instead of letting it reach the caller.
                Try
                    ' AndAlso stops at the first False, so Targets.Any is only reached once
                    ' Targets IsNot Nothing has held; with a plain And a missing list would throw
                    ' instead of giving False.
                    b = AccountActive AndAlso
                        Targets IsNot Nothing AndAlso Targets.Any AndAlso
                        Not String.IsNullOrWhiteSpace(SmtpMailAddress) AndAlso
                        Not String.IsNullOrWhiteSpace(Server) AndAlso
                        Not String.IsNullOrWhiteSpace(UserName) AndAlso
                        Not String.IsNullOrWhiteSpace(UserPassword)
                Catch ex As Exception
#Region "Fehler: "
                    ' Breaks only while a debugger is attached; without one the exception is
                    ' swallowed and the property returns False.
                    If Debugger.IsAttached Then Debugger.Break()
                    ' b is already False at this point, because the exception stops the expression
                    ' before its value is stored in b.
                    b = False
#End Region
                End Try
                ' Example: with AccountActive True, one target, and SmtpMailAddress, Server and
                ' UserName filled but UserPassword "   ", the last check fails and the result is
                ' False. An empty Targets list already fails at Targets.Any, before any string is
                ' looked at.
                Return b
            End Get
        End Property
#End Region

    End Class

End Class
