' Extends the agreement record with lists of derived agreements, display titles, manually entered
' sub-provision movements for the Agent1 slot, and static helpers for focus-bonus checks and
' article classification. GetAgreementListByTeamLeader turns each agreement from
' GetAgreementListByAgent into per-team-leader clones whose Agent1 fields carry the team leader's
' rates, and the two list properties cache those results on first read.
' ListAppendAgreementMovements is the one store of manual movements. The Agent1 properties read
' filtered, cached views of it through _GetListAppendAgreementMovements. They write through
' _SetListAppendAgreementMovements, which merges entries by position, reinstalls the store and so
' clears every cached view, while DoSave_ListAppendAgreementMovements records that the store
' changed.
Imports CSStructure
Imports JalraTor.[Shared].SharedStructure.Excel.Statistic.PilotList
Imports System.ComponentModel
Imports System.Runtime.CompilerServices


Namespace Excel.Statistic.DORLAZA

    Partial Public Class clsAgreementInfoWithAddInfos
        Inherits clsAgreementBillingInfo
        Implements INotifyPropertyChanged, ICloneable


#Region "SubClasses"

#End Region

#Region "Properties"

        ''' <summary>
        ''' Expands the agreements returned by GetAgreementListByAgent into team-leader entries:
        ''' each source item yields zero, one or two clones, one for each team leader whose id key
        ''' is set and positive, TeamLeader1 first. The source items are only read and are never
        ''' added themselves. Example: an item with TeamLeader1_IdKey 5 and TeamLeader2_IdKey
        ''' Nothing yields one clone with Agent1_Idkey 5.
        ''' </summary>
        Public Shared Function GetAgreementListByTeamLeader(ByRef _Item As clsAgreementInfoWithAddInfos) As List(Of clsAgreementInfoWithAddInfos)
            Dim obj As System.Collections.Generic.List(Of clsAgreementInfoWithAddInfos) = GetAgreementListByAgent(_Item)
            Dim FinalList As New List(Of clsAgreementInfoWithAddInfos)

            For Each item As clsAgreementInfoWithAddInfos In obj
                ' Upselling records of type Agent1, None or Agent3 are skipped entirely; upselling
                ' records of Upseller1 or Upseller2 type still produce team-leader entries.
                If item.IsUpselling AndAlso (item.Agent1_IdKey_Type = enumAgent1IdKeyType.Agent1 Or item.Agent1_IdKey_Type = enumAgent1IdKeyType.None Or item.Agent1_IdKey_Type = enumAgent1IdKeyType.Agent3) Then
                    'no teamleader calculation (upselling unternetmer agent1)
                Else
                    ' A team leader counts only with a positive id key; Nothing, 0 or a negative
                    ' id adds no entry for that leader.
                    If item.TeamLeader1_IdKey.HasValue AndAlso item.TeamLeader1_IdKey.Value > 0 Then
                        ' The clone keeps every field of the source agreement; the steps below
                        ' overwrite only the Agent1-slot fields, so Agent1-based code reading the
                        ' clone sees the team leader as the receiving agent, with the team
                        ' leader's own rates.
                        Dim temp As clsAgreementInfoWithAddInfos = item.Clone
                        temp.Agent1_Idkey = item.TeamLeader1_IdKey
                        ' The new type keeps the origin of the commission: Agent3 becomes
                        ' Agent3_TeamLeader1, Upseller1 and Upseller2 map to their TeamLeader1
                        ' variants, and every other type, Agent1 and None included, becomes plain
                        ' TeamLeader1.
                        If temp.Agent1_IdKey_Type = enumAgent1IdKeyType.Agent3 Then
                            temp.Agent1_IdKey_Type = enumAgent1IdKeyType.Agent3_TeamLeader1
                        ElseIf temp.Agent1_IdKey_Type = enumAgent1IdKeyType.Upseller1 Then
                            temp.Agent1_IdKey_Type = enumAgent1IdKeyType.Upseller1_TeamLeader1
                        ElseIf temp.Agent1_IdKey_Type = enumAgent1IdKeyType.Upseller2 Then
                            temp.Agent1_IdKey_Type = enumAgent1IdKeyType.Upseller2_TeamLeader1
                        Else
                            temp.Agent1_IdKey_Type = enumAgent1IdKeyType.TeamLeader1
                        End If

                        ' When no TeamLeader1 object is present, the clone keeps the source's
                        ' Agent1 object even though Agent1_Idkey already holds the team leader's
                        ' id; otherwise a clone of the team leader object is installed and flagged
                        ' as a team-leader calculation.
                        If Not item.TeamLeader1 Is Nothing Then
                            temp.Agent1 = item.TeamLeader1.Clone
                            temp.Agent1.IsTeamLeaderCalculation = True
                        End If

                        ' Advance base, advance month limit and all provision rates are taken from
                        ' the TeamLeader1 fields and replace the source agent's values on the
                        ' clone.
                        temp.Agent1_Advance_Base = item.TeamLeader1_Advance_Base
                        temp.Agent1_AdvanceMaxMonth = item.TeamLeader1_AdvanceMaxMonth
                        temp.Agent1_Prov_RepeatAgreement = item.TeamLeader1_Prov_RepeatAgreement
                        temp.Agent1_Prov_NewAgreement = item.TeamLeader1_Prov_NewAgreement
                        temp.Agent1_Prov_BillingMode_Year = item.TeamLeader1_Prov_BillingMode_Year
                        temp.Agent1_Prov_BillingMode_SingelSplit = item.TeamLeader1_Prov_BillingMode_SingelSplit
                        temp.Agent1_Prov_BillingMode_Singel = item.TeamLeader1_Prov_BillingMode_Singel
                        temp.Agent1_Prov_BillingMode_Quarter = item.TeamLeader1_Prov_BillingMode_Quarter
                        temp.Agent1_Prov_BillingMode_Month = item.TeamLeader1_Prov_BillingMode_Month
                        temp.Agent1_Prov_BillingMode_HalfYear = item.TeamLeader1_Prov_BillingMode_HalfYear
                        temp.Agent1_Prov_ToShedule = item.Teamleader1_Prov_ToShedule

                        ' The focus-bonus rate comes from Agent1_TeamLeader1_Prov_FocusBoni, not
                        ' from a TeamLeader1-prefixed field like the other rates.
                        temp.Agent1_Prov_FocusBoni = item.Agent1_TeamLeader1_Prov_FocusBoni

                        temp.Agent1_Prov_ProductionArticle = item.TeamLeader1_Prov_ProductionArticle
                        temp.Agent1_Prov_FlatRateArticle = item.TeamLeader1_Prov_FlatRateArticle

                        'reset append list
                        temp._ListAppendAgreementMovements_Agent1_AdditionalAdvance = Nothing
                        ' Clearing these views forces each Agent1 getter on the clone to re-filter
                        ' ListAppendAgreementMovements using the team leader's id, now held in
                        ' Agent1_Idkey.
                        temp._ListAppendAgreementMovements_Agent1_SpecialPayment = Nothing
                        temp._ListAppendAgreementMovements_Agent1_SpecialPaymentIncentive = Nothing
                        temp._ListAppendAgreementMovements_Agent1_FocusBoni = Nothing
                        temp._ListAppendAgreementMovements_Agent1_FocusBoniManually = Nothing

                        FinalList.Add(temp)
                    End If
                    ' Handled independently of TeamLeader1: an agreement with both team leaders
                    ' set contributes two clones, each built from the unchanged source item.
                    If item.TeamLeader2_IdKey.HasValue AndAlso item.TeamLeader2_IdKey.Value > 0 Then
                        Dim temp As clsAgreementInfoWithAddInfos = item.Clone
                        temp.Agent1_Idkey = item.TeamLeader2_IdKey
                        If Not item.TeamLeader2 Is Nothing Then
                            temp.Agent1 = item.TeamLeader2.Clone
                            temp.Agent1.IsTeamLeaderCalculation = True
                        End If

                        ' Same mapping as for TeamLeader1 but to the TeamLeader2 variants, e.g.
                        ' Upseller2 becomes Upseller2_TeamLeader2 and Agent1 becomes TeamLeader2.
                        If temp.Agent1_IdKey_Type = enumAgent1IdKeyType.Agent3 Then
                            temp.Agent1_IdKey_Type = enumAgent1IdKeyType.Agent3_TeamLeader2
                        ElseIf temp.Agent1_IdKey_Type = enumAgent1IdKeyType.Upseller1 Then
                            temp.Agent1_IdKey_Type = enumAgent1IdKeyType.Upseller1_TeamLeader2
                        ElseIf temp.Agent1_IdKey_Type = enumAgent1IdKeyType.Upseller2 Then
                            temp.Agent1_IdKey_Type = enumAgent1IdKeyType.Upseller2_TeamLeader2
                        Else
                            temp.Agent1_IdKey_Type = enumAgent1IdKeyType.TeamLeader2
                        End If

                        temp.Agent1_Advance_Base = item.TeamLeader2_Advance_Base
                        temp.Agent1_AdvanceMaxMonth = item.TeamLeader2_AdvanceMaxMonth
                        temp.Agent1_Prov_RepeatAgreement = item.TeamLeader2_Prov_RepeatAgreement
                        temp.Agent1_Prov_NewAgreement = item.TeamLeader2_Prov_NewAgreement
                        temp.Agent1_Prov_BillingMode_Year = item.TeamLeader2_Prov_BillingMode_Year
                        temp.Agent1_Prov_BillingMode_SingelSplit = item.TeamLeader2_Prov_BillingMode_SingelSplit
                        temp.Agent1_Prov_BillingMode_Singel = item.TeamLeader2_Prov_BillingMode_Singel
                        temp.Agent1_Prov_BillingMode_Quarter = item.TeamLeader2_Prov_BillingMode_Quarter
                        temp.Agent1_Prov_BillingMode_Month = item.TeamLeader2_Prov_BillingMode_Month
                        temp.Agent1_Prov_BillingMode_HalfYear = item.TeamLeader2_Prov_BillingMode_HalfYear
                        temp.Agent1_Prov_ToShedule = item.Teamleader2_Prov_ToShedule

                        temp.Agent1_Prov_FocusBoni = item.Agent1_TeamLeader2_Prov_FocusBoni

                        temp.Agent1_Prov_ProductionArticle = item.TeamLeader2_Prov_ProductionArticle
                        temp.Agent1_Prov_FlatRateArticle = item.TeamLeader2_Prov_FlatRateArticle

                        'reset append list
                        temp._ListAppendAgreementMovements_Agent1_AdditionalAdvance = Nothing
                        temp._ListAppendAgreementMovements_Agent1_SpecialPayment = Nothing
                        temp._ListAppendAgreementMovements_Agent1_SpecialPaymentIncentive = Nothing
                        temp._ListAppendAgreementMovements_Agent1_FocusBoni = Nothing
                        temp._ListAppendAgreementMovements_Agent1_FocusBoniManually = Nothing

                        FinalList.Add(temp)
                    End If
                End If
            Next

            ' Items without any positive team leader id add nothing, so a source list without team
            ' leaders returns an empty list, not Nothing.
            Return FinalList
        End Function

        ''' <summary>
        ''' Computed from Me on first read and cached in _AgreementList; later changes to this
        ''' object do not rebuild it.
        ''' </summary>
        Public ReadOnly Property AgreementList As List(Of clsAgreementInfoWithAddInfos)
            Get
                If _AgreementList Is Nothing Then
                    _AgreementList = clsAgreementInfoWithAddInfos.GetAgreementListByAgent(Me)
                End If

                Return _AgreementList
            End Get
        End Property

        ''' <summary>
        ''' Same lazy caching as AgreementList, over GetAgreementListByTeamLeader, which calls
        ''' GetAgreementListByAgent again instead of reusing AgreementList.
        ''' </summary>
        Public ReadOnly Property TeamLeaderAgreementList As List(Of clsAgreementInfoWithAddInfos)
            Get
                If _TeamLeaderAgreementList Is Nothing Then
                    _TeamLeaderAgreementList = clsAgreementInfoWithAddInfos.GetAgreementListByTeamLeader(Me)
                End If

                Return _TeamLeaderAgreementList
            End Get
        End Property

        Public ReadOnly Property PaymentTypeTitle As String
            Get
                ' Select Case True returns the first case whose condition holds, so the order
                ' matters: a split payment that is a positive multiple of 12 is titled monthly
                ' whatever BillingMode is. Example: Yearly with PaymentType_SplitPayment 24 gives
                ' the monthly title, Yearly with 6 gives the yearly title, and Yearly with 0 falls
                ' through to "Unbekannt".
                Select Case True
                    Case BillingMode = enumBillingMode.Monthly Or (PaymentType_SplitPayment > 0 AndAlso PaymentType_SplitPayment Mod 12 = 0)
                        Return _cnstPaymentType_Monthly
                    Case BillingMode = enumBillingMode.Quarter
                        Return _cnstPaymentType_Quarter
                    Case BillingMode = enumBillingMode.HalfYearly
                        Return _cnstPaymentType_HalfYearly

                    Case BillingMode = enumBillingMode.Yearly AndAlso PaymentType_SplitPayment > 0 AndAlso PaymentType_SplitPayment Mod 12 > 0
                        Return _cnstPaymentType_Yearly
                    Case BillingMode = enumBillingMode.OneTime
                        Return _cnstPaymentType_OneTime
                    Case BillingMode = enumBillingMode.OneTimeInPart
                        Return _cnstPaymentType_OneTimeInPart

                    Case Else
                        Return "Unbekannt"
                End Select
            End Get
        End Property

        Public ReadOnly Property BillingModeTitle As String
            Get
                ' An explicit SumOneTime or SumPerBill agreement mode wins; any other mode falls
                ' back to BillingMode, where one-time and one-time-in-part billing read as
                ' SumOneTime and every other billing mode as SumPerBill.
                Select Case True
                    Case AgreementMode = enumAgreementMode.SumOneTime
                        Return _cnstAgreementMode_SumOneTime
                    Case AgreementMode = enumAgreementMode.SumPerBill
                        Return _cnstAgreementMode_SumPerBill
                    Case Else
                        Select Case BillingMode
                            Case enumBillingMode.OneTime,
                                enumBillingMode.OneTimeInPart

                                Return _cnstAgreementMode_SumOneTime
                            Case Else
                                Return _cnstAgreementMode_SumPerBill

                        End Select
                End Select
            End Get
        End Property

#Region "manually added provisions"

        ''' <summary>
        ''' True exactly when DoSave_ListAppendAgreementMovements is set; it is the only flag this
        ''' property consults.
        ''' </summary>
        Public ReadOnly Property DoSave As Boolean
            Get
                Dim Result As Boolean = False
                If DoSave_ListAppendAgreementMovements Then Result = True
                Return Result
            End Get
        End Property

        ''' <summary>
        ''' Set by _SetListAppendAgreementMovements when a value, a note or a new movement was
        ''' written; nothing in this class resets it to False.
        ''' </summary>
        Public Property DoSave_ListAppendAgreementMovements As Boolean
            Get
                Return _DoSave_ListAppendAgreementMovements
            End Get
            Set(value As Boolean)
                _DoSave_ListAppendAgreementMovements = value
            End Set
        End Property

        ''' <summary>
        ''' should only store the subprovisions which have to manually calculated and changed! NO ORIGINAL PROVISION GROUP STRUCTURE!!
        ''' </summary>
        Public Property ListAppendAgreementMovements As List(Of clsAgreementSubProvisionPayment)
            Get
                Return _ListAppendAgreementMovements
            End Get
            Set(value As List(Of clsAgreementSubProvisionPayment))
                _ListAppendAgreementMovements = value

                ' Replacing the store clears all five cached Agent1 views, so their getters
                ' re-filter the new list; _SetListAppendAgreementMovements relies on this when it
                ' reinstalls its merged list.
                _ListAppendAgreementMovements_Agent1_SpecialPayment = Nothing
                _ListAppendAgreementMovements_Agent1_AdditionalAdvance = Nothing
                _ListAppendAgreementMovements_Agent1_SpecialPaymentIncentive = Nothing
                _ListAppendAgreementMovements_Agent1_FocusBoni = Nothing
                _ListAppendAgreementMovements_Agent1_FocusBoniManually = Nothing

            End Set
        End Property

        ''' <summary>
        ''' Returns Nothing when there is no store, or when the agent id is missing or not positive;
        ''' the caching getters treat that as not yet computed and retry on the next read. Otherwise
        ''' it returns a new list, possibly empty and then cached, holding the store's own movement
        ''' objects that match all five keys, in store order.
        ''' </summary>
        Private Function _GetListAppendAgreementMovements(Agent_IdKey As Long?, PaymentType As enumAgreementSubProvisionPaymentType, MainType As enumPilotListMainType, Target_Agent_IdKey As Long?, Target_Agent_Type As enumAgreementSubAgent) As List(Of clsAgreementSubProvisionPayment)
            Dim Result As List(Of clsAgreementSubProvisionPayment) = Nothing

            If Not Me.ListAppendAgreementMovements Is Nothing AndAlso Agent_IdKey.HasValue AndAlso Agent_IdKey.Value > 0 Then

                Dim _FilteredList = (From x In Me.ListAppendAgreementMovements
                                     Where x.Agent_IdKey = Agent_IdKey.Value AndAlso
                                           x.PaymentType = PaymentType AndAlso
                                           x.MainType = MainType AndAlso
                                           x.TargetAgent_IdKey = Target_Agent_IdKey AndAlso
                                           x.TargetAgentType = Target_Agent_Type).Select(Function(obj) obj)


                Result = _FilteredList.ToList

            End If

            Return Result
        End Function

        ''' <summary>
        ''' sets value or note of the subprovisions
        ''' </summary>
        ''' <param name="value">imported list of subprovisions including total value for each provision category</param>
        ''' <param name="Agent">required, which agent will add the subprovision to his account</param>
        ''' <param name="PaymentType">required. which kind of subprovision will be added to agent (provision/incentive/focusboni)</param>
        ''' <param name="MainType">required, which main category typ was selected</param>
        ''' <param name="Target_Agent">optional, was selected in first dataentry and should be the agent, which has done the agreement.</param>
        ''' <param name="Target_Agent_Type">optional, provision receiver selected in first dataentry</param>
        Private Sub _SetListAppendAgreementMovements(value As List(Of clsAgreementSubProvisionPayment), setMode As enumSetMode, Agent As clsAgentWithAddInfos, PaymentType As enumAgreementSubProvisionPaymentType, MainType As enumPilotListMainType, Target_Agent As clsAgentWithAddInfos, Target_Agent_Type As enumAgreementSubAgent, <CallerMemberName> Optional ByVal PropertyName As String = "")
            ' HasChanges collects value edits and added movements; note edits set the save flag
            ' directly instead.
            Dim HasChanges As Boolean = False
            Dim _NewAgreementMovements As List(Of clsAgreementSubProvisionPayment)

            ' Null or empty input, or a missing or non-positive agent, makes the call a no-op: no
            ' list is replaced, no flag is set and no PropertyChanged is raised.
            If Not value Is Nothing AndAlso value.Count > 0 AndAlso Not Agent Is Nothing AndAlso Agent.IdKey > 0 Then
                If Not Me.ListAppendAgreementMovements Is Nothing AndAlso Me.ListAppendAgreementMovements.Count > 0 Then

                    ' The merge works on the list returned by CloneListOrNull, which is installed
                    ' in one assignment at the end.
                    _NewAgreementMovements = Me.ListAppendAgreementMovements.CloneListOrNull
                    ' Every entry of value is matched against the same key, the getter's filter.
                    ' Each entry is paired with the match at the same position, in the order the
                    ' getter returns them; entries beyond the matches are added.
                    Dim _FilteredList = (From x In _NewAgreementMovements
                                         Where x.Agent_IdKey = Agent.IdKey AndAlso
                                               x.PaymentType = PaymentType AndAlso
                                               x.MainType = MainType AndAlso
                                               x.TargetAgent_IdKey = Target_Agent?.IdKey AndAlso
                                               x.TargetAgentType = Target_Agent_Type).Select(Function(obj) obj).ToList
                    Dim _Index As Integer = 0
                    For Each Movement In value
                        ' ElementAtOrDefault yields Nothing once _Index passes the last match,
                        ' which sends that entry to the add branch. Example: with stored matches A
                        ' and B, a three-entry value updates A and B and appends a clone of entry
                        ' 2; a one-entry value touches only A and leaves B as it was.
                        Dim _Filtered = _FilteredList.ElementAtOrDefault(_Index)
                        _Index += 1

                        If Not _Filtered Is Nothing Then
                            ' Value mode copies only Value and Note mode only Note, so the two
                            ' property variants edit the same movements without overwriting each
                            ' other's field.
                            Select Case setMode
                                Case enumSetMode.Value
                                    If Not _Filtered.Value = Movement.Value Then
                                        _Filtered.Value = Movement.Value
                                        HasChanges = True
                                    End If
                                Case enumSetMode.Note
                                    If Not _Filtered.Note = Movement.Note Then
                                        _Filtered.Note = Movement.Note
                                        ' A changed note sets the save flag at once rather than
                                        ' through HasChanges; the resulting flag is the same.
                                        DoSave_ListAppendAgreementMovements = True
                                    End If
                            End Select
                        Else
                            ' New movements are stamped with the same agent, payment type, main
                            ' type and target keys the filter uses, so a later call finds them
                            ' again by position; Agreement_IdKey ties them to this agreement.
                            Dim _NewMovment As clsAgreementSubProvisionPayment = Movement.Clone
                            _NewMovment.Agent_IdKey = Agent?.IdKey
                            _NewMovment.Agent = Agent?.Clone
                            _NewMovment.Agreement_IdKey = Me.IdKey
                            _NewMovment.PaymentType = PaymentType
                            _NewMovment.MainType = MainType
                            _NewMovment.TargetAgent_IdKey = Target_Agent?.IdKey
                            _NewMovment.TargetAgentType = Target_Agent_Type
                            _NewMovment.TargetAgent = Target_Agent

                            _NewAgreementMovements.Add(_NewMovment)
                            HasChanges = True
                        End If
                    Next
                    ' Reassigning goes through the property setter, which clears every cached
                    ' Agent1 view; this happens even when nothing changed, and PropertyChanged
                    ' below is raised in that case too.
                    Me.ListAppendAgreementMovements = _NewAgreementMovements
                Else

                    ' With no stored movements, every entry of value is added in either set mode,
                    ' so a first note entry creates a movement cloned from the source entry, its
                    ' value included.
                    _NewAgreementMovements = New List(Of clsAgreementSubProvisionPayment)
                    For Each Movement In value
                        Dim _NewMovment As clsAgreementSubProvisionPayment = Movement.Clone
                        _NewMovment.Agent_IdKey = Agent?.IdKey
                        _NewMovment.Agent = Agent?.Clone
                        _NewMovment.Agreement_IdKey = Me.IdKey
                        _NewMovment.PaymentType = PaymentType
                        _NewMovment.MainType = MainType
                        _NewMovment.TargetAgent_IdKey = Target_Agent?.IdKey
                        _NewMovment.TargetAgentType = Target_Agent_Type
                        _NewMovment.TargetAgent = Target_Agent

                        _NewAgreementMovements.Add(_NewMovment)
                    Next

                    Me.ListAppendAgreementMovements = _NewAgreementMovements
                    HasChanges = True
                End If

                If HasChanges Then DoSave_ListAppendAgreementMovements = True

                ' PropertyName comes from CallerMemberName, so a call from a property setter
                ' raises PropertyChanged under that property's name, e.g.
                ' ListAppendAgreementMovements_Agent1_SpecialPayment_Note.
                Me.OnPropertyChanged(PropertyName)
            End If
        End Sub

#Region "Agent1"
        ''' <summary>
        ''' Aktuell nicht implementier
        ''' </summary>
        ReadOnly Property ListAppendAgreementMovements_Agent1_FocusBoni As List(Of clsAgreementSubProvisionPayment)
            Get
                ' Requires Agent1_Idkey to have a value, since .Value is read before the call. It
                ' filters the store by this agreement's Agent1 and the FocusBoni payment type; a
                ' Nothing result is not cached, so the filter reruns on each read until a store
                ' exists.
                If _ListAppendAgreementMovements_Agent1_FocusBoni Is Nothing Then
                    _ListAppendAgreementMovements_Agent1_FocusBoni = _GetListAppendAgreementMovements(Me.Agent1_Idkey.Value, enumAgreementSubProvisionPaymentType.FocusBoni, Me.MainType, Me.Agent1_IdKey_Type_IdKey, Me.Agent1_IdKey_TypeSubAgent)
                End If

                Return _ListAppendAgreementMovements_Agent1_FocusBoni
            End Get
        End Property

        ''' <summary>
        ''' Manually entered focus-bonus movements for Agent1. The getter filters by
        ''' Agent1_IdKey_Type_IdKey as the target id, while the setter passes
        ''' Agent1_IdKey_Type_Agent, whose IdKey becomes the target id both for matching and for new
        ''' movements.
        ''' </summary>
        Property ListAppendAgreementMovements_Agent1_FocusBoniManually As List(Of clsAgreementSubProvisionPayment)
            Get
                If _ListAppendAgreementMovements_Agent1_FocusBoniManually Is Nothing Then
                    _ListAppendAgreementMovements_Agent1_FocusBoniManually = _GetListAppendAgreementMovements(Me.Agent1_Idkey.Value, enumAgreementSubProvisionPaymentType.FocusBoni_Manually, Me.MainType, Me.Agent1_IdKey_Type_IdKey, Me.Agent1_IdKey_TypeSubAgent)
                End If

                Return _ListAppendAgreementMovements_Agent1_FocusBoniManually
            End Get
            Set(value As List(Of clsAgreementSubProvisionPayment))
                ' Writes values only; notes go through the _Note twin below, which shares this
                ' getter.
                _SetListAppendAgreementMovements(value, enumSetMode.Value, Agent1, enumAgreementSubProvisionPaymentType.FocusBoni_Manually, Me.MainType, Me.Agent1_IdKey_Type_Agent, Me.Agent1_IdKey_TypeSubAgent)
            End Set
        End Property

        ''' <summary>
        ''' Reads the same cached list as ListAppendAgreementMovements_Agent1_FocusBoniManually;
        ''' only its setter differs, merging notes instead of values.
        ''' </summary>
        Property ListAppendAgreementMovements_Agent1_FocusBoniManually_Note As List(Of clsAgreementSubProvisionPayment)
            Get
                Return ListAppendAgreementMovements_Agent1_FocusBoniManually
            End Get
            Set(value As List(Of clsAgreementSubProvisionPayment))
                _SetListAppendAgreementMovements(value, enumSetMode.Note, Agent1, enumAgreementSubProvisionPaymentType.FocusBoni_Manually, Me.MainType, Me.Agent1_IdKey_Type_Agent, Me.Agent1_IdKey_TypeSubAgent)
            End Set
        End Property

        ''' <summary>
        ''' Special payments for Agent1, cached and merged the same way as the manual focus-bonus
        ''' entries but under the SpecialPayment payment type.
        ''' </summary>
        Property ListAppendAgreementMovements_Agent1_SpecialPayment As List(Of clsAgreementSubProvisionPayment)
            Get
                If _ListAppendAgreementMovements_Agent1_SpecialPayment Is Nothing Then
                    _ListAppendAgreementMovements_Agent1_SpecialPayment = _GetListAppendAgreementMovements(Me.Agent1_Idkey.Value, enumAgreementSubProvisionPaymentType.SpecialPayment, Me.MainType, Me.Agent1_IdKey_Type_IdKey, Me.Agent1_IdKey_TypeSubAgent)
                End If

                Return _ListAppendAgreementMovements_Agent1_SpecialPayment
            End Get
            Set(value As List(Of clsAgreementSubProvisionPayment))
                _SetListAppendAgreementMovements(value, enumSetMode.Value, Agent1, enumAgreementSubProvisionPaymentType.SpecialPayment, Me.MainType, Me.Agent1_IdKey_Type_Agent, Me.Agent1_IdKey_TypeSubAgent)
            End Set
        End Property

        ''' <summary>
        ''' Note twin of the special-payment list: the same getter result with a Note-mode setter.
        ''' </summary>
        Property ListAppendAgreementMovements_Agent1_SpecialPayment_Note As List(Of clsAgreementSubProvisionPayment)
            Get
                Return ListAppendAgreementMovements_Agent1_SpecialPayment
            End Get
            Set(value As List(Of clsAgreementSubProvisionPayment))
                _SetListAppendAgreementMovements(value, enumSetMode.Note, Agent1, enumAgreementSubProvisionPaymentType.SpecialPayment, Me.MainType, Me.Agent1_IdKey_Type_Agent, Me.Agent1_IdKey_TypeSubAgent)
            End Set
        End Property

        ''' <summary>
        ''' Additional advances for Agent1, following the same pattern with the AdditionalAdvance
        ''' payment type.
        ''' </summary>
        Property ListAppendAgreementMovements_Agent1_AdditionalAdvance As List(Of clsAgreementSubProvisionPayment)
            Get
                If _ListAppendAgreementMovements_Agent1_AdditionalAdvance Is Nothing Then
                    _ListAppendAgreementMovements_Agent1_AdditionalAdvance = _GetListAppendAgreementMovements(Me.Agent1_Idkey.Value, enumAgreementSubProvisionPaymentType.AdditionalAdvance, Me.MainType, Me.Agent1_IdKey_Type_IdKey, Me.Agent1_IdKey_TypeSubAgent)
                End If

                Return _ListAppendAgreementMovements_Agent1_AdditionalAdvance
            End Get
            Set(value As List(Of clsAgreementSubProvisionPayment))
                _SetListAppendAgreementMovements(value, enumSetMode.Value, Agent1, enumAgreementSubProvisionPaymentType.AdditionalAdvance, Me.MainType, Me.Agent1_IdKey_Type_Agent, Me.Agent1_IdKey_TypeSubAgent)
            End Set
        End Property

        ''' <summary>
        ''' Note twin of the additional-advance list.
        ''' </summary>
        Property ListAppendAgreementMovements_Agent1_AdditionalAdvance_Note As List(Of clsAgreementSubProvisionPayment)
            Get
                Return ListAppendAgreementMovements_Agent1_AdditionalAdvance
            End Get
            Set(value As List(Of clsAgreementSubProvisionPayment))
                _SetListAppendAgreementMovements(value, enumSetMode.Note, Agent1, enumAgreementSubProvisionPaymentType.AdditionalAdvance, Me.MainType, Me.Agent1_IdKey_Type_Agent, Me.Agent1_IdKey_TypeSubAgent)
            End Set
        End Property

        ''' <summary>
        '''  its a special incentive which depend on uc.vk for example
        ''' </summary>
        Property ListAppendAgreementMovements_Agent1_SpecialPaymentIncentive As List(Of clsAgreementSubProvisionPayment)
            Get
                If _ListAppendAgreementMovements_Agent1_SpecialPaymentIncentive Is Nothing Then
                    ' Uses the SpecialBoniIncentive payment type; this cache is among those
                    ' cleared by the store setter and by GetAgreementListByTeamLeader.
                    _ListAppendAgreementMovements_Agent1_SpecialPaymentIncentive = _GetListAppendAgreementMovements(Me.Agent1_Idkey.Value, enumAgreementSubProvisionPaymentType.SpecialBoniIncentive, Me.MainType, Me.Agent1_IdKey_Type_IdKey, Me.Agent1_IdKey_TypeSubAgent)
                End If

                Return _ListAppendAgreementMovements_Agent1_SpecialPaymentIncentive
            End Get
            Set(value As List(Of clsAgreementSubProvisionPayment))
                _SetListAppendAgreementMovements(value, enumSetMode.Value, Agent1, enumAgreementSubProvisionPaymentType.SpecialBoniIncentive, Me.MainType, Me.Agent1_IdKey_Type_Agent, Me.Agent1_IdKey_TypeSubAgent)
            End Set
        End Property

        ''' <summary>
        '''  its a special incentive which depend on uc.vk for example
        ''' </summary>
        Property ListAppendAgreementMovements_Agent1_SpecialPaymentIncentive_Note As List(Of clsAgreementSubProvisionPayment)
            Get
                ' Note twin of the incentive list, sharing its cached getter result.
                Return ListAppendAgreementMovements_Agent1_SpecialPaymentIncentive
            End Get
            Set(value As List(Of clsAgreementSubProvisionPayment))
                _SetListAppendAgreementMovements(value, enumSetMode.Note, Agent1, enumAgreementSubProvisionPaymentType.SpecialBoniIncentive, Me.MainType, Me.Agent1_IdKey_Type_Agent, Me.Agent1_IdKey_TypeSubAgent)
            End Set
        End Property

