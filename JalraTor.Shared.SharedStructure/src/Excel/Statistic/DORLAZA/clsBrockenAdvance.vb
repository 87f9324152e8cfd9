' Holds one agent's figures for one agreement, together with a master list of payment movements,
' and exposes filtered, editable views of that list for the advance storno and advance storno
' holdback payment types. Reading a view filters the master list by agent, payment type, main type
' and target agent, then caches the result. Assigning the master list drops both caches. Writing a
' view merges the incoming rows into a copy of the master list according to a set mode (amount,
' note or date). It then stores the copy back, sets the save flag and raises PropertyChanged under
' the name of the view property that was set.
Imports System.ComponentModel
Imports CSStructure
Imports JalraTor.Shared.SharedStructure.Excel

Namespace Excel.Statistic.DORLAZA
    Public Class clsBrockenAdvance
        Implements ICloneable
        Implements INotifyPropertyChanged

        Public Sub New()

        End Sub
        ''' <summary>
        ''' Default main type. It is part of the getter filter and is also stamped on new movement
        ''' rows, so changing it switches which rows the views show and which rows edits land on.
        ''' </summary>
        Public Property MainType As PilotList.enumPilotListMainType = Excel.Statistic.PilotList.enumPilotListMainType.Agent
        ''' <summary>
        ''' Declared Private with an Implements clause, so handlers attach through the
        ''' INotifyPropertyChanged interface. Only the movement merge calls OnPropertyChanged; the
        ''' plain auto-properties here raise nothing when set.
        ''' </summary>
        Private Event PropertyChanged(sender As Object, e As PropertyChangedEventArgs) Implements INotifyPropertyChanged.PropertyChanged
        Protected Sub OnPropertyChanged(Name As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(Name))
        End Sub

        ''' <summary>
        ''' Ids and objects are set independently. The views filter by the id properties, while
        ''' edits match and stamp rows using the Agent and TargetAgent objects.
        ''' </summary>
        Public Property Agent_IdKey As Long
        Public Property Agent As clsAgentWithAddInfos = Nothing
        Public Property TargetAgent_IdKey As Long?
        Public Property TargetAgent As clsAgentWithAddInfos = Nothing
        Public Property TargetAgentType As enumAgreementSubAgent = enumAgreementSubAgent.None
        Public Property Agreement_IdKey As Long
        Public Property Agreement As clsAgreementInfoWithAddInfos = Nothing
        ''' <summary>
        ''' The figures are nullable, so an unset amount stays distinct from zero; Clone copies each
        ''' of them by value.
        ''' </summary>
        Public Property BrockenAdvance As Decimal?
        Public Property PayedAdvance As Decimal?
        Public Property PayedAdvanceAdditional As Decimal?
        Public Property PayedAdvanceStorno As Decimal?
        Public Property PayedAdvanceStorno_Holdback As Decimal?
        Public Property PayedProv As Decimal?
        Public Property PayedProvAdditonal As Decimal?
        Public Property PayedProvStorno As Decimal?
        Public Property PayedProvStornoOpen As Decimal?

        Public Property CalculateFullProv As Decimal?
        Public Property CalculateMonthProv As Decimal?
        Public Property CalculateUpcommingProv As Decimal?
        Public Property CalculateUpcommingProvReduction As Decimal?

        Public Property CalculateFullAgreementValue As Decimal?
        Public Property CalculateMonthAgreementValue As Decimal?
        Public Property CalculateProvPercent As Decimal?

        Public Property CalculateSplitBillingsCount As Integer?
        Public Property CalculateMulitplicate As Decimal?
        Public Property CalculateOpenMonth As Integer?

        Public Property AgreementIsRepeat As Boolean?
        Public Property BasicProvision As Decimal?
        Public Property CustomerCare As Decimal?
        Public Property Provision_Boni As Decimal?
        Public Property Provision_Mali As Decimal?
        Public Property RunTime As Integer?
        Public Property NettoValue As Decimal?
        Public Property BruttoValue As Decimal?
        Public Property CalculateEndDate As Date?
        Public Property LastCalculateDate As Date?

        ''' <summary>
        ''' Returns the master-list rows for one agent, payment type and main type whose target is
        ''' either the given target agent with the given target type, or no target at all (Nothing
        ''' or 0). Example: with target 7 of type T, rows aimed at 7/T and untargeted rows match,
        ''' but rows aimed at 8 do not. The result is Nothing, not an empty list, when the master
        ''' list is Nothing or the agent id is not above zero.
        ''' </summary>
        Private Function _GetListAppendAgreementMovements(Agent_IdKey As Long?, PaymentType As enumAgreementSubProvisionPaymentType, MainType As PilotList.enumPilotListMainType, Target_Agent_IdKey As Long?, Target_Agent_Type As enumAgreementSubAgent) As List(Of clsAgreementSubProvisionPayment)
            Dim returnValue As List(Of clsAgreementSubProvisionPayment) = Nothing


            If _ListAppendAgreementMovements IsNot Nothing AndAlso Agent_IdKey.HasValue AndAlso Agent_IdKey.Value > 0 Then
                returnValue = (From obj In _ListAppendAgreementMovements
                               Where (obj.TargetAgent_IdKey = Target_Agent_IdKey AndAlso obj.TargetAgentType = Target_Agent_Type OrElse obj.TargetAgent_IdKey Is Nothing OrElse obj.TargetAgent_IdKey = 0) AndAlso
                obj.Agent_IdKey = Agent_IdKey.Value AndAlso
                obj.PaymentType = PaymentType AndAlso
                obj.MainType = MainType
                               Select obj).ToList
            End If


            Return returnValue
        End Function
        ''' <summary>
        ''' Merges edited view rows into the master list for one agent, payment type, main type and
        ''' target. Nothing happens, and no event is raised, when value is Nothing or empty, or when
        ''' Agent is Nothing or has an id not above zero. Otherwise the work is done on a copy of
        ''' the master list, which is then assigned back. PropertyName comes from CallerMemberName,
        ''' so it is the public view property whose setter called in.
        ''' </summary>
        Private Sub _SetListAppendAgreementMovements(value As List(Of clsAgreementSubProvisionPayment), setMode As enumSetMode,
                                                     Agent As clsAgentWithAddInfos,
                                                     PaymentType As enumAgreementSubProvisionPaymentType,
                                                     MainType As PilotList.enumPilotListMainType,
                                                     Target_Agent As clsAgentWithAddInfos,
                                                     Target_Agent_Type As enumAgreementSubAgent, <Runtime.CompilerServices.CallerMemberName> Optional PropertyName As String = "")
            ' doTouch records amount changes and additions. Note and date changes set the save
            ' field directly instead, with the same end effect on
            ' DoSave_ListAppendAgreementMovements.
            Dim doTouch As Boolean = False
            If value IsNot Nothing AndAlso value.Count > 0 AndAlso
                Agent IsNot Nothing AndAlso Agent.IdKey > 0 Then


                ' An existing list goes through pairing and update. A Nothing or empty master list
                ' goes to the Else branch, which adds every incoming row.
                If _ListAppendAgreementMovements IsNot Nothing AndAlso _ListAppendAgreementMovements.Count > 0 Then
                    Dim newList As List(Of clsAgreementSubProvisionPayment) = _ListAppendAgreementMovements.CloneListOrNull
                    ' Rows are matched by agent, payment type, main type and target, not by row
                    ' identity. Each incoming row is paired with the match at the same position, in
                    ' the order the getter returns them.
                    Dim oldObjs As List(Of clsAgreementSubProvisionPayment) = (From bobj In newList
                                                                         Where (bobj.TargetAgent_IdKey = Target_Agent?.IdKey AndAlso bobj.TargetAgentType = Target_Agent_Type OrElse bobj.TargetAgent_IdKey Is Nothing OrElse bobj.TargetAgent_IdKey = 0) AndAlso
                                                                        bobj.Agent_IdKey = Agent.IdKey AndAlso
                                                                        bobj.PaymentType = PaymentType AndAlso
                                                                        bobj.MainType = MainType
                                                                         Select bobj).ToList
                    ' Example: the view holds rows A and B and value has three rows. Rows 1 and 2
                    ' update A and B according to setMode, and row 3 has no partner, so it is
                    ' added. If value had only one row, B would stay untouched: rows are never
                    ' removed merely by being absent from value.
                    Dim objIndex As Integer = 0
                    For Each obj In value
                        ' ElementAtOrDefault yields Nothing past the end of the matches, which
                        ' sends surplus incoming rows to the add branch.
                        Dim oldObj As clsAgreementSubProvisionPayment = oldObjs.ElementAtOrDefault(objIndex)
                        objIndex += 1
                        If oldObj IsNot Nothing Then
                            Select Case setMode
                                Case enumSetMode.Value
                                    If Not Decimal.Equals(oldObj.Value, obj.Value) Then
                                        oldObj.Value = obj.Value
                                        doTouch = True
                                    End If
                                Case enumSetMode.Note
                                    If Not String.Equals(oldObj.Note, obj.Note) Then
                                        oldObj.Note = obj.Note
                                        _DoSave_ListAppendAgreementMovements = True
                                    End If
                                Case enumSetMode.TargetDate
                                    ' A date edit that clears the date removes the entry instead
                                    ' of storing Nothing.
                                    If obj.TargetDate Is Nothing Then
                                        ' Removing from newList leaves oldObjs as it was, so later
                                        ' incoming rows still pair with positions in the view as
                                        ' it stood before this call.
                                        newList.Remove(oldObj)
                                        _DoSave_ListAppendAgreementMovements = True
                                    Else
                                        If Not Object.Equals(oldObj.TargetDate, obj.TargetDate) Then
                                            oldObj.TargetDate = obj.TargetDate
                                            _DoSave_ListAppendAgreementMovements = True
                                        End If
                                    End If
                            End Select
                        Else
                            ' A new row is a clone of the incoming row, stamped with this call's
                            ' agent, this instance's agreement id, payment type, main type and
                            ' target, so it satisfies the getter filter for the same inputs. Agent
                            ' is known to be non-null here because of the guard above.
                            Dim newObj As clsAgreementSubProvisionPayment = obj.Clone
                            newObj.Agent_IdKey = (Agent?.IdKey).Value
                            newObj.Agent = Agent.Clone
                            newObj.Agreement_IdKey = Me.Agreement_IdKey
                            newObj.PaymentType = PaymentType
                            newObj.MainType = MainType
                            newObj.TargetAgent_IdKey = Target_Agent?.IdKey
                            newObj.TargetAgentType = Target_Agent_Type
                            newObj.TargetAgent = Target_Agent.CloneOrNull
                            ' Outside date mode, a missing date defaults to today. In date mode,
                            ' the incoming date is kept exactly as given, including Nothing.
                            If setMode <> enumSetMode.TargetDate AndAlso newObj.TargetDate Is Nothing Then newObj.TargetDate = Now.Date
                            newList.Add(newObj)
                            doTouch = True
                        End If
                    Next

                    ' Assigning through the property rather than the field clears both cached
                    ' views, so the next read filters newList.
                    ListAppendAgreementMovements = newList
                Else
                    ' With no existing rows, every incoming row is stamped the same way as in the
                    ' add branch above, and the result always counts as a change.
                    Dim newList As New List(Of clsAgreementSubProvisionPayment)
                    For Each obj In value
                        Dim newObj As clsAgreementSubProvisionPayment = obj.Clone
                        newObj.Agent_IdKey = (Agent?.IdKey).Value
                        newObj.Agent = Agent.Clone
                        newObj.Agreement_IdKey = Me.Agreement_IdKey
                        newObj.PaymentType = PaymentType
                        newObj.MainType = MainType
                        newObj.TargetAgent_IdKey = Target_Agent?.IdKey
                        newObj.TargetAgentType = Target_Agent_Type
                        newObj.TargetAgent = Target_Agent.CloneOrNull
                        If setMode <> enumSetMode.TargetDate AndAlso newObj.TargetDate Is Nothing Then newObj.TargetDate = Now.Date
                        newList.Add(newObj)
                    Next
                    ListAppendAgreementMovements = newList
                    doTouch = True
                End If
                If doTouch Then
                    _DoSave_ListAppendAgreementMovements = True
                End If
                ' Raised whenever the guard passed, even if no row actually differed.
                OnPropertyChanged(PropertyName)

            End If
        End Sub
        ''' <summary>
        ''' Set by the merge whenever an amount, note or date changes or an entry is added or removed.
        ''' </summary>
        Public Property DoSave_ListAppendAgreementMovements As Boolean

        ''' <summary>
        ''' Starts as an empty list, so a fresh instance with a positive Agent_IdKey yields empty
        ''' views rather than Nothing.
        ''' </summary>
        Private _ListAppendAgreementMovements As New List(Of clsAgreementSubProvisionPayment)
        Public Property ListAppendAgreementMovements As List(Of clsAgreementSubProvisionPayment)
            Get
                Return _ListAppendAgreementMovements
            End Get
            Set(value As List(Of clsAgreementSubProvisionPayment))
                ' Replacing the list invalidates both filtered caches. Changing the existing list
                ' in place does not, so an already cached view keeps its old rows until the
                ' property is reassigned.
                _ListAppendAgreementMovements = value
                _ListAppendPaymentMovements_PayedAdvanceStorno = Nothing
                _ListAppendPaymentMovements_PayedAdvanceStornoHoldBack = Nothing
            End Set
        End Property
        Private _ListAppendPaymentMovements_PayedAdvanceStorno As List(Of clsAgreementSubProvisionPayment)
        ''' <summary>
        ''' The getter filters with Agent_IdKey and TargetAgent_IdKey, while the setter matches with
        ''' Agent.IdKey and TargetAgent.IdKey. The two pairs must agree for edits to land on the
        ''' rows the view shows.
        ''' </summary>
        Public Property ListAppendPaymentMovements_PayedAdvanceStorno As List(Of clsAgreementSubProvisionPayment)
            Get
                ' The cache is filled only when the filter returns a list. A Nothing result (agent
                ' id not above zero) is recomputed on every read.
                If _ListAppendPaymentMovements_PayedAdvanceStorno Is Nothing AndAlso ListAppendAgreementMovements IsNot Nothing Then
                    _ListAppendPaymentMovements_PayedAdvanceStorno = _GetListAppendAgreementMovements(Agent_IdKey, enumAgreementSubProvisionPaymentType.AdvanceStorno, MainType, TargetAgent_IdKey, TargetAgentType)
                End If
                Return _ListAppendPaymentMovements_PayedAdvanceStorno
            End Get
            Set(value As List(Of clsAgreementSubProvisionPayment))
                ' Value mode compares and copies only the amount of each paired row; unpaired rows
                ' are added with today's date when they have none.
                _SetListAppendAgreementMovements(value, enumSetMode.Value, Me.Agent, enumAgreementSubProvisionPaymentType.AdvanceStorno, MainType, TargetAgent, TargetAgentType)
            End Set
        End Property
        ''' <summary>
        ''' Shows the same rows as the storno view. Its setter merges only target dates, and an
        ''' incoming row with no date deletes its paired entry.
        ''' </summary>
        Public Property ListAppendPaymentMovements_PayedAdvanceStorno_Date As List(Of clsAgreementSubProvisionPayment)
            Get
                Return ListAppendPaymentMovements_PayedAdvanceStorno
            End Get
            Set(value As List(Of clsAgreementSubProvisionPayment))
                _SetListAppendAgreementMovements(value, enumSetMode.TargetDate, Me.Agent, enumAgreementSubProvisionPaymentType.AdvanceStorno, MainType, TargetAgent, TargetAgentType)
            End Set
        End Property
        ''' <summary>
        ''' Shows the same rows as the storno view; its setter merges only notes.
        ''' </summary>
        Public Property ListAppendPaymentMovements_PayedAdvanceStorno_Note As List(Of clsAgreementSubProvisionPayment)
            Get
                Return ListAppendPaymentMovements_PayedAdvanceStorno
            End Get
            Set(value As List(Of clsAgreementSubProvisionPayment))
                _SetListAppendAgreementMovements(value, enumSetMode.Note, Me.Agent, enumAgreementSubProvisionPaymentType.AdvanceStorno, MainType, TargetAgent, TargetAgentType)
            End Set
        End Property

        Private _ListAppendPaymentMovements_PayedAdvanceStornoHoldBack As List(Of clsAgreementSubProvisionPayment)
        ''' <summary>
        ''' Same pattern as the storno view, but for the holdback payment type and with its own
        ''' cache.
        ''' </summary>
        Public Property ListAppendPaymentMovements_PayedAdvanceStornoHoldBack As List(Of clsAgreementSubProvisionPayment)
            Get
                If _ListAppendPaymentMovements_PayedAdvanceStornoHoldBack Is Nothing AndAlso ListAppendAgreementMovements IsNot Nothing Then
                    _ListAppendPaymentMovements_PayedAdvanceStornoHoldBack = _GetListAppendAgreementMovements(Agent_IdKey, enumAgreementSubProvisionPaymentType.AdvanceStorno_Holdback, MainType, TargetAgent_IdKey, TargetAgentType)
                End If
                Return _ListAppendPaymentMovements_PayedAdvanceStornoHoldBack
            End Get
            Set(value As List(Of clsAgreementSubProvisionPayment))
                _SetListAppendAgreementMovements(value, enumSetMode.Value, Me.Agent, enumAgreementSubProvisionPaymentType.AdvanceStorno_Holdback, MainType, TargetAgent, TargetAgentType)
            End Set
        End Property

        ''' <summary>
        ''' Date-merging twin of the holdback view; a missing date removes the paired entry.
        ''' </summary>
        Public Property ListAppendPaymentMovements_PayedAdvanceStornoHoldBack_Date As List(Of clsAgreementSubProvisionPayment)
            Get
                Return ListAppendPaymentMovements_PayedAdvanceStornoHoldBack
            End Get
            Set(value As List(Of clsAgreementSubProvisionPayment))
                _SetListAppendAgreementMovements(value, enumSetMode.TargetDate, Me.Agent, enumAgreementSubProvisionPaymentType.AdvanceStorno_Holdback, MainType, TargetAgent, TargetAgentType)
            End Set
        End Property
        ''' <summary>
        ''' Note-merging twin of the holdback view.
        ''' </summary>
        Public Property ListAppendPaymentMovements_PayedAdvanceStornoHoldBack_Note As List(Of clsAgreementSubProvisionPayment)
            Get
                Return ListAppendPaymentMovements_PayedAdvanceStornoHoldBack
            End Get
            Set(value As List(Of clsAgreementSubProvisionPayment))
                _SetListAppendAgreementMovements(value, enumSetMode.Note, Me.Agent, enumAgreementSubProvisionPaymentType.AdvanceStorno_Holdback, MainType, TargetAgent, TargetAgentType)
            End Set
        End Property


        ''' <summary>
        ''' Selects which field the merge copies onto paired rows. None matches no Case in the
        ''' merge, so paired rows stay unchanged while unpaired rows are still added.
        ''' </summary>
        Public Enum enumSetMode
            None
            Value
            Note
            TargetDate
        End Enum
        ''' <summary>
        ''' Copies the scalar figures and ids, and clones Agent, TargetAgent and Agreement through
        ''' CloneOrNull. The movement list, its cached views and the save flag are not copied, so
        ''' the clone starts with the field's empty list and a False
        ''' DoSave_ListAppendAgreementMovements.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim myClone As New clsBrockenAdvance
            myClone.Agent = Agent.CloneOrNull
            myClone.Agent_IdKey = Agent_IdKey

            myClone.TargetAgent = TargetAgent.CloneOrNull
            myClone.TargetAgent_IdKey = TargetAgent_IdKey
            myClone.TargetAgentType = TargetAgentType

            myClone.Agreement = Agreement.CloneOrNull
            myClone.AgreementIsRepeat = AgreementIsRepeat
            myClone.Agreement_IdKey = Agreement_IdKey
            myClone.BasicProvision = BasicProvision
            myClone.BrockenAdvance = BrockenAdvance
            myClone.MainType = MainType
            myClone.BruttoValue = BruttoValue
            myClone.CalculateEndDate = CalculateEndDate
            myClone.CalculateFullAgreementValue = CalculateFullAgreementValue
            myClone.CalculateFullProv = CalculateFullProv
            myClone.CalculateMonthAgreementValue = CalculateMonthAgreementValue
            myClone.CalculateMonthProv = CalculateMonthProv
            myClone.CalculateMulitplicate = CalculateMulitplicate
            myClone.CalculateOpenMonth = CalculateOpenMonth
            myClone.CalculateProvPercent = CalculateProvPercent
            myClone.CalculateSplitBillingsCount = CalculateSplitBillingsCount
            myClone.CalculateUpcommingProv = CalculateUpcommingProv
            myClone.CalculateUpcommingProvReduction = CalculateUpcommingProvReduction
            myClone.CustomerCare = CustomerCare
            myClone.LastCalculateDate = LastCalculateDate
            myClone.NettoValue = NettoValue
            myClone.PayedAdvance = PayedAdvance
            myClone.PayedAdvanceAdditional = PayedAdvanceAdditional
            myClone.PayedAdvanceStorno = PayedAdvanceStorno
            myClone.PayedAdvanceStorno_Holdback = PayedAdvanceStorno_Holdback
            myClone.PayedProv = PayedProv
            myClone.PayedProvAdditonal = PayedProvAdditonal
            myClone.PayedProvStorno = PayedProvStorno
            myClone.PayedProvStornoOpen = PayedProvStornoOpen
            myClone.Provision_Boni = Provision_Boni
            myClone.Provision_Mali = Provision_Mali
            myClone.RunTime = RunTime

            Return myClone
        End Function

    End Class
End Namespace
