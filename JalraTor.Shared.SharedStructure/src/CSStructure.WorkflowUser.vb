' Holds one user's saved working preferences: account flags, window placement, confirmation
' switches, last-used folders, search groups and filters, list heights, favorites and nested
' settings objects, plus the Clone for that user's Kanban settings. Both Clone methods build a
' fresh instance and copy field by field. Plain values and strings are copied by assignment, and
' nested settings objects go through their own Clone, so an edited copy does not hand its nested
' object references back to the original. The user object also supplies the storage table and key
' column names that its settings row is read from and written to.
Imports System.Drawing
Imports JalraTor.Shared.SharedStructure.CSStructure
Imports JalraTor.Shared.SharedStructure.GoToClasses
Imports Microsoft.VisualBasic.ApplicationServices
Imports System.Math

Partial Public Class CSStructure


    Partial Public Class clsWorkflowUserKanban
        Implements ICloneable
        Implements KanBan.iKanban_Setting
        Implements iTableSettings

        ''' <summary>
        ''' Builds a new Kanban settings object and copies each setting listed here onto it. Colors,
        ''' sizes, ids and the refresh interval are copied directly. The save info, background image
        ''' and board are copied through their own Clone, so the copy does not reuse the original's
        ''' references for them.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone

            Dim NewClass As New clsWorkflowUserKanban
            NewClass.IdKey = Me.IdKey
            ' The null-conditional call leaves the copy's save info as Nothing when the source has
            ' none, instead of throwing.
            NewClass.clsSaveInfo = Me.clsSaveInfo?.Clone
            NewClass.cnstIconHeight = Me.cnstIconHeight
            NewClass.cnstIconWidth = Me.cnstIconWidth
            ' Unlike the save info, the background image and the board (below) are cloned without
            ' a null check, so both must be set before Clone is called.
            NewClass.clsBackgroundImage = Me.clsBackgroundImage.Clone
            NewClass.KanBan_Background_Color1 = Me.KanBan_Background_Color1
            NewClass.KanBan_Background_Color2 = Me.KanBan_Background_Color2
            NewClass.Step_Background = Me.Step_Background
            NewClass.Step_Border_Color = Me.Step_Border_Color
            NewClass.UserIdKey = Me.UserIdKey
            NewClass.Refresh_Interval = Me.Refresh_Interval
            NewClass.clsKanBanBoard = Me.clsKanBanBoard.Clone
            NewClass.Kanban_DefaultIdKey = Me.Kanban_DefaultIdKey
            NewClass.WorkSteps_Background = Me.WorkSteps_Background
            NewClass.WorkSteps_Border_Color = Me.WorkSteps_Border_Color
            Return NewClass
        End Function
    End Class

    ''' <summary>
    ''' The full set of per-user settings kept for one workflow user, including nested objects for
    ''' billing, commercial agency, calendar, time tracking, Kanban and dashboard. Most object
    ''' fields are created by their initializers, so a new instance can be cloned or filled in
    ''' without separate setup.
    ''' </summary>
    Public Class clsWorkflowUser
        Implements ICloneable

        ''' <summary>
        ''' Starts at -1 and keeps that value until a real key is assigned, so a default instance
        ''' can be told apart from one carrying a stored key.
        ''' </summary>
        Public IdKey As Int64 = -1
        ''' <summary>
        ''' Initialized here rather than left Nothing because Clone calls Clone on it without a null
        ''' check; the same holds for every field below that is created with New and cloned
        ''' unguarded.
        ''' </summary>
        Public clsMain_User As clsMain = New clsMain
        Public SoftwareUser As Boolean = False
        Public SoftwareAdmin As Boolean = False
        Public SoftwareAgreementAdmin As Boolean = False
        Public isAgent As Boolean = False
        Public AgentAccessAllData As Boolean = False
        Public ActiveUser As Boolean = False
        Public WindowState As Int32 = 0
        ''' <summary>
        ''' Point and Size are System.Drawing structures, so plain assignment in Clone already gives
        ''' the copy its own values.
        ''' </summary>
        Public WindowLocation As Point
        Public WindowSize As Size
        Public MessageBoxProgramEnd As Boolean = False
        Public MessageBoxDelete As Boolean = False
        Public MessageBoxCancel As Boolean = False
        Public MessageBoxPriceEdit As Boolean = False
        Public AskRate As Boolean = False
        ''' <summary>
        ''' These two address-request switches default to True, unlike the other confirmation flags,
        ''' so a new user gets both requests switched on until they are turned off.
        ''' </summary>
        Public Request_AddressChange As Boolean = True
        Public Request_AddressNewByChange As Boolean = True
        Public Event_ReminderShowComplete As Boolean = False
        Public AdditionalSelectionReportArticle As Boolean = False
        Public AdditionalSelectionReportMain As Boolean = False
        Public AdditionalSelectionReportAddress As Boolean = False
        Public AdditionalSelectionReportContactPerson As Boolean = False
        Public AdditionalSelectionTextProcessingAddress As Boolean = False
        Public AdditionalSelectionTextProcessingContactPerson As Boolean = False
        Public AdditionalSelectionNewsletterAddress As Boolean = False
        Public AdditionalSelectionNewsletterContactPerson As Boolean = False
        Public TestMailAddress As String = ""
        Public AdditionalSelection_Marking_Main As Boolean
        Public AdditionalSelection_Marking_Article As Boolean
        Public clsEventTemplate As New clsEventTemplate
        Public clsEventLinking As New clsEventLinking
        Public clsMain_Agent As clsMain = New clsMain
        Public AcdUser As Boolean = False
        Public AcdAdmin As Boolean = False
        ''' <summary>
        ''' Has no initializer and is assigned directly in Clone, without calling Clone on it.
        ''' </summary>
        Public structAcdGroup As structAcdGroup
        Public clsVoIPAccount As New clsVoIPAccount
        Public PhonePopupType As enumPhonePopupType
        Public ExpandDocumentHistory_CommercialAgency As Boolean = False
        Public ExpandDocumentHistory_Billing As Boolean = False
        Public ExpandDocumentHistory_LinkForward As Boolean = False
        Public ExpandDocumentHistory_LinkBackward As Boolean = False
        Public StatisticStandardLicence As String = ""
        Public StatisticStandardMainCustomer As String = ""
        Public StatisticStandardMainDistributor As String = ""
        Public StatisticStandardMainAgent As String = ""
        Public StatisticStandardMainAssociation As String = ""
        Public StatisticStandardMainObject As String = ""
        Public StatisticStandardArticle As String = ""
        Public LastFolder As String = ""
        Public LastDocumentFolder As String = ""
        Public LastImageFolder As String = ""
        Public LastSoundfileFolder As String = ""
        Public LastArticlePaperFolder As String = ""
        Public LastMainPaperFolder As String = ""
        Public LastImportFolder As String = ""
        Public LastExportFolder As String = ""
        Public SearchGroup_Main_Address As SearchGroup_Enum = SearchGroup_Enum.Main_Standard
        Public SearchGroup_Main_Customer As SearchGroup_Enum = SearchGroup_Enum.Main_Standard
        Public SearchGroup_Main_Distributor As SearchGroup_Enum = SearchGroup_Enum.Main_Standard
        Public SearchGroup_Main_Agent As SearchGroup_Enum = SearchGroup_Enum.Main_Standard
        Public SearchGroup_Main_Association As SearchGroup_Enum = SearchGroup_Enum.Main_Standard
        Public SearchGroup_Main_User As SearchGroup_Enum = SearchGroup_Enum.Main_Standard
        Public SearchGroup_Main_Producer As SearchGroup_Enum = SearchGroup_Enum.Main_Standard
        Public SearchGroup_Main_Object As SearchGroup_Enum = SearchGroup_Enum.Main_Standard
        Public SearchGroup_Article As SearchGroup_Enum = SearchGroup_Enum.Main_Standard
        Public clsWorkflowUserCommercialAgency As New clsWorkflowUserCommercialAgency
        Public clsWorkflowUserBilling As New clsWorkflowUserBilling
        ''' <summary>
        ''' An array with no initializer, so it is Nothing until assigned. Clone checks for that
        ''' case before copying.
        ''' </summary>
        Public clsWorkflowUserStatistic_Show() As clsWorkflowUserStatistic_Show
        Public clsWorkflowUserDefaultDisplay_Customer As New clsWorkflowUserDefaultDisplay
        Public clsWorkflowUserDefaultDisplay_Distributor As New clsWorkflowUserDefaultDisplay
        Public clsWorkflowUserDefaultDisplay_Agent As New clsWorkflowUserDefaultDisplay
        Public clsWorkflowUserDefaultDisplay_Association As New clsWorkflowUserDefaultDisplay
        Public clsWorkflowUserDefaultDisplay_Producer As New clsWorkflowUserDefaultDisplay
        Public clsWorkflowUserDefaultDisplay_Object As New clsWorkflowUserDefaultDisplay
        Public clsWorkflowUserDefaultDisplay_User As New clsWorkflowUserDefaultDisplay
        Public clsWorkflowUserDefaultDisplay_Article As New clsWorkflowUserDefaultDisplay
        Public clsDocumentSearchFilter As New clsSearchFilter
        Public clsAccountStatementSearchFilter As New clsSearchFilter
        Public clsOrderOutputBillingSearchFilter As New clsSearchFilter
        Public clsOrderOutputCommercialAgencySearchFilter As New clsSearchFilter
        Public clsEventSearchFilter As New clsSearchFilter
        Public ArticleStockShow_All As Boolean = True
        Public CustomerSubDistributorFilter_OnlyActive_All As Boolean = False
        Public clsReminderSearchFilter As New clsSearchFilter
        ''' <summary>
        ''' Read only through the two properties below, which look for the markers "1;" and "2;"
        ''' inside this text. The empty default therefore reports both flags as False.
        ''' </summary>
        Public ReminderFilter As String = ""
        ''' <summary>
        ''' True when the filter text contains "1;" anywhere. For example, "1;2;" gives True here
        ''' and True for the open flag. The test is a substring match, so any text with "1;" inside
        ''' it also gives True.
        ''' </summary>
        ReadOnly Property ReminderFilter_Complete As Boolean
            Get
                Return ReminderFilter.Contains("1;")
            End Get
        End Property
        ''' <summary>
        ''' True when the filter text contains "2;" anywhere. For example, "1;" alone gives False
        ''' here while the complete flag is True. This check is independent of the complete flag, so
        ''' both can be True together.
        ''' </summary>
        ReadOnly Property ReminderFilter_Open As Boolean
            Get
                Return ReminderFilter.Contains("2;")
            End Get
        End Property
        Public clsHistorySearchFilter As New clsSearchFilter
        Public UserWorkflowDashboard As New clsWorkflowUserDashboard
        Public ModelSelection_GroundDocumentCharacter As String = ""
        Public ModelSelection_DocumentType As String = ""
        Public clsSalesVolumeSelection_ArticleList As New clsSalesVolumeSelection
        Public clsSalesVolumeSelection_CustomerList As New clsSalesVolumeSelection
        Public clsSalesDiffVolumeSelection_CustomerDiffListMaterialGroups As New clsSalesDiffVolumeSelection
        Public clsSalesDiffVolumeSelection_CustomerDiffListDistributor As New clsSalesDiffVolumeSelection
        Public clsSalesDiffVolumeSelection_CustomerDiffListAgent As New clsSalesDiffVolumeSelection
        Public UserWorkflowCalendar As New clsWorkflowUserCalendar
        Public UserWorkflowTimeTracking As New clsWorkflowUserTimeTracking
        Public UserWorkflowKanBan As New clsWorkflowUserKanban
        Public Individual1 As String = ""
        Public Individual2 As String = ""
        Public Individual3 As String = ""
        Public Individual4 As String = ""
        Public Individual5 As String = ""
        Public Individual6 As String = ""
        Public Individual7 As String = ""
        Public Individual8 As String = ""
        Public Individual9 As String = ""
        Public Individual10 As String = ""
        Public IndividualFiBuPath As String = ""
        Public ArticleListInCustomerHeight As Decimal = 0
        Public ArticleCommissionListInCustomerHeight As Decimal = 0
        Public ArticleDocumentPositionListInCustomerHeight As Decimal = 0
        Public CustomerListInArticleHeight As Decimal = 0
        Public CustomerListInAssociationHeight As Decimal = 0
        Public CustomerListInObjectHeight As Decimal = 0
        Public CustomerEventListInObjectHeight As Decimal = 0
        Public CustomerAgreementListInObjectHeight As Decimal = 0
        Public CustomerListInAgentHeight As Decimal = 0
        Public CustomerListInDistributorHeight As Decimal = 0
        Public CustomerListInLicenceHeight As Decimal = 0
        Public CustomerDiffListInAssociationHeight As Decimal = 0
        Public CustomerDiffListInDistributorHeight As Decimal = 0
        Public CustomerDiffListInAgentHeight As Decimal = 0
        Public AgentDiffListInAssociationHeight As Decimal = 0
        Public AgentDiffListInDistributorHeight As Decimal = 0


        ''' <summary>
        ''' Three favorite numbers that default to 0, copied by value in Clone.
        ''' </summary>
        Public Favorite01 As Int64 = 0
        Public Favorite02 As Int64 = 0
        Public Favorite03 As Int64 = 0
        ''' <summary>
        ''' Auto-properties that start as Nothing.
        ''' </summary>
        Public Property FavoriteAction01 As clsGoToMenu = Nothing
        Public Property FavoriteAction02 As clsGoToMenu = Nothing
        Public Property FavoriteAction03 As clsGoToMenu = Nothing

        Public AutoWordWrap As Boolean = False

        Public EbayTransfer_ArticleDescription2 As Boolean = False
        Public EbayTransfer_ArticleEAN As Boolean = False
        Public SEPA_Summarized As Boolean = False
        Public CustomerSubObjectMemo As enumMemoCharacter = enumMemoCharacter.None
        Public CustomerSubAssociationMemo As enumMemoCharacter = enumMemoCharacter.None
        Public AgreementFilter As String = ""
        Public ShowNoneSetSubArticle As Boolean = False

        Public clsWorkflowUserBehavior As New clsWorkflowUserBehavior
        ''' <summary>
        ''' No initializer, so it is Nothing for a new user. Clone uses a null-conditional call for
        ''' it for that reason.
        ''' </summary>
        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Declared without an As clause, so the property is typed Object. It always returns the
        ''' same fixed table name, which holds the user's settings row.
        ''' </summary>
        Public ReadOnly Property dbTableName
            Get
                Return "C_HauptUserKonstantenAllgemein"
            End Get
        End Property

        ''' <summary>
        ''' Fixed name of the key column in that table. The property is also typed Object because it
        ''' has no As clause.
        ''' </summary>
        Public ReadOnly Property dbPrimaryFieldName
            Get
                Return "HptUserKon_IdKey"
            End Get
        End Property


        ''' <summary>
        ''' Builds a new user and copies the settings one at a time. Value-type, Boolean, enum and
        ''' String fields are assigned directly; strings are immutable, so sharing them is harmless.
        ''' Every nested settings object is copied through its own Clone rather than by sharing the
        ''' reference. When a field is added to the class, it must also be added here, or the copy
        ''' keeps the field's default instead of the source value.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim NewClass As New clsWorkflowUser
            NewClass.IdKey = Me.IdKey
            ' Calls Clone on the object returned by the source, so this line relies on
            ' clsMain_User not having been set to Nothing.
            NewClass.clsMain_User = Me.clsMain_User.Clone
            NewClass.SoftwareUser = Me.SoftwareUser
            NewClass.SoftwareAdmin = Me.SoftwareAdmin
            NewClass.SoftwareAgreementAdmin = Me.SoftwareAgreementAdmin
            NewClass.isAgent = Me.isAgent
            NewClass.AgentAccessAllData = Me.AgentAccessAllData
            NewClass.ActiveUser = Me.ActiveUser
            NewClass.WindowState = Me.WindowState
            ' A struct copy, so moving or resizing the clone's window settings leaves the source
            ' unchanged.
            NewClass.WindowLocation = Me.WindowLocation
            NewClass.WindowSize = Me.WindowSize
            NewClass.MessageBoxProgramEnd = Me.MessageBoxProgramEnd
            NewClass.MessageBoxDelete = Me.MessageBoxDelete
            NewClass.MessageBoxCancel = Me.MessageBoxCancel
            NewClass.MessageBoxPriceEdit = Me.MessageBoxPriceEdit
            NewClass.AskRate = Me.AskRate
            NewClass.Request_AddressChange = Me.Request_AddressChange
            NewClass.Request_AddressNewByChange = Me.Request_AddressNewByChange
            NewClass.Event_ReminderShowComplete = Me.Event_ReminderShowComplete
            NewClass.AdditionalSelectionReportArticle = Me.AdditionalSelectionReportArticle
            NewClass.AdditionalSelectionReportMain = Me.AdditionalSelectionReportMain
            NewClass.AdditionalSelectionReportAddress = Me.AdditionalSelectionReportAddress
            NewClass.AdditionalSelectionReportContactPerson = Me.AdditionalSelectionReportContactPerson
            NewClass.AdditionalSelectionTextProcessingAddress = Me.AdditionalSelectionTextProcessingAddress
            NewClass.AdditionalSelectionTextProcessingContactPerson = Me.AdditionalSelectionTextProcessingContactPerson
            NewClass.AdditionalSelectionNewsletterAddress = Me.AdditionalSelectionNewsletterAddress
            NewClass.AdditionalSelectionNewsletterContactPerson = Me.AdditionalSelectionNewsletterContactPerson
            NewClass.TestMailAddress = Me.TestMailAddress
            NewClass.AdditionalSelection_Marking_Main = Me.AdditionalSelection_Marking_Main
            NewClass.AdditionalSelection_Marking_Article = Me.AdditionalSelection_Marking_Article
            ' The event template and linking objects are cloned without null checks and rely on
            ' their initializers having created them.
            NewClass.clsEventTemplate = Me.clsEventTemplate.Clone
            NewClass.clsEventLinking = Me.clsEventLinking.Clone
            NewClass.clsMain_Agent = Me.clsMain_Agent.Clone
            NewClass.AcdUser = Me.AcdUser
            NewClass.AcdAdmin = Me.AcdAdmin
            ' Plain assignment with no Clone call: the copy receives whatever the assignment
            ' semantics of this type give.
            NewClass.structAcdGroup = Me.structAcdGroup
            NewClass.clsVoIPAccount = Me.clsVoIPAccount.Clone
            NewClass.PhonePopupType = Me.PhonePopupType
            NewClass.ExpandDocumentHistory_CommercialAgency = Me.ExpandDocumentHistory_CommercialAgency
            NewClass.ExpandDocumentHistory_Billing = Me.ExpandDocumentHistory_Billing
            NewClass.ExpandDocumentHistory_LinkForward = Me.ExpandDocumentHistory_LinkForward
            NewClass.ExpandDocumentHistory_LinkBackward = Me.ExpandDocumentHistory_LinkBackward
            NewClass.StatisticStandardLicence = Me.StatisticStandardLicence
            NewClass.StatisticStandardMainCustomer = Me.StatisticStandardMainCustomer
            NewClass.StatisticStandardMainDistributor = Me.StatisticStandardMainDistributor
            NewClass.StatisticStandardMainAgent = Me.StatisticStandardMainAgent
            NewClass.StatisticStandardMainAssociation = Me.StatisticStandardMainAssociation
            NewClass.StatisticStandardMainObject = Me.StatisticStandardMainObject
            NewClass.StatisticStandardArticle = Me.StatisticStandardArticle
            NewClass.LastFolder = Me.LastFolder
            NewClass.LastDocumentFolder = Me.LastDocumentFolder
            NewClass.LastImageFolder = Me.LastImageFolder
            NewClass.LastSoundfileFolder = Me.LastSoundfileFolder
            NewClass.LastArticlePaperFolder = Me.LastArticlePaperFolder
            NewClass.LastMainPaperFolder = Me.LastMainPaperFolder
            NewClass.LastImportFolder = Me.LastImportFolder
            NewClass.LastExportFolder = Me.LastExportFolder
            NewClass.SearchGroup_Main_Address = Me.SearchGroup_Main_Address
            NewClass.SearchGroup_Main_Customer = Me.SearchGroup_Main_Customer
            NewClass.SearchGroup_Main_Distributor = Me.SearchGroup_Main_Distributor
            NewClass.SearchGroup_Main_Agent = Me.SearchGroup_Main_Agent
            NewClass.SearchGroup_Main_Association = Me.SearchGroup_Main_Association
            NewClass.SearchGroup_Main_User = Me.SearchGroup_Main_User
            NewClass.SearchGroup_Main_Producer = Me.SearchGroup_Main_Producer
            NewClass.SearchGroup_Main_Object = Me.SearchGroup_Main_Object
            NewClass.SearchGroup_Article = Me.SearchGroup_Article
            NewClass.clsWorkflowUserCommercialAgency = Me.clsWorkflowUserCommercialAgency.Clone
            NewClass.clsWorkflowUserBilling = Me.clsWorkflowUserBilling.Clone
            ' When the source array is Nothing, the copy also gets Nothing. Otherwise the elements
            ' go through CloneList and are turned back into an array with ToArray, so the copy
            ' gets a new array rather than the source array's reference.
            NewClass.clsWorkflowUserStatistic_Show = If(Me.clsWorkflowUserStatistic_Show IsNot Nothing, CloneList(Me.clsWorkflowUserStatistic_Show).ToArray, Nothing)
            NewClass.clsWorkflowUserDefaultDisplay_Customer = Me.clsWorkflowUserDefaultDisplay_Customer.Clone
            NewClass.clsWorkflowUserDefaultDisplay_Distributor = Me.clsWorkflowUserDefaultDisplay_Distributor.Clone
            NewClass.clsWorkflowUserDefaultDisplay_Agent = Me.clsWorkflowUserDefaultDisplay_Agent.Clone
            NewClass.clsWorkflowUserDefaultDisplay_Association = Me.clsWorkflowUserDefaultDisplay_Association.Clone
            NewClass.clsWorkflowUserDefaultDisplay_Producer = Me.clsWorkflowUserDefaultDisplay_Producer.Clone
            NewClass.clsWorkflowUserDefaultDisplay_Object = Me.clsWorkflowUserDefaultDisplay_Object.Clone
            NewClass.clsWorkflowUserDefaultDisplay_User = Me.clsWorkflowUserDefaultDisplay_User.Clone
            NewClass.clsWorkflowUserDefaultDisplay_Article = Me.clsWorkflowUserDefaultDisplay_Article.Clone
            ' Each search filter is cloned separately, so changing a filter on the copy does not
            ' reach the source's filter objects.
            NewClass.clsDocumentSearchFilter = Me.clsDocumentSearchFilter.Clone
            NewClass.clsAccountStatementSearchFilter = Me.clsAccountStatementSearchFilter.Clone
            NewClass.clsOrderOutputBillingSearchFilter = Me.clsOrderOutputBillingSearchFilter.Clone
            NewClass.clsOrderOutputCommercialAgencySearchFilter = Me.clsOrderOutputCommercialAgencySearchFilter.Clone
            NewClass.clsEventSearchFilter = Me.clsEventSearchFilter.Clone
            NewClass.ArticleStockShow_All = Me.ArticleStockShow_All
            NewClass.CustomerSubDistributorFilter_OnlyActive_All = Me.CustomerSubDistributorFilter_OnlyActive_All
            NewClass.clsReminderSearchFilter = Me.clsReminderSearchFilter.Clone
            ' Copied as a string, so the two reminder flags on the copy read the same values as on
            ' the source.
            NewClass.ReminderFilter = Me.ReminderFilter
            NewClass.clsHistorySearchFilter = Me.clsHistorySearchFilter.Clone
            ' The dashboard, calendar, time tracking and Kanban settings are each cloned in turn.
            ' The Kanban Clone in turn clones its own background image and board.
            NewClass.UserWorkflowDashboard = Me.UserWorkflowDashboard.Clone
            NewClass.ModelSelection_GroundDocumentCharacter = Me.ModelSelection_GroundDocumentCharacter
            NewClass.ModelSelection_DocumentType = Me.ModelSelection_DocumentType
            ' The five sales-volume selection objects are cloned in the same way, each one
            ' independently.
            NewClass.clsSalesVolumeSelection_ArticleList = Me.clsSalesVolumeSelection_ArticleList.Clone
            NewClass.clsSalesVolumeSelection_CustomerList = Me.clsSalesVolumeSelection_CustomerList.Clone
            NewClass.clsSalesDiffVolumeSelection_CustomerDiffListMaterialGroups = Me.clsSalesDiffVolumeSelection_CustomerDiffListMaterialGroups.Clone
            NewClass.clsSalesDiffVolumeSelection_CustomerDiffListDistributor = Me.clsSalesDiffVolumeSelection_CustomerDiffListDistributor.Clone
            NewClass.clsSalesDiffVolumeSelection_CustomerDiffListAgent = Me.clsSalesDiffVolumeSelection_CustomerDiffListAgent.Clone
            NewClass.UserWorkflowCalendar = Me.UserWorkflowCalendar.Clone
            NewClass.UserWorkflowTimeTracking = Me.UserWorkflowTimeTracking.Clone
            ' Goes through the Kanban Clone defined at the top of this file, so the Kanban copy
            ' needs its background image and board to be set.
            NewClass.UserWorkflowKanBan = Me.UserWorkflowKanBan.Clone
            NewClass.Individual1 = Me.Individual1
            NewClass.Individual2 = Me.Individual2
            NewClass.Individual3 = Me.Individual3
            NewClass.Individual4 = Me.Individual4
            NewClass.Individual5 = Me.Individual5
            NewClass.Individual6 = Me.Individual6
            NewClass.Individual7 = Me.Individual7
            NewClass.Individual8 = Me.Individual8
            NewClass.Individual9 = Me.Individual9
            NewClass.Individual10 = Me.Individual10
            NewClass.IndividualFiBuPath = Me.IndividualFiBuPath
            ' All the list heights are Decimal values copied directly; their default of 0 is
            ' carried over unchanged.
            NewClass.ArticleListInCustomerHeight = Me.ArticleListInCustomerHeight
            NewClass.ArticleCommissionListInCustomerHeight = Me.ArticleCommissionListInCustomerHeight
            NewClass.ArticleDocumentPositionListInCustomerHeight = Me.ArticleDocumentPositionListInCustomerHeight
            NewClass.CustomerListInArticleHeight = Me.CustomerListInArticleHeight
            NewClass.CustomerListInAssociationHeight = Me.CustomerListInAssociationHeight
            NewClass.CustomerListInObjectHeight = Me.CustomerListInObjectHeight
            NewClass.CustomerEventListInObjectHeight = Me.CustomerEventListInObjectHeight
            NewClass.CustomerAgreementListInObjectHeight = Me.CustomerAgreementListInObjectHeight
            NewClass.CustomerListInAgentHeight = Me.CustomerListInAgentHeight
            NewClass.CustomerListInDistributorHeight = Me.CustomerListInDistributorHeight
            NewClass.CustomerListInLicenceHeight = Me.CustomerListInLicenceHeight
            NewClass.CustomerDiffListInAssociationHeight = Me.CustomerDiffListInAssociationHeight
            NewClass.CustomerDiffListInDistributorHeight = Me.CustomerDiffListInDistributorHeight
            NewClass.CustomerDiffListInAgentHeight = Me.CustomerDiffListInAgentHeight
            NewClass.AgentDiffListInAssociationHeight = Me.AgentDiffListInAssociationHeight
            NewClass.AgentDiffListInDistributorHeight = Me.AgentDiffListInDistributorHeight
            NewClass.Favorite01 = Me.Favorite01
            NewClass.Favorite02 = Me.Favorite02
            NewClass.Favorite03 = Me.Favorite03
            ' Word wrap, transfer and payment switches and the memo enums are plain values copied
            ' by assignment.
            NewClass.AutoWordWrap = Me.AutoWordWrap
            NewClass.EbayTransfer_ArticleDescription2 = Me.EbayTransfer_ArticleDescription2
            NewClass.EbayTransfer_ArticleEAN = Me.EbayTransfer_ArticleEAN
            NewClass.SEPA_Summarized = Me.SEPA_Summarized
            NewClass.CustomerSubObjectMemo = Me.CustomerSubObjectMemo
            NewClass.CustomerSubAssociationMemo = Me.CustomerSubAssociationMemo
            NewClass.ShowNoneSetSubArticle = Me.ShowNoneSetSubArticle
            ' The behavior settings object is created by its initializer, so it can be cloned here
            ' without a guard.
            NewClass.clsWorkflowUserBehavior = Me.clsWorkflowUserBehavior.Clone
            ' String.Clone returns the same string instance as Object, which is then converted
            ' back to String on assignment. The copy ends up with the same text. The call needs
            ' AgreementFilter to be non-Nothing, and its initializer supplies an empty string.
            NewClass.AgreementFilter = Me.AgreementFilter.Clone
            ' Uses the null-conditional call because save info has no initializer. A new or
            ' unsaved user therefore yields a copy with save info still Nothing.
            NewClass.clsSaveInfo = Me.clsSaveInfo?.Clone

            ' Returned as Object to match ICloneable, so callers cast it back to clsWorkflowUser
            ' to use its fields.
            Return NewClass
        End Function
    End Class

End Class
