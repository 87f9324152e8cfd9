' Holds the in-memory records for main agreements: the agreement itself with its dates, lock and
' provision-stop flags, positions, media and four sub-agent slots; an allowance row with helpers
' that build aliased SQL select lists; a per-agent set of provision rates; and a customer record
' for temporary data. Each class copies itself through ICloneable.Clone, which calls Clone on
' nested objects rather than copying their references. Table and key column names come from
' properties, and the temp-data subclass overrides them so the same structure is read from and
' written to the ZW_ prefixed tables instead of the regular ones.
Imports CSDb
Imports System.Text
Imports System.Xml.Serialization
Imports System.ComponentModel
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports CS_Branche

Partial Public Class CSStructure


    ''' <summary>
    ''' Same agreement record as clsMainAgreement, but routed to the ZW_ tables through the
    ''' overridden table-name properties. Its sub-agent slots hold clsMainAgreementSubAgent_TempData
    ''' objects, and it carries an extra customer record.
    ''' </summary>
    Public Class clsMainAgreement_TempData
        Inherits clsMainAgreement

        ''' <summary>
        ''' The base constructor runs first, and its property initializers fill the four sub-agent
        ''' slots with plain clsMainAgreementSubAgent objects. This body then replaces each one with
        ''' a temp-data instance, so AgentType has to be set again on every new object to keep
        ''' Agent1, Agent2, Upseller1 and Upseller2 in the slot of the same name.
        ''' </summary>
        Public Sub New()
            MyBase.New()

            Me.clsMainAgreementSubAgent_Agent1 = New clsMainAgreementSubAgent_TempData With {.AgentType = CSStructure.enumAgreementSubAgent.Agent1}
            Me.clsMainAgreementSubAgent_Agent2 = New clsMainAgreementSubAgent_TempData With {.AgentType = CSStructure.enumAgreementSubAgent.Agent2}
            Me.clsMainAgreementSubAgent_Upseller1 = New clsMainAgreementSubAgent_TempData With {.AgentType = CSStructure.enumAgreementSubAgent.Upseller1}
            Me.clsMainAgreementSubAgent_Upseller2 = New clsMainAgreementSubAgent_TempData With {.AgentType = CSStructure.enumAgreementSubAgent.Upseller2}

        End Sub


        ''' <summary>
        ''' Starts as Nothing, so callers must check it before use. The Clone inherited from
        ''' clsMainAgreement builds a plain clsMainAgreement, which carries neither this property
        ''' nor the temp-data sub-agent types into the copy.
        ''' </summary>
        Public Property clsMainAgreement_TempDataCustomer As clsMainAgreement_TempDataCustomer = Nothing

        ''' <summary>
        ''' Keeps the base key column, so rows in ZW_B_HauptSubVertrag are addressed by
        ''' HptSubVtr_IdKey, just like rows in B_HauptSubVertrag.
        ''' </summary>
        Public Overrides ReadOnly Property dbPrimaryFieldName As String
            Get

                Return MyBase.dbPrimaryFieldName

            End Get
        End Property

        Public Overrides ReadOnly Property dbTableName As String
            Get
                ' Replaces B_HauptSubVertrag for temp-data instances wherever the table is taken
                ' from dbTableName.
                Return "ZW_B_HauptSubVertrag"
            End Get
        End Property
        Public Overrides ReadOnly Property dbTableNamePositions As String
            Get
                ' Position-table counterpart to C_HauptSubVertragSubPosition, paired with
                ' dbTableName above.
                Return "ZW_C_HauptSubVertragSubPosition"
            End Get
        End Property

    End Class


    Partial Public Class clsMainAgreement_TempDataCustomer
        Implements iDatabaseItem, ICloneable

