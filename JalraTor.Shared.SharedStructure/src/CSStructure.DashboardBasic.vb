' Holds per-user dashboard settings as plain data classes nested in CSStructure, each with a Clone
' that returns a separate copy. Indexes, display styles, colors, sort values and day counts are
' copied by plain assignment. Nested settings objects are copied by calling their own Clone, so a
' cloned container does not share its child objects with the source. The children come from two
' separate hierarchies: clsDashboard_Ground, clsDashboard_Basic, clsDashboardCheckBankConnection
' and clsDashboard_BasicWithTrailing, and, apart from them, clsDashboard_Basic2 and
' clsDashboard_Basic2WithTrailing. In each hierarchy a generic CloneOfT calls its parent's
' CloneOfT to create the requested type and then copies its own level's members, and Clone starts
' that chain with the class's own type.
Imports CSMail
Imports Newtonsoft.Json

Partial Public Class CSStructure

    Partial Public Class clsFilterDashboardMeeting
        ''' <summary>
        ''' Both ids are Nullable(Of Long), so a filter can leave the user or the user group unset
        ''' (Nothing) instead of carrying a number.
        ''' </summary>
        Public Property CurrentUserIdKey As Nullable(Of Long)
        Public Property CurrentUserGroupIdKey As Nullable(Of Long)
    End Class

    ''' <summary>
    ''' Calendar tile settings, with Index, DisplayStyle, LeadTime and RunOnTime exposed through the
    ''' dashboard interfaces so that code working with those interfaces can handle it like other
    ''' tiles.
    ''' </summary>
    Public Class clsWorkflowUserDashboardCalendar
        Implements ICloneable
        Implements iWorkflowUserDashboard
        Implements iWorkflowUserDashboardLeadTime
        Implements iWorkflowUserDashboardRunOnTime

        Public Property Index As Long Implements iWorkflowUserDashboard.Index
        Public Property DisplayStyle As enumDashboardDisplayStyle Implements iWorkflowUserDashboard.DisplayStyle
        Public Property LeadTime As Integer Implements iWorkflowUserDashboardLeadTime.LeadTime
        Public Property RunOnTime As Integer Implements iWorkflowUserDashboardRunOnTime.RunOnTime
        Public Property DisplayType_Meeting As enumWorkflowUserDashboardCalendarDisplayTypeMeetingVacation
        Public Property DisplayType_Vacation As enumWorkflowUserDashboardCalendarDisplayTypeMeetingVacation
        Public Property DisplayType_Holyday As enumWorkflowUserDashboardCalendarDisplayTypeHolyday

        ''' <summary>
        ''' Copies all seven properties in one object initializer; each is a Long, Integer or enum
        ''' value, so the copy stays independent of the original. A property added to the class is
        ''' left at its default in the copy unless it is also listed here.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim result As New clsWorkflowUserDashboardCalendar With {
            .DisplayStyle = Me.DisplayStyle,
            .DisplayType_Holyday = Me.DisplayType_Holyday,
            .DisplayType_Meeting = Me.DisplayType_Meeting,
            .DisplayType_Vacation = Me.DisplayType_Vacation,
            .Index = Me.Index,
            .LeadTime = Me.LeadTime,
            .RunOnTime = Me.RunOnTime}
            Return result
        End Function
    End Class

    ''' <summary>
    ''' Settings for several tiles kept as prefixed public fields on one object; each prefix
    ''' (OrderProposal_, ArticleUnderZero_, LastProcess_ and so on) groups one tile's index, display
    ''' style and colors.
    ''' </summary>
    Public Class clsWorkflowUserDashboardOther2
        Implements ICloneable

        Public OrderProposal_Index As Long
        Public OrderProposal_DisplayStyle As enumDashboardDisplayStyle
        Public OrderProposal_StockType As enumDashboardStockType
        Public OrderProposal_BackgroundColor As Color

        Public ArticleProduceProposal_Index As Long
        Public ArticleProduceProposal_DisplayStyle As enumDashboardDisplayStyle
        Public ArticleProduceProposal_StockType As enumDashboardStockType
        Public ArticleProduceProposal_BackgroundColor As Color

        Public ArticleUnderZero_Index As Long
        Public ArticleUnderZero_DisplayStyle As enumDashboardDisplayStyle
        Public ArticleUnderZero_BackgroundColor As Color

        Public ArticleProduceUnderZero_Index As Long
        Public ArticleProduceUnderZero_DisplayStyle As enumDashboardDisplayStyle
        Public ArticleProduceUnderZero_BackgroundColor As Color

        ''' <summary>
        ''' The New initializer gives every instance its own child object, which Clone relies on
        ''' because it calls Clone on this property without checking for Nothing.
        ''' </summary>
        Public Property clsWorkflowUserDashboard_ContactRhythmWithCustomer As clsWorkflowUserDashboard_BasicWithBacklashAndForeshots = New clsWorkflowUserDashboard_BasicWithBacklashAndForeshots

        Public LastProcess_Index As Long
        Public LastProcess_DisplayStyle As enumDashboardDisplayStyle
        Public LastProcess_BillRunning_Show As Boolean
        Public LastProcess_BillRunning_BackgroundColor As Color
        ''' <summary>
        ''' Each LastProcess group pairs a day count with a separate warning background color,
        ''' alongside its normal background color and a Show flag.
        ''' </summary>
        Public LastProcess_BillRunning_Warning_Days As Integer
        Public LastProcess_BillRunning_Warning_BackgroundColor As Color
        Public LastProcess_Dunning_Show As Boolean
        Public LastProcess_Dunning_BackgroundColor As Color
        Public LastProcess_Dunning_Warning_Days As Integer
        Public LastProcess_Dunning_Warning_BackgroundColor As Color
        Public LastProcess_IncomingPayments_Show As Boolean
        Public LastProcess_IncomingPayments_BackgroundColor As Color
        Public LastProcess_IncomingPayments_Warning_Days As Integer
        Public LastProcess_IncomingPayments_Warning_BackgroundColor As Color
        Public LastProcess_SEPA_Show As Boolean
        Public LastProcess_SEPA_BackgroundColor As Color
        Public LastProcess_SEPA_Warning_Days As Integer
        Public LastProcess_SEPA_Warning_BackgroundColor As Color

        ''' <summary>
        ''' Copies every field one by one in declaration order; a field added to the class is left
        ''' at its default in the copy unless an assignment is added here too.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim result As New clsWorkflowUserDashboardOther2
            result.OrderProposal_Index = Me.OrderProposal_Index
            result.OrderProposal_DisplayStyle = Me.OrderProposal_DisplayStyle
            result.OrderProposal_StockType = Me.OrderProposal_StockType
            result.OrderProposal_BackgroundColor = Me.OrderProposal_BackgroundColor
            result.ArticleProduceProposal_Index = Me.ArticleProduceProposal_Index
            result.ArticleProduceProposal_DisplayStyle = Me.ArticleProduceProposal_DisplayStyle
            result.ArticleProduceProposal_StockType = Me.ArticleProduceProposal_StockType
            result.ArticleProduceProposal_BackgroundColor = Me.ArticleProduceProposal_BackgroundColor

            result.ArticleUnderZero_Index = Me.ArticleUnderZero_Index
            result.ArticleUnderZero_DisplayStyle = Me.ArticleUnderZero_DisplayStyle
            result.ArticleUnderZero_BackgroundColor = Me.ArticleUnderZero_BackgroundColor
            result.ArticleProduceUnderZero_Index = Me.ArticleProduceUnderZero_Index
            result.ArticleProduceUnderZero_DisplayStyle = Me.ArticleProduceUnderZero_DisplayStyle
            result.ArticleProduceUnderZero_BackgroundColor = Me.ArticleProduceUnderZero_BackgroundColor

            ' The only reference member here, so it is copied through its own Clone and cast back
            ' rather than assigned, which keeps the copy from sharing it with the original.
            ' Setting this property to Nothing makes Clone throw here.
            result.clsWorkflowUserDashboard_ContactRhythmWithCustomer = CType(Me.clsWorkflowUserDashboard_ContactRhythmWithCustomer.Clone, clsWorkflowUserDashboard_BasicWithBacklashAndForeshots)

            result.LastProcess_Index = Me.LastProcess_Index
            result.LastProcess_DisplayStyle = Me.LastProcess_DisplayStyle
            result.LastProcess_BillRunning_Show = Me.LastProcess_BillRunning_Show
            result.LastProcess_BillRunning_BackgroundColor = Me.LastProcess_BillRunning_BackgroundColor
            result.LastProcess_BillRunning_Warning_Days = Me.LastProcess_BillRunning_Warning_Days
            result.LastProcess_BillRunning_Warning_BackgroundColor = Me.LastProcess_BillRunning_Warning_BackgroundColor
            result.LastProcess_Dunning_Show = Me.LastProcess_Dunning_Show
            result.LastProcess_Dunning_BackgroundColor = Me.LastProcess_Dunning_BackgroundColor
            result.LastProcess_Dunning_Warning_Days = Me.LastProcess_Dunning_Warning_Days
            result.LastProcess_Dunning_Warning_BackgroundColor = Me.LastProcess_Dunning_Warning_BackgroundColor
            result.LastProcess_IncomingPayments_Show = Me.LastProcess_IncomingPayments_Show
            result.LastProcess_IncomingPayments_BackgroundColor = Me.LastProcess_IncomingPayments_BackgroundColor
            result.LastProcess_IncomingPayments_Warning_Days = Me.LastProcess_IncomingPayments_Warning_Days
            result.LastProcess_IncomingPayments_Warning_BackgroundColor = Me.LastProcess_IncomingPayments_Warning_BackgroundColor
            result.LastProcess_SEPA_Show = Me.LastProcess_SEPA_Show
            result.LastProcess_SEPA_BackgroundColor = Me.LastProcess_SEPA_BackgroundColor
            result.LastProcess_SEPA_Warning_Days = Me.LastProcess_SEPA_Warning_Days
            result.LastProcess_SEPA_Warning_BackgroundColor = Me.LastProcess_SEPA_Warning_BackgroundColor
            Return result
        End Function
    End Class

    ''' <summary>
    ''' Groups six nested tile settings objects drawn from several classes in the
    ''' clsDashboard_Ground and clsDashboard_Basic2 families.
    ''' </summary>
    Public Class clsWorkflowUserDashboardOther3
        Implements ICloneable

        ''' <summary>
        ''' Each field starts as a new object, so Clone below can call Clone on every one of them
        ''' without a Nothing check.
        ''' </summary>
        Public clsDashboard_Basic_DocumentRelease As New clsDashboard_Basic
        Public clsDashboard_Basic2WithTrailing_DocumentApproved As New clsDashboard_Basic2WithTrailing
        Public clsDashboard_Basic_ClearingCase As New clsDashboard_Basic
        ''' <summary>
        ''' Declared as clsDashboardCheckBankConnection rather than clsDashboard_Basic, so its copy
        ''' also carries CheckBankConnection_FromCount.
        ''' </summary>
        Public clsDashboard_Basic_CheckBankConnection As New clsDashboardCheckBankConnection
        Public clsDashboard_BasicWithTrailing_ProvisionStop As New clsDashboard_BasicWithTrailing
        Public clsDashboard_BasicWithTrailing_ProvisionStorno As New clsDashboard_BasicWithTrailing

        ''' <summary>
        ''' Each child's Clone is Overridable, so the call returns a copy of the child's own runtime
        ''' type, and the CType succeeds as long as that type matches the field's declared type.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim result As New clsWorkflowUserDashboardOther3

            result.clsDashboard_Basic_DocumentRelease = CType(Me.clsDashboard_Basic_DocumentRelease.Clone, clsDashboard_Basic)
            result.clsDashboard_Basic2WithTrailing_DocumentApproved = CType(Me.clsDashboard_Basic2WithTrailing_DocumentApproved.Clone, clsDashboard_Basic2WithTrailing)
            result.clsDashboard_Basic_ClearingCase = CType(Me.clsDashboard_Basic_ClearingCase.Clone, clsDashboard_Basic)
            result.clsDashboard_Basic_CheckBankConnection = CType(Me.clsDashboard_Basic_CheckBankConnection.Clone, clsDashboardCheckBankConnection)
            result.clsDashboard_BasicWithTrailing_ProvisionStop = CType(Me.clsDashboard_BasicWithTrailing_ProvisionStop.Clone, clsDashboard_BasicWithTrailing)
            result.clsDashboard_BasicWithTrailing_ProvisionStorno = CType(Me.clsDashboard_BasicWithTrailing_ProvisionStorno.Clone, clsDashboard_BasicWithTrailing)
            Return result
        End Function

    End Class

    ''' <summary>
    ''' Nine tiles that need only an index and a display style, each held as its own
    ''' clsDashboard_Ground instance.
    ''' </summary>
    Public Class clsWorkflowUserDashboardOther4
        Implements ICloneable

        ''' <summary>
        ''' Auto-implemented properties with New initializers, so each instance starts with nine
        ''' separate objects rather than Nothing.
        ''' </summary>
        Property clsWorkflowUserDashboard_DailyOrder_Transfer_No As New clsDashboard_Ground
        Property clsWorkflowUserDashboard_DailyOrder_Transfer_Yes As New clsDashboard_Ground
        Property clsWorkflowUserDashboard_DailyOrder_OverDate As New clsDashboard_Ground
        Property clsWorkflowUserDashboard_DeliveryDate_Request As New clsDashboard_Ground
        Property clsWorkflowUserDashboard_DeliveryDate_InProgress As New clsDashboard_Ground
        Property clsWorkflowUserDashboard_Transfer_Yes As New clsDashboard_Ground
        Property clsWorkflowUserDashboard_Overdue As New clsDashboard_Ground
        Property clsWorkflowUserDashboard_ReadyToShip As New clsDashboard_Ground
        Property clsWorkflowUserDashboard_InProduction As New clsDashboard_Ground

        ''' <summary>
        ''' Clone is Overridable on clsDashboard_Ground, so if a property holds a subclass instance,
        ''' the copy keeps that subclass and its extra members, and the CType to clsDashboard_Ground
        ''' still succeeds.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim result As New clsWorkflowUserDashboardOther4()
            result.clsWorkflowUserDashboard_DailyOrder_Transfer_No = CType(Me.clsWorkflowUserDashboard_DailyOrder_Transfer_No.Clone, clsDashboard_Ground)
            result.clsWorkflowUserDashboard_DailyOrder_Transfer_Yes = CType(Me.clsWorkflowUserDashboard_DailyOrder_Transfer_Yes.Clone, clsDashboard_Ground)
            result.clsWorkflowUserDashboard_DailyOrder_OverDate = CType(Me.clsWorkflowUserDashboard_DailyOrder_OverDate.Clone, clsDashboard_Ground)
            result.clsWorkflowUserDashboard_DeliveryDate_Request = CType(Me.clsWorkflowUserDashboard_DeliveryDate_Request.Clone, clsDashboard_Ground)
            result.clsWorkflowUserDashboard_DeliveryDate_InProgress = CType(Me.clsWorkflowUserDashboard_DeliveryDate_InProgress.Clone, clsDashboard_Ground)
            result.clsWorkflowUserDashboard_Transfer_Yes = CType(Me.clsWorkflowUserDashboard_Transfer_Yes.Clone, clsDashboard_Ground)
            result.clsWorkflowUserDashboard_Overdue = CType(Me.clsWorkflowUserDashboard_Overdue.Clone, clsDashboard_Ground)
            result.clsWorkflowUserDashboard_ReadyToShip = CType(Me.clsWorkflowUserDashboard_ReadyToShip.Clone, clsDashboard_Ground)
            result.clsWorkflowUserDashboard_InProduction = CType(Me.clsWorkflowUserDashboard_InProduction.Clone, clsDashboard_Ground)

            Return result
        End Function
    End Class

    ''' <summary>
    ''' Root of the tile settings hierarchy: every subclass keeps Index and DisplayStyle and builds
    ''' its copy through this class's CloneOfT.
    ''' </summary>
    Public Class clsDashboard_Ground
        Implements ICloneable
        Implements iDashboard_Ground

        ''' <summary>
        ''' Creates a new T through the New constraint and fills only the two members declared here;
        ''' subclass CloneOfT versions call this first and then copy their own members onto the
        ''' returned object.
        ''' </summary>
        Public Overridable Function CloneOfT(Of T As {New, clsDashboard_Ground})() As T
            Dim result As New T With {
               .DisplayStyle = Me.DisplayStyle,
               .Index = Me.Index
               }
            Return result
        End Function

        ''' <summary>
        ''' Starts the copy chain with the runtime class's own type; subclasses override this so
        ''' that a call through a clsDashboard_Ground reference still copies every level.
        ''' </summary>
        Public Overridable Function Clone() As Object Implements ICloneable.Clone
            Return Me.CloneOfT(Of clsDashboard_Ground)()
        End Function

        Public Property Index As Long Implements iDashboard_Ground.Index
        Public Property DisplayStyle As enumDashboardDisplayStyle Implements iDashboard_Ground.DisplayStyle

    End Class

    ''' <summary>
    ''' Prop: Sort
    ''' Prop: BackgroundColor
    ''' </summary>
    Public Class clsDashboard_Basic
        Inherits clsDashboard_Ground
        Implements ICloneable
        Implements iDashboard_Basic

        ''' <summary>
        ''' Shadows rather than overrides, so a call to CloneOfT through a clsDashboard_Ground
        ''' reference reaches the base version and copies only Index and DisplayStyle; use Clone for
        ''' a full copy.
        ''' </summary>
        Public Shadows Function CloneOfT(Of T As {New, clsDashboard_Basic})() As T
            ' T is constrained to clsDashboard_Basic, which also satisfies the base constraint, so
            ' the base creates the T instance and copies Index and DisplayStyle before Sort and
            ' BackgroundColor are added here.
            Dim result = MyBase.CloneOfT(Of T)()
            result.Sort = Me.Sort
            result.BackgroundColor = Me.BackgroundColor
            Return result
        End Function

        ''' <summary>
        ''' For example, an instance with Index 2 and some Sort and BackgroundColor values produces
        ''' a new clsDashboard_Basic carrying the same four values.
        ''' </summary>
        Public Overrides Function Clone() As Object Implements ICloneable.Clone
            Return Me.CloneOfT(Of clsDashboard_Basic)()
        End Function

        Public Property Sort As enumSort Implements iDashboard_Basic.Sort
        Public Property BackgroundColor As Color Implements iDashboard_Basic.BackgroundColor

    End Class

    ''' <summary>
    ''' Adds a single count, CheckBankConnection_FromCount, to the basic tile settings.
    ''' </summary>
    Public Class clsDashboardCheckBankConnection
        Inherits clsDashboard_Basic
        Implements ICloneable

        ''' <summary>
        ''' Runs the full chain: clsDashboard_Ground.CloneOfT creates the object and copies Index
        ''' and DisplayStyle, clsDashboard_Basic.CloneOfT adds Sort and BackgroundColor, and this
        ''' level adds the count. A source with CheckBankConnection_FromCount 5 yields a copy with 5
        ''' and the same four inherited values.
        ''' </summary>
        Public Shadows Function CloneOfT(Of T As {New, clsDashboardCheckBankConnection})() As T
            Dim result = MyBase.CloneOfT(Of T)()
            result.CheckBankConnection_FromCount = Me.CheckBankConnection_FromCount
            Return result
        End Function

        Public Overrides Function Clone() As Object Implements ICloneable.Clone
            Return Me.CloneOfT(Of clsDashboardCheckBankConnection)()
        End Function

        Public Property CheckBankConnection_FromCount As Integer

    End Class

    ''' <summary>
    ''' Stands apart from clsDashboard_Ground: it does not inherit from it, uses public fields
    ''' instead of properties, and holds two background colors instead of one.
    ''' </summary>
    Public Class clsDashboard_Basic2
        Implements ICloneable

        ''' <summary>
        ''' Copies all five fields in a single object initializer on a new T; subclasses call this
        ''' and then copy their own fields.
        ''' </summary>
        Public Function CloneOfT(Of T As {New, clsDashboard_Basic2})() As T
            Dim result As New T With {
                    .Index = Me.Index,
                    .DisplayStyle = Me.DisplayStyle,
                    .Sort = Me.Sort,
                    .BackgroundColor1 = Me.BackgroundColor1,
                    .BackgroundColor2 = Me.BackgroundColor2
                    }
            Return result
        End Function

        ''' <summary>
        ''' Overridable so that a clsDashboard_Basic2WithTrailing held in a clsDashboard_Basic2
        ''' reference is still copied with its Trailing value.
        ''' </summary>
        Public Overridable Function Clone() As Object Implements ICloneable.Clone
            Return Me.CloneOfT(Of clsDashboard_Basic2)()
        End Function

        Public Index As Long
        Public DisplayStyle As enumDashboardDisplayStyle
        Public Sort As enumSort
        Public BackgroundColor1 As Color
        Public BackgroundColor2 As Color
    End Class

    ''' <summary>
    ''' Prop: Sort
    ''' Prop: BackgroundColor
    ''' Prop: Trailing
    ''' </summary>
    Public Class clsDashboard_BasicWithTrailing
        Inherits clsDashboard_Basic
        Implements ICloneable

        ''' <summary>
        ''' Adds Trailing after the clsDashboard_Basic and clsDashboard_Ground levels have filled in
        ''' Sort, BackgroundColor, Index and DisplayStyle.
        ''' </summary>
        Public Shadows Function CloneOfT(Of T As {New, clsDashboard_BasicWithTrailing})() As T
            Dim result = MyBase.CloneOfT(Of T)()
            result.Trailing = Me.Trailing
            Return result
        End Function

        Public Overrides Function Clone() As Object Implements ICloneable.Clone
            Return Me.CloneOfT(Of clsDashboard_BasicWithTrailing)()
        End Function

        Public Trailing As Long

    End Class

    ''' <summary>
    ''' Prop: DisplayStyle
    ''' Prop: Sort
    ''' Prop: Index
    ''' Prop: Trailing
    ''' Prop: BackgroundColor1
    ''' Prop: BackgroundColor2
    ''' </summary>
    Public Class clsDashboard_Basic2WithTrailing
        Inherits clsDashboard_Basic2
        Implements ICloneable

        ''' <summary>
        ''' Calls clsDashboard_Basic2.CloneOfT for the five shared fields and then copies Trailing;
        ''' it shadows the base method, so only Clone reaches it through a base reference.
        ''' </summary>
        Public Shadows Function CloneOfT(Of T As {New, clsDashboard_Basic2WithTrailing})() As T
            Dim result = MyBase.CloneOfT(Of T)()
            result.Trailing = Me.Trailing
            Return result
        End Function

        Public Overrides Function Clone() As Object Implements ICloneable.Clone
            Return Me.CloneOfT(Of clsDashboard_Basic2WithTrailing)()
        End Function

        Public Trailing As Long
    End Class


    Partial Public Class clsWorkflowUserDashboardAgreement
        Implements ICloneable

        ''' <summary>
        ''' Agreement tile settings: a block for agreements and a parallel block prefixed
        ''' CustomerAgreement, each with an index, a day range, a display style and three overdue
        ''' day and color pairs.
        ''' </summary>
        Public AgreementIndex As Long = -1
        Public AgreementShowType As enumDashboardShowTypeAgreement
        Public AgreementShowDateType As enumAgreement_ShowDateType
        Public AgreementDayRange As Long
        Public AgreementBackColorNotFree As Color
        Public AgreementBackColorNotEdit As Color
        Public AgreementBackColorNormal As Color
        Public AgreementDisplayStyle As enumDashboardDisplayStyle
        ''' <summary>
        ''' Unlike AgreementIndex, CustomerAgreementIndex and CustomerAgreementOverdueIndex, this
        ''' index has no initializer and starts at 0.
        ''' </summary>
        Public AgreementOverdueIndex As Long
        Public AgreementOverdueDays As Long
        Public AgreementOverdueBackColor As Color
        Public AgreementOverdueDays2 As Long
        Public AgreementOverdueBackColor2 As Color
        Public AgreementOverdueDays3 As Long
        Public AgreementOverdueBackColor3 As Color
        Public AgreementOverdueDisplayStyle As enumDashboardDisplayStyle
        ''' <summary>
        ''' Two further tiles held as clsDashboard_Basic objects, created with the instance so they
        ''' are never Nothing on a new object.
        ''' </summary>
        Public clsAgreement_NotReleased As New clsDashboard_Basic
        Public clsAgreement_WithoutStartDate As New clsDashboard_Basic

        ''' <summary>
        ''' Both this field and CustomerAgreementOverdueIndex start at -1 rather than the Long
        ''' default of 0, the same as AgreementIndex.
        ''' </summary>
        Public CustomerAgreementIndex As Long = -1
        Public CustomerAgreementShowDateType As enumAgreement_ShowDateType
        Public CustomerAgreementDayRange As Long
        Public CustomerAgreementBackColorNormal As Color
        Public CustomerAgreementDisplayStyle As enumDashboardDisplayStyle
        Public CustomerAgreementOverdueIndex As Long = -1
        Public CustomerAgreementOverdueDays As Long
        Public CustomerAgreementOverdueBackColor As Color
        Public CustomerAgreementOverdueDays2 As Long
        Public CustomerAgreementOverdueBackColor2 As Color
        Public CustomerAgreementOverdueDays3 As Long
        Public CustomerAgreementOverdueBackColor3 As Color
        Public CustomerAgreementOverdueDisplayStyle As enumDashboardDisplayStyle

    End Class

End Class