#End Region
#End Region

#End Region

#Region "Functions"

#Region "Provision Calculation Functions"

        'FocusBoni
        Public Shared Function CanCalculate_Prov_FocusBoni(IsRepeated As Boolean, BillingMode As enumBillingMode, FocusBoni_Mvp As Decimal?, MonthValue As Decimal, IsCommissionCancellation As Boolean, IsCommissionStop As Boolean, BaseProvi As Decimal?, IsUpselling As Boolean, AgentIdKeyType As enumAgent1IdKeyType) As Boolean
            ' Starts as True, and each following rule can only turn it False, so the result is
            ' True only if every rule passes, whatever the order of checks.
            Dim Result As Boolean = True

            If IsRepeated Then Result = False
            ' Monthly billing never qualifies, and neither does a repeated agreement.
            If BillingMode = enumBillingMode.Monthly Then Result = False
            ' A focus-bonus minimum above MonthValue blocks the calculation; equal values pass,
            ' and a missing minimum skips this check. Example: FocusBoni_Mvp 50 with MonthValue 40
            ' gives False, while 40 with 40 passes.
            If FocusBoni_Mvp.HasValue AndAlso FocusBoni_Mvp.Value > MonthValue Then Result = False
            If IsCommissionCancellation Then Result = False
            If IsCommissionStop Then Result = False

            ' A missing, zero or negative base provision blocks it.
            If Not BaseProvi.HasValue OrElse (BaseProvi.HasValue AndAlso BaseProvi.Value <= 0) Then Result = False

            ' Checked case by case, this passes only when IsUpselling is False and AgentIdKeyType
            ' is one of the nine types in the first array; every upselling call fails, as does any
            ' other type, for example Upseller1_TeamLeader1 with IsUpselling False.
            If Not (IsUpselling = False AndAlso New enumAgent1IdKeyType() {enumAgent1IdKeyType.None, enumAgent1IdKeyType.Agent1, enumAgent1IdKeyType.TeamLeader1, enumAgent1IdKeyType.TeamLeader2, enumAgent1IdKeyType.SalesManager, enumAgent1IdKeyType.Agent3, enumAgent1IdKeyType.Agent3_TeamLeader1, enumAgent1IdKeyType.Agent3_TeamLeader2, enumAgent1IdKeyType.Agent3_SalesManager}.Contains(AgentIdKeyType)) Or
            (IsUpselling AndAlso New enumAgent1IdKeyType() {enumAgent1IdKeyType.Upseller1, enumAgent1IdKeyType.Upseller1_TeamLeader1, enumAgent1IdKeyType.Upseller1_TeamLeader2, enumAgent1IdKeyType.Upseller1_SalesManager, enumAgent1IdKeyType.Upseller2, enumAgent1IdKeyType.Upseller2_TeamLeader1, enumAgent1IdKeyType.Upseller2_TeamLeader2, enumAgent1IdKeyType.Upseller2_SalesManager}.Contains(AgentIdKeyType)) Then Result = False

            Return Result
        End Function
        Public Shared Function Calculate_Prov_FocusBoni(PercentValue As Decimal?, IsRepeated As Boolean, BillingMode As enumBillingMode, BaseValue As Decimal, FocusBoni_Mvp As Decimal?, MonthValue As Decimal, IsCommissionCancellation As Boolean, IsCommissionStop As Boolean, BaseProvi As Decimal?, IsUpselling As Boolean, AgentIdKeyType As enumAgent1IdKeyType) As Decimal
            ' New Decimal() is zero, so a blocked calculation returns 0.
            Dim Result As Decimal = New Decimal()

            If CanCalculate_Prov_FocusBoni(IsRepeated, BillingMode, FocusBoni_Mvp, MonthValue, IsCommissionCancellation, IsCommissionStop, BaseProvi, IsUpselling, AgentIdKeyType) = True Then
                ' The amount is whatever Percent derives from BaseValue and PercentValue;
                ' PercentValue may be Nothing and is passed on unchanged.
                Result = Percent(BaseValue, PercentValue)
            End If

            Return Result
        End Function