#If False Then ' A repeat of members that this class holds elsewhere: left out of the build.
        Private _BillAdr_Name2 As String
        Private _BillAdr_Name3 As String
        Private _BillAdr_Street As String
        Private _BillAdr_StreetNr As String
        Private _BillAdr_City As String
        Private _BillAdr_Zip As String
        Private _BillAdr_FederalState As String
        Private _BillAdr_Additonal As String
        Private _BillAdr_Tel As String
        Private _BillAdr_Fax As String
        Private _BillAdr_Mail As String
        Private _BillAdr_BillMail As String

        Private _Branche_IdKey As Nullable(Of Long)
        Private _Branche_MatchCode As String

        Public Property BillAdr_Name2 As String
            Get
                Return _BillAdr_Name2
            End Get
            Set(value As String)
                _BillAdr_Name2 = value
            End Set
        End Property
        Public Property BillAdr_Name3 As String
            Get
                Return _BillAdr_Name3
            End Get
            Set(value As String)
                _BillAdr_Name3 = value
            End Set
        End Property
        Public Property BillAdr_Street As String
            Get
                Return _BillAdr_Street
            End Get
            Set(value As String)
                _BillAdr_Street = value
            End Set
        End Property
        Public Property BillAdr_StreetNr As String
            Get
                Return _BillAdr_StreetNr
            End Get
            Set(value As String)
                _BillAdr_StreetNr = value
            End Set
        End Property
        Public Property BillAdr_City As String
            Get
                Return _BillAdr_City
            End Get
            Set(value As String)
                _BillAdr_City = value
            End Set
        End Property
        Public Property BillAdr_Zip As String
            Get
                Return _BillAdr_Zip
            End Get
            Set(value As String)
                _BillAdr_Zip = value
            End Set
        End Property
        Public Property BillAdr_FederalState As String 'Bundesland
            Get
                Return _BillAdr_FederalState
            End Get
            Set(value As String)
                _BillAdr_FederalState = value
            End Set
        End Property
        Public Property BillAdr_Additonal As String 'Zusatz
            Get
                Return _BillAdr_Additonal
            End Get
            Set(value As String)
                _BillAdr_Additonal = value
            End Set
        End Property
        Public Property BillAdr_Tel As String
            Get
                Return _BillAdr_Tel
            End Get
            Set(value As String)
                _BillAdr_Tel = value
            End Set
        End Property
        Public Property BillAdr_Fax As String
            Get
                Return _BillAdr_Fax
            End Get
            Set(value As String)
                _BillAdr_Fax = value
            End Set
        End Property
        Public Property BillAdr_Mail As String
            Get
                Return _BillAdr_Mail
            End Get
            Set(value As String)
                _BillAdr_Mail = value
            End Set
        End Property
        Public Property BillAdr_BillMail As String
            Get
                Return _BillAdr_BillMail
            End Get
            Set(value As String)
                _BillAdr_BillMail = value
            End Set
        End Property

        Public Property Branche_IdKey As Nullable(Of Long)
            Get
                Return _Branche_IdKey
            End Get
            Set(value As Nullable(Of Long))
                _Branche_IdKey = value
            End Set
        End Property
        Public Property Branche_MatchCode As String
            Get
                Return _Branche_MatchCode
            End Get
            Set(value As String)
                _Branche_MatchCode = value
            End Set
        End Property
