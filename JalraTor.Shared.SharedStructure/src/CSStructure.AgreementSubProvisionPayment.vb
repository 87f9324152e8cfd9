' Defines the data classes for sub-provision payments on agreements and for the sub-agents
' attached to a main agreement. clsAgreementSubProvisionPayment is a change-tracked row: its Value
' and Note setters flag it for saving and raise PropertyChanged, and its match-code properties
' choose which agent's title to show by MainType. The subclass carrying agreement infos adds a
' cloneable agreement reference. clsMainAgreementSubAgent copies itself through a generic
' CloneOfT, so its temp-data subclass, which points at another table, clones to its own type.
Option Explicit On
Option Strict On

Imports JalraTor.Shared.SharedStructure.Calendar.Date
Imports JalraTor.Shared.SharedStructure.Excel.Statistic
Imports JalraTor.Shared.SharedStructure.Excel.Statistic.PilotList
Imports System.ComponentModel
Imports JalraTor.Shared.SharedStructure.Excel.Statistic.DORLAZA


#Region "CSStructure"
Partial Public Class CSStructure

    Partial Public Class clsAgreementPayments
#Region "Agent_3"


        Public Property Agent3 As clsAgreementPaymentsAgent


#End Region ' Agent_3
    End Class

    ''' <summary>
    ''' Plain carrier for a provision's value and its storno value and date, per agreement and
    ''' agent; the target agent may be absent.
    ''' </summary>
    Public Class clsAgreementSubProvisionPaymentPaybackSum

        Public Property Agreement_IdKey As Long
        Public Property Agent_IdKey As Long

        Public Property TargetAgent_IdKey As Long?
        Public Property TargetAgentType As enumAgreementSubAgent

        Public Property ProvStornoDate As Date
        Public Property ProvIdKey As Long
        Public Property ProvValue As Decimal
        Public Property ProvStornoValue As Decimal

    End Class

    <Serializable>
    Public Class clsAgreementSubProvisionPaymentWithAgreementInfos
        Inherits clsAgreementSubProvisionPayment
        Implements ICloneable

        Implements iAgreementContainer

        Public Property Agreement As clsAgreementInfoWithAddInfos = Nothing Implements iAgreementContainer.Agreement


        ''' <summary>
        ''' The copy's backing fields _Value and _Note are set directly, so the copy raises no
        ''' PropertyChanged. Its save flag is taken from the source rather than set by a setter.
        ''' Agent, TargetAgent and Agreement are cloned only when present, and stay Nothing
        ''' otherwise. No BasePayment is assigned here.
        ''' </summary>
        Public Overrides Function Clone() As Object Implements ICloneable.Clone
            Dim newItem As New clsAgreementSubProvisionPaymentWithAgreementInfos

            With newItem

                .IdKey = Me.IdKey

                .AgentSubProvisionPayment_IdKey = Me.AgentSubProvisionPayment_IdKey
                .Agreement_IdKey = Me.Agreement_IdKey
                .Agent_IdKey = Me.Agent_IdKey
                .Agent = DirectCast(Me.Agent?.Clone(), clsAgentWithAddInfos)
                .TargetDate = Me.TargetDate

                .TargetAgent_IdKey = Me.TargetAgent_IdKey
                .TargetAgentType = Me.TargetAgentType
                .TargetAgent = DirectCast(Me.TargetAgent?.Clone(), clsAgentWithAddInfos)


                ._Value = Me.Value
                .PaymentType = Me.PaymentType
                .MainType = Me.MainType
                ._Note = Me.Note
                ._DoSave = Me._DoSave

            End With

            If Me.Agreement IsNot Nothing Then newItem.Agreement = DirectCast(Me.Agreement.Clone(), clsAgreementInfoWithAddInfos)

            Return newItem

        End Function


    End Class

    Public Class clsMainAgreementSubAgent
        Implements ICloneable
        Implements iDatabaseItem
        Implements iDatabaseItemWithSaveInfo

        Public Property IdKey As Long Implements iDatabaseItem.IdKey

        Public Property Agreement_IdKey As Long
        Public Property AgentType As enumAgreementSubAgent = enumAgreementSubAgent.None

        Public Property Agent As New clsMainAgreement_Provision_ELTADEX
        Public Property TeamLeader1 As New clsMainAgreement_Provision_ELTADEX
        Public Property TeamLeader2 As New clsMainAgreement_Provision_ELTADEX
        Public Property SalesManager As New clsMainAgreement_Provision_ELTADEX

        Public Property Agent_FocusBoni As Decimal
        Public Property TeamLeader1_FocusBoni As Decimal
        Public Property TeamLeader2_FocusBoni As Decimal

        Public Property clsSaveInfo As New clsSaveInfo Implements iDatabaseItemWithSaveInfo.clsSaveInfo

        Public Overridable Property dbPrimaryFieldName As String = "HptSubVtrSubVt_IdKey" Implements iDatabaseItem.dbPrimaryFieldName

        Public Overridable Property dbTableName As String = "C_HauptSubVertragSubVertreter" Implements iDatabaseItem.dbTableName

        ''' <summary>
        ''' The New constraint lets each subclass get a copy of its own type. dbTableName and
        ''' dbPrimaryFieldName are not copied, so a clone keeps the values its own constructor sets,
        ''' for example the temp-data table. The four provision objects and clsSaveInfo are cloned
        ''' without a null check, so each must be non-Nothing.
        ''' </summary>
        Public Function CloneOfT(Of T As {clsMainAgreementSubAgent, New})() As T
            Dim newItem As New T

            With newItem

                .IdKey = Me.IdKey

                .Agreement_IdKey = Me.Agreement_IdKey
                .AgentType = Me.AgentType

                .Agent = DirectCast(Me.Agent.Clone, clsMainAgreement_Provision_ELTADEX)
                .TeamLeader1 = DirectCast(Me.TeamLeader1.Clone, clsMainAgreement_Provision_ELTADEX)
                .TeamLeader2 = DirectCast(Me.TeamLeader2.Clone, clsMainAgreement_Provision_ELTADEX)
                .SalesManager = DirectCast(Me.SalesManager.Clone, clsMainAgreement_Provision_ELTADEX)

                .Agent_FocusBoni = Me.Agent_FocusBoni
                .TeamLeader1_FocusBoni = Me.TeamLeader1_FocusBoni
                .TeamLeader2_FocusBoni = Me.TeamLeader2_FocusBoni


                .clsSaveInfo = DirectCast(Me.clsSaveInfo.Clone, clsSaveInfo)

            End With

            Return newItem

        End Function

        ''' <summary>
        ''' The temp-data subclass overrides this so that its clones are not narrowed to the base
        ''' type.
        ''' </summary>
        Public Overridable Function Clone() As Object Implements ICloneable.Clone
            Return CloneOfT(Of clsMainAgreementSubAgent)()

        End Function

    End Class

    Public Class clsMainAgreementSubAgent_TempData
        Inherits clsMainAgreementSubAgent

        ''' <summary>
        ''' The base class's field initializers have already run by this point, so this assignment
        ''' replaces the default table name for every instance.
        ''' </summary>
        Public Sub New()

            MyBase.dbTableName = "ZW_C_HauptSubVertragSubVertreter"

        End Sub

        Public Overrides Function Clone() As Object
            Return CloneOfT(Of clsMainAgreementSubAgent_TempData)()

        End Function


    End Class

    <Serializable>
    Partial Public Class clsAgreementSubProvisionPayment
        Implements ICloneable
        Implements iDateRange
        Implements iDatabaseItem


        Implements INotifyPropertyChanged

        ''' <summary>
        ''' Set to True only by a Value or Note change, or copied in Clone. Nothing here resets it.
        ''' </summary>
        Protected _DoSave As Boolean = False

        Public ReadOnly Property DoSave As Boolean
            Get
                If _DoSave Then Return True
                Return False
            End Get
        End Property

        Event PropertyChanged(sender As Object, e As PropertyChangedEventArgs) Implements INotifyPropertyChanged.PropertyChanged


        Protected Sub OnPropertyChanged(ByVal Name As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(Name))

        End Sub

        ''' <summary>
        ''' Starts at -1 until a key is assigned.
        ''' </summary>
        Public Property IdKey As Long = -1 Implements iDatabaseItem.IdKey

        Public Property AgentSubProvisionPayment_IdKey As Long?
        Public Property Agreement_IdKey As Long?
        Public Property Agent_IdKey As Long
        ''' <summary>
        ''' One date serves as both the start and the end of the range, so each payment covers a
        ''' single day.
        ''' </summary>
        Public Property TargetDate As Date? Implements iDateRange.StartDate, iDateRange.EndDate

        Public Property Value As Decimal
            Get
                Return _Value
            End Get
            Set(value As Decimal)

                ' Decimal.Equals compares numeric value, so setting 1.00 when the value is 1.0
                ' does not flag the row or raise the event.
                If Decimal.Equals(value, _Value) Then Exit Property

                _Value = value
                _DoSave = True

                OnPropertyChanged("Value")

            End Set
        End Property

        Public _Value As Decimal


        Public Property Note As String
            Get
                Return _Note
            End Get
            Set(value As String)

                ' With a culture-aware comparison, setting Nothing when _Note is an empty string
                ' counts as a change, because only one side is Nothing.
                If String.Equals(value, _Note, StringComparison.CurrentCulture) Then Exit Property

                _Note = value
                _DoSave = True

                OnPropertyChanged("Note")

            End Set
        End Property

        Public _Note As String = String.Empty


        Public Property PaymentType As enumAgreementSubProvisionPaymentType = enumAgreementSubProvisionPaymentType.None
        Public Property MainType As enumPilotListMainType = enumPilotListMainType.Agent
        Public Property TargetAgent_IdKey As Long? = Nothing
        Public Property TargetAgentType As enumAgreementSubAgent = enumAgreementSubAgent.Agent1

        ''' <summary>
        ''' Prefers the base payment's date when it has one, and falls back to this payment's own
        ''' TargetDate.
        ''' </summary>
        Public ReadOnly Property SourceDate As Date?
            Get

                If Me.BasePayment IsNot Nothing AndAlso Me.BasePayment.TargetDate.HasValue Then
                    Return Me.BasePayment.TargetDate
                Else
                    Return Me.TargetDate

                End If



            End Get
        End Property

        Public Property Agent As clsAgentWithAddInfos = Nothing
        Public Property TargetAgent As clsAgentWithAddInfos = Nothing
        ''' <summary>
        ''' For TeamLeader rows this is the target agent's title, and for Agent rows it is the
        ''' agent's own title. Other main types give an empty string. A missing agent gives Nothing
        ''' through the null-conditional, not an empty string.
        ''' </summary>
        Public ReadOnly Property TargetAgent_MatchCode As String
            Get

                Dim str As String = String.Empty

                If Me.MainType = enumPilotListMainType.TeamLeader Then
                    str = Me.TargetAgent?.Title

                ElseIf Me.MainType = enumPilotListMainType.Agent Then
                    str = Me.Agent?.Title

                End If

                Return str


            End Get
        End Property
        ''' <summary>
        ''' Filled only for TeamLeader rows, where Agent holds the team leader. Every other main
        ''' type gives an empty string.
        ''' </summary>
        Public ReadOnly Property TeamLeader_MatchCode As String
            Get

                Dim str As String = String.Empty

                If Me.MainType = enumPilotListMainType.TeamLeader Then
                    str = Me.Agent?.Title

                End If

                Return str


            End Get
        End Property
        Public Property dbTableName As String = "C_HauptSubVertragSubProvisionszahlungen" Implements iDatabaseItem.dbTableName
        Public Property dbPrimaryFieldName As String = "HptSubVtrSubPrv_IdKey" Implements iDatabaseItem.dbPrimaryFieldName


    End Class

End Class 'CSStructure

#End Region ' CSStructure
