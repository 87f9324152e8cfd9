' Holds filter criteria as plain settable properties for three kinds of statistic queries: segment
' and county keys for agent-customer allocation, a start/end date pair exposed through iDateRange
' for outgoing bills and credits, and a broad set of nullable criteria for agreements. No class
' validates or combines its values. The only behaviour lies in the defaults that the agreement
' filter's property initializer and constructor apply.
Imports JalraTor.Shared.SharedStructure.Excel.Statistic.PilotList

Namespace Excel.Statistic.DORLAZA

    Public Class clsFilter_ObjectAgentCustomerAllocationList


        ''' <summary>
        ''' Both lists are Nothing until assigned, because no instance is created here.
        ''' </summary>
        Public Property ListSegIdKey As List(Of Long)
        Public Property ListCountiesIdKeys As List(Of String)

    End Class


    ''' <summary>
    ''' Implementing iDateRange lets this filter be passed wherever that interface is expected.
    ''' Either date may be Nothing.
    ''' </summary>
    Public Class clsFilter_OutGoingBillAndCredit : Implements Calendar.Date.iDateRange

        Public Property StartDate As Date? Implements Calendar.Date.iDateRange.StartDate
        Public Property EndDate As Date? Implements Calendar.Date.iDateRange.EndDate


    End Class


    Public Class clsFilter_Agreement

        Public Property IdKey As Long?

        ''' <summary>
        ''' A nullable Boolean kept apart from StartDate, so it can be True, False or Nothing
        ''' whether or not StartDate itself is set.
        ''' </summary>
        Public Property StartDate_HasValue As Boolean?
        Public Property StartDate As Date?
        ''' <summary>
        ''' These range bounds, like the EndDate, run time, segment and agent selection, Storno and
        ''' last quit ones, are not set by the constructor and stay Nothing until assigned.
        ''' </summary>
        Public Property StartDate_Start As Date?
        Public Property StartDate_End As Date?
        Public Property EndDate_HasValue As Boolean?
        Public Property EndDate As Date?
        Public Property EndDate_Start As Date?
        Public Property EndDate_End As Date?

        Public Property RunTimeRange_From As Date?
        Public Property RunTimeRange_To As Date?

        Public Property SegmentIdKey As Long?
        Public Property SelectedSegmentIdKeys As IEnumerable(Of Long)


        ''' <summary>
        ''' The initializer runs before the constructor body, so every new instance starts with
        ''' Agent. The constructor takes no parameter for it.
        ''' </summary>
        Public Property MainType As enumPilotListMainType = enumPilotListMainType.Agent


        Public Property AgentIdKey As Long?
        Public Property SelectedAgentIdKeys As IEnumerable(Of Long)
        Public Property SelectedAgentGroups As IEnumerable(Of Integer)

        Public Property IsStorno As Boolean?
        Public Property StornoDate_Start As Date?
        Public Property StornoDate_End As Date?
        Public Property StornoInfo As List(Of CSStructure.clsMainAgreement.enumLockInfo)



        Public Property AgreementInsertDate_From As Date?
        Public Property AgreementInsertDate_To As Date?


        Public Property IsCommissionStop As Boolean?

        Public Property IsCommissionCancellation As Boolean?

        Public Property IsAdvanceCalculateted As Boolean?
        Public Property IsFirstAgentCallCenterOrAgent As Boolean?

        Public Property IsProviStornoManuallyDone As Boolean?

        Public Property LastQuitDate_Start As Date?
        Public Property LastQuitDate_End As Date?

        ''' <summary>
        ''' Defaults are not uniform: IsStorno becomes False and both HasValue flags become True,
        ''' while every other argument defaults to Nothing. Passing Nothing explicitly for IsStorno
        ''' still stores Nothing.
        ''' </summary>
        Public Sub New(
                      Optional StartDate As Date? = Nothing,
                      Optional EndDate As Date? = Nothing,
                      Optional SegmentIdKey As Long? = Nothing,
                      Optional AgentIdKey As Long? = Nothing,
                      Optional IsStorno As Boolean? = False,
                      Optional AgreementInsertStartDate As Date? = Nothing,
                      Optional AgreementInsertEndDate As Date? = Nothing,
                      Optional StartDateHasValue As Boolean? = True,
                      Optional EndDateHasValue As Boolean? = True,
                      Optional IsCommissionStop As Boolean? = Nothing,
                      Optional IsCommissionCancellation As Boolean? = Nothing,
                      Optional IsAdvanceCalculateted As Boolean? = Nothing,
                      Optional IsFirstAgentCallCenterOrAgent As Boolean? = Nothing
                      )
            Me.StartDate = StartDate
            Me.EndDate = EndDate
            Me.SegmentIdKey = SegmentIdKey
            Me.AgentIdKey = AgentIdKey
            Me.IsStorno = IsStorno
            ' The insert-date parameters map onto the _From and _To properties.
            Me.AgreementInsertDate_From = AgreementInsertStartDate
            Me.AgreementInsertDate_To = AgreementInsertEndDate
            Me.StartDate_HasValue = StartDateHasValue
            Me.EndDate_HasValue = EndDateHasValue
            Me.IsCommissionStop = IsCommissionStop
            Me.IsCommissionCancellation = IsCommissionCancellation
            Me.IsAdvanceCalculateted = IsAdvanceCalculateted
            Me.IsFirstAgentCallCenterOrAgent = IsFirstAgentCallCenterOrAgent
        End Sub

    End Class

End Namespace