#End If

        ''' <summary>
        ''' Settable, unlike the read-only table properties of clsMainAgreement, so one instance can
        ''' be pointed at another table. Both values default to the temp customer table and its key
        ''' column.
        ''' </summary>
        Public Overridable Property dbTableName As String = "ZW_A_Kunde" Implements iDatabaseItem.dbTableName
        Public Overridable Property dbPrimaryFieldName As String = "Kd_IdKey" Implements iDatabaseItem.dbPrimaryFieldName

        ''' <summary>
        ''' Copies field by field into a fresh instance: customer number, contact person, visiting
        ''' address, billing address and industry key. The two table-name properties are not copied,
        ''' so a clone made after changing dbTableName or dbPrimaryFieldName gets back ZW_A_Kunde
        ''' and Kd_IdKey. Strings and the Nullable(Of Long) are assigned directly; strings cannot be
        ''' changed in place and the nullable is a value, so the copy cannot alter the source
        ''' through them.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone

            Dim newItem As New clsMainAgreement_TempDataCustomer

            newItem.Customer_Number = Me.Customer_Number


            newItem.ContactPerson_Salutation = Me.ContactPerson_Salutation
            newItem.ContactPerson_FirstName = Me.ContactPerson_FirstName
            newItem.ContactPerson_LastName = Me.ContactPerson_LastName
            newItem.ContactPerson_CompanyName = Me.ContactPerson_CompanyName


            ' Visiting address and billing address carry the same thirteen fields, from Name1
            ' through BillMail.
            newItem.VisitAdr_Name1 = Me.VisitAdr_Name1
            newItem.VisitAdr_Name2 = Me.VisitAdr_Name2
            newItem.VisitAdr_Name3 = Me.VisitAdr_Name3
            newItem.VisitAdr_Street = Me.VisitAdr_Street
            newItem.VisitAdr_StreetNr = Me.VisitAdr_StreetNr
            newItem.VisitAdr_City = Me.VisitAdr_City
            newItem.VisitAdr_Zip = Me.VisitAdr_Zip
            newItem.VisitAdr_FederalState = Me.VisitAdr_FederalState
            newItem.VisitAdr_Additonal = Me.VisitAdr_Additonal
            newItem.VisitAdr_Tel = Me.VisitAdr_Tel
            newItem.VisitAdr_Fax = Me.VisitAdr_Fax
            newItem.VisitAdr_Mail = Me.VisitAdr_Mail
            newItem.VisitAdr_BillMail = Me.VisitAdr_BillMail

            newItem.BillAdr_Name1 = Me.BillAdr_Name1
            newItem.BillAdr_Name2 = Me.BillAdr_Name2
            newItem.BillAdr_Name3 = Me.BillAdr_Name3
            newItem.BillAdr_Street = Me.BillAdr_Street
            newItem.BillAdr_StreetNr = Me.BillAdr_StreetNr
            newItem.BillAdr_City = Me.BillAdr_City
            newItem.BillAdr_Zip = Me.BillAdr_Zip
            newItem.BillAdr_FederalState = Me.BillAdr_FederalState
            newItem.BillAdr_Additonal = Me.BillAdr_Additonal
            newItem.BillAdr_Tel = Me.BillAdr_Tel
            newItem.BillAdr_Fax = Me.BillAdr_Fax
            newItem.BillAdr_Mail = Me.BillAdr_Mail
            newItem.BillAdr_BillMail = Me.BillAdr_BillMail

            ' A Nothing industry key stays Nothing in the copy.
            newItem.Branche_IdKey = Me.Branche_IdKey
            newItem.Branche_MatchCode = Me.Branche_MatchCode

            Return newItem

        End Function


    End Class


    ''' <summary>
    ''' Rate and bonus figures for one agent, all Decimal and starting at 0, plus the agent itself
    ''' in clsMain_Agent.
    ''' </summary>
    Public Class clsMainAgreement_Provision_ELTADEX
        Implements ICloneable

        ''' <summary>
        ''' Created with a new clsMain so that Clone can call clsMain_Agent.Clone without a null
        ''' check; if Nothing is assigned here, Clone throws NullReferenceException.
        ''' </summary>
        Public clsMain_Agent As New clsMain

        Public Agent_ProvisionAdvance As Decimal = 0
        Public Agent_ProvisionRenewalAdvance As Decimal = 0
        Public Agent_ProvisionAdvanceXTimes As Decimal = 0
        Public Agent_Provision_Reduction As Decimal = 0

        Public Agent_Provision_Agreement_New As Decimal = 0
        Public Agent_Provision_Agreement_Extension As Decimal = 0

        Public Agent_Boni_Month As Decimal = 0
        Public Agent_Boni_OneTime As Decimal = 0
        Public Agent_Boni_FiftyFifty As Decimal = 0

        Public Agent_Boni_Yearly As Decimal = 0
        Public Agent_Boni_HalfYearly As Decimal = 0
        Public Agent_Boni_Quater As Decimal = 0

        Public Agent_BookFlat As Decimal = 0
        Public Agent_ProductionFlat As Decimal = 0
        Public Agent_FlatOverSum As Decimal = 0


        ''' <summary>
        ''' Clones the agent object and copies each of the fifteen Decimal fields. Decimal is a
        ''' value type, so plain assignment already keeps copy and source apart.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone

            Dim newItem As New clsMainAgreement_Provision_ELTADEX

            newItem.clsMain_Agent = Me.clsMain_Agent.Clone

            newItem.Agent_ProvisionAdvance = Me.Agent_ProvisionAdvance
            newItem.Agent_ProvisionRenewalAdvance = Me.Agent_ProvisionRenewalAdvance
            newItem.Agent_ProvisionAdvanceXTimes = Me.Agent_ProvisionAdvanceXTimes
            newItem.Agent_Provision_Reduction = Me.Agent_Provision_Reduction

            newItem.Agent_Provision_Agreement_New = Me.Agent_Provision_Agreement_New
            newItem.Agent_Provision_Agreement_Extension = Me.Agent_Provision_Agreement_Extension

            newItem.Agent_Boni_Month = Me.Agent_Boni_Month
            newItem.Agent_Boni_OneTime = Me.Agent_Boni_OneTime
            newItem.Agent_Boni_FiftyFifty = Me.Agent_Boni_FiftyFifty

            newItem.Agent_Boni_Yearly = Me.Agent_Boni_Yearly
            newItem.Agent_Boni_HalfYearly = Me.Agent_Boni_HalfYearly
            newItem.Agent_Boni_Quater = Me.Agent_Boni_Quater

            newItem.Agent_BookFlat = Me.Agent_BookFlat
            newItem.Agent_ProductionFlat = Me.Agent_ProductionFlat
            newItem.Agent_FlatOverSum = Me.Agent_FlatOverSum

            Return newItem

        End Function
    End Class


    Partial Public Class clsMainAgreementAllowance
        Implements ICloneable


        ''' <summary>
        ''' Clone copies both keys unchanged, so a copy carries the same IdKey and MainIdKey as its
        ''' source.
        ''' </summary>
        Public IdKey As Long = -1
        Public MainIdKey As Long = -1

        Public AllowanceSum As Decimal = 0
        Public DocumentSum As Decimal = 0
        Public Info As String = ""
        ''' <summary>
        ''' Each instance gets its own clsCSDate, and Clone gives the copy a cloned date object
        ''' instead of sharing this one.
        ''' </summary>
        Public clsCSDate_LastAccess As New clsCSDate

        ''' <summary>
        ''' Not initialized, so it is Nothing until assigned; Clone and any other reader must allow
        ''' for that.
        ''' </summary>
        Public clsSaveInfo As clsSaveInfo

        Public Function Clone() As Object Implements ICloneable.Clone

            Dim newItem As New clsMainAgreementAllowance

            newItem.IdKey = Me.IdKey
            newItem.MainIdKey = Me.MainIdKey

            newItem.AllowanceSum = Me.AllowanceSum
            newItem.DocumentSum = Me.DocumentSum
            newItem.Info = Me.Info
            newItem.clsCSDate_LastAccess = Me.clsCSDate_LastAccess.Clone

            ' Nothing stays Nothing. Otherwise the Object returned by clsSaveInfo.Clone is cast
            ' back with DirectCast, which throws InvalidCastException if that Clone returns
            ' another type.
            newItem.clsSaveInfo = If(Me.clsSaveInfo Is Nothing, Nothing, DirectCast(Me.clsSaveInfo.Clone, CSStructure.clsSaveInfo))

            Return newItem

        End Function


        ''' <summary>
        ''' Declared without As, so it returns Object. It is neither Overridable nor tied to an
        ''' interface, unlike the same-named members of the other classes here.
        ''' </summary>
        ReadOnly Property dbTableName
            Get

                Return "C_HauptSubVertragSubRabatt"

            End Get
        End Property
        ReadOnly Property dbPrimaryFieldName
            Get

                Return "HptSubVtrSubRab_IdKey"

            End Get
        End Property


        ''' <summary>
        ''' Builds one SELECT-list entry per allowance column, each aliased as the bracketed text
        ''' prefix.column, so a result set joining several tables keeps same-named columns apart by
        ''' their prefix. Example with prefix R: the first entry is R.HptSubVtrSubRab_IdKey AS
        ''' [R.HptSubVtrSubRab_IdKey] followed by a comma and a space. Every entry, the last one
        ''' included, ends in ", ", so the caller must append further columns or trim the tail
        ''' before FROM. The prefix is inserted as given and must match an alias or table name used
        ''' in the query.
        ''' </summary>
        Public Shared Function getSqlFieldsString(prefix As String) As String


            Dim newST As New StringBuilder

            newST.Append(prefix & ".HptSubVtrSubRab_IdKey AS [" & prefix & ".HptSubVtrSubRab_IdKey], ")
            newST.Append(prefix & ".HptSubVtrSubRab_HptIdKey AS [" & prefix & ".HptSubVtrSubRab_HptIdKey], ")
            newST.Append(prefix & ".HptSubVtrSubRab_SumGesamt AS [" & prefix & ".HptSubVtrSubRab_SumGesamt], ")
            newST.Append(prefix & ".HptSubVtrSubRab_Sum AS [" & prefix & ".HptSubVtrSubRab_Sum], ")
            newST.Append(prefix & ".HptSubVtrSubRab_Info AS [" & prefix & ".HptSubVtrSubRab_Info], ")
            newST.Append(prefix & ".HptSubVtrSubRab_ZugriffDat AS [" & prefix & ".HptSubVtrSubRab_ZugriffDat], ")

            Return newST.ToString

        End Function
        ''' <summary>
        ''' Puts the six allowance columns first. When getSaveInfo is True, the columns from
        ''' clsSaveInfo.getSqlFieldsString follow directly, using the same prefix. The trailing ", "
        ''' of the allowance part is what separates the two blocks.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(prefix As String, getSaveInfo As Boolean) As String

            Dim newST As New StringBuilder
            newST.Append(getSqlFieldsString(prefix))

            If getSaveInfo = True Then

                newST.Append(clsSaveInfo.getSqlFieldsString(prefix))

            End If


            Return newST.ToString

        End Function


    End Class


    ''' <summary>
    ''' Main agreement record. Its key lives in clsAgreement, its table names come from overridable
    ''' properties, and Clone copies it into a new clsMainAgreement.
    ''' </summary>
    Public Class clsMainAgreement
        Implements ICloneable

        Public clsMain As New clsMain
        Public clsAgreement As New clsAgreement


        Public clsCSDate_StartDate As New clsCSDate

        Public clsCSDate_AgreementSign As New clsCSDate

        Public QuitPeriod As Integer = 3 '(Kündigungszeitraum in Monate)
        Public Quit As Boolean = False
        Public clsCSDate_QuitDate As New clsCSDate
        Public clsCSDate_EndDate As New clsCSDate
        Public No_Bill As Boolean = False

        Public clsPaymentPractice As New clsPaymentPractice

        Public BillingMode As enumBillingMode = enumBillingMode.None
        Public BillingModeClarified As enumBillingStateClarified = enumBillingStateClarified.None

        Public AgreementMode As enumAgreementMode = enumAgreementMode.None

        ''' <summary>
        ''' Each member has an explicit value, so adding a member does not change the numbers of the
        ''' existing ones.
        ''' </summary>
        Public Enum enumAgreementRenewalMode
            None = 0
            Origin = 1
            Yearly = 2
            HalfYearly = 3
        End Enum

        Public AgreementRenewalMode As enumAgreementRenewalMode = enumAgreementRenewalMode.None

        ''' <summary>
        ''' Sofern True, ist der Vertrag gesperrt
        ''' </summary>
        Public Lock As Boolean = False
        Public clsCSDate_LockDate As New clsCSDate
        Public clsMain_UserLock As New clsMain

        ''' <summary>
        ''' No explicit values: members are numbered 0 to 5 in declaration order, so inserting one
        ''' before the end shifts the numbers of every member after it.
        ''' </summary>
        Public Enum enumLockInfo
            None
            Other
            Insolvency
            GivingUpPosition
            FromAdvocat
            PartnerTejection
        End Enum

        Public LockInfo As enumLockInfo = enumLockInfo.None
        Public LockInfoOther As String = ""

        Public Lock_Bill As Boolean = False

        Public LockInfoProvision_Stop As Boolean = False
        Public clsCsDate_LockInfoProvision_Stop As New clsCSDate
        Public LockInfoProvision_Stop_Info As String = ""

        Public LockInfoProvision_Storno As Boolean = False
        Public clsCsDate_LockInfoProvision_Storno As New clsCSDate
        Public LockInfoProvision_Storno_Info As String = ""
        Public LockInfoProvision_Storno_Processed As String = ""


        Public clsMain_ObjectEditedBy As New clsMain

        Public clsMain_AgentToShedule As New clsMain
        Public clsMain_Object As New clsMain

        Public AddressBilling_IdKey As Long = -1
        Public AddressBilling_Company1 As String = ""

        Public AddressShipping_IdKey As Long = -1
        Public AddressShipping_Company1 As String = ""

        Public AddressContactPerson_IdKey As Long = -1
        Public AddressContactPerson_Company1 As String = ""

        ''' <summary>
        ''' Both arrays are Nothing until assigned. Clone keeps Nothing as Nothing and otherwise
        ''' builds a new array through CSStructure.CloneList.
        ''' </summary>
        Public clsPosition() As clsPosition
        Public Position_KilledIdKey() As Long
        Public clsCalculation As New clsCalculation

        Public MainAgreementType As enumCSMainAgreementType = enumCSMainAgreementType.None

        Public status As enumStatus = enumStatus.none

        Public clsMainAgreementMedia As New clsMainAgreementMedia

        Public Media_Booking As Boolean = False

        Public Media_AgreementExtension As Boolean = False
        ''' <summary>
        ''' Declared as properties, unlike the neighbouring public fields.
        ''' ExtensionOriginalAgreement_Idkey defaults to Nothing, and Clone copies both values as
        ''' they are.
        ''' </summary>
        Public Property IsExtension As Boolean = False
        Public Property ExtensionOriginalAgreement_Idkey As Nullable(Of Long) = Nothing

        Public Media_MBA As String = ""

        Public clsCSDate_StartDateDiffering As New clsCSDate
        Public clsCSDate_EndDateDiffering As New clsCSDate

        Public SpotURL As String = ""
        Public SpotURLArchiv As String = ""
        Public Package As String = ""

        Public TicketID As String = ""
        Public TicketStatus As String = ""
        Public TicketStatus_FollowUpContact As String = ""
        Public TicketStatus_Graphic As String = ""
        Public TicketStatus_MotiveCustomer As String = ""


        Public IdKeyExtern As String = "" 'Id-Key in Verbindung zur jeweiligen externen Anmeldung

        Public CountBriefCase As Long = 0
        Public clsBriefcase As New clsBriefcase

        ''' <summary>
        ''' Property initializers run inside the constructor, before any subclass constructor body.
        ''' That order is what lets clsMainAgreement_TempData overwrite these four slots afterwards.
        ''' </summary>
        Public Property clsMainAgreementSubAgent_Agent1 As New clsMainAgreementSubAgent With {.AgentType = CSStructure.enumAgreementSubAgent.Agent1}

        Public AgentProvision As Decimal = 0

        Public Property clsMainAgreementSubAgent_Agent2 As New clsMainAgreementSubAgent With {.AgentType = CSStructure.enumAgreementSubAgent.Agent2}
        Public AgentProvision2 As Decimal = 0

        Public Property clsMainAgreementSubAgent_Upseller1 As New clsMainAgreementSubAgent With {.AgentType = CSStructure.enumAgreementSubAgent.Upseller1}
        Public Property clsMainAgreementSubAgent_Upseller2 As New clsMainAgreementSubAgent With {.AgentType = CSStructure.enumAgreementSubAgent.Upseller2}

        Public isSegmentChanged As Boolean = False

        Public ObjectAddOn As New clsMainObjectAdditionalInfo

        Public Object_EditedBy_User As String = ""
        Public Object_EditedBy_DateTime As New clsCSDate

        Public ProvisionReduction As enumInputCharacter = enumInputCharacter.None
        Public ProvisionReductionValue As Decimal = 0
        Public ProvisionReductionInfo As String = ""

        Public Upselling As Boolean = False
        Public FocusBoni_MinimumSellingPrice As Decimal = 0

        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Has no storage of its own and reads and writes clsAgreement.IdKey, so assigning a
        ''' different clsAgreement object also changes this key.
        ''' </summary>
        Public Property IdKey As Long
            Get
                Return Me.clsAgreement.IdKey
            End Get
            Set(value As Long)
                Me.clsAgreement.IdKey = value
            End Set
        End Property


        ''' <summary>
        ''' Creates a plain clsMainAgreement, even when called on a clsMainAgreement_TempData, and
        ''' copies members one by one, cloning nested objects. The following are not copied and keep
        ''' their defaults in the copy: No_Bill, Lock_Bill, clsMain_ObjectEditedBy, the shipping and
        ''' contact-person address fields, isSegmentChanged, ObjectAddOn and the two Object_EditedBy
        ''' members.
        ''' </summary>
        Function Clone() As Object Implements ICloneable.Clone

            Dim newItem As New clsMainAgreement

            ' Written into the new item's default clsAgreement, which the next steps replace with
            ' a clone of the source's clsAgreement. The IdKey left in the copy is therefore
            ' whatever clsAgreement.Clone carries over.
            newItem.IdKey = Me.IdKey

            newItem.clsMain = Me.clsMain.Clone
            newItem.clsAgreement = Me.clsAgreement.Clone

            newItem.clsCSDate_StartDate = Me.clsCSDate_StartDate.Clone

            newItem.clsCSDate_AgreementSign = Me.clsCSDate_AgreementSign.Clone

            newItem.QuitPeriod = Me.QuitPeriod
            newItem.Quit = Me.Quit
            newItem.clsCSDate_QuitDate = Me.clsCSDate_QuitDate.Clone
            newItem.clsCSDate_EndDate = Me.clsCSDate_EndDate.Clone

            newItem.clsPaymentPractice = Me.clsPaymentPractice.Clone

            newItem.BillingMode = Me.BillingMode
            newItem.BillingModeClarified = Me.BillingModeClarified
            newItem.AgreementMode = Me.AgreementMode
            newItem.AgreementRenewalMode = Me.AgreementRenewalMode

            newItem.Lock = Me.Lock
            newItem.clsCSDate_LockDate = Me.clsCSDate_LockDate.Clone
            newItem.clsMain_UserLock = Me.clsMain_UserLock.Clone

            newItem.LockInfo = Me.LockInfo
            newItem.LockInfoOther = Me.LockInfoOther

            newItem.LockInfoProvision_Stop = Me.LockInfoProvision_Stop
            newItem.clsCsDate_LockInfoProvision_Stop = Me.clsCsDate_LockInfoProvision_Stop.Clone
            newItem.LockInfoProvision_Stop_Info = Me.LockInfoProvision_Stop_Info

            newItem.LockInfoProvision_Storno = Me.LockInfoProvision_Storno
            newItem.clsCsDate_LockInfoProvision_Storno = Me.clsCsDate_LockInfoProvision_Storno.Clone
            newItem.LockInfoProvision_Storno_Info = Me.LockInfoProvision_Storno_Info
            newItem.LockInfoProvision_Storno_Processed = Me.LockInfoProvision_Storno_Processed


            newItem.clsMain_AgentToShedule = Me.clsMain_AgentToShedule.Clone
            newItem.clsMain_Object = Me.clsMain_Object.Clone
            newItem.AddressBilling_IdKey = Me.AddressBilling_IdKey
            newItem.AddressBilling_Company1 = Me.AddressBilling_Company1
            ' CloneList yields a list, so ToArray turns it back into the array type the field
            ' expects.
            newItem.clsPosition = If(Me.clsPosition Is Nothing, Nothing, CSStructure.CloneList(Of clsPosition)(Me.clsPosition).ToArray)
            newItem.Position_KilledIdKey = If(Me.Position_KilledIdKey Is Nothing, Nothing, CSStructure.CloneList(Of Long)(Me.Position_KilledIdKey).ToArray)
            newItem.clsCalculation = Me.clsCalculation.Clone

            newItem.MainAgreementType = Me.MainAgreementType

            newItem.status = Me.status

            newItem.clsMainAgreementMedia = Me.clsMainAgreementMedia.Clone

            newItem.Media_Booking = Me.Media_Booking

            newItem.Media_AgreementExtension = Me.Media_AgreementExtension

            newItem.IsExtension = Me.IsExtension
            newItem.ExtensionOriginalAgreement_Idkey = Me.ExtensionOriginalAgreement_Idkey

            newItem.Media_MBA = Me.Media_MBA

            newItem.SpotURL = Me.SpotURL
            newItem.SpotURLArchiv = Me.SpotURLArchiv

            newItem.Package = Me.Package

            newItem.TicketID = Me.TicketID
            newItem.TicketStatus = Me.TicketStatus

            newItem.TicketStatus_FollowUpContact = Me.TicketStatus_FollowUpContact
            newItem.TicketStatus_Graphic = Me.TicketStatus_Graphic
            newItem.TicketStatus_MotiveCustomer = Me.TicketStatus_MotiveCustomer


            newItem.clsCSDate_StartDateDiffering = Me.clsCSDate_StartDateDiffering.Clone
            newItem.clsCSDate_EndDateDiffering = Me.clsCSDate_EndDateDiffering.Clone

            newItem.IdKeyExtern = Me.IdKeyExtern

            newItem.CountBriefCase = Me.CountBriefCase
            newItem.clsBriefcase = Me.clsBriefcase.Clone


            newItem.AgentProvision = Me.AgentProvision

            newItem.AgentProvision2 = Me.AgentProvision2

            ' Clone is called on each slot without a check, so none of the four source slots may
            ' be Nothing.
            newItem.clsMainAgreementSubAgent_Agent1 = Me.clsMainAgreementSubAgent_Agent1.Clone
            newItem.clsMainAgreementSubAgent_Agent2 = Me.clsMainAgreementSubAgent_Agent2.Clone

            newItem.clsMainAgreementSubAgent_Upseller1 = Me.clsMainAgreementSubAgent_Upseller1.Clone
            newItem.clsMainAgreementSubAgent_Upseller2 = Me.clsMainAgreementSubAgent_Upseller2.Clone

            newItem.ProvisionReduction = Me.ProvisionReduction

            newItem.ProvisionReductionValue = Me.ProvisionReductionValue

            newItem.ProvisionReductionInfo = Me.ProvisionReductionInfo

            newItem.Upselling = Me.Upselling
            newItem.FocusBoni_MinimumSellingPrice = Me.FocusBoni_MinimumSellingPrice

            ' Same null-guarded copy as in clsMainAgreementAllowance.Clone.
            newItem.clsSaveInfo = If(Me.clsSaveInfo Is Nothing, Nothing, DirectCast(Me.clsSaveInfo.Clone, CSStructure.clsSaveInfo))

            Return newItem

        End Function

        ''' <summary>
        ''' Overridable so that clsMainAgreement_TempData can move the main row to
        ''' ZW_B_HauptSubVertrag. Together, the three properties name the main table, its key column
        ''' and the position table.
        ''' </summary>
        Public Overridable ReadOnly Property dbTableName As String
            Get
                Return "B_HauptSubVertrag"
            End Get
        End Property
        Public Overridable ReadOnly Property dbPrimaryFieldName As String
            Get
                Return "HptSubVtr_IdKey"
            End Get
        End Property
        Public Overridable ReadOnly Property dbTableNamePositions As String
            Get
                Return "C_HauptSubVertragSubPosition"
            End Get
        End Property


    End Class

End Class
