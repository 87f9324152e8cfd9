' Holds the settings objects for report selections (dunning, main agreement, mail and event
' reports) and for search filters (address, communication, contact person, customer and its
' sub-relations, article and object), as nested classes of the shared CSStructure partial class.
' Every container keeps its state in public fields with initial values, and object members are
' created with New so a fresh instance never starts with Nothing in them. All but the object
' filter implement ICloneable: they construct a new instance and copy field by field, taking each
' nested object from that object's own Clone rather than reusing the original reference. Several
' filters also expose read-only properties that pass a fixed column expression and a
' clsSQLSelectDefinition to getSQLSearchBoxSelectString on every read. Option Strict Off is what
' lets each nested Clone, which returns Object, be assigned to a typed field without an explicit
' cast.
Option Strict Off
Option Explicit On

Imports CSMail
Imports Microsoft.Win32
Imports CSDBet
Imports System.Net.Mail
Imports System.Net.Mime
Partial Public Class CSStructure
#Region " Public Classes "

  Partial Public Class clsReportDunningSelection
    Implements System.ICloneable

    ''' <summary>
    ''' The three members are created eagerly, so Clone can call Clone on each without a null check;
    ''' if a caller later assigns Nothing to one of them, Clone throws a NullReferenceException at
    ''' that line.
    ''' </summary>
    Public clsReport_Mail As New CSStructure.clsReport
    Public clsMailTemplate As New CSStructure.clsMailTemplate
    Public clsReportSelection As New CSStructure.clsReportSelection

    ''' <summary>
    ''' Builds a new dunning selection and fills its three object fields from the source's nested
    ''' Clone calls; no assignment depends on another, so their order does not matter. Under Option
    ''' Strict Off each Object result is converted to the field type at run time, so a nested Clone
    ''' returning a different type would fail here with an InvalidCastException rather than at
    ''' compile time.
    ''' </summary>
    Public Function Clone() As Object Implements System.ICloneable.Clone
      Dim newclsReportDunningSelection As New CSStructure.clsReportDunningSelection
      newclsReportDunningSelection.clsReport_Mail = clsReport_Mail.Clone
      newclsReportDunningSelection.clsMailTemplate = Me.clsMailTemplate.Clone
      newclsReportDunningSelection.clsReportSelection = Me.clsReportSelection.Clone
      Return newclsReportDunningSelection
    End Function
  End Class

  Partial Public Class clsReportSelectionMainAgreement
    Implements System.ICloneable

    Public clsReportSelection As New CSStructure.clsReportSelection
    ''' <summary>
    ''' NoneMailReport is stored beside clsMailReport, but nothing in this class ties the two
    ''' together: the report object is still created and cloned when the flag is True.
    ''' </summary>
    Public NoneMailReport As Boolean = False
    Public clsMailReport As New CSStructure.clsReport
    Public clsMailTemplate As New CSStructure.clsMailTemplate
    ''' <summary>
    ''' The Boolean is copied by value, and the three objects are replaced with whatever their Clone
    ''' calls return, so assigning a new object to a field of the copy leaves the source untouched.
    ''' </summary>
    Public Function Clone() As Object Implements System.ICloneable.Clone
      Dim newclsReportSelectionMainAgreement As New CSStructure.clsReportSelectionMainAgreement
      newclsReportSelectionMainAgreement.clsReportSelection = Me.clsReportSelection.Clone
      newclsReportSelectionMainAgreement.NoneMailReport = Me.NoneMailReport
      newclsReportSelectionMainAgreement.clsMailReport = Me.clsMailReport.Clone
      newclsReportSelectionMainAgreement.clsMailTemplate = Me.clsMailTemplate.Clone
      Return newclsReportSelectionMainAgreement
    End Function
  End Class

  Partial Public Class clsReportSelectionMail
    Implements System.ICloneable
    ''' <summary>
    ''' SendMail and MailReport_None are independent Booleans that both start False; no code here
    ''' keeps them consistent with each other or with the template and report fields.
    ''' </summary>
    Public SendMail As Boolean = False
    Public clsMailTemplate As New CSStructure.clsMailTemplate
    Public MailReport_None As Boolean = False
    Public clsMailReport As New CSStructure.clsReport
    ''' <summary>
    ''' Both Booleans are copied by value, while the template and report are taken from their own
    ''' Clone results rather than shared with the source.
    ''' </summary>
    Public Function Clone() As Object Implements System.ICloneable.Clone
      Dim newclsReportSelectionMail As New CSStructure.clsReportSelectionMail
      newclsReportSelectionMail.SendMail = SendMail
      newclsReportSelectionMail.clsMailTemplate = Me.clsMailTemplate.Clone
      newclsReportSelectionMail.MailReport_None = MailReport_None
      newclsReportSelectionMail.clsMailReport = Me.clsMailReport.Clone
      Return newclsReportSelectionMail
    End Function
  End Class

  Partial Public Class clsReportSelectionEvent
    Implements System.ICloneable

    ''' <summary>
    ''' The fields form four groups, one each for customer, distributor, agent and CP. Only the
    ''' customer group carries its own clsReportSelection; the other three have just a flag, a
    ''' report and a template.
    ''' </summary>
    Public NoneMailReport_Customer As Boolean = False
    Public clsReportSelection_Customer As New CSStructure.clsReportSelection
    Public clsReport_Customer As New CSStructure.clsReport
    Public clsMailTemplate_Customer As New CSStructure.clsMailTemplate

    Public NoneMailReport_Distributor As Boolean = False
    Public clsReport_Distributor As New CSStructure.clsReport
    Public clsMailTemplate_Distributor As New CSStructure.clsMailTemplate

    Public NoneMailReport_Agent As Boolean = False
    Public clsReport_Agent As New CSStructure.clsReport
    Public clsMailTemplate_Agent As New CSStructure.clsMailTemplate

    Public NoneMailReport_CP As Boolean = False
    Public clsReport_CP As New CSStructure.clsReport
    Public clsMailTemplate_CP As New CSStructure.clsMailTemplate

    ''' <summary>
    ''' Copies the four groups in declaration order, 13 assignments in all: four Booleans by value
    ''' and nine objects through their Clone. A field added to the class must also be added here,
    ''' otherwise the copy silently keeps the initial value from its declaration.
    ''' </summary>
    Public Function Clone() As Object Implements System.ICloneable.Clone
      Dim newclsReportSelectionEvent As New CSStructure.clsReportSelectionEvent
      newclsReportSelectionEvent.NoneMailReport_Customer = Me.NoneMailReport_Customer
      newclsReportSelectionEvent.clsReportSelection_Customer = Me.clsReportSelection_Customer.Clone
      newclsReportSelectionEvent.clsReport_Customer = Me.clsReport_Customer.Clone
      newclsReportSelectionEvent.clsMailTemplate_Customer = Me.clsMailTemplate_Customer.Clone
      newclsReportSelectionEvent.NoneMailReport_Distributor = Me.NoneMailReport_Distributor
      newclsReportSelectionEvent.clsReport_Distributor = Me.clsReport_Distributor.Clone
      newclsReportSelectionEvent.clsMailTemplate_Distributor = Me.clsMailTemplate_Distributor.Clone
      newclsReportSelectionEvent.NoneMailReport_Agent = Me.NoneMailReport_Agent
      newclsReportSelectionEvent.clsReport_Agent = Me.clsReport_Agent.Clone
      newclsReportSelectionEvent.clsMailTemplate_Agent = Me.clsMailTemplate_Agent.Clone
      newclsReportSelectionEvent.NoneMailReport_CP = Me.NoneMailReport_CP
      newclsReportSelectionEvent.clsReport_CP = Me.clsReport_CP.Clone
      newclsReportSelectionEvent.clsMailTemplate_CP = Me.clsMailTemplate_CP.Clone

      Return newclsReportSelectionEvent
    End Function

  End Class

  Partial Public Class clsReportSelection
    Implements System.ICloneable

    ''' <summary>
    ''' clsReport is created eagerly while ReportSelection starts at enumReportProcessIn.None, so a
    ''' new selection has a report object but no processing choice until a caller sets one.
    ''' </summary>
    Public clsReport As New CSStructure.clsReport
    Public ReportSelection As CSStructure.enumReportProcessIn = CSStructure.enumReportProcessIn.None

    ''' <summary>
    ''' The enum is a value type and is copied directly; only clsReport needs a nested Clone.
    ''' </summary>
    Public Function Clone() As Object Implements System.ICloneable.Clone
      Dim newclsReportSelection As New CSStructure.clsReportSelection
      newclsReportSelection.clsReport = Me.clsReport.Clone
      newclsReportSelection.ReportSelection = Me.ReportSelection
      Return newclsReportSelection
    End Function
  End Class

  Partial Public Class clsSearchFilterArticleAdditionalInfo
    Implements System.ICloneable

    ''' <summary>
    ''' Since is stored separately from the two clsCSDate bounds, which always exist whatever the
    ''' flag says; nothing here checks that SinceFrom lies before SinceTo.
    ''' </summary>
    Public Since As Boolean = False
    Public clsCSDate_SinceFrom As New CSStructure.clsCSDate
    Public clsCSDate_SinceTo As New CSStructure.clsCSDate

    ''' <summary>
    ''' Each of the five definitions is its own object, and Clone clones each one separately.
    ''' </summary>
    Public clsSQLSelectDefinition_MainType As New CSStructure.clsSQLSelectDefinition
    Public clsSQLSelectDefinition_ProductType As New CSStructure.clsSQLSelectDefinition
    Public clsSQLSelectDefinition_Distributor As New CSStructure.clsSQLSelectDefinition
    Public clsSQLSelectDefinition_MaterialGroup As New CSStructure.clsSQLSelectDefinition
    Public clsSQLSelectDefinition_Selection As New CSStructure.clsSQLSelectDefinition

    ''' <summary>
    ''' Changed starts False and no code in this file sets it; Clone copies it, so a copy keeps the
    ''' source's changed state rather than starting unchanged.
    ''' </summary>
    Public Changed As Boolean = False

    ''' <summary>
    ''' Copies the flag and Changed by value and clones the two dates and five definitions, giving
    ''' nine assignments that mirror the field list above one to one.
    ''' </summary>
    Public Function Clone() As Object Implements System.ICloneable.Clone
      Dim newclsSearchFilterArticleAdditionalInfo As New CSStructure.clsSearchFilterArticleAdditionalInfo
      newclsSearchFilterArticleAdditionalInfo.Since = Me.Since
      newclsSearchFilterArticleAdditionalInfo.clsCSDate_SinceFrom = Me.clsCSDate_SinceFrom.Clone
      newclsSearchFilterArticleAdditionalInfo.clsCSDate_SinceTo = Me.clsCSDate_SinceTo.Clone
      newclsSearchFilterArticleAdditionalInfo.clsSQLSelectDefinition_MainType = Me.clsSQLSelectDefinition_MainType.Clone
      newclsSearchFilterArticleAdditionalInfo.clsSQLSelectDefinition_ProductType = Me.clsSQLSelectDefinition_ProductType.Clone
      newclsSearchFilterArticleAdditionalInfo.clsSQLSelectDefinition_Distributor = Me.clsSQLSelectDefinition_Distributor.Clone
      newclsSearchFilterArticleAdditionalInfo.clsSQLSelectDefinition_MaterialGroup = Me.clsSQLSelectDefinition_MaterialGroup.Clone
      newclsSearchFilterArticleAdditionalInfo.clsSQLSelectDefinition_Selection = Me.clsSQLSelectDefinition_Selection.Clone
      newclsSearchFilterArticleAdditionalInfo.Changed = Me.Changed
      Return newclsSearchFilterArticleAdditionalInfo
    End Function

  End Class

  Partial Public Class clsSearchAddressFilter
    Implements System.ICloneable

    Public PrintChoiceTransfer As Boolean = False
    Public MasterRecordsOnly As Boolean = False
    ''' <summary>
    ''' The text criteria start as empty strings rather than Nothing, so string calls on a fresh
    ''' filter do not hit a null reference.
    ''' </summary>
    Public Company1 As String = ""
    Public Company2 As String = ""
    Public Company3 As String = ""
    Public PostCode As String = ""
    Public City As String = ""
    Public District As String = ""
    Public Street As String = ""
    Public Aviability As String = ""
    ''' <summary>
    ''' MarkingTrue and MarkingFalse are independent flags; both may be True, or both False, at the
    ''' same time, and no code here resolves that combination.
    ''' </summary>
    Public MarkingTrue As Boolean = False
    Public MarkingFalse As Boolean = False

    ''' <summary>
    ''' The seven definitions are created eagerly, so code reading them, or Clone, never meets
    ''' Nothing on a new filter.
    ''' </summary>
    Public clsSQLSelectDefinition_State As New CSStructure.clsSQLSelectDefinition
    Public clsSQLSelectDefinition_FederalState As New CSStructure.clsSQLSelectDefinition
    Public clsSQLSelectDefinition_PostCodeCounties As New CSStructure.clsSQLSelectDefinition
    Public clsSQLSelectDefinition_PostCodeGovernmentDistrict As New CSStructure.clsSQLSelectDefinition
    Public clsSQLSelectDefinition_AddressCharacter As New CSStructure.clsSQLSelectDefinition
    Public clsSQLSelectDefinition_Salutation As New CSStructure.clsSQLSelectDefinition
    Public clsSQLSelectDefinition_Selection As New CSStructure.clsSQLSelectDefinition

    Public Changed As Boolean = False

    ''' <summary>
    ''' Copies 12 value fields, then the seven definitions through Clone, then Changed. The strings
    ''' are copied as references, and because .NET strings are immutable the copy and the source
    ''' cannot affect each other through them.
    ''' </summary>
    Public Function Clone() As Object Implements System.ICloneable.Clone
      Dim newclsSearchAddressFilter As New CSStructure.clsSearchAddressFilter
      newclsSearchAddressFilter.PrintChoiceTransfer = Me.PrintChoiceTransfer
      newclsSearchAddressFilter.MasterRecordsOnly = Me.MasterRecordsOnly
      newclsSearchAddressFilter.Company1 = Me.Company1
      newclsSearchAddressFilter.Company2 = Me.Company2
      newclsSearchAddressFilter.Company3 = Me.Company3
      newclsSearchAddressFilter.PostCode = Me.PostCode
      newclsSearchAddressFilter.City = Me.City
      newclsSearchAddressFilter.District = Me.District
      newclsSearchAddressFilter.Street = Me.Street
      newclsSearchAddressFilter.Aviability = Me.Aviability
      newclsSearchAddressFilter.MarkingTrue = Me.MarkingTrue
      newclsSearchAddressFilter.MarkingFalse = Me.MarkingFalse
      newclsSearchAddressFilter.clsSQLSelectDefinition_State = Me.clsSQLSelectDefinition_State.Clone
      newclsSearchAddressFilter.clsSQLSelectDefinition_FederalState = Me.clsSQLSelectDefinition_FederalState.Clone
      newclsSearchAddressFilter.clsSQLSelectDefinition_PostCodeCounties = Me.clsSQLSelectDefinition_PostCodeCounties.Clone
      newclsSearchAddressFilter.clsSQLSelectDefinition_PostCodeGovernmentDistrict = Me.clsSQLSelectDefinition_PostCodeGovernmentDistrict.Clone
      newclsSearchAddressFilter.clsSQLSelectDefinition_AddressCharacter = Me.clsSQLSelectDefinition_AddressCharacter.Clone
      newclsSearchAddressFilter.clsSQLSelectDefinition_Salutation = Me.clsSQLSelectDefinition_Salutation.Clone
      newclsSearchAddressFilter.clsSQLSelectDefinition_Selection = Me.clsSQLSelectDefinition_Selection.Clone
      newclsSearchAddressFilter.Changed = Me.Changed
      Return newclsSearchAddressFilter
    End Function

  End Class

  Partial Public Class clsSearchCommunicationFilter
    Implements System.ICloneable

    Public PrintChoiceTransfer As Boolean = False
    Public MasterRecordsOnly As Boolean = False

    ''' <summary>
    ''' Hookup and Description are free-text criteria held exactly as given; no trimming or checking
    ''' happens in this class.
    ''' </summary>
    Public Hookup As String = ""
    Public Description As String = ""

    Public clsSQLSelectDefinition_CommunicationGroup As New CSStructure.clsSQLSelectDefinition
    Public clsSQLSelectDefinition_CommunicationType As New CSStructure.clsSQLSelectDefinition

    Public Changed As Boolean = False

    ''' <summary>
    ''' Recomputed on every read: the fixed column expression "KomArt.KomArt_Grp" is passed together
    ''' with the group definition's Select, Negative and SelectedBlock values. No result is cached,
    ''' so a change to the definition shows up on the next read, and if the definition field has
    ''' been set to Nothing the read throws.
    ''' </summary>
    Public ReadOnly Property CommunicationGroup_SQLSearch As String
      Get
        Return getSQLSearchBoxSelectString("KomArt.KomArt_Grp", Me.clsSQLSelectDefinition_CommunicationGroup.Select, Me.clsSQLSelectDefinition_CommunicationGroup.Negative, Me.clsSQLSelectDefinition_CommunicationGroup.SelectedBlock)
      End Get
    End Property

    ''' <summary>
    ''' Follows the same pattern as the group property but uses the type definition and the column
    ''' expression "Kom.Kom_KomArtIdKey"; the two properties do not depend on each other.
    ''' </summary>
    Public ReadOnly Property CommunicationType_SQLSearch As String
      Get
        Return getSQLSearchBoxSelectString("Kom.Kom_KomArtIdKey", Me.clsSQLSelectDefinition_CommunicationType.Select, Me.clsSQLSelectDefinition_CommunicationType.Negative, Me.clsSQLSelectDefinition_CommunicationType.SelectedBlock)
      End Get
    End Property
    ''' <summary>
    ''' Only stored fields are copied; the two SQLSearch properties hold no state, so on the copy
    ''' they are rebuilt from its cloned definitions.
    ''' </summary>
    Public Function Clone() As Object Implements System.ICloneable.Clone
    Dim newclsSearchCommunicationFilter As New CSStructure.clsSearchCommunicationFilter
      newclsSearchCommunicationFilter.PrintChoiceTransfer = Me.PrintChoiceTransfer
      newclsSearchCommunicationFilter.MasterRecordsOnly = Me.MasterRecordsOnly
      newclsSearchCommunicationFilter.Hookup = Me.Hookup
      newclsSearchCommunicationFilter.Description = Me.Description
      newclsSearchCommunicationFilter.clsSQLSelectDefinition_CommunicationGroup = Me.clsSQLSelectDefinition_CommunicationGroup.Clone
      newclsSearchCommunicationFilter.clsSQLSelectDefinition_CommunicationType = Me.clsSQLSelectDefinition_CommunicationType.Clone
      newclsSearchCommunicationFilter.Changed = Me.Changed
      Return newclsSearchCommunicationFilter
    End Function

  End Class

  Partial Public Class clsSearchContactpersonAdditionalInfo
    Implements System.ICloneable

    ''' <summary>
    ''' Category, PassNumber and PassWord are plain string criteria, copied verbatim by Clone.
    ''' </summary>
    Public PrintChoiceTransfer As Boolean = False
    Public Since As Boolean = False
    Public clsCSDate_SinceFrom As New CSStructure.clsCSDate
    Public clsCSDate_SinceTo As New CSStructure.clsCSDate
    Public Category As String = ""
    Public PassNumber As String = ""
    Public PassWord As String = ""
    Public clsSQLSelectDefinition_ContactPersonType As New CSStructure.clsSQLSelectDefinition
    Public clsSQLSelectDefinition_Department As New CSStructure.clsSQLSelectDefinition
    Public clsSQLSelectDefinition_Function As New CSStructure.clsSQLSelectDefinition

    Public Changed As Boolean = False

    ''' <summary>
    ''' Copies six value fields, clones the two date bounds and three definitions, and then copies
    ''' Changed.
    ''' </summary>
    Public Function Clone() As Object Implements System.ICloneable.Clone
      Dim newclsSearchContactpersonAdditionalInfo As New CSStructure.clsSearchContactpersonAdditionalInfo
      newclsSearchContactpersonAdditionalInfo.PrintChoiceTransfer = Me.PrintChoiceTransfer
      newclsSearchContactpersonAdditionalInfo.Since = Me.Since
      newclsSearchContactpersonAdditionalInfo.clsCSDate_SinceFrom = Me.clsCSDate_SinceFrom.Clone
      newclsSearchContactpersonAdditionalInfo.clsCSDate_SinceTo = Me.clsCSDate_SinceTo.Clone
      newclsSearchContactpersonAdditionalInfo.Category = Me.Category
      newclsSearchContactpersonAdditionalInfo.PassNumber = Me.PassNumber
      newclsSearchContactpersonAdditionalInfo.PassWord = Me.PassWord
      newclsSearchContactpersonAdditionalInfo.clsSQLSelectDefinition_ContactPersonType = Me.clsSQLSelectDefinition_ContactPersonType.Clone
      newclsSearchContactpersonAdditionalInfo.clsSQLSelectDefinition_Department = Me.clsSQLSelectDefinition_Department.Clone
      newclsSearchContactpersonAdditionalInfo.clsSQLSelectDefinition_Function = Me.clsSQLSelectDefinition_Function.Clone
      newclsSearchContactpersonAdditionalInfo.Changed = Me.Changed
      Return newclsSearchContactpersonAdditionalInfo
    End Function

  End Class

  Partial Public Class clsSearchCustomerAdditionalInfo
    Implements System.ICloneable

    Public PrintChoiceTransfer As Boolean = False
    ''' <summary>
    ''' CustomerSince is stored apart from its two date bounds, which always exist; nothing here
    ''' orders From before To.
    ''' </summary>
    Public CustomerSince As Boolean = False
    Public clsCSDate_CustomerSinceFrom As New CSStructure.clsCSDate
    Public clsCSDate_CustomerSinceTo As New CSStructure.clsCSDate
    Public CustomerNumber As String = ""
    Public DebitorNumber As String = ""
    Public Category As String = ""
    Public ContactInfo As String = ""
    Public OtherInfo1 As String = ""
    Public OtherInfo2 As String = ""
    Public OtherInfo3 As String = ""
    Public LockInfo As String = ""

    ''' <summary>
    ''' The five definitions below each feed one of the SQLSearch properties, which pair each one
    ''' with its own column expression.
    ''' </summary>
    Public clsSQLSelectDefinition_MainType As New CSStructure.clsSQLSelectDefinition
    Public clsSQLSelectDefinition_Trade As New CSStructure.clsSQLSelectDefinition
    Public clsSQLSelectDefinition_Group As New CSStructure.clsSQLSelectDefinition
    Public clsSQLSelectDefinition_Tour As New CSStructure.clsSQLSelectDefinition
    Public clsSQLSelectDefinition_Lock As New CSStructure.clsSQLSelectDefinition

    Public Changed As Boolean = False

    ''' <summary>
    ''' The five properties that follow share one pattern and differ only in their column expression
    ''' and their definition; passing the wrong definition to a column would build a filter on the
    ''' wrong field without any error. This one pairs "HptKdZ.HptKdZ_HptArtIdKey" with the main-type
    ''' definition.
    ''' </summary>
    Public ReadOnly Property MainType_SQLSearch As String
      Get
        Return getSQLSearchBoxSelectString("HptKdZ.HptKdZ_HptArtIdKey", Me.clsSQLSelectDefinition_MainType.Select, Me.clsSQLSelectDefinition_MainType.Negative, Me.clsSQLSelectDefinition_MainType.SelectedBlock)
      End Get
    End Property

    ''' <summary>
    ''' Pairs "HptKdZ.HptKdZ_BraIdKey" with the trade definition and is recomputed on every read.
    ''' </summary>
    Public ReadOnly Property Trade_SQLSearch As String
      Get
        Return getSQLSearchBoxSelectString("HptKdZ.HptKdZ_BraIdKey", Me.clsSQLSelectDefinition_Trade.Select, Me.clsSQLSelectDefinition_Trade.Negative, Me.clsSQLSelectDefinition_Trade.SelectedBlock)
      End Get
    End Property

    ''' <summary>
    ''' Pairs "HptKdZ.HptKdZ_GrpIdKey" with the group definition and is recomputed on every read.
    ''' </summary>
    Public ReadOnly Property Group_SQLSearch As String
      Get
        Return getSQLSearchBoxSelectString("HptKdZ.HptKdZ_GrpIdKey", Me.clsSQLSelectDefinition_Group.Select, Me.clsSQLSelectDefinition_Group.Negative, Me.clsSQLSelectDefinition_Group.SelectedBlock)
      End Get
    End Property

    ''' <summary>
    ''' Pairs "HptKdZ.HptKdZ_TourIdKey" with the tour definition and is recomputed on every read.
    ''' </summary>
    Public ReadOnly Property Tour_SQLSearch As String
      Get
        Return getSQLSearchBoxSelectString("HptKdZ.HptKdZ_TourIdKey", Me.clsSQLSelectDefinition_Tour.Select, Me.clsSQLSelectDefinition_Tour.Negative, Me.clsSQLSelectDefinition_Tour.SelectedBlock)
      End Get
    End Property

    ''' <summary>
    ''' Pairs "HptKdZ.HptKdZ_Sperre" with the lock definition; the LockInfo text field is separate
    ''' and is not read by this property.
    ''' </summary>
    Public ReadOnly Property Lock_SQLSearch As String
      Get
        Return getSQLSearchBoxSelectString("HptKdZ.HptKdZ_Sperre", Me.clsSQLSelectDefinition_Lock.Select, Me.clsSQLSelectDefinition_Lock.Negative, Me.clsSQLSelectDefinition_Lock.SelectedBlock)
      End Get
    End Property

    ''' <summary>
    ''' Copies ten value fields, clones the two date bounds and five definitions, and then copies
    ''' Changed: 18 assignments, one per declared field. The SQLSearch properties need no copying,
    ''' because on the copy they derive from the cloned definitions.
    ''' </summary>
    Public Function Clone() As Object Implements System.ICloneable.Clone
      Dim newclsSearchCustomerAdditionalInfo As New CSStructure.clsSearchCustomerAdditionalInfo
      newclsSearchCustomerAdditionalInfo.PrintChoiceTransfer = Me.PrintChoiceTransfer
      newclsSearchCustomerAdditionalInfo.CustomerSince = Me.CustomerSince
      newclsSearchCustomerAdditionalInfo.clsCSDate_CustomerSinceFrom = Me.clsCSDate_CustomerSinceFrom.Clone
      newclsSearchCustomerAdditionalInfo.clsCSDate_CustomerSinceTo = Me.clsCSDate_CustomerSinceTo.Clone
      newclsSearchCustomerAdditionalInfo.CustomerNumber = Me.CustomerNumber
      newclsSearchCustomerAdditionalInfo.DebitorNumber = Me.DebitorNumber
      newclsSearchCustomerAdditionalInfo.Category = Me.Category
      newclsSearchCustomerAdditionalInfo.ContactInfo = Me.ContactInfo
      newclsSearchCustomerAdditionalInfo.OtherInfo1 = Me.OtherInfo1
      newclsSearchCustomerAdditionalInfo.OtherInfo2 = Me.OtherInfo2
      newclsSearchCustomerAdditionalInfo.OtherInfo3 = Me.OtherInfo3
      newclsSearchCustomerAdditionalInfo.LockInfo = Me.LockInfo
      newclsSearchCustomerAdditionalInfo.clsSQLSelectDefinition_MainType = Me.clsSQLSelectDefinition_MainType.Clone
      newclsSearchCustomerAdditionalInfo.clsSQLSelectDefinition_Trade = Me.clsSQLSelectDefinition_Trade.Clone
      newclsSearchCustomerAdditionalInfo.clsSQLSelectDefinition_Group = Me.clsSQLSelectDefinition_Group.Clone
      newclsSearchCustomerAdditionalInfo.clsSQLSelectDefinition_Tour = Me.clsSQLSelectDefinition_Tour.Clone
      newclsSearchCustomerAdditionalInfo.clsSQLSelectDefinition_Lock = Me.clsSQLSelectDefinition_Lock.Clone
      newclsSearchCustomerAdditionalInfo.Changed = Me.Changed
      Return newclsSearchCustomerAdditionalInfo
    End Function

  End Class

  Partial Public Class clsSearchCustomerSubDistributorInfo
    Implements System.ICloneable

    Public PrintChoiceTransfer As Boolean = False
    ''' <summary>
    ''' This filter uses the same customer-since flag and date pair as the additional-info filter,
    ''' but keeps six definitions of its own and exposes no SQLSearch property in this class.
    ''' </summary>
    Public CustomerSince As Boolean = False
    Public clsCSDate_CustomerSinceFrom As New CSStructure.clsCSDate
    Public clsCSDate_CustomerSinceTo As New CSStructure.clsCSDate
    Public CustomerNumber As String = ""
    Public Category As String = ""
    Public LockInfo As String = ""

    Public clsSQLSelectDefinition_MainType As New CSStructure.clsSQLSelectDefinition
    Public clsSQLSelectDefinition_Distributor As New CSStructure.clsSQLSelectDefinition
    Public clsSQLSelectDefinition_Agent As New CSStructure.clsSQLSelectDefinition
    Public clsSQLSelectDefinition_Lock As New CSStructure.clsSQLSelectDefinition
    Public clsSQLSelectDefinition_PaymentPractice As New CSStructure.clsSQLSelectDefinition
    Public clsSQLSelectDefinition_DeliveryCondition As New CSStructure.clsSQLSelectDefinition

    Public Changed As Boolean = False

    ''' <summary>
    ''' Copies five value fields, clones the two date bounds and six definitions, and then copies
    ''' Changed.
    ''' </summary>
    Public Function Clone() As Object Implements System.ICloneable.Clone
      Dim newclsSearchCustomerSubDistributorInfo As New CSStructure.clsSearchCustomerSubDistributorInfo
      newclsSearchCustomerSubDistributorInfo.PrintChoiceTransfer = Me.PrintChoiceTransfer
      newclsSearchCustomerSubDistributorInfo.CustomerSince = Me.CustomerSince
      newclsSearchCustomerSubDistributorInfo.clsCSDate_CustomerSinceFrom = Me.clsCSDate_CustomerSinceFrom.Clone
      newclsSearchCustomerSubDistributorInfo.clsCSDate_CustomerSinceTo = Me.clsCSDate_CustomerSinceTo.Clone
      newclsSearchCustomerSubDistributorInfo.CustomerNumber = Me.CustomerNumber
      newclsSearchCustomerSubDistributorInfo.Category = Me.Category
      newclsSearchCustomerSubDistributorInfo.LockInfo = Me.LockInfo
      newclsSearchCustomerSubDistributorInfo.clsSQLSelectDefinition_MainType = Me.clsSQLSelectDefinition_MainType.Clone
      newclsSearchCustomerSubDistributorInfo.clsSQLSelectDefinition_Distributor = Me.clsSQLSelectDefinition_Distributor.Clone
      newclsSearchCustomerSubDistributorInfo.clsSQLSelectDefinition_Agent = Me.clsSQLSelectDefinition_Agent.Clone
      newclsSearchCustomerSubDistributorInfo.clsSQLSelectDefinition_Lock = Me.clsSQLSelectDefinition_Lock.Clone
      newclsSearchCustomerSubDistributorInfo.clsSQLSelectDefinition_PaymentPractice = Me.clsSQLSelectDefinition_PaymentPractice.Clone
      newclsSearchCustomerSubDistributorInfo.clsSQLSelectDefinition_DeliveryCondition = Me.clsSQLSelectDefinition_DeliveryCondition.Clone
      newclsSearchCustomerSubDistributorInfo.Changed = Me.Changed
      Return newclsSearchCustomerSubDistributorInfo
    End Function

  End Class

  Partial Public Class clsSearchCustomerSubAgentInfo
    Implements System.ICloneable

    Public PrintChoiceTransfer As Boolean = False
    Public CustomerSince As Boolean = False
    Public clsCSDate_CustomerSinceFrom As New CSStructure.clsCSDate
    Public clsCSDate_CustomerSinceTo As New CSStructure.clsCSDate
    Public CustomerNumber As String = ""
    Public Category As String = ""

    ''' <summary>
    ''' This single definition drives Agent_SQLSearch below.
    ''' </summary>
    Public clsSQLSelectDefinition_Agent As New CSStructure.clsSQLSelectDefinition

    Public Changed As Boolean = False

    ''' <summary>
    ''' Pairs "HptKdSubLfSubVt.HptKdSubLfSubVt_HptIdKeyVt" with the agent definition on every read;
    ''' nothing is cached.
    ''' </summary>
    Public ReadOnly Property Agent_SQLSearch As String
      Get
        Return getSQLSearchBoxSelectString("HptKdSubLfSubVt.HptKdSubLfSubVt_HptIdKeyVt", Me.clsSQLSelectDefinition_Agent.Select, Me.clsSQLSelectDefinition_Agent.Negative, Me.clsSQLSelectDefinition_Agent.SelectedBlock)
      End Get
    End Property

    ''' <summary>
    ''' Copies four value fields, clones the two dates and the agent definition, and then copies
    ''' Changed.
    ''' </summary>
    Public Function Clone() As Object Implements ICloneable.Clone
      Dim newclsSearchCustomerSubAgentInfo As New CSStructure.clsSearchCustomerSubAgentInfo
      newclsSearchCustomerSubAgentInfo.PrintChoiceTransfer = Me.PrintChoiceTransfer
      newclsSearchCustomerSubAgentInfo.CustomerSince = Me.CustomerSince
      newclsSearchCustomerSubAgentInfo.clsCSDate_CustomerSinceFrom = Me.clsCSDate_CustomerSinceFrom.Clone
      newclsSearchCustomerSubAgentInfo.clsCSDate_CustomerSinceTo = Me.clsCSDate_CustomerSinceTo.Clone
      newclsSearchCustomerSubAgentInfo.CustomerNumber = Me.CustomerNumber
      newclsSearchCustomerSubAgentInfo.Category = Me.Category
      newclsSearchCustomerSubAgentInfo.clsSQLSelectDefinition_Agent = Me.clsSQLSelectDefinition_Agent.Clone
      newclsSearchCustomerSubAgentInfo.Changed = Me.Changed
      Return newclsSearchCustomerSubAgentInfo
    End Function

  End Class

  Partial Public Class clsSearchCustomerSubAssociationInfo
    Implements System.ICloneable

    Public PrintChoiceTransfer As Boolean = False
    Public CustomerSince As Boolean = False
    Public clsCSDate_CustomerSinceFrom As New CSStructure.clsCSDate
    Public clsCSDate_CustomerSinceTo As New CSStructure.clsCSDate
    Public CustomerNumber As String = ""
    Public Category As String = ""

    ''' <summary>
    ''' This single definition drives Association_SQLSearch below.
    ''' </summary>
    Public clsSQLSelectDefinition_Association As New CSStructure.clsSQLSelectDefinition

    Public Changed As Boolean = False

    ''' <summary>
    ''' Pairs "HptKdSubLfSubVb.HptKdSubLfSubVb_HptIdKeyVb" with the association definition on every
    ''' read, following the same pattern as the agent property.
    ''' </summary>
    Public ReadOnly Property Association_SQLSearch As String
      Get
        Return getSQLSearchBoxSelectString("HptKdSubLfSubVb.HptKdSubLfSubVb_HptIdKeyVb", Me.clsSQLSelectDefinition_Association.Select, Me.clsSQLSelectDefinition_Association.Negative, Me.clsSQLSelectDefinition_Association.SelectedBlock)
      End Get
    End Property

    ''' <summary>
    ''' Mirrors the sub-agent Clone, with the association definition in place of the agent
    ''' definition.
    ''' </summary>
    Public Function Clone() As Object Implements System.ICloneable.Clone
      Dim newclsSearchCustomerSubAssociationInfo As New CSStructure.clsSearchCustomerSubAssociationInfo
      newclsSearchCustomerSubAssociationInfo.PrintChoiceTransfer = Me.PrintChoiceTransfer
      newclsSearchCustomerSubAssociationInfo.CustomerSince = Me.CustomerSince
      newclsSearchCustomerSubAssociationInfo.clsCSDate_CustomerSinceFrom = Me.clsCSDate_CustomerSinceFrom.Clone
      newclsSearchCustomerSubAssociationInfo.clsCSDate_CustomerSinceTo = Me.clsCSDate_CustomerSinceTo.Clone
      newclsSearchCustomerSubAssociationInfo.CustomerNumber = Me.CustomerNumber
      newclsSearchCustomerSubAssociationInfo.Category = Me.Category
      newclsSearchCustomerSubAssociationInfo.clsSQLSelectDefinition_Association = Me.clsSQLSelectDefinition_Association.Clone
      newclsSearchCustomerSubAssociationInfo.Changed = Me.Changed
      Return newclsSearchCustomerSubAssociationInfo
    End Function

  End Class

  Partial Public Class clsSearchObjectAdditionalInfo
    Implements System.ICloneable

    ''' <summary>
    ''' Unlike the other classes in this file, this one is not declared ICloneable; assigning an
    ''' instance to a second variable shares the same object, including its date and definition
    ''' members.
    ''' </summary>
    Public PrintChoiceTransfer As Boolean = False

    ''' <summary>
    ''' ObjectSince and its two date bounds form one range, and the ObjectEndSince flag below has a
    ''' separate pair; the two ranges are stored independently.
    ''' </summary>
    Public ObjectSince As Boolean = False
    Public clsCSDate_ObjectSinceFrom As New CSStructure.clsCSDate
    Public clsCSDate_ObjectSinceTo As New CSStructure.clsCSDate

    Public ObjectNumber As String = ""

    ''' <summary>
    ''' ObjectEnd and ObjectNotEnd are separate flags that can both be True or both be False;
    ''' nothing here makes them exclusive.
    ''' </summary>
    Public ObjectEnd As Boolean = False
    Public ObjectNotEnd As Boolean = False
    Public ObjectEndSince As Boolean = False

    ''' <summary>
    ''' These end-date bounds are created eagerly like every other clsCSDate field, so they exist
    ''' even while ObjectEndSince is False.
    ''' </summary>
    Public clsCSDate_ObjectEndSinceFrom As New CSStructure.clsCSDate
    Public clsCSDate_ObjectEndSinceTo As New CSStructure.clsCSDate

    Public clsSQLSelectDefinition_MainType As New CSStructure.clsSQLSelectDefinition

    ''' <summary>
    ''' Changed starts False, and no code in this class sets it.
    ''' </summary>
    Public Changed As Boolean = False

  End Class

#End Region ' Public Classes

End Class
