' Holds one agreement's commission figures for statistics: nullable amounts per sales role, the
' people filling each role, and values and display titles derived from them. The split-billing and
' scheduled amounts are plain stored values. Each leader or manager slot is a set of three
' independent properties: an agent object, a Long? id key and an Integer? maximum advance month.
' The read-only properties are recomputed on every read from Vat, the incoming position amounts
' and the assigned agents, passing through mdlMath.GetPercentValue, so changing Vat or an agent
' changes every later read. The setters here only store values and raise no PropertyChanged event,
' even though the class implements INotifyPropertyChanged.
Imports System.ComponentModel
Imports JalraTor.Shared.SharedStructure.Excel.Statistic.Task
Imports JalraTor.Shared.SharedStructure.CSMath
Imports CSStructure


Namespace Excel.Statistic.DORLAZA

    Partial Public Class clsAgreementInfoWithAddInfos
        Inherits clsAgreementBillingInfo

        Implements ComponentModel.INotifyPropertyChanged
        Implements ICloneable
#Region "Vorabprovision"
        ''' <summary>
        ''' The SingelSplit amounts are Decimal? per role, so Nothing means no amount was set and
        ''' stays distinct from 0. This block starts at Agent2; unlike the ToShedule block below, it
        ''' has no Agent1 entry.
        ''' </summary>
        Public Property Agent2_Prov_BillingMode_SingelSplit As Decimal?
        Public Property Agent3_Prov_BillingMode_SingelSplit As Decimal?
        Public Property TeamLeader1_Prov_BillingMode_SingelSplit As Decimal?
        Public Property TeamLeader2_Prov_BillingMode_SingelSplit As Decimal?
        Public Property SalesManager1_Prov_BillingMode_SingelSplit As Decimal?
        ''' <summary>
        ''' Combined names pair a team leader or sales manager with Agent3, Upseller1 or Upseller2.
        ''' This gives each seller-and-leader pair its own amount, separate from the leader's own
        ''' amount above.
        ''' </summary>
        Public Property Agent3_TeamLeader1_Prov_BillingMode_SingelSplit As Decimal?
        Public Property Agent3_TeamLeader2_Prov_BillingMode_SingelSplit As Decimal?
        Public Property Agent3_SalesManager1_Prov_BillingMode_SingelSplit As Decimal?
        Public Property Upseller1_Prov_BillingMode_SingelSplit As Decimal?
        Public Property Upseller1_TeamLeader1_Prov_BillingMode_SingelSplit As Decimal?
        Public Property Upseller1_TeamLeader2_Prov_BillingMode_SingelSplit As Decimal?
        Public Property Upseller1_SalesManager1_Prov_BillingMode_SingelSplit As Decimal?
        Public Property Upseller2_Prov_BillingMode_SingelSplit As Decimal?
        Public Property Upseller2_TeamLeader1_Prov_BillingMode_SingelSplit As Decimal?
        Public Property Upseller2_TeamLeader2_Prov_BillingMode_SingelSplit As Decimal?
        Public Property Upseller2_SalesManager1_Prov_BillingMode_SingelSplit As Decimal?


        ''' <summary>
        ''' The ToShedule amounts cover the same roles as the split-billing amounts, plus Agent1.
        ''' Note the spelling Teamleader here against TeamLeader above; any code that builds these
        ''' property names as strings must match each spelling exactly.
        ''' </summary>
        Public Property Agent1_Prov_ToShedule As Decimal?
        Public Property Agent2_Prov_ToShedule As Decimal?
        Public Property Agent3_Prov_ToShedule As Decimal?
        Public Property Teamleader1_Prov_ToShedule As Decimal?
        Public Property Teamleader2_Prov_ToShedule As Decimal?
        Public Property SalesManager1_Prov_ToShedule As Decimal?
        Public Property Agent3_Teamleader1_Prov_ToShedule As Decimal?
        Public Property Agent3_Teamleader2_Prov_ToShedule As Decimal?
        Public Property Agent3_SalesManager1_Prov_ToShedule As Decimal?
        Public Property Upseller1_Prov_ToShedule As Decimal?
        Public Property Upseller1_Teamleader1_Prov_ToShedule As Decimal?
        Public Property Upseller1_Teamleader2_Prov_ToShedule As Decimal?
        Public Property Upseller1_SalesManager1_Prov_ToShedule As Decimal?
        Public Property Upseller2_Prov_ToShedule As Decimal?
        Public Property Upseller2_Teamleader1_Prov_ToShedule As Decimal?
        Public Property Upseller2_Teamleader2_Prov_ToShedule As Decimal?
        Public Property Upseller2_SalesManager1_Prov_ToShedule As Decimal?
#End Region

#Region "Team und Vertrieb"
        ''' <summary>
        ''' Each leader slot has three separate properties: the agent object, an id key and a
        ''' maximum advance month. Setting the object does not update the id key and setting the key
        ''' does not load an object, so callers that set one must keep the other in step.
        ''' </summary>
        Public Property TeamLeader1 As clsAgentWithAddInfos
            Get
                Return _TeamLeader1
            End Get
            Set
                _TeamLeader1 = Value
            End Set
        End Property


        ''' <summary>
        ''' The key is Long? and is stored without a check against TeamLeader1, so it can be set
        ''' while TeamLeader1 is Nothing.
        ''' </summary>
        Public Property TeamLeader1_IdKey As Long?
            Get
                Return _TeamLeader1_IdKey
            End Get
            Set(value As Long?)
                _TeamLeader1_IdKey = value
            End Set
        End Property

        ''' <summary>
        ''' Integer? keeps "not set" (Nothing) apart from 0 months. The setter accepts any value,
        ''' including negatives, without a range check.
        ''' </summary>
        Public Property TeamLeader1_AdvanceMaxMonth As Integer?
            Get
                Return _TeamLeader1_AdvanceMaxMonth
            End Get
            Set(value As Integer?)
                _TeamLeader1_AdvanceMaxMonth = value
            End Set
        End Property

        ''' <summary>
        ''' Second team leader slot. It follows the same rule as TeamLeader1: the object, the key
        ''' and the month are stored independently.
        ''' </summary>
        Public Property TeamLeader2 As clsAgentWithAddInfos
            Get
                Return _TeamLeader2
            End Get
            Set
                _TeamLeader2 = Value
            End Set
        End Property

        Public Property TeamLeader2_IdKey As Long?
            Get
                Return _TeamLeader2_IdKey
            End Get
            Set(value As Long?)
                _TeamLeader2_IdKey = value
            End Set
        End Property

        ''' <summary>
        ''' No range check, and Nothing stays distinct from 0, as for TeamLeader1_AdvanceMaxMonth.
        ''' </summary>
        Public Property TeamLeader2_AdvanceMaxMonth As Integer?
            Get
                Return _TeamLeader2_AdvanceMaxMonth
            End Get
            Set(value As Integer?)
                _TeamLeader2_AdvanceMaxMonth = value
            End Set
        End Property

        ''' <summary>
        ''' Sales manager slot with the same three-property pattern. Assigning it does not update
        ''' SalesManager1_IdKey.
        ''' </summary>
        Public Property SalesManager1 As clsAgentWithAddInfos
            Get
                Return _SalesManager1
            End Get
            Set
                _SalesManager1 = Value
            End Set
        End Property

        Public Property SalesManager1_IdKey As Long?
            Get
                Return _SalesManager1_IdKey
            End Get
            Set(value As Long?)
                _SalesManager1_IdKey = value
            End Set
        End Property

        Public Property SalesManager1_AdvanceMaxMonth As Integer?
            Get
                Return _SalesManager1_AdvanceMaxMonth
            End Get
            Set(value As Integer?)
                _SalesManager1_AdvanceMaxMonth = value
            End Set
        End Property

        ''' <summary>
        ''' From here on, the slots hold the leaders and manager attached to Agent3 and to each
        ''' upseller. Each is stored apart from TeamLeader1, TeamLeader2 and SalesManager1, so the
        ''' same person can be assigned in several slots.
        ''' </summary>
        Public Property Agent3_TeamLeader1 As clsAgentWithAddInfos
            Get
                Return _Agent3_TeamLeader1
            End Get
            Set
                _Agent3_TeamLeader1 = Value
            End Set
        End Property

        Public Property Agent3_TeamLeader1_IdKey As Long?
            Get
                Return _Agent3_TeamLeader1_IdKey
            End Get
            Set(value As Long?)
                _Agent3_TeamLeader1_IdKey = value
            End Set
        End Property

        Public Property Agent3_TeamLeader1_AdvanceMaxMonth As Integer?
            Get
                Return _Agent3_TeamLeader1_AdvanceMaxMonth
            End Get
            Set(value As Integer?)
                _Agent3_TeamLeader1_AdvanceMaxMonth = value
            End Set
        End Property

        ''' <summary>
        ''' Agent3's second team leader. Its object, key and month are set independently of each
        ''' other.
        ''' </summary>
        Public Property Agent3_TeamLeader2 As clsAgentWithAddInfos
            Get
                Return _Agent3_TeamLeader2
            End Get
            Set
                _Agent3_TeamLeader2 = Value
            End Set
        End Property

        Public Property Agent3_TeamLeader2_IdKey As Long?
            Get
                Return _Agent3_TeamLeader2_IdKey
            End Get
            Set(value As Long?)
                _Agent3_TeamLeader2_IdKey = value
            End Set
        End Property

        Public Property Agent3_TeamLeader2_AdvanceMaxMonth As Integer?
            Get
                Return _Agent3_TeamLeader2_AdvanceMaxMonth
            End Get
            Set(value As Integer?)
                _Agent3_TeamLeader2_AdvanceMaxMonth = value
            End Set
        End Property

        ''' <summary>
        ''' Agent3's sales manager. Nothing links it to SalesManager1 or to Agent3 itself.
        ''' </summary>
        Public Property Agent3_SalesManager1 As clsAgentWithAddInfos
            Get
                Return _Agent3_SalesManager1
            End Get
            Set
                _Agent3_SalesManager1 = Value
            End Set
        End Property

        Public Property Agent3_SalesManager1_IdKey As Long?
            Get
                Return _Agent3_SalesManager1_IdKey
            End Get
            Set(value As Long?)
                _Agent3_SalesManager1_IdKey = value
            End Set
        End Property

        Public Property Agent3_SalesManager1_AdvanceMaxMonth As Integer?
            Get
                Return _Agent3_SalesManager1_AdvanceMaxMonth
            End Get
            Set(value As Integer?)
                _Agent3_SalesManager1_AdvanceMaxMonth = value
            End Set
        End Property

        ''' <summary>
        ''' Upseller1's first team leader. Setting Upseller1 does not fill or clear this slot.
        ''' </summary>
        Public Property Upseller1_TeamLeader1 As clsAgentWithAddInfos
            Get
                Return _Upseller1_TeamLeader1
            End Get
            Set
                _Upseller1_TeamLeader1 = Value
            End Set
        End Property

        Public Property Upseller1_TeamLeader1_IdKey As Long?
            Get
                Return _Upseller1_TeamLeader1_IdKey
            End Get
            Set(value As Long?)
                _Upseller1_TeamLeader1_IdKey = value
            End Set
        End Property

        Public Property Upseller1_TeamLeader1_AdvanceMaxMonth As Integer?
            Get
                Return _Upseller1_TeamLeader1_AdvanceMaxMonth
            End Get
            Set(value As Integer?)
                _Upseller1_TeamLeader1_AdvanceMaxMonth = value
            End Set
        End Property

        ''' <summary>
        ''' Upseller1's second team leader, stored independently like the other slots.
        ''' </summary>
        Public Property Upseller1_TeamLeader2 As clsAgentWithAddInfos
            Get
                Return _Upseller1_TeamLeader2
            End Get
            Set
                _Upseller1_TeamLeader2 = Value
            End Set
        End Property

        Public Property Upseller1_TeamLeader2_IdKey As Long?
            Get
                Return _Upseller1_TeamLeader2_IdKey
            End Get
            Set(value As Long?)
                _Upseller1_TeamLeader2_IdKey = value
            End Set
        End Property

        Public Property Upseller1_TeamLeader2_AdvanceMaxMonth As Integer?
            Get
                Return _Upseller1_TeamLeader2_AdvanceMaxMonth
            End Get
            Set(value As Integer?)
                _Upseller1_TeamLeader2_AdvanceMaxMonth = value
            End Set
        End Property

        ''' <summary>
        ''' Upseller1's sales manager. Its key and month properties follow below and are set
        ''' separately.
        ''' </summary>
        Public Property Upseller1_SalesManager1 As clsAgentWithAddInfos
            Get
                Return _Upseller1_SalesManager1
            End Get
            Set
                _Upseller1_SalesManager1 = Value
            End Set
        End Property

        Public Property Upseller1_SalesManager1_IdKey As Long?
            Get
                Return _Upseller1_SalesManager1_IdKey
            End Get
            Set(value As Long?)
                _Upseller1_SalesManager1_IdKey = value
            End Set
        End Property


        ''' <summary>
        ''' Nothing stays distinct from 0 months here. No bounds are applied on assignment.
        ''' </summary>
        Public Property Upseller1_SalesManager1_AdvanceMaxMonth As Integer?
            Get
                Return _Upseller1_SalesManager1_AdvanceMaxMonth
            End Get
            Set(value As Integer?)
                _Upseller1_SalesManager1_AdvanceMaxMonth = value
            End Set
        End Property

        ''' <summary>
        ''' Upseller2's first team leader. Replacing Upseller2 leaves this slot unchanged.
        ''' </summary>
        Public Property Upseller2_TeamLeader1 As clsAgentWithAddInfos
            Get
                Return _Upseller2_TeamLeader1
            End Get
            Set
                _Upseller2_TeamLeader1 = Value
            End Set
        End Property

        Public Property Upseller2_TeamLeader1_IdKey As Long?
            Get
                Return _Upseller2_TeamLeader1_IdKey
            End Get
            Set(value As Long?)
                _Upseller2_TeamLeader1_IdKey = value
            End Set
        End Property

        Public Property Upseller2_TeamLeader1_AdvanceMaxMonth As Integer?
            Get
                Return _Upseller2_TeamLeader1_AdvanceMaxMonth
            End Get
            Set(value As Integer?)
                _Upseller2_TeamLeader1_AdvanceMaxMonth = value
            End Set
        End Property


        ''' <summary>
        ''' Upseller2's second team leader, stored independently like the other slots.
        ''' </summary>
        Public Property Upseller2_TeamLeader2 As clsAgentWithAddInfos
            Get
                Return _Upseller2_TeamLeader2
            End Get
            Set
                _Upseller2_TeamLeader2 = Value
            End Set
        End Property

        Public Property Upseller2_TeamLeader2_IdKey As Long?
            Get
                Return _Upseller2_TeamLeader2_IdKey
            End Get
            Set(value As Long?)
                _Upseller2_TeamLeader2_IdKey = value
            End Set
        End Property

        Public Property Upseller2_TeamLeader2_AdvanceMaxMonth As Integer?
            Get
                Return _Upseller2_TeamLeader2_AdvanceMaxMonth
            End Get
            Set(value As Integer?)
                _Upseller2_TeamLeader2_AdvanceMaxMonth = value
            End Set
        End Property

        ''' <summary>
        ''' Upseller2's sales manager, the last of the leader and manager slots.
        ''' </summary>
        Public Property Upseller2_SalesManager1 As clsAgentWithAddInfos
            Get
                Return _Upseller2_SalesManager1
            End Get
            Set
                _Upseller2_SalesManager1 = Value
            End Set
        End Property

        Public Property Upseller2_SalesManager1_IdKey As Long?
            Get
                Return _Upseller2_SalesManager1_IdKey
            End Get
            Set(value As Long?)
                _Upseller2_SalesManager1_IdKey = value
            End Set
        End Property

        Public Property Upseller2_SalesManager1_AdvanceMaxMonth As Integer?
            Get
                Return _Upseller2_SalesManager1_AdvanceMaxMonth
            End Get
            Set(value As Integer?)
                _Upseller2_SalesManager1_AdvanceMaxMonth = value
            End Set
        End Property
#End Region

        ''' <summary>
        ''' Vat is a non-nullable Decimal, so a new instance reads 0 until it is set. Agent1_Vat and
        ''' both Netto properties read Vat each time they are evaluated, so changing it changes
        ''' their later results.
        ''' </summary>
        Public Property Vat As Decimal
            Get
                Return _Vat
            End Get
            Set(value As Decimal)
                _Vat = value
            End Set
        End Property

        ''' <summary>
        ''' Returns Vat only when Agent1 belongs to the CommercialAgent group. Return Nothing on a
        ''' Decimal yields 0D, so a caller cannot tell "no VAT applies" from a VAT of 0. Example:
        ''' Vat = 19 with a commercial Agent1 gives 19. With Agent1 = Nothing, or an agent in
        ''' another group, it gives 0.
        ''' </summary>
        Public ReadOnly Property Agent1_Vat As Decimal
            Get

                ' AndAlso short-circuits, so AgentGroup is read only when Agent1 exists. Without
                ' it, an unassigned Agent1 would throw.
                If Agent1 IsNot Nothing AndAlso Agent1.AgentGroup = clsMainAgentAdditionalInfo.enumAgentGroup.CommercialAgent Then
                    Return Vat
                End If
                Return Nothing
            End Get

        End Property

        ''' <summary>
        ''' Stored flag only. None of the calculations here check it, and setting it does not change
        ''' the agent slots.
        ''' </summary>
        Public Property IsMultiAgent As Boolean
            Get
                Return _IsMultiAgent
            End Get
            Set(value As Boolean)
                _IsMultiAgent = value
            End Set
        End Property


        ''' <summary>
        ''' Returns Nothing when no repeat position is set. Otherwise it passes the position value
        ''' and Vat to GetPercentValue in ValueWithPercentToValue mode. The result is not cached and
        ''' is recomputed on every read.
        ''' </summary>
        Public ReadOnly Property Incoming_RepeatPosition_Netto As Decimal?
            Get
                If Incoming_RepeatPosition Is Nothing Then
                    Return Nothing
                End If
                Return mdlMath.GetPercentValue(Incoming_RepeatPosition.Value, Vat, enumPercentCalculate.ValueWithPercentToValue)
            End Get
        End Property
        ''' <summary>
        ''' Same steps as the repeat-position Netto, applied to Incoming_SingelPosition. A null
        ''' input yields Nothing rather than 0.
        ''' </summary>
        Public ReadOnly Property Incoming_SingelPosition_Netto As Decimal?
            Get
                If Incoming_SingelPosition Is Nothing Then
                    Return Nothing
                End If

                Return mdlMath.GetPercentValue(Incoming_SingelPosition.Value, Vat, enumPercentCalculate.ValueWithPercentToValue)
            End Get
        End Property


        ''' <summary>
        ''' Depends on Incoming_RepeatPosition_Netto, so a null repeat position passes through both
        ''' properties as Nothing. The Netto getter runs twice per read, once for the null check and
        ''' once for .Value, calling GetPercentValue each time.
        ''' </summary>
        Public ReadOnly Property Incoming_RepeatPosition_Percent As Decimal?
            Get
                If Incoming_RepeatPosition_Netto Is Nothing Then
                    Return Nothing
                End If
                ' The base is FullSalesNetto, converted with CDec, and the net repeat amount is
                ' the second argument in ValueFromValueToPercent mode. The single-position percent
                ' below uses Art_ValueSum as its base instead, so the two percentages are measured
                ' against different totals.
                Return mdlMath.GetPercentValue(CDec(FullSalesNetto), Incoming_RepeatPosition_Netto.Value, enumPercentCalculate.ValueFromValueToPercent)
            End Get
        End Property
        Public ReadOnly Property Incoming_SingelPosition_Percent As Decimal?
            Get
                If Incoming_SingelPosition_Netto Is Nothing Then
                    Return Nothing
                End If
                ' Same steps as the repeat-position percent, but measured against
                ' CDec(Art_ValueSum). The Netto property is again evaluated twice per read.
                Return mdlMath.GetPercentValue(CDec(Art_ValueSum), Incoming_SingelPosition_Netto.Value, enumPercentCalculate.ValueFromValueToPercent)
            End Get
        End Property


        ''' <summary>
        ''' Non-nullable Decimal, so it reads 0 until assigned. The setter stores the value with no
        ''' checks.
        ''' </summary>
        Public Property CountValue As Decimal
            Get
                Return _CountValue
            End Get
            Set(value As Decimal)
                _CountValue = value
            End Set
        End Property

        ''' <summary>
        ''' Agent1 drives Agent1_Vat and all the Agent1 title properties. Replacing or clearing it
        ''' changes those results on their next read.
        ''' </summary>
        Public Property Agent1 As clsAgentWithAddInfos
            Get
                Return _Agent1
            End Get
            Set(value As clsAgentWithAddInfos)
                _Agent1 = value
            End Set
        End Property

        ''' <summary>
        ''' Agent2 is read by Agent2_Title, Agent2_AgentTypeTitle and Agent2_Teamleiter_Title, which
        ''' return an empty string when it is Nothing.
        ''' </summary>
        Public Property Agent2 As clsAgentWithAddInfos
            Get
                Return _Agent2
            End Get
            Set(value As clsAgentWithAddInfos)
                _Agent2 = value
            End Set
        End Property

        ''' <summary>
        ''' Agent3 feeds its three title properties. Assigning it does not update the Agent3_ leader
        ''' and manager slots.
        ''' </summary>
        Public Property Agent3 As clsAgentWithAddInfos

            Get
                Return _Agent3
            End Get
            Set(value As clsAgentWithAddInfos)
                _Agent3 = value
            End Set
        End Property

        ''' <summary>
        ''' Upseller1 is read by Upseller1_Title and Upseller1_AgentTypeTitle. Its leader slots are
        ''' set separately.
        ''' </summary>
        Public Property Upseller1 As clsAgentWithAddInfos
            Get
                Return _Upseller1
            End Get
            Set(value As clsAgentWithAddInfos)
                _Upseller1 = value
            End Set
        End Property

        ''' <summary>
        ''' Upseller2 is read by its two title properties in the same way as Upseller1.
        ''' </summary>
        Public Property Upseller2 As clsAgentWithAddInfos
            Get
                Return _Upseller2
            End Get
            Set(value As clsAgentWithAddInfos)
                _Upseller2 = value
            End Set
        End Property

        ''' <summary>
        ''' The Original slots are independent of Agent1 to Upseller2. Setting Agent1 does not touch
        ''' OriginalAgent1, so both can hold different people at once.
        ''' </summary>
        Public Property OriginalAgent1 As clsAgentWithAddInfos
            Get
                Return _OriginalAgent1
            End Get
            Set
                _OriginalAgent1 = Value
            End Set
        End Property

        ''' <summary>
        ''' Stored like OriginalAgent1, with no link to Agent2.
        ''' </summary>
        Public Property OriginalAgent2 As clsAgentWithAddInfos
            Get
                Return _OriginalAgent2
            End Get
            Set
                _OriginalAgent2 = Value
            End Set
        End Property
        ''' <summary>
        ''' Stored like OriginalAgent1, with no link to Agent3.
        ''' </summary>
        Public Property OriginalAgent3 As clsAgentWithAddInfos
            Get
                Return _OriginalAgent3
            End Get
            Set
                _OriginalAgent3 = Value
            End Set
        End Property

        ''' <summary>
        ''' Stored like OriginalAgent1, with no link to Upseller1.
        ''' </summary>
        Public Property OriginalUpseller1 As clsAgentWithAddInfos
            Get
                Return _OriginalUpseller1
            End Get
            Set
                _OriginalUpseller1 = Value
            End Set
        End Property

        ''' <summary>
        ''' Stored like OriginalAgent1, with no link to Upseller2.
        ''' </summary>
        Public Property OriginalUpseller2 As clsAgentWithAddInfos
            Get
                Return _OriginalUpseller2
            End Get
            Set
                _OriginalUpseller2 = Value
            End Set
        End Property


        ''' <summary>
        ''' The null-conditional ?. returns Nothing when OriginalAgent1 is unset, while Agent1_Title
        ''' returns "". Code that compares titles to "" has to handle both results.
        ''' </summary>
        Public ReadOnly Property OriginalAgent1_Title As String
            Get
                Return OriginalAgent1?.Title
            End Get
        End Property

        ''' <summary>
        ''' Falls back to "" when Agent1 is Nothing. If Agent1.Title is itself Nothing, that value
        ''' is returned unchanged.
        ''' </summary>
        Public ReadOnly Property Agent1_Title As String
            Get
                If Agent1 IsNot Nothing Then
                    Return Agent1.Title
                End If
                Return ""
            End Get
        End Property
        Public ReadOnly Property Agent2_Title As String
            Get
                If Agent2 IsNot Nothing Then
                    Return Agent2.Title
                End If
                Return ""
            End Get
        End Property
        Public ReadOnly Property Agent3_Title As String
            Get
                If Agent3 IsNot Nothing Then
                    Return Agent3.Title
                End If
                Return ""
            End Get
        End Property
        ''' <summary>
        ''' Starts from String.Empty and overwrites it only when Upseller1 exists. This gives the
        ''' same result as the early-return pattern used for the agent titles.
        ''' </summary>
        Public ReadOnly Property Upseller1_Title As String
            Get
                Dim s = String.Empty
                If Upseller1 IsNot Nothing Then
                    s = Upseller1.Title
                End If
                Return s
            End Get
        End Property
        Public ReadOnly Property Upseller2_Title As String
            Get
                Dim s = String.Empty
                If Upseller2 IsNot Nothing Then
                    s = Upseller2.Title
                End If
                Return s
            End Get
        End Property
        ''' <summary>
        ''' Gives String.Empty when Agent1 is unset. Otherwise it passes MainType_Title through as
        ''' the agent reports it.
        ''' </summary>
        Public ReadOnly Property Agent1_MainTypeTitle As String
            Get
                If Agent1 IsNot Nothing Then
                    Return Agent1.MainType_Title
                End If
                Return String.Empty
            End Get
        End Property
        ''' <summary>
        ''' Like the other AgentTypeTitle properties, this returns String.Empty rather than Nothing
        ''' when the agent slot is empty.
        ''' </summary>
        Public ReadOnly Property Agent1_AgentTypeTitle As String
            Get
                If Agent1 IsNot Nothing Then
                    Return Agent1.AgentTypeTitle
                End If
                Return String.Empty
            End Get
        End Property
        Public ReadOnly Property Agent2_AgentTypeTitle As String
            Get
                If Agent2 IsNot Nothing Then
                    Return Agent2.AgentTypeTitle
                End If
                Return String.Empty
            End Get
        End Property
        Public ReadOnly Property Agent3_AgentTypeTitle As String
            Get
                If Agent3 IsNot Nothing Then
                    Return Agent3.AgentTypeTitle
                End If
                Return String.Empty
            End Get
        End Property

        ''' <summary>
        ''' Same fallback as the agent versions: String.Empty when Upseller1 is Nothing.
        ''' </summary>
        Public ReadOnly Property Upseller1_AgentTypeTitle As String
            Get
                If Upseller1 IsNot Nothing Then
                    Return Upseller1.AgentTypeTitle
                End If
                Return String.Empty
            End Get
        End Property
        Public ReadOnly Property Upseller2_AgentTypeTitle As String
            Get
                If Upseller2 IsNot Nothing Then
                    Return Upseller2.AgentTypeTitle
                End If
                Return String.Empty
            End Get
        End Property

        ''' <summary>
        ''' Reads TeamLeader_Title from the agent object itself, not from this class's TeamLeader1
        ''' property. The two can name different people because nothing keeps them in sync.
        ''' </summary>
        Public ReadOnly Property Agent1_Teamleiter_Title As String
            Get
                If Agent1 IsNot Nothing Then
                    Return Agent1.TeamLeader_Title
                End If
                Return String.Empty
            End Get
        End Property
        Public ReadOnly Property Agent2_Teamleiter_Title As String
            Get
                If Agent2 IsNot Nothing Then
                    Return Agent2.TeamLeader_Title
                End If
                Return String.Empty
            End Get
        End Property
        ''' <summary>
        ''' Same source as Agent1_Teamleiter_Title, taken from Agent3. It is unrelated to
        ''' Agent3_TeamLeader1 and Agent3_TeamLeader2.
        ''' </summary>
        Public ReadOnly Property Agent3_Teamleiter_Title As String
            Get
                If Agent3 IsNot Nothing Then
                    Return Agent3.TeamLeader_Title
                End If
                Return String.Empty
            End Get
        End Property

    End Class


End Namespace
