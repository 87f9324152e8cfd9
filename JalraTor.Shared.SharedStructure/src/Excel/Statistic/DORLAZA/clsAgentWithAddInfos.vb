' Models an agent with commission and advance settings, in which most settings come from the
' agent's own provision entry when there is one and from locally stored values otherwise.
' SelfAgentProvi picks that entry from AgentProvis: the first element whose Agent_Type is Agent.
' It keeps the entry once found. Each underscore-prefixed property holds the fallback value, and
' its read-only twin chooses between the entry and that fallback. Team-leader and sales-manager
' values never consult the entry. Clone copies the stored fallbacks and the provision list, so the
' copy resolves its own entry again.
Imports CSStructure
Imports JalraTor.[Shared].SharedStructure.Excel.Statistic.PilotList

Namespace Excel.Statistic.DORLAZA

    ''' <summary>
    ''' Extends clsAgent with per-agent commission, advance and reserve settings. Serializable also
    ''' covers the private cache field below, because that field carries no NonSerialized attribute.
    ''' </summary>
    <Serializable()>
    Public Class clsAgentWithAddInfos
        Inherits clsAgent

        ''' <summary>
        ''' Provision entries that SelfAgentProvi searches. Replacing this list after SelfAgentProvi
        ''' has already found an entry does not reset the cache, so the old entry keeps being used.
        ''' </summary>
        Public Property AgentProvis As IEnumerable(Of clsAgentProvi)
        ''' <summary>
        ''' Cache for SelfAgentProvi. Nothing means either that no lookup has succeeded yet or that
        ''' no entry of type Agent exists, so a failed lookup is tried again on every read.
        ''' </summary>
        Dim _SelfAgentProvi As clsAgentProvi = Nothing
        ''' <summary>
        ''' Resolves the agent's own provision entry, which nearly every read-only setting below
        ''' uses as its first source. The result is Nothing while AgentProvis is Nothing, is empty,
        ''' or holds no entry of type Agent.
        ''' </summary>
        Public ReadOnly Property SelfAgentProvi As clsAgentProvi
            Get
                ' The lookup runs only while nothing is cached and the list has elements. An unset
                ' or empty list therefore sends every dependent property to its stored fallback.
                If _SelfAgentProvi Is Nothing AndAlso AgentProvis IsNot Nothing AndAlso AgentProvis.Any Then
                    ' Only with a debugger attached, scans the list for Nothing elements and
                    ' breaks into the debugger with Stop. Without a debugger, such an element
                    ' reaches the query below, where reading Agent_Type on it raises a
                    ' NullReferenceException.
                    If Debugger.IsAttached Then
                        Dim xAgentProvisWithOutAgentProvi = (From obj In AgentProvis Where obj Is Nothing Select obj).ToList
                        If xAgentProvisWithOutAgentProvi.Any Then
                            Stop
                        End If
                    End If
                    ' FirstOrDefault takes the first match in enumeration order and ignores any
                    ' later entries of type Agent. For the list [TeamLeader entry, Agent entry A,
                    ' Agent entry B], the result is A. With no match it returns Nothing, and the
                    ' cache stays empty.
                    _SelfAgentProvi = (From obj In AgentProvis Where obj.Agent_Type = enumELTADEXProvisionType.Agent).FirstOrDefault
                End If
                ' After a successful lookup, later reads return the cached entry without querying
                ' the list again.
                Return _SelfAgentProvi
            End Get
        End Property

        ''' <summary>
        ''' Together with IsSalesManagerCalculation, this flag is read in this class only by
        ''' StronoReserves_Percent. Either flag being True blanks out that percentage. Clone copies
        ''' both flags.
        ''' </summary>
        Public Property IsTeamLeaderCalculation As Boolean = False
        Public Property IsSalesManagerCalculation As Boolean = False

        ''' <summary>
        ''' Asp-Nummer des Vertreters
        ''' </summary>
        ''' <returns></returns>
        Public Property AgentNumber As String

        Public Property MainType_IdKey As Long? = Nothing
        Public Property MainType_Title As String

        Public Property Since As Date?
        Public Property ExitDate As Date?

        ''' <summary>
        ''' Stored fallback for ProvisionCalculateSince. The same pattern holds for every underscore
        ''' property paired with a read-only twin that checks SelfAgentProvi: writing the underscore
        ''' value has no visible effect while an agent entry is resolved.
        ''' </summary>
        Public Property _ProvisionCalculateSince As Date?
        ''' <summary>
        ''' The choice depends only on whether the entry exists, not on the entry's own value. If
        ''' the entry's ProvisionCalculateSince is Nothing, Nothing is returned even when the
        ''' fallback is set.
        ''' </summary>
        Public ReadOnly Property ProvisionCalculateSince As Date?
            Get
                If SelfAgentProvi IsNot Nothing Then
                    Return SelfAgentProvi.ProvisionCalculateSince
                Else
                    Return _ProvisionCalculateSince
                End If
            End Get
        End Property


        ''' <summary>
        ''' The team-leader values from here to the limit below have no entry lookup. Each read-only
        ''' property returns its stored value unchanged, whatever SelfAgentProvi holds.
        ''' </summary>
        Public Property _Teamleader_ProvisionCalculateSince As Date?
        Public ReadOnly Property Teamleader_ProvisionCalculateSince As Date?
            Get
                Return _Teamleader_ProvisionCalculateSince
            End Get
        End Property

        Public Property _Teamleader_ProvisionCalculateTo As Date?
        Public ReadOnly Property Teamleader_ProvisionCalculateTo As Date?
            Get
                Return _Teamleader_ProvisionCalculateTo
            End Get
        End Property

        Public Property _Teamleader_HoldbackReserves_Percent As Decimal?
        Public ReadOnly Property Teamleader_HoldbackReserves_Percent As Decimal?
            Get
                Return _Teamleader_HoldbackReserves_Percent
            End Get
        End Property

        Public Property _Teamleader_HoldbackReserves_Balance As Decimal?
        Public ReadOnly Property Teamleader_HoldbackReserves_Balance As Decimal?
            Get
                Return _Teamleader_HoldbackReserves_Balance
            End Get
        End Property

        Public Property _Teamleader_HoldbackReserves_Limit As Decimal?
        Public ReadOnly Property Teamleader_HoldbackReserves_Limit As Decimal?
            Get
                Return _Teamleader_HoldbackReserves_Limit
            End Get
        End Property

        Public Property _SalesManager_ProvisionCalculateSince As Date?
        Public ReadOnly Property SalesManager_ProvisionCalculateSince As Date?
            Get
                Return _SalesManager_ProvisionCalculateSince
            End Get
        End Property

        ''' <summary>
        ''' AgentType and AgentGroup drive AgentTypeTitle and AgentGroupTitle. Only AgentTypeTitle
        ''' reaches ToString.
        ''' </summary>
        Public Property AgentType As clsMainAgentAdditionalInfo.enumAgentType
        Public Property AgentGroup As clsMainAgentAdditionalInfo.enumAgentGroup

        ''' <summary>
        ''' This fallback is a non-nullable Decimal, so it reads as 0 when never assigned. Unlike
        ''' the nullable settings, it cannot signal that a value is unset.
        ''' </summary>
        Public Property _Prov_AgreementNew As Decimal
        Public ReadOnly Property Prov_AgreementNew As Decimal
            Get
                If SelfAgentProvi IsNot Nothing Then
                    Return SelfAgentProvi.Prov_AgreementNew
                Else
                    Return _Prov_AgreementNew
                End If
            End Get
        End Property

        Public Property _Prov_AgreementRepeat As Decimal
        Public ReadOnly Property Prov_AgreementRepeat As Decimal
            Get
                If SelfAgentProvi IsNot Nothing Then
                    Return SelfAgentProvi.Prov_AgreementRepeat
                Else
                    Return _Prov_AgreementRepeat
                End If
            End Get
        End Property

        Public Property _Prov_AgreementUpsellingNew As Decimal
        Public ReadOnly Property Prov_AgreementUpsellingNew As Decimal
            Get
                If SelfAgentProvi IsNot Nothing Then
                    Return SelfAgentProvi.Prov_AgreementUpsellingNew
                Else
                    Return _Prov_AgreementUpsellingNew
                End If
            End Get
        End Property

        Public Property _Prov_AgreementUpsellingRepeat As Decimal
        Public ReadOnly Property Prov_AgreementUpsellingRepeat As Decimal
            Get
                If SelfAgentProvi IsNot Nothing Then
                    Return SelfAgentProvi.Prov_AgreementUpsellingRepeat
                Else
                    Return _Prov_AgreementUpsellingRepeat
                End If
            End Get
        End Property

        ''' <summary>
        ''' For nullable rates, an existing entry still wins even when its value is Nothing.
        ''' Example: the entry has Prov_PaymentType_Single = Nothing and _Prov_PaymentType_Single =
        ''' 5, so Prov_PaymentType_Single returns Nothing, not 5.
        ''' </summary>
        Public Property _Prov_PaymentType_Single As Decimal?
        Public ReadOnly Property Prov_PaymentType_Single As Decimal?
            Get
                If SelfAgentProvi IsNot Nothing Then
                    Return SelfAgentProvi.Prov_PaymentType_Single
                Else
                    Return _Prov_PaymentType_Single
                End If
            End Get
        End Property

        Public Property _Prov_PaymentType_SingleHalf As Decimal?
        Public ReadOnly Property Prov_PaymentType_SingleHalf As Decimal?
            Get
                If SelfAgentProvi IsNot Nothing Then
                    Return SelfAgentProvi.Prov_PaymentType_SingleHalf
                Else
                    Return _Prov_PaymentType_SingleHalf
                End If
            End Get
        End Property

        Public Property _Prov_PaymentType_Month As Decimal?
        Public ReadOnly Property Prov_PaymentType_Month As Decimal?
            Get
                If SelfAgentProvi IsNot Nothing Then
                    Return SelfAgentProvi.Prov_PaymentType_Month
                Else
                    Return _Prov_PaymentType_Month
                End If
            End Get
        End Property

        Public Property _Prov_PaymentType_Quarter As Decimal?
        Public ReadOnly Property Prov_PaymentType_Quarter As Decimal?
            Get
                If SelfAgentProvi IsNot Nothing Then
                    Return SelfAgentProvi.Prov_PaymentType_Quarter
                Else
                    Return _Prov_PaymentType_Quarter
                End If
            End Get
        End Property

        Public Property _Prov_PaymentType_Year As Decimal?
        Public ReadOnly Property Prov_PaymentType_Year As Decimal?
            Get
                If SelfAgentProvi IsNot Nothing Then
                    Return SelfAgentProvi.Prov_PaymentType_Year
                Else
                    Return _Prov_PaymentType_Year
                End If
            End Get
        End Property

        Public Property _Prov_PaymentType_HalfYear As Decimal?
        Public ReadOnly Property Prov_PaymentType_HalfYear As Decimal?
            Get
                If SelfAgentProvi IsNot Nothing Then
                    Return SelfAgentProvi.Prov_PaymentType_HalfYear
                Else
                    Return _Prov_PaymentType_HalfYear
                End If
            End Get
        End Property

        Public Property _Prov_CustomerCare As Decimal
        Public ReadOnly Property Prov_CustomerCare As Decimal
            Get
                If SelfAgentProvi IsNot Nothing Then
                    Return SelfAgentProvi.Prov_CustomerCare
                Else
                    Return _Prov_CustomerCare
                End If
            End Get
        End Property

        Public Property _Prov_CustomerCare_Repeat As Decimal
        Public ReadOnly Property Prov_CustomerCare_Repeat As Decimal
            Get
                If SelfAgentProvi IsNot Nothing Then
                    Return SelfAgentProvi.Prov_CustomerCare_Repeat
                Else
                    Return _Prov_CustomerCare_Repeat
                End If
            End Get
        End Property

        Public Property _Prov_OtherMeetingGenerate As Decimal
        Public ReadOnly Property Prov_OtherMeetingGenerate As Decimal
            Get
                If SelfAgentProvi IsNot Nothing Then
                    Return SelfAgentProvi.Prov_OtherMeetingGenerate
                Else
                    Return _Prov_OtherMeetingGenerate
                End If
            End Get
        End Property


        ''' <summary>
        ''' Prov_Production, Prov_FlatRate and Prov_FlatRateProductionLimit are nullable and follow
        ''' the same rule: use the entry when it exists, otherwise the stored value.
        ''' </summary>
        Public Property _Prov_Production As Decimal?
        Public ReadOnly Property Prov_Production As Decimal?
            Get
                If SelfAgentProvi IsNot Nothing Then
                    Return SelfAgentProvi.Prov_Production
                Else
                    Return _Prov_Production
                End If
            End Get
        End Property

        Public Property _Prov_FlatRate As Decimal?
        Public ReadOnly Property Prov_FlatRate As Decimal?
            Get
                If SelfAgentProvi IsNot Nothing Then
                    Return SelfAgentProvi.Prov_FlatRate
                Else
                    Return _Prov_FlatRate
                End If
            End Get
        End Property

        Public Property _Prov_FlatRateProductionLimit As Decimal?
        Public ReadOnly Property Prov_FlatRateProductionLimit As Decimal?
            Get
                If SelfAgentProvi IsNot Nothing Then
                    Return SelfAgentProvi.Prov_FlatRateProductionLimit
                Else
                    Return _Prov_FlatRateProductionLimit
                End If
            End Get
        End Property

        ''' <summary>
        ''' The agent advance limit goes through the entry lookup. The team-leader and sales-manager
        ''' limits below do not and return their stored values directly.
        ''' </summary>
        Public Property _AdvanceLimit As Decimal?
        Public ReadOnly Property AdvanceLimit As Decimal?
            Get
                If SelfAgentProvi IsNot Nothing Then
                    Return SelfAgentProvi.AdvanceLimit
                Else
                    Return _AdvanceLimit
                End If
            End Get
        End Property

        Public Property _TeamLeader_AdvanceLimit As Decimal?
        Public ReadOnly Property TeamLeader_AdvanceLimit As Decimal?
            Get
                Return _TeamLeader_AdvanceLimit
            End Get
        End Property

        Public Property _SalesManager_AdvanceLimit As Decimal?
        Public ReadOnly Property SalesManager_AdvanceLimit As Decimal?
            Get
                Return _SalesManager_AdvanceLimit
            End Get
        End Property

        ''' <summary>
        ''' Marked Obsolete, so code outside this class that uses it gets a compiler warning. Clone
        ''' still copies the value.
        ''' </summary>
        <Obsolete("wird nicht mehr verwendet, da die neuen Felder verwendet werden sollen.")>
        Public Property _TeamLeader_HoldbackReserves As Decimal?
        <Obsolete("wird nicht mehr verwendet, da die neuen Felder verwendet werden sollen.")>
        Public ReadOnly Property TeamLeader_HoldbackReserves As Decimal?
            Get
                Return _TeamLeader_HoldbackReserves
            End Get
        End Property

        ''' <summary>
        ''' Stored only and never taken from the provision entry. It sits apart from the
        ''' Teamleader_HoldbackReserves_* values above.
        ''' </summary>
        Public Property _SalesManager_HoldbackReserves As Decimal?
        Public ReadOnly Property SalesManager_HoldbackReserves As Decimal?
            Get
                Return _SalesManager_HoldbackReserves
            End Get
        End Property

        ''' <summary>
        ''' A nullable month count that uses the entry when it exists. AdvanceUpsellingMonth below
        ''' behaves the same way.
        ''' </summary>
        Public Property _AdvanceMonth As Integer?
        Public ReadOnly Property AdvanceMonth As Integer?
            Get
                If SelfAgentProvi IsNot Nothing Then
                    Return SelfAgentProvi.AdvanceMonth
                Else
                    Return _AdvanceMonth
                End If
            End Get
        End Property

        ''' <summary>
        ''' Non-nullable amounts such as this one read as 0 when neither the entry nor an assignment
        ''' supplies them.
        ''' </summary>
        Public Property _Advance_Basic As Decimal
        Public ReadOnly Property Advance_Basic As Decimal
            Get
                If SelfAgentProvi IsNot Nothing Then
                    Return SelfAgentProvi.Advance_Basic
                Else
                    Return _Advance_Basic
                End If
            End Get
        End Property

        Public Property _AdvanceUpsellingMonth As Integer?
        Public ReadOnly Property AdvanceUpsellingMonth As Integer?
            Get
                If SelfAgentProvi IsNot Nothing Then
                    Return SelfAgentProvi.AdvanceUpsellingMonth
                Else
                    Return _AdvanceUpsellingMonth
                End If
            End Get
        End Property

        Public Property _AdvanceUpselling_Basic As Decimal
        Public ReadOnly Property AdvanceUpselling_Basic As Decimal
            Get
                If SelfAgentProvi IsNot Nothing Then
                    Return SelfAgentProvi.AdvanceUpselling_Basic
                Else
                    Return _AdvanceUpselling_Basic
                End If
            End Get
        End Property

        Public Property _AdvanceUpselling_Renewal As Decimal
        Public ReadOnly Property AdvanceUpselling_Renewal As Decimal
            Get
                If SelfAgentProvi IsNot Nothing Then
                    Return SelfAgentProvi.AdvanceUpselling_Renewal
                Else
                    Return _AdvanceUpselling_Renewal
                End If
            End Get
        End Property

        ''' <summary>
        ''' Unlike StronoReserves_Percent below, this limit is not suppressed by the team-leader or
        ''' sales-manager flags.
        ''' </summary>
        Public Property _StronoReserves_Limit As Decimal?
        Public ReadOnly Property StronoReserves_Limit As Decimal?
            Get
                If SelfAgentProvi IsNot Nothing Then
                    Return SelfAgentProvi.StronoReserves_Limit
                Else
                    Return _StronoReserves_Limit
                End If
            End Get
        End Property

        Public Property _StronoReserves_Percent As Decimal?
        ''' <summary>
        ''' The calculation flags are checked before the entry and the stored value are considered.
        ''' Example: with IsTeamLeaderCalculation True and an entry percentage of 10, the result is
        ''' Nothing. With both flags False, the usual entry-or-fallback rule applies.
        ''' </summary>
        Public ReadOnly Property StronoReserves_Percent As Decimal?
            Get
                ' Or evaluates both Boolean flags. Either flag being True is enough to return
                ' Nothing.
                If Me.IsTeamLeaderCalculation = True Or Me.IsSalesManagerCalculation = True Then
                    Return Nothing
                Else
                    If SelfAgentProvi IsNot Nothing Then
                        Return SelfAgentProvi.StronoReserves_Percent
                    Else
                        Return _StronoReserves_Percent
                    End If
                End If
            End Get
        End Property

        ''' <summary>
        ''' Non-nullable Integer, so the fallback is 0 when never assigned. The entry's value is
        ''' used whenever an agent entry exists.
        ''' </summary>
        Public Property _DeadlineDayCalculate_Advacne As Integer
        Public ReadOnly Property DeadlineDayCalculate_Advacne As Integer
            Get
                If SelfAgentProvi IsNot Nothing Then
                    Return SelfAgentProvi.DeadlineDayCalculate_Advacne
                Else
                    Return _DeadlineDayCalculate_Advacne
                End If
            End Get
        End Property

        Public Property _DeadlineDayCalculate_Provision As Integer
        Public ReadOnly Property DeadlineDayCalculate_Provision As Integer
            Get
                If SelfAgentProvi IsNot Nothing Then
                    Return SelfAgentProvi.DeadlineDayCalculate_Provision
                Else
                    Return _DeadlineDayCalculate_Provision
                End If
            End Get
        End Property

        ''' <summary>
        ''' The advance balance follows the entry-or-fallback rule. Clone copies only the stored
        ''' fallback.
        ''' </summary>
        Public Property _Advance_Balance As Decimal
        Public ReadOnly Property Advance_Balance As Decimal
            Get
                If SelfAgentProvi IsNot Nothing Then
                    Return SelfAgentProvi.Advance_Balance
                Else
                    Return _Advance_Balance
                End If
            End Get
        End Property


        ''' <summary>
        ''' The agent's own holdback balance, resolved through the entry.
        ''' Teamleader_HoldbackReserves_Balance is kept separately and never consults the entry.
        ''' </summary>
        Public Property _HoldbackReserves_Balance As Decimal
        Public ReadOnly Property HoldbackReserves_Balance As Decimal
            Get
                If SelfAgentProvi IsNot Nothing Then
                    Return SelfAgentProvi.HoldbackReserves_Balance
                Else
                    Return _HoldbackReserves_Balance
                End If
            End Get
        End Property


        ''' <summary>
        ''' Maps a main type to its last-calculation date. Agent, SalesManager and TeamLeader each
        ''' return their own property, even when it is Nothing. Any other value returns the latest
        ''' date that is set among the three, or Nothing when none is set.
        ''' </summary>
        Public Function GetLastCalculateDateByMainType(enumMainType As enumPilotListMainType) As Date?

            ' Presets the function's return value, so a Case Else that finds no dates falls out of
            ' the Select and returns Nothing.
            GetLastCalculateDateByMainType = Nothing

            Select Case enumMainType
                Case enumPilotListMainType.Agent
                    Return Me.LastCalculateDate
                Case enumPilotListMainType.SalesManager
                    Return Me.LastCalculateDate_SalesManager
                Case enumPilotListMainType.TeamLeader
                    Return Me.LastCalculateDate_TeamLeader
                Case Else
                    ' Case Else example: only the team-leader date is set, so that date is
                    ' returned. If the agent and sales-manager dates are both set, the later of
                    ' the two is returned.
                    Dim xListDates As Date?() = {Me.LastCalculateDate, Me.LastCalculateDate_TeamLeader, Me.LastCalculateDate_SalesManager}

                    ' Drops unset dates and unwraps the rest to Date, so Max compares plain
                    ' values. The query is lazy and is evaluated once for Any and again for Max.
                    Dim xResultList = (From xDateTime In xListDates
                                       Where xDateTime.HasValue).Select(Function(obj) obj.Value)

                    ' The Any guard is needed because Max over an empty sequence of non-nullable
                    ' Date throws an InvalidOperationException.
                    If xResultList.Any Then
                        Return xResultList.Max
                    End If

            End Select

        End Function

        ''' <summary>
        ''' These three dates are read only by GetLastCalculateDateByMainType in this class, and
        ''' Clone copies them.
        ''' </summary>
        Public Property LastCalculateDate As Date? = Nothing
        Public Property LastCalculateDate_TeamLeader As Date? = Nothing
        Public Property LastCalculateDate_SalesManager As Date? = Nothing

        ''' <summary>
        ''' Gives a German display label for AgentType. Any unlisted enum value yields an empty
        ''' string, which makes ToString drop the suffix.
        ''' </summary>
        Public ReadOnly Property AgentTypeTitle As String
            Get
                Select Case AgentType
                    Case clsMainAgentAdditionalInfo.enumAgentType.Agent
                        Return "Vertreter"
                    Case clsMainAgentAdditionalInfo.enumAgentType.CallCenter
                        Return "Call-Center"
                    Case clsMainAgentAdditionalInfo.enumAgentType.ToShedule
                        Return "Terminierer"
                    Case Else
                        Return ""
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Gives a German display label for AgentGroup, with an empty string for unlisted values.
        ''' Nothing in this class uses it besides callers.
        ''' </summary>
        Public ReadOnly Property AgentGroupTitle As String
            Get
                Select Case AgentGroup
                    Case clsMainAgentAdditionalInfo.enumAgentGroup.CommercialAgent
                        Return "Handelsvertreter"
                    Case clsMainAgentAdditionalInfo.enumAgentGroup.Employee
                        Return "Festangestelle Vertriebsmitarbeiter"
                    Case clsMainAgentAdditionalInfo.enumAgentGroup.CollegeStudent_SelfEmployed
                        Return "Student freiberuflich"
                    Case clsMainAgentAdditionalInfo.enumAgentGroup.CollegeStudent_Employed
                        Return "Student festangestellt"
                    Case Else
                        Return ""
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Joins the inherited Title with the type label. Example: Title "X" and AgentType
        ''' CallCenter give "X - Call-Center". An unlisted AgentType gives just "X".
        ''' </summary>
        Public Overrides Function ToString() As String
            If Not String.IsNullOrWhiteSpace(Me.AgentTypeTitle) Then
                Return String.Format("{0} - {1}", Me.Title, Me.AgentTypeTitle)
            Else
                Return Me.Title
            End If
        End Function

        ''' <summary>
        ''' Overrides the base Clone so that a caller holding a clsAgent still gets this derived
        ''' type back. It copies inherited identity fields and the underscore fallbacks, not the
        ''' resolved values. The new object's SelfAgentProvi cache starts empty and resolves again
        ''' from the list passed through CSStructureExtension.CloneListOrNull.
        ''' </summary>
        Public Overrides Function Clone() As Object

            Dim xResult As New clsAgentWithAddInfos With {
                .IdKey = Me.IdKey,
                .Title = Me.Title,
                .IsTeamLeader = Me.IsTeamLeader,
                .TeamLeader_IdKey = Me.TeamLeader_IdKey,
                .TeamLeader_Title = Me.TeamLeader_Title,
                .AgentType = Me.AgentType,
                .AgentGroup = Me.AgentGroup,
                .MainType_Title = Me.MainType_Title,
                .Since = Me.Since,
                .AgentProvis = CSStructureExtension.CloneListOrNull(Me.AgentProvis),
                ._Prov_AgreementRepeat = Me._Prov_AgreementRepeat,
                ._Prov_AgreementNew = Me._Prov_AgreementNew,
                ._Prov_AgreementUpsellingRepeat = Me._Prov_AgreementUpsellingRepeat,
                ._Prov_AgreementUpsellingNew = Me._Prov_AgreementUpsellingNew,
                ._Prov_PaymentType_Single = Me._Prov_PaymentType_Single,
                ._Prov_PaymentType_SingleHalf = Me._Prov_PaymentType_SingleHalf,
                ._Prov_PaymentType_Month = Me._Prov_PaymentType_Month,
                ._Prov_PaymentType_Quarter = Me._Prov_PaymentType_Quarter,
                ._Prov_PaymentType_Year = Me._Prov_PaymentType_Year,
                ._Prov_PaymentType_HalfYear = Me._Prov_PaymentType_HalfYear,
                ._Prov_FlatRate = Me._Prov_FlatRate,
                ._Prov_Production = Me._Prov_Production,
                ._Prov_CustomerCare = Me._Prov_CustomerCare,
                ._Prov_CustomerCare_Repeat = Me._Prov_CustomerCare_Repeat,
                ._Prov_OtherMeetingGenerate = Me._Prov_OtherMeetingGenerate,
                ._Advance_Basic = Me._Advance_Basic,
                ._AdvanceLimit = Me._AdvanceLimit,
                ._AdvanceMonth = Me._AdvanceMonth,
                ._AdvanceUpselling_Basic = Me._AdvanceUpselling_Basic,
                ._AdvanceUpselling_Renewal = Me._AdvanceUpselling_Renewal,
                ._AdvanceUpsellingMonth = Me._AdvanceUpsellingMonth,
                ._StronoReserves_Limit = Me._StronoReserves_Limit,
                ._StronoReserves_Percent = Me._StronoReserves_Percent,
                ._Advance_Balance = Me._Advance_Balance,
                .AgentNumber = Me.AgentNumber,
                ._DeadlineDayCalculate_Advacne = Me._DeadlineDayCalculate_Advacne,
                ._DeadlineDayCalculate_Provision = Me._DeadlineDayCalculate_Provision,
                .ExitDate = Me.ExitDate,
                .IsActiv = Me.IsActiv,
                .IsProvisionActive = Me.IsProvisionActive,
                .MainType_IdKey = Me.MainType_IdKey,
                ._ProvisionCalculateSince = Me._ProvisionCalculateSince,
                ._Prov_FlatRateProductionLimit = Me._Prov_FlatRateProductionLimit,
                ._HoldbackReserves_Balance = Me._HoldbackReserves_Balance,
                ._TeamLeader_AdvanceLimit = Me._TeamLeader_AdvanceLimit,
                ._SalesManager_AdvanceLimit = Me._SalesManager_AdvanceLimit,
                ._SalesManager_ProvisionCalculateSince = Me._SalesManager_ProvisionCalculateSince,
                ._Teamleader_ProvisionCalculateSince = Me._Teamleader_ProvisionCalculateSince,
                ._Teamleader_ProvisionCalculateTo = Me._Teamleader_ProvisionCalculateTo,
                ._SalesManager_HoldbackReserves = Me._SalesManager_HoldbackReserves,
                ._TeamLeader_HoldbackReserves = Me._TeamLeader_HoldbackReserves,
                ._Teamleader_HoldbackReserves_Balance = Me._Teamleader_HoldbackReserves_Balance,
                ._Teamleader_HoldbackReserves_Limit = Me._Teamleader_HoldbackReserves_Limit,
                ._Teamleader_HoldbackReserves_Percent = Me._Teamleader_HoldbackReserves_Percent,
                .IsSalesManagerCalculation = Me.IsSalesManagerCalculation,
                .IsTeamLeaderCalculation = Me.IsTeamLeaderCalculation,
                .LastCalculateDate = Me.LastCalculateDate,
                .LastCalculateDate_TeamLeader = Me.LastCalculateDate_TeamLeader,
                .LastCalculateDate_SalesManager = Me.LastCalculateDate_SalesManager
            }

            ' The copy's read-only settings match the original's only to the extent that its
            ' provision list holds an equivalent agent entry.
            Return xResult

        End Function

    End Class

End Namespace
