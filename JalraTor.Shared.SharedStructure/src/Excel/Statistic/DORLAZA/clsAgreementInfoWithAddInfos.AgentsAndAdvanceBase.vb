' Holds one agreement's billing row, extended with agent keys, advance bases and new-agreement
' commission values. The enumAgent1IdKeyType selector in Agent1_IdKey_Type decides which agent the
' read-only resolvers report on: the sub-agent kind, the cloned agent object, its id key and its
' title. All four resolvers split the selector into the same five branches. Each of the four named
' groups of four members points at one Original* agent. The None member points at the current
' Agent1 instead. OnPropertyChanged is the class's way to raise PropertyChanged for listeners.
Imports CSStructure

Namespace Excel.Statistic.DORLAZA

    Partial Public Class clsAgreementInfoWithAddInfos : Inherits clsAgreementBillingInfo : Implements System.ICloneable : Implements System.ComponentModel.INotifyPropertyChanged
        ''' <summary>
        ''' Sets only MainType and BillingStateClarified. Agent1_IdKey_Type keeps the enum default
        ''' of 0, which is Agent1, so a new instance resolves to OriginalAgent1 and
        ''' OriginalAgent1_Idkey until the selector is changed.
        ''' </summary>
        Public Sub New()
            MainType = Excel.Statistic.PilotList.enumPilotListMainType.Agent
            BillingStateClarified = enumBillingStateClarified.None
        End Sub
        ''' <summary>
        ''' Starts as Agent because of the constructor, not because of an initializer on the
        ''' property.
        ''' </summary>
        Public Property MainType As Excel.Statistic.PilotList.enumPilotListMainType

#If False Then ' A repeat of members that this class holds elsewhere: left out of the build.
        Private Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
#End If
        ''' <summary>
        ''' Name must match the exact property name, because listeners use it to decide which value
        ''' to reread; a misspelled name refreshes nothing.
        ''' </summary>
        Protected Sub OnPropertyChanged(ByVal Name As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(Name))
        End Sub
        Public Property BillingStateClarified As enumBillingStateClarified

        ''' <summary>
        ''' Select Case True tests the conditions in order and takes the first match. None, and any
        ''' value without a case, falls through to the literal "Unbekannt".
        ''' </summary>
        Public ReadOnly Property BillingStateClarifiedTitle As String
            Get
                Select Case True
                    Case BillingStateClarified = enumBillingStateClarified.ClarifiedBO
                        Return _cnstBillingStateClarified_ClarifiedBO
                    Case BillingStateClarified = enumBillingStateClarified.Clarified
                        Return _cnstBillingStateClarified_Clarified
                    Case BillingStateClarified = enumBillingStateClarified.Unexplained
                        Return _cnstBillingStateClarified_Unexplained
                    Case Else
                        Return "Unbekannt"
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Plain flags that no code in this class reads.
        ''' </summary>
        Public Property IsProviStornoManuallyDone As Boolean
        Public Property DidSegmentChanged As Boolean

        ''' <summary>
        ''' The repeat and single incoming amounts each come with their own nullable date, so an
        ''' amount and its date can be null independently of each other.
        ''' </summary>
        Public Property Incoming_RepeatPosition As System.Nullable(Of Decimal)
        Public Property Incoming_SingelPosition As System.Nullable(Of Decimal)
        Public Property Incoming_RepeatPosition_Date As System.Nullable(Of DateTime)
        Public Property Incoming_SingelPosition_Date As System.Nullable(Of DateTime)

        Public Property InsertDate As System.Nullable(Of Date)
        Public Property InsertDateWK As JalraTor.Shared.SharedStructure.Calendar.Date.clsTargetWeek

        Public Property MBA As String
        Public Property Nr As String
        ''' <summary>
        ''' Starts as Nothing, not 0, so a missing branch stays distinct from an id of zero.
        ''' </summary>
        Public Property Branche_IdKey As System.Nullable(Of Long) = CType(Nothing, System.Nullable(Of Long))
        Public Property Branche_Title As String = String.Empty

        ''' <summary>
        ''' Initialized to String.Empty, so string calls on a new instance do not meet Nothing.
        ''' </summary>
        Public Property Main_Counties As String = String.Empty
        Public Property Object_Counties As String = String.Empty

        Public Property Object_OtherInfo3 As String
        Public Property Object_EndDate As System.Nullable(Of Date)

        ''' <summary>
        ''' Each group of four members (the base role plus its two team leaders and its sales
        ''' manager) resolves to one agent in the resolvers below. Agent1, TeamLeader1, TeamLeader2
        ''' and SalesManager form the Agent1 group. None is the last member, so its underlying value
        ''' is 16, while Agent1 is 0.
        ''' </summary>
        Public Enum enumAgent1IdKeyType
            Agent1
            Agent3
            Upseller1
            Upseller2
            Agent3_TeamLeader1
            Agent3_TeamLeader2
            Agent3_SalesManager
            TeamLeader1
            TeamLeader2
            SalesManager
            Upseller1_TeamLeader1
            Upseller1_TeamLeader2
            Upseller1_SalesManager
            Upseller2_TeamLeader1
            Upseller2_TeamLeader2
            Upseller2_SalesManager
            None
        End Enum
        Public Property Agent1_IdKey_Type As enumAgent1IdKeyType
        ''' <summary>
        ''' Maps the selector to the sub-agent kind. The Agent3 group maps to
        ''' enumAgreementSubAgent.Agent2. None maps to Agent1, the same result as the Agent1 group.
        ''' Case Else is reached only by a value outside the enum, for example an integer cast in.
        ''' It then stops in an attached debugger; without one, it returns
        ''' enumAgreementSubAgent.None.
        ''' </summary>
        Public ReadOnly Property Agent1_IdKey_TypeSubAgent As CSStructure.enumAgreementSubAgent
            Get
                Dim _Return As enumAgreementSubAgent = enumAgreementSubAgent.None
                Select Case Agent1_IdKey_Type
                    Case enumAgent1IdKeyType.Agent1, enumAgent1IdKeyType.TeamLeader1, enumAgent1IdKeyType.TeamLeader2, enumAgent1IdKeyType.SalesManager
                        _Return = enumAgreementSubAgent.Agent1
                    Case enumAgent1IdKeyType.Agent3, enumAgent1IdKeyType.Agent3_TeamLeader1, enumAgent1IdKeyType.Agent3_TeamLeader2, enumAgent1IdKeyType.Agent3_SalesManager
                        _Return = enumAgreementSubAgent.Agent2
                    Case enumAgent1IdKeyType.Upseller1, enumAgent1IdKeyType.Upseller1_TeamLeader1, enumAgent1IdKeyType.Upseller1_TeamLeader2, enumAgent1IdKeyType.Upseller1_SalesManager
                        _Return = enumAgreementSubAgent.Upseller1
                    Case enumAgent1IdKeyType.Upseller2, enumAgent1IdKeyType.Upseller2_TeamLeader1, enumAgent1IdKeyType.Upseller2_TeamLeader2, enumAgent1IdKeyType.Upseller2_SalesManager
                        _Return = enumAgreementSubAgent.Upseller2
                    Case enumAgent1IdKeyType.None
                        _Return = enumAgreementSubAgent.Agent1
                    Case Else
                        If System.Diagnostics.Debugger.IsAttached() Then : System.Diagnostics.Debugger.Break() : End If
                End Select
                Return _Return
            End Get
        End Property
        ''' <summary>
        ''' Returns the Clone() result of the chosen agent, not the stored reference. The ?. yields
        ''' Nothing when that agent is Nothing. For example, Upseller1_TeamLeader2 takes
        ''' OriginalUpseller1, while None takes the current Agent1 rather than OriginalAgent1.
        ''' </summary>
        Public ReadOnly Property Agent1_IdKey_Type_Agent As clsAgentWithAddInfos
            Get
                Dim _Return As clsAgentWithAddInfos = Nothing
                Select Case Agent1_IdKey_Type
                    Case enumAgent1IdKeyType.Agent1, enumAgent1IdKeyType.TeamLeader1, enumAgent1IdKeyType.TeamLeader2, enumAgent1IdKeyType.SalesManager
                        _Return = OriginalAgent1?.Clone()
                    Case enumAgent1IdKeyType.Agent3, enumAgent1IdKeyType.Agent3_TeamLeader1, enumAgent1IdKeyType.Agent3_TeamLeader2, enumAgent1IdKeyType.Agent3_SalesManager
                        _Return = OriginalAgent3?.Clone()
                    Case enumAgent1IdKeyType.Upseller1, enumAgent1IdKeyType.Upseller1_TeamLeader1, enumAgent1IdKeyType.Upseller1_TeamLeader2, enumAgent1IdKeyType.Upseller1_SalesManager
                        _Return = OriginalUpseller1?.Clone()
                    Case enumAgent1IdKeyType.Upseller2, enumAgent1IdKeyType.Upseller2_TeamLeader1, enumAgent1IdKeyType.Upseller2_TeamLeader2, enumAgent1IdKeyType.Upseller2_SalesManager
                        _Return = OriginalUpseller2?.Clone()
                    Case enumAgent1IdKeyType.None
                        _Return = Agent1?.Clone()
                    Case Else
                        If System.Diagnostics.Debugger.IsAttached() Then : System.Diagnostics.Debugger.Break() : End If
                End Select
                Return _Return
            End Get
        End Property
        ''' <summary>
        ''' Uses the same branch layout as the agent resolver, so the key returned and the agent
        ''' returned come from the same slot. The Agent3 group returns OriginalAgent3_IdKey even
        ''' though its sub-agent kind is Agent2. An unknown selector value leaves the initial
        ''' Nothing.
        ''' </summary>
        Public ReadOnly Property Agent1_IdKey_Type_IdKey As System.Nullable(Of Long)
            Get
                Agent1_IdKey_Type_IdKey = Nothing
                Select Case Agent1_IdKey_Type
                    Case enumAgent1IdKeyType.Agent1, enumAgent1IdKeyType.TeamLeader1, enumAgent1IdKeyType.TeamLeader2, enumAgent1IdKeyType.SalesManager
                        Agent1_IdKey_Type_IdKey = OriginalAgent1_Idkey
                    Case enumAgent1IdKeyType.Agent3, enumAgent1IdKeyType.Agent3_TeamLeader1, enumAgent1IdKeyType.Agent3_TeamLeader2, enumAgent1IdKeyType.Agent3_SalesManager
                        Agent1_IdKey_Type_IdKey = OriginalAgent3_IdKey
                    Case enumAgent1IdKeyType.Upseller1, enumAgent1IdKeyType.Upseller1_TeamLeader1, enumAgent1IdKeyType.Upseller1_TeamLeader2, enumAgent1IdKeyType.Upseller1_SalesManager
                        Agent1_IdKey_Type_IdKey = OriginalUpseller1_IdKey
                    Case enumAgent1IdKeyType.Upseller2, enumAgent1IdKeyType.Upseller2_TeamLeader1, enumAgent1IdKeyType.Upseller2_TeamLeader2, enumAgent1IdKeyType.Upseller2_SalesManager
                        Agent1_IdKey_Type_IdKey = OriginalUpseller2_IdKey
                    Case enumAgent1IdKeyType.None
                        Agent1_IdKey_Type_IdKey = Agent1_Idkey
                    Case Else
                        If System.Diagnostics.Debugger.IsAttached() Then : System.Diagnostics.Debugger.Break() : End If
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Starts from Nothing and keeps it when the chosen agent is Nothing or the selector has no
        ''' case. Otherwise it returns that agent's Title, picked by the same branches as the other
        ''' resolvers.
        ''' </summary>
        Public ReadOnly Property TargetAgent_Title As String
            Get
                TargetAgent_Title = Nothing
                Select Case Agent1_IdKey_Type
                    Case enumAgent1IdKeyType.Agent1, enumAgent1IdKeyType.TeamLeader1, enumAgent1IdKeyType.TeamLeader2, enumAgent1IdKeyType.SalesManager
                        TargetAgent_Title = OriginalAgent1?.Title
                    Case enumAgent1IdKeyType.Agent3, enumAgent1IdKeyType.Agent3_TeamLeader1, enumAgent1IdKeyType.Agent3_TeamLeader2, enumAgent1IdKeyType.Agent3_SalesManager
                        TargetAgent_Title = OriginalAgent3?.Title
                    Case enumAgent1IdKeyType.Upseller1, enumAgent1IdKeyType.Upseller1_TeamLeader1, enumAgent1IdKeyType.Upseller1_TeamLeader2, enumAgent1IdKeyType.Upseller1_SalesManager
                        TargetAgent_Title = OriginalUpseller1?.Title
                    Case enumAgent1IdKeyType.Upseller2, enumAgent1IdKeyType.Upseller2_TeamLeader1, enumAgent1IdKeyType.Upseller2_TeamLeader2, enumAgent1IdKeyType.Upseller2_SalesManager
                        TargetAgent_Title = OriginalUpseller2?.Title
                    Case enumAgent1IdKeyType.None
                        TargetAgent_Title = Agent1?.Title
                    Case Else
                        If System.Diagnostics.Debugger.IsAttached() Then : System.Diagnostics.Debugger.Break() : End If
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Current keys. Among the resolvers above, only Agent1_Idkey is read, and only for the
        ''' None selector.
        ''' </summary>
        Public Property Agent1_Idkey As System.Nullable(Of Long)
        Public Property Agent2_IdKey As System.Nullable(Of Long)
        Public Property Agent3_IdKey As System.Nullable(Of Long)
        Public Property Upseller1_IdKey As System.Nullable(Of Long)
        Public Property Upseller2_IdKey As System.Nullable(Of Long)

        ''' <summary>
        ''' Original keys. The resolvers read these for every named selector group, so changing the
        ''' current keys does not change what those groups report.
        ''' </summary>
        Public Property OriginalAgent1_Idkey As System.Nullable(Of Long)
        Public Property OriginalAgent2_IdKey As System.Nullable(Of Long)
        Public Property OriginalAgent3_IdKey As System.Nullable(Of Long)
        Public Property OriginalUpseller1_IdKey As System.Nullable(Of Long)
        Public Property OriginalUpseller2_IdKey As System.Nullable(Of Long)

        Public Property AgreementAdditionalName As String
        Public Property AltStartDate As System.Nullable(Of Date)
        Public Property AltEndDate As System.Nullable(Of Date)

        ''' <summary>
        ''' Initialized to String.Empty because Agent1_Advance_BaseByLicence calls StartsWith on it.
        ''' Setting it to Nothing makes that property throw a NullReferenceException.
        ''' </summary>
        Public Property CurrentLicense As String = String.Empty
        ''' <summary>
        ''' One plain advance base and one repeat base per role. Only Agent1 gets a
        ''' license-dependent choice between the two, in the property below.
        ''' </summary>
        Public Property Agent1_Advance_Base As System.Nullable(Of Decimal)
        Public Property Agent3_Advance_Base As System.Nullable(Of Decimal)
        Public Property Upseller1_Advance_Base As System.Nullable(Of Decimal)
        Public Property Upseller2_Advance_Base As System.Nullable(Of Decimal)
        Public Property Agent1_AdvanceRepeat_Base As System.Nullable(Of Decimal)
        Public Property Agent3_AdvanceRepeat_Base As System.Nullable(Of Decimal)
        Public Property Upseller1_AdvanceRepeat_Base As System.Nullable(Of Decimal)
        Public Property Upseller2_AdvanceRepeat_Base As System.Nullable(Of Decimal)
        ''' <summary>
        ''' Defaults to Agent1_Advance_Base and swaps in Agent1_AdvanceRepeat_Base only when both
        ''' tests pass. For example, CurrentLicense "0096598-01" with IsRepeated True returns the
        ''' repeat base. The same license with IsRepeated False, or any license with another prefix,
        ''' returns the plain base.
        ''' </summary>
        Public ReadOnly Property Agent1_Advance_BaseByLicence As System.Nullable(Of Decimal)
            Get
                Agent1_Advance_BaseByLicence = Agent1_Advance_Base
                If CurrentLicense.StartsWith("0096598") Then
                    'bei den Lizenzen aus 096598 wird in den AlltagsSAR Vorauszahlungen für Folgejahre nicht addiert, sondern gestundet/verschoben
                    If IsRepeated = True Then
                        Agent1_Advance_BaseByLicence = Agent1_AdvanceRepeat_Base
                    End If
                End If
            End Get
        End Property


        ''' <summary>
        ''' Advance bases for the team leaders and sales manager above Agent1. These match the
        ''' TeamLeader1, TeamLeader2 and SalesManager selector members, though here the sales
        ''' manager fields carry a trailing 1.
        ''' </summary>
        Public Property TeamLeader1_Advance_Base As System.Nullable(Of Decimal)
        Public Property TeamLeader2_Advance_Base As System.Nullable(Of Decimal)
        Public Property SalesManager1_Advance_Base As System.Nullable(Of Decimal)

        ''' <summary>
        ''' Advance bases for the leaders above Agent3, Upseller1 and Upseller2. Their names mirror
        ''' the selector groups, so a caller can pair a selector value with its field.
        ''' </summary>
        Public Property Agent3_TeamLeader1_Advance_Base As System.Nullable(Of Decimal)
        Public Property Agent3_TeamLeader2_Advance_Base As System.Nullable(Of Decimal)
        Public Property Agent3_SalesManager1_Advance_Base As System.Nullable(Of Decimal)
        Public Property Upseller1_TeamLeader1_Advance_Base As System.Nullable(Of Decimal)
        Public Property Upseller1_TeamLeader2_Advance_Base As System.Nullable(Of Decimal)
        Public Property Upseller1_SalesManager1_Advance_Base As System.Nullable(Of Decimal)
        Public Property Upseller2_TeamLeader1_Advance_Base As System.Nullable(Of Decimal)
        Public Property Upseller2_TeamLeader2_Advance_Base As System.Nullable(Of Decimal)
        Public Property Upseller2_SalesManager1_Advance_Base As System.Nullable(Of Decimal)

        ''' <summary>
        ''' New-agreement commission per role, Agent2 included. They are nullable, so a null value
        ''' stays distinct from zero.
        ''' </summary>
        Public Property Agent1_Prov_NewAgreement As System.Nullable(Of Decimal)
        Public Property Agent2_Prov_NewAgreement As System.Nullable(Of Decimal)
        Public Property Agent3_Prov_NewAgreement As System.Nullable(Of Decimal)
        Public Property Upseller1_Prov_NewAgreement As System.Nullable(Of Decimal)
        Public Property Upseller2_Prov_NewAgreement As System.Nullable(Of Decimal)

        ''' <summary>
        ''' Commission values for Agent1's team leaders and sales manager, named in the same pattern
        ''' as the matching advance bases.
        ''' </summary>
        Public Property TeamLeader1_Prov_NewAgreement As System.Nullable(Of Decimal)
        Public Property TeamLeader2_Prov_NewAgreement As System.Nullable(Of Decimal)
        Public Property SalesManager1_Prov_NewAgreement As System.Nullable(Of Decimal)

        ''' <summary>
        ''' Commission values for the leaders above Agent3 and Upseller1, again in the naming
        ''' pattern of the advance-base fields.
        ''' </summary>
        Public Property Agent3_TeamLeader1_Prov_NewAgreement As System.Nullable(Of Decimal)
        Public Property Agent3_TeamLeader2_Prov_NewAgreement As System.Nullable(Of Decimal)
        Public Property Agent3_SalesManager1_Prov_NewAgreement As System.Nullable(Of Decimal)
        Public Property Upseller1_TeamLeader1_Prov_NewAgreement As System.Nullable(Of Decimal)
        Public Property Upseller1_TeamLeader2_Prov_NewAgreement As System.Nullable(Of Decimal)
        Public Property Upseller1_SalesManager1_Prov_NewAgreement As System.Nullable(Of Decimal)

    End Class


End Namespace