#End Region


#Region "Flat Rate / Production Article"

        ''' <summary>
        ''' Returns True only for the two article ids listed below; Nothing, zero, negative and all
        ''' other ids return False.
        ''' </summary>
        Public Shared Function IsFlateRateArticle(ArtIdKey As Long?) As Boolean
            Dim _Result As Boolean = False

            If ArtIdKey.HasValue AndAlso ArtIdKey.Value > 0 Then


                Select Case ArtIdKey.Value
                    Case 240,
                         308
                        'Flatrate Cml.
                        _Result = True
                    Case Else
                        'nothing by default yet
                End Select

            End If

            Return _Result
        End Function

        ''' <summary>
        ''' Same shape as IsFlateRateArticle over its own three ids; Nothing or non-positive ids
        ''' return False without reaching the Select.
        ''' </summary>
        Public Shared Function IsProductionArticle(ArtIdKey As Long?) As Boolean
            Dim Result As Boolean = False

            If ArtIdKey.HasValue AndAlso ArtIdKey.Value > 0 Then
                Select Case ArtIdKey.Value
                    Case 88,
                        363,
                        474
                        'Production Cml.
                        Result = True
                    Case Else
                        'nothing by default yet
                End Select
            End If

            Return Result
        End Function

#End Region

#End Region

    End Class

End Namespace
