' Holds the dashboard settings of a workflow user and lets each settings object be copied through
' ICloneable. clsWorkflowUserDashboard gathers one object per dashboard area plus news settings,
' and each area class copies itself field by field in its own Clone. Colors, enums and numbers are
' copied by assignment. Nested objects are replaced by the result of their own Clone or
' CloneOrNull, so a copy does not keep the original's nested instances. System.Drawing is imported
' for the Color type used throughout.
Imports System.Drawing

Partial Public Class CSStructure

    Partial Public Class clsWorkflowUserDashboardAgreement
        Implements System.ICloneable

        ''' <summary>
        ''' Builds a new agreement settings object and copies the own-agreement group and then the
        ''' customer-agreement group. Each group has an index, date type, day range, back colors,
        ''' display style, and three overdue day counts, each paired with its back color. Any
        ''' property added to this class must also be added here, or copies will silently keep the
        ''' default value.
        ''' </summary>
        Public Overloads Function Clone() As Object Implements ICloneable.Clone

            Dim clsWorkflowUserDashboardAgreement As New CSStructure.clsWorkflowUserDashboardAgreement

            clsWorkflowUserDashboardAgreement.AgreementIndex = Me.AgreementIndex
            clsWorkflowUserDashboardAgreement.AgreementShowType = Me.AgreementShowType
            clsWorkflowUserDashboardAgreement.AgreementShowDateType = Me.AgreementShowDateType
            clsWorkflowUserDashboardAgreement.AgreementDayRange = Me.AgreementDayRange
            clsWorkflowUserDashboardAgreement.AgreementBackColorNotFree = Me.AgreementBackColorNotFree
            clsWorkflowUserDashboardAgreement.AgreementBackColorNotEdit = Me.AgreementBackColorNotEdit
            clsWorkflowUserDashboardAgreement.AgreementBackColorNormal = Me.AgreementBackColorNormal
            clsWorkflowUserDashboardAgreement.AgreementDisplayStyle = Me.AgreementDisplayStyle

            clsWorkflowUserDashboardAgreement.AgreementOverdueIndex = Me.AgreementOverdueIndex
            clsWorkflowUserDashboardAgreement.AgreementOverdueDays = Me.AgreementOverdueDays
            clsWorkflowUserDashboardAgreement.AgreementOverdueBackColor = Me.AgreementOverdueBackColor

            clsWorkflowUserDashboardAgreement.AgreementOverdueDays2 = Me.AgreementOverdueDays2
            clsWorkflowUserDashboardAgreement.AgreementOverdueBackColor2 = Me.AgreementOverdueBackColor2
            clsWorkflowUserDashboardAgreement.AgreementOverdueDays3 = Me.AgreementOverdueDays3
            clsWorkflowUserDashboardAgreement.AgreementOverdueBackColor3 = Me.AgreementOverdueBackColor3
            clsWorkflowUserDashboardAgreement.AgreementOverdueDisplayStyle = Me.AgreementOverdueDisplayStyle

            clsWorkflowUserDashboardAgreement.CustomerAgreementIndex = Me.CustomerAgreementIndex
            clsWorkflowUserDashboardAgreement.CustomerAgreementShowDateType = Me.CustomerAgreementShowDateType
            clsWorkflowUserDashboardAgreement.CustomerAgreementDayRange = Me.CustomerAgreementDayRange
            clsWorkflowUserDashboardAgreement.CustomerAgreementBackColorNormal = Me.CustomerAgreementBackColorNormal
            clsWorkflowUserDashboardAgreement.CustomerAgreementDisplayStyle = Me.CustomerAgreementDisplayStyle

            clsWorkflowUserDashboardAgreement.CustomerAgreementOverdueIndex = Me.CustomerAgreementOverdueIndex
            clsWorkflowUserDashboardAgreement.CustomerAgreementOverdueDays = Me.CustomerAgreementOverdueDays
            clsWorkflowUserDashboardAgreement.CustomerAgreementOverdueBackColor = Me.CustomerAgreementOverdueBackColor

            clsWorkflowUserDashboardAgreement.CustomerAgreementOverdueDays2 = Me.CustomerAgreementOverdueDays2
            clsWorkflowUserDashboardAgreement.CustomerAgreementOverdueBackColor2 = Me.CustomerAgreementOverdueBackColor2
            clsWorkflowUserDashboardAgreement.CustomerAgreementOverdueDays3 = Me.CustomerAgreementOverdueDays3
            clsWorkflowUserDashboardAgreement.CustomerAgreementOverdueBackColor3 = Me.CustomerAgreementOverdueBackColor3
            clsWorkflowUserDashboardAgreement.CustomerAgreementOverdueDisplayStyle = Me.CustomerAgreementOverdueDisplayStyle


            ' Clone is called on both nested dashboard objects, so neither may be Nothing, or a
            ' NullReferenceException is raised. CType turns the Object result back into
            ' clsDashboard_Basic and throws InvalidCastException if Clone returns any other type.
            clsWorkflowUserDashboardAgreement.clsAgreement_NotReleased = CType(Me.clsAgreement_NotReleased.Clone, clsDashboard_Basic)
            clsWorkflowUserDashboardAgreement.clsAgreement_WithoutStartDate = CType(Me.clsAgreement_WithoutStartDate.Clone, clsDashboard_Basic)

            Return clsWorkflowUserDashboardAgreement
        End Function
    End Class

    ''' <summary>
    ''' Base settings for a single dashboard area: its position index, display style and one
    ''' background color. The derived class below adds backlash and foreshots settings.
    ''' </summary>
    Public Class clsWorkflowUserDashboard_Basic
        Implements System.ICloneable

        Public Property Index As Long
        Public Property DisplayStyle As enumDashboardDisplayStyle
        Public Property BackgroundColor As Color

        ''' <summary>
        ''' Overridable so the derived class can return a copy of its own type through the same
        ''' ICloneable.Clone entry point.
        ''' </summary>
        Public Overridable Overloads Function Clone() As Object Implements ICloneable.Clone

            Dim CopyToClass As New clsWorkflowUserDashboard_Basic

            CopyToClass.BackgroundColor = Me.BackgroundColor
            CopyToClass.DisplayStyle = Me.DisplayStyle
            CopyToClass.Index = Me.Index


            Return CopyToClass

        End Function
    End Class

    ''' <summary>
    ''' Extends the base area with integer backlash and foreshots values, a color for each, a
    ''' ShowAll flag and a sort order.
    ''' </summary>
    Public Class clsWorkflowUserDashboard_BasicWithBacklashAndForeshots

        Inherits clsWorkflowUserDashboard_Basic
        Implements System.ICloneable

        Public Property BackgroundColor_Backlash As Color
        Public Property BackgroundColor_Foreshots As Color

        Public Property Backlash As Integer
        Public Property Foreshots As Integer
        Public Property ShowAll As Boolean = False
        Public Property Sort As enumSort

        ''' <summary>
        ''' Creates the derived type directly and does not call MyBase.Clone, so the three base
        ''' properties are copied again here. A property added to the base class must be copied in
        ''' both Clone methods.
        ''' </summary>
        Public Overrides Overloads Function Clone() As Object Implements ICloneable.Clone

            Dim CopyToClass As New clsWorkflowUserDashboard_BasicWithBacklashAndForeshots

            CopyToClass.BackgroundColor = Me.BackgroundColor
            CopyToClass.BackgroundColor_Foreshots = Me.BackgroundColor_Foreshots
            CopyToClass.BackgroundColor_Backlash = Me.BackgroundColor_Backlash

            CopyToClass.Foreshots = Me.Foreshots
            CopyToClass.Backlash = Me.Backlash
            CopyToClass.ShowAll = Me.ShowAll
            CopyToClass.Sort = Me.Sort

            CopyToClass.DisplayStyle = Me.DisplayStyle
            CopyToClass.Index = Me.Index

            Return CopyToClass

        End Function
    End Class

    ''' <summary>
    ''' Price-edit area settings with separate colors for due, finished and overdue entries plus
    ''' backlash and foreshots values. It does not inherit from clsWorkflowUserDashboard_Basic, so
    ''' it repeats Index and DisplayStyle.
    ''' </summary>
    Public Class clsWorkflowUserDashboardArticlePriceEdit_Basic
        Implements System.ICloneable

        Public Property Index As Long
        Public Property DisplayStyle As enumDashboardDisplayStyle
        Public Property BackgroundColor_Due As Color
        Public Property BackgroundColor_Finish As Color
        Public Property BackgroundColor_Overdue As Color
        Public Property Backlash As Integer
        Public Property Foreshots As Integer

        ''' <summary>
        ''' Copies all seven properties; because Color is a structure, the copy's colors are
        ''' independent values.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone

            Dim CopyToClass As New clsWorkflowUserDashboardArticlePriceEdit_Basic

            CopyToClass.BackgroundColor_Due = Me.BackgroundColor_Due
            CopyToClass.BackgroundColor_Finish = Me.BackgroundColor_Finish
            CopyToClass.BackgroundColor_Overdue = Me.BackgroundColor_Overdue
            CopyToClass.Backlash = Me.Backlash
            CopyToClass.DisplayStyle = Me.DisplayStyle

            CopyToClass.Foreshots = Me.Foreshots
            CopyToClass.Index = Me.Index


            Return CopyToClass

        End Function
    End Class

    ''' <summary>
    ''' Pairs a main and a sub price-edit setting, both created when this object is constructed.
    ''' </summary>
    Public Class clsWorkflowUserDashboardArticlePriceEdit

        Implements System.ICloneable
        Public Property ArticlePriceEdit_Main As New clsWorkflowUserDashboardArticlePriceEdit_Basic
        Public Property ArticlePriceEdit_Sub As New clsWorkflowUserDashboardArticlePriceEdit_Basic

        Public Function Clone() As Object Implements ICloneable.Clone

            Dim CopyToClass As New clsWorkflowUserDashboardArticlePriceEdit

            ' Both parts go through CloneOrNull, unlike the agreement and ticket copies, which
            ' call Clone and cast the result.
            CopyToClass.ArticlePriceEdit_Main = ArticlePriceEdit_Main.CloneOrNull
            CopyToClass.ArticlePriceEdit_Sub = ArticlePriceEdit_Sub.CloneOrNull

            Return CopyToClass

        End Function
    End Class

    ''' <summary>
    ''' Ticket area settings kept as public fields, with one background color per ticket state: open
    ''' extern, work, wait, close and auto-close.
    ''' </summary>
    Public Class clsWorkflowUserDashboardTicket

        Implements System.ICloneable
        Public TicketIndex As Long
        ''' <summary>
        ''' New ticket settings start in the Detailed display style. Clone carries over whatever
        ''' style is current.
        ''' </summary>
        Public TicketDisplayStyle As enumDashboardDisplayStyle = enumDashboardDisplayStyle.Detailed
        Public TicketBacklash As Integer
        Public TicketViewAll As Boolean
        ''' <summary>
        ''' Created with the object, so Clone has an instance to copy unless a caller later sets
        ''' this field to Nothing.
        ''' </summary>
        Public clsSQLSelectDefinition_TicketType As New clsSQLSelectDefinition
        Public TicketBackgroundColor_Open_Extern As Color
        Public TicketBackgroundColor_Work As Color
        Public TicketBackgroundColor_Wait As Color
        Public TicketBackgroundColor_Close As Color
        Public TicketBackgroundColor_AutoClose As Color

        Public TicketSort As enumSort

        Public Overloads Function Clone() As Object Implements ICloneable.Clone

            Dim CopyToClass As New clsWorkflowUserDashboardTicket

            CopyToClass.TicketIndex = Me.TicketIndex
            CopyToClass.TicketDisplayStyle = Me.TicketDisplayStyle
            CopyToClass.TicketBacklash = Me.TicketBacklash
            CopyToClass.TicketViewAll = Me.TicketViewAll
            ' Cloned rather than assigned, so changing the copy's ticket type selection does not
            ' affect this object.
            CopyToClass.clsSQLSelectDefinition_TicketType = CType(Me.clsSQLSelectDefinition_TicketType.Clone, clsSQLSelectDefinition)
            CopyToClass.TicketBackgroundColor_Open_Extern = Me.TicketBackgroundColor_Open_Extern
            CopyToClass.TicketBackgroundColor_Work = Me.TicketBackgroundColor_Work
            CopyToClass.TicketBackgroundColor_Wait = Me.TicketBackgroundColor_Wait
            CopyToClass.TicketBackgroundColor_Close = Me.TicketBackgroundColor_Close
            CopyToClass.TicketBackgroundColor_AutoClose = Me.TicketBackgroundColor_AutoClose
            CopyToClass.TicketSort = Me.TicketSort

            Return CopyToClass
        End Function
    End Class

    Partial Public Class clsWorkflowUserDashboard
        Implements System.ICloneable

        Public IdKey As Long
        Public MainIdKey As Long
        ''' <summary>
        ''' Every area object is created when the dashboard is constructed, so a fresh dashboard has
        ''' no Nothing sections.
        ''' </summary>
        Public clsWorkflowUserDashboardGeneral As New CSStructure.clsWorkflowUserDashboardGeneral
        Public clsWorkflowUserDashboardAgreement As New CSStructure.clsWorkflowUserDashboardAgreement
        Public clsWorkflowUserDashboardTicket As New CSStructure.clsWorkflowUserDashboardTicket
        Public clsWorkflowUserDashboardOther As New CSStructure.clsWorkflowUserDashboardOther
        Public clsWorkflowUserDashboardOther2 As New CSStructure.clsWorkflowUserDashboardOther2
        Public clsWorkflowUserDashboardOther3 As New CSStructure.clsWorkflowUserDashboardOther3
        Public clsWorkflowUserDashboardOther4 As New CSStructure.clsWorkflowUserDashboardOther4
        Public clsWorkflowUserDashboardArticlePriceEdit As New CSStructure.clsWorkflowUserDashboardArticlePriceEdit

        ''' <summary>
        ''' Unlike the neighbouring members, the calendar area is an auto-implemented property, not
        ''' a field. It is still created with New, like the fields around it.
        ''' </summary>
        Public Property clsWorkflowUserDashboardCalendar As New CSStructure.clsWorkflowUserDashboardCalendar

        Public clsWorkflowUserCalendar As New CSStructure.clsWorkflowUserCalendar

        ''' <summary>
        ''' The news area is stored as flat fields on the dashboard instead of in its own settings
        ''' class: index, color, display style, URL and whether that URL was seen.
        ''' </summary>
        Public CSNewsIndex As Long
        Public CSNewsBackgroundColor As Color
        Public CSNewsDisplayStyle As enumDashboardDisplayStyle
        Public CSNewsUrl As String
        Public CSNewsUrlSeen As Boolean

        ''' <summary>
        ''' Unlike the area objects, this has no New initializer, so it stays Nothing until
        ''' something assigns it.
        ''' </summary>
        Public clsSaveInfo As CSStructure.clsSaveInfo

    End Class
End Class
