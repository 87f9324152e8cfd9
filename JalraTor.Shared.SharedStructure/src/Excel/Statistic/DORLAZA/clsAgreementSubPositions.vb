' Stores cancelled focus bonus movements for one agreement sub-provision payment, and lets several
' editable views write into one shared movement list. clsBrockenFocusBoni keeps all movements in
' ListAppendAgreementMovements. It lazily caches the FocusBoni_Canceled entries that match its own
' agent, main type and target agent, and replacing the full list clears that cache. The three
' PayedFocusBoniStorno properties all read that cached subset, but each setter calls
' _SetListAppendAgreementMovements with a mode that decides whether value, note or target date is
' written. Each effective write replaces the stored list, flags
' DoSave_ListAppendAgreementMovements when something changed and raises a property change for the
' calling property.
Imports System.Runtime.CompilerServices
Imports CSStructure

Namespace Excel.Statistic.DORLAZA

    Public Class clsAgreementAdditionalAgentPayments
        Public Property IdKey As Long
        Public Property Agreeement_IdKey As Long

    End Class


    ''' <summary>
    ''' Relies on the Agent, Agent_IdKey, MainType, TargetAgent and TargetAgentType members it
    ''' inherits, and adds the cancelled focus bonus movements plus an optional manual payment.
    ''' </summary>
    Public Class clsBrockenFocusBoni
        Inherits clsAgreementSubProvisionPayment
        Implements ICloneable
        Implements iAgreementContainer

        Public Property CalculateBrockenFocusBoni As Decimal = 0

        ''' <summary>
        ''' Yields 0 when no manual payment is attached, so callers can use the amount without a
        ''' null check.
        ''' </summary>
        Public ReadOnly Property FocusBoniManuallyValue As Decimal
            Get
                Dim ret As Decimal = 0
                If Me.FocusBoniManually IsNot Nothing Then
                    ret = Me.FocusBoniManually.Value
                End If
                Return ret
            End Get
        End Property
        Public Property FocusBoniManually As clsAgreementSubProvisionPayment

        Private _Agreement As clsAgreementInfoWithAddInfos = Nothing
        ''' <summary>
        ''' Simple pass-through to _Agreement for iAgreementContainer; Clone fills it through
        ''' CloneOrNull.
        ''' </summary>
        Public Property Agreement As clsAgreementInfoWithAddInfos Implements CSStructure.iAgreementContainer.Agreement
            Get
                Return _Agreement
            End Get
            Set(value As clsAgreementInfoWithAddInfos)
                _Agreement = value
            End Set
        End Property

        ''' <summary>
        ''' gibt die Liste für den Monatsfluss Zahlungen bis zum Stichtag zurück
        ''' </summary>
        Private Function _GetListAppendAgreementMovements(Agent_IdKey As Long?, PaymentType As enumAgreementSubProvisionPaymentType,
                                                          MainType As PilotList.enumPilotListMainType, Target_Agent_IdKey As Long?, Target_Agent_Type As enumAgreementSubAgent) As List(Of clsAgreementSubProvisionPayment)

            ' Returns Nothing, not an empty list, when there is no movement list or the agent key
            ' is missing, zero or negative, so callers must allow for Nothing.
            Dim ret As List(Of clsAgreementSubProvisionPayment) = Nothing

            If Me.ListAppendAgreementMovements IsNot Nothing AndAlso Agent_IdKey.HasValue AndAlso Agent_IdKey.Value > 0 Then
                ' An entry matches on agent, payment type and main type, then either on both
                ' target key and target type or by having no target at all (Nothing or 0); with
                ' target 7, entries for target 7, 0 or none are returned but one for target 8 is
                ' not.
                ret = (From obj In Me.ListAppendAgreementMovements
                       Where obj.Agent_IdKey = Agent_IdKey.Value AndAlso
                             obj.PaymentType = PaymentType AndAlso
                             obj.MainType = MainType AndAlso
                             (
                                (
                                    obj.TargetAgent_IdKey = Target_Agent_IdKey AndAlso
                                    obj.TargetAgentType = Target_Agent_Type
                                ) OrElse
                                obj.TargetAgent_IdKey Is Nothing OrElse obj.TargetAgent_IdKey = 0
                             )
                       Select obj).ToList
            End If
            Return ret
        End Function
        ''' <summary>
        ''' Writes edited rows back into ListAppendAgreementMovements for one agent, payment type,
        ''' main type and target; PropertyName defaults to the caller's name, but the callers pass
        ''' their own NameOf.
        ''' </summary>
        Private Sub _SetListAppendAgreementMovements(value As List(Of clsAgreementSubProvisionPayment), setMode As enumSetMode, Agent As clsAgentWithAddInfos,
                                                    PaymentType As enumAgreementSubProvisionPaymentType,
                                                    MainType As PilotList.enumPilotListMainType, Target_Agent As clsAgentWithAddInfos, Target_Agent_Type As enumAgreementSubAgent,
                                                    <CallerMemberName> Optional PropertyName As String = "")



            Dim changed As Boolean = False
            ' Without rows, or without an agent with a positive key, the call does nothing at all,
            ' not even a property change.
            If value IsNot Nothing AndAlso value.Count > 0 AndAlso
            Agent IsNot Nothing AndAlso Agent.IdKey > 0 Then

                Dim _FoundElem As clsAgreementSubProvisionPayment '-> Wenn das Element schon drinnen ist
                If Me.ListAppendAgreementMovements IsNot Nothing AndAlso Me.ListAppendAgreementMovements.Count > 0 Then
                    ' All edits and removals go to newList, which replaces the stored list at the
                    ' end; that assignment through the property also clears the cached filtered
                    ' view, so the next read filters again.
                    Dim newList As List(Of clsAgreementSubProvisionPayment) =
                        CSStructureExtension.CloneListOrNull(Me.ListAppendAgreementMovements)

                    ' Uses the same match rule as the getter, so an entry with no target agent
                    ' is treated as a found element. Each new element is paired with the match
                    ' at the same position, in the order the getter returns them.
                    Dim _Matches As List(Of clsAgreementSubProvisionPayment) =
                                     (From obj In newList
                                      Where obj.Agent_IdKey = Agent.IdKey AndAlso
                                          obj.PaymentType = PaymentType AndAlso
                                          obj.MainType = MainType AndAlso
                                          (
                                          (
                                            obj.TargetAgent_IdKey = Target_Agent?.IdKey AndAlso
                                            obj.TargetAgentType = Target_Agent_Type
                                          ) OrElse
                                          obj.TargetAgent_IdKey Is Nothing OrElse
                                          obj.TargetAgent_IdKey = 0
                                          )
                                      Select obj).ToList
                    ' Pairing is by position: with two matches and three new rows, rows one and
                    ' two update the matches and row three is appended as a new movement.
                    Dim _Index As Integer = 0
                    For Each _NewElem In value
                        _FoundElem = _Matches.ElementAtOrDefault(_Index)
                        _Index += 1

                        If _FoundElem IsNot Nothing Then

                            '-> Wert ändern
                            Select Case setMode
                                ' Only this mode sets changed; the Note and TargetDate branches
                                ' set the save flag directly, which has the same effect.
                                Case enumSetMode.Value
                                    If Not Decimal.Equals(_FoundElem.Value, _NewElem.Value) Then
                                        _FoundElem.Value = _NewElem.Value
                                        changed = True
                                    End If
                                Case enumSetMode.Note
                                    If Not String.Equals(_FoundElem.Note, _NewElem.Note) Then
                                        _FoundElem.Note = _NewElem.Note
                                        Me.DoSave_ListAppendAgreementMovements = True
                                    End If

                                ' A removed entry stays in _Matches, so later rows still pair with
                                ' the original positions.
                                Case enumSetMode.TargetDate
                                    If _NewElem.TargetDate Is Nothing Then
                                        '-> Wenn das Datum gelöscht wird, dann löschen wir das gesamte Element
                                        newList.Remove(_FoundElem)
                                        Me.DoSave_ListAppendAgreementMovements = True
                                    ElseIf Not DateTime.Equals(_FoundElem.TargetDate, _NewElem.TargetDate) Then
                                        _FoundElem.TargetDate = _NewElem.TargetDate
                                        Me.DoSave_ListAppendAgreementMovements = True
                                    End If

                            End Select

                        Else
                            ' An unmatched row is cloned and stamped with the given agent,
                            ' agreement key, payment type, main type and target, so it matches
                            ' this same filter on the next read.
                            Dim newMov As clsAgreementSubProvisionPayment = _NewElem.Clone

                            newMov.Agent_IdKey = Agent?.IdKey
                            newMov.Agent = Agent?.Clone
                            newMov.Agreement_IdKey = Me.Agreement_IdKey
                            newMov.PaymentType = PaymentType
                            newMov.MainType = MainType
                            newMov.TargetAgent_IdKey = Target_Agent?.IdKey
                            newMov.TargetAgentType = Target_Agent_Type
                            newMov.TargetAgent = CSStructureExtension.CloneOrNull(Target_Agent)

                            '-> if not TargetDate, we use the actual date
                            If setMode <> enumSetMode.TargetDate AndAlso newMov.TargetDate Is Nothing Then
                                ' Now.Date is the local date at midnight; in TargetDate mode this
                                ' stamp is skipped, so a row added there without a date stays
                                ' undated.
                                newMov.TargetDate = Now.Date
                            End If

                            newList.Add(newMov)
                            changed = True
                        End If
                    Next
                    Me.ListAppendAgreementMovements = newList
                Else
                    ' With no existing movements, each row becomes a new stamped entry and counts
                    ' as a change.
                    Dim newList As New List(Of clsAgreementSubProvisionPayment)
                    For Each _NewElem In value
                        Dim newMov As clsAgreementSubProvisionPayment = _NewElem.Clone

                        newMov.Agent_IdKey = Agent?.IdKey
                        newMov.Agent = Agent?.Clone
                        newMov.Agreement_IdKey = Me.Agreement_IdKey
                        newMov.PaymentType = PaymentType
                        newMov.MainType = MainType
                        newMov.TargetAgent_IdKey = Target_Agent?.IdKey
                        newMov.TargetAgentType = Target_Agent_Type
                        newMov.TargetAgent = CSStructureExtension.CloneOrNull(Target_Agent)

                        '-> if not TargetDate, we use the actual date
                        If setMode <> enumSetMode.TargetDate AndAlso newMov.TargetDate Is Nothing Then
                            newMov.TargetDate = Now.Date
                        End If


                        newList.Add(newMov)
                    Next
                    Me.ListAppendAgreementMovements = newList

                    changed = True
                End If
                If changed Then Me.DoSave_ListAppendAgreementMovements = True
                ' Raised whenever the guard passed, even if no field actually differed.
                Me.OnPropertyChanged(PropertyName)
            End If

        End Sub

        ''' <summary>
        ''' Marks pending edits to the movement list; this class only ever sets it to True and never
        ''' clears it.
        ''' </summary>
        Public Property DoSave_ListAppendAgreementMovements As Boolean = False

        ''' <summary>
        ''' Starts as an empty list, so the cached view can be built on the first read once the
        ''' agent key is valid.
        ''' </summary>
        Private _ListAppendAgreementMovements As New List(Of clsAgreementSubProvisionPayment)
        ''' <summary>
        ''' Cache of the filtered cancelled focus bonus entries; Nothing means it must be recomputed
        ''' on the next read.
        ''' </summary>
        Private _ListAppendPaymentMovements_PayedFocusBoniStorno As List(Of clsAgreementSubProvisionPayment)

        ''' <summary>
        ''' Add Bewegungen zur Liste
        ''' </summary>
        Public Property ListAppendAgreementMovements As List(Of clsAgreementSubProvisionPayment)
            Get
                Return Me._ListAppendAgreementMovements
            End Get
            Set(value As List(Of clsAgreementSubProvisionPayment))
                Me._ListAppendAgreementMovements = value

                ' Dropping the cache here keeps the filtered view in step with every replacement
                ' of the list, including the ones made by _SetListAppendAgreementMovements.
                Me._ListAppendPaymentMovements_PayedFocusBoniStorno = Nothing
            End Set
        End Property


        ''' <summary>
        ''' Alle Bruch/Kompensation Zahlungen aus dem Vermittler an den Vermittler
        ''' </summary>
        Public Property ListAppendPaymentMovements_PayedFocusBoniStorno As List(Of clsAgreementSubProvisionPayment)
            Get
                ' Computed once and reused until the list is replaced; if the filter yields
                ' Nothing because the agent key is not positive, each later read tries again.
                If Me._ListAppendPaymentMovements_PayedFocusBoniStorno Is Nothing AndAlso Me.ListAppendAgreementMovements IsNot Nothing Then
                    Me._ListAppendPaymentMovements_PayedFocusBoniStorno = Me._GetListAppendAgreementMovements(Me.Agent_IdKey, enumAgreementSubProvisionPaymentType.FocusBoni_Canceled, Me.MainType, Me.TargetAgent_IdKey, Me.TargetAgentType)
                End If

                Return Me._ListAppendPaymentMovements_PayedFocusBoniStorno
            End Get
            Set(value As List(Of clsAgreementSubProvisionPayment))
                ' Writes only the Value of matched entries and appends unmatched rows dated today.
                Me._SetListAppendAgreementMovements(value, enumSetMode.Value, Me.Agent, enumAgreementSubProvisionPaymentType.FocusBoni_Canceled, Me.MainType, Me.TargetAgent, Me.TargetAgentType,
                                                    NameOf(Me.ListAppendPaymentMovements_PayedFocusBoniStorno))
            End Set
        End Property
        ''' <summary>
        ''' Reads the same cached list; its setter writes only target dates, and clearing a date
        ''' deletes the whole entry.
        ''' </summary>
        Public Property ListAppendPaymentMovements_PayedFocusBoniStorno_Date As List(Of clsAgreementSubProvisionPayment)
            Get
                Return Me.ListAppendPaymentMovements_PayedFocusBoniStorno
            End Get
            Set(value As List(Of clsAgreementSubProvisionPayment))
                Me._SetListAppendAgreementMovements(value, enumSetMode.TargetDate, Me.Agent, enumAgreementSubProvisionPaymentType.FocusBoni_Canceled, Me.MainType, Me.TargetAgent, Me.TargetAgentType,
                                                    NameOf(Me.ListAppendPaymentMovements_PayedFocusBoniStorno_Date))
            End Set
        End Property

        ''' <summary>
        ''' Reads the same cached list again; its setter writes only notes and sets the save flag
        ''' directly when a note differs.
        ''' </summary>
        Public Property ListAppendPaymentMovements_PayedFocusBoniStorno_Note As List(Of clsAgreementSubProvisionPayment)
            Get
                Return Me.ListAppendPaymentMovements_PayedFocusBoniStorno
            End Get
            Set(value As List(Of clsAgreementSubProvisionPayment))
                Me._SetListAppendAgreementMovements(value, enumSetMode.Note, Me.Agent, enumAgreementSubProvisionPaymentType.FocusBoni_Canceled, Me.MainType, Me.TargetAgent, Me.TargetAgentType,
                                                    NameOf(Me.ListAppendPaymentMovements_PayedFocusBoniStorno_Note))
            End Set
        End Property

        ''' <summary>
        ''' None has no branch in the setter's Select Case, so in that mode matched rows stay
        ''' unchanged while unmatched rows are still appended.
        ''' </summary>
        Public Enum enumSetMode
            None
            Value
            Note
            TargetDate
        End Enum
        ''' <summary>
        ''' Starts from the generic Clone(Of T) result, then sets the three members declared in this
        ''' class; the manual payment and agreement go through CloneOrNull, so Nothing stays
        ''' Nothing.
        ''' </summary>
        Public Overrides Function Clone() As Object
            Dim ret As clsBrockenFocusBoni = Me.Clone(Of clsBrockenFocusBoni)
            ret.CalculateBrockenFocusBoni = Me.CalculateBrockenFocusBoni
            ret.FocusBoniManually = CSStructureExtension.CloneOrNull(Me.FocusBoniManually)

            ret.Agreement = CSStructureExtension.CloneOrNull(Me.Agreement)

            Return ret
        End Function

    End Class


    ''' <summary>
    ''' Filter settings made of a main type and a nullable flag.
    ''' </summary>
    Public Class clsFilter_BrockenAdvance

        Public Property MainType As PilotList.enumPilotListMainType

        ''' <summary>
        ''' Defaults to True; being nullable, it can also hold Nothing.
        ''' </summary>
        Public Property WithBrockenAdv As Boolean? = True

    End Class



End Namespace
