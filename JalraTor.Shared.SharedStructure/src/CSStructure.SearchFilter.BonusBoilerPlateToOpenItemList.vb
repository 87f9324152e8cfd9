' Holds the criteria objects behind a set of searches, each as a nested class inside the partial
' CSStructure, plus the part of clsSQLSelectDefinition that turns a stored selection into numbers.
' Every filter class is a plain bag of public fields (print transfer flag, Query flags, From/To
' date pairs, text criteria, and clsSQLSelectDefinition choices) and implements ICloneable so a
' caller can work on a copy. A few filters also expose read-only *_SQLSearch properties that hand
' a fixed column name and the matching select definition's flags to getSQLSearchBoxSelectString or
' getSQLSearchBoxSubSelectString. Those properties are computed on every read, so they always
' reflect the definition's current state.
Option Strict On

Partial Public Class CSStructure

#Region "Search Filters"

    ''' <summary>
    ''' Criteria for a search over the GutVor data: four date criteria (valid from, valid to,
    ''' released, deactivated), a period value and one id selection. Every Boolean starts False and
    ''' ValidPeriod starts at 0, so a freshly constructed filter has no Query flag set.
    ''' </summary>
    Public Class clsSearchBonusBoilerPlateFilter
        Implements ICloneable

        ''' <summary>
        ''' Carried through Clone like in every filter here; nothing in this file reads it.
        ''' </summary>
        Public PrintChoiceTransfer As Boolean = False
        Public SelectionNegatived As Boolean = False

        ''' <summary>
        ''' Each Query flag and its From/To pair are stored independently: nothing in this class
        ''' checks that From is not after To, or looks at the dates when the flag is False, so that
        ''' logic lives with whoever reads the filter.
        ''' </summary>
        Public QueryValidFrom As Boolean = False
        Public clsCSDate_ValidFromDate_From As New clsCSDate
        Public clsCSDate_ValidFromDate_To As New clsCSDate

        Public QueryValidTo As Boolean = False
        Public clsCSDate_ValidToDate_From As New clsCSDate
        Public clsCSDate_ValidToDate_To As New clsCSDate

        ''' <summary>
        ''' Unlike the date criteria, the period is a single Long rather than a range, enabled by
        ''' its own flag.
        ''' </summary>
        Public QueryValidPeriod As Boolean = False
        Public ValidPeriod As Long = 0

        Public QueryReleased As Boolean = False
        Public clsCSDate_ReleasedDate_From As New clsCSDate
        Public clsCSDate_ReleasedDate_To As New clsCSDate

        Public QueryDeactivated As Boolean = False
        Public clsCSDate_DeactivatedDate_From As New clsCSDate
        Public clsCSDate_DeactivatedDate_To As New clsCSDate

        ''' <summary>
        ''' Also read by BonusBoilerPlate_SQLSearch below, so changing its Select, Negative or
        ''' SelectedBlock immediately changes that property's result.
        ''' </summary>
        Public clsSQLSelectDefinition_BonusBoilerPlate As New clsSQLSelectDefinition

        ''' <summary>
        ''' Recomputed on each read from the current select definition, bound to the fixed column
        ''' GutVor.GutVorSubGut_GutVorIdKey. Only Select, Negative and SelectedBlock are passed; the
        ''' definition's Operator is not used by this plain select form, unlike the sub-select
        ''' properties of clsSearchEventFilter.
        ''' </summary>
        ReadOnly Property BonusBoilerPlate_SQLSearch As String
            Get
                Return getSQLSearchBoxSelectString("GutVor.GutVorSubGut_GutVorIdKey",
                                                   clsSQLSelectDefinition_BonusBoilerPlate.Select, clsSQLSelectDefinition_BonusBoilerPlate.Negative,
                                                   clsSQLSelectDefinition_BonusBoilerPlate.SelectedBlock)
            End Get
        End Property

        ''' <summary>
        ''' Value fields are assigned directly; each clsCSDate and the select definition are
        ''' replaced by whatever their own Clone returns. DirectCast raises InvalidCastException if
        ''' that Clone ever returns a different type. A field added to this class must also be added
        ''' here, otherwise the copy keeps the constructor default instead of the source's value.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim ReturnObj As New clsSearchBonusBoilerPlateFilter

            ReturnObj.PrintChoiceTransfer = PrintChoiceTransfer
            ReturnObj.SelectionNegatived = SelectionNegatived

            ReturnObj.QueryValidFrom = QueryValidFrom
            ReturnObj.clsCSDate_ValidFromDate_From = DirectCast(clsCSDate_ValidFromDate_From.Clone, clsCSDate)
            ReturnObj.clsCSDate_ValidFromDate_To = DirectCast(clsCSDate_ValidFromDate_To.Clone, clsCSDate)

            ReturnObj.QueryValidTo = QueryValidTo
            ReturnObj.clsCSDate_ValidToDate_From = DirectCast(clsCSDate_ValidToDate_From.Clone, clsCSDate)
            ReturnObj.clsCSDate_ValidToDate_To = DirectCast(clsCSDate_ValidToDate_To.Clone, clsCSDate)

            ReturnObj.QueryValidPeriod = QueryValidPeriod
            ReturnObj.ValidPeriod = ValidPeriod

            ReturnObj.QueryReleased = QueryReleased
            ReturnObj.clsCSDate_ReleasedDate_From = DirectCast(clsCSDate_ReleasedDate_From.Clone, clsCSDate)
            ReturnObj.clsCSDate_ReleasedDate_To = DirectCast(clsCSDate_ReleasedDate_To.Clone, clsCSDate)

            ReturnObj.QueryDeactivated = QueryDeactivated
            ReturnObj.clsCSDate_DeactivatedDate_From = DirectCast(clsCSDate_DeactivatedDate_From.Clone, clsCSDate)
            ReturnObj.clsCSDate_DeactivatedDate_To = DirectCast(clsCSDate_DeactivatedDate_To.Clone, clsCSDate)

            ReturnObj.clsSQLSelectDefinition_BonusBoilerPlate = DirectCast(clsSQLSelectDefinition_BonusBoilerPlate.Clone, clsSQLSelectDefinition)

            Return ReturnObj
        End Function
    End Class

    ''' <summary>
    ''' Filter holding only a stock name and two flags. Because all members are Booleans or
    ''' immutable Strings, the object initializer copy in Clone is enough: sharing the String
    ''' reference cannot let one copy change the other.
    ''' </summary>
    Public Class clsSearchStockFilter
        Implements ICloneable

        Public PrintChoiceTransfer As Boolean = False

        Public Stock As String = ""

        Public Changed As Boolean = False

        ''' <summary>
        ''' Uses an object initializer instead of field-by-field assignment; the result is the same
        ''' as the longer Clone methods for a class with no object-typed fields.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Return New clsSearchStockFilter With
                   {
                       .PrintChoiceTransfer = PrintChoiceTransfer,
                       .Stock = Stock,
                       .Changed = Changed
                   }
        End Function
    End Class

    ''' <summary>
    ''' Same shape as clsSearchArticleProductionFilter below (print flag, one Query flag, one
    ''' From/To date pair) but a separate type, so each Clone returns and casts to its own class.
    ''' This one has no Changed field.
    ''' </summary>
    Public Class clsSearchDataMediumExchangeFilter
        Implements ICloneable

        Public PrintChoiceTransfer As Boolean = False

        Public QueryDate As Boolean = False
        Public clsCSDate_Date_From As New clsCSDate
        Public clsCSDate_Date_To As New clsCSDate

        ''' <summary>
        ''' The two dates are replaced by their own Clone results; the flags are copied by value.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim ReturnObj As New clsSearchDataMediumExchangeFilter

            ReturnObj.PrintChoiceTransfer = PrintChoiceTransfer

            ReturnObj.QueryDate = QueryDate
            ReturnObj.clsCSDate_Date_From = DirectCast(clsCSDate_Date_From.Clone, clsCSDate)
            ReturnObj.clsCSDate_Date_To = DirectCast(clsCSDate_Date_To.Clone, clsCSDate)

            Return ReturnObj
        End Function
    End Class

    ''' <summary>
    ''' Identical in fields to clsSearchDataMediumExchangeFilter; kept as its own type so the two
    ''' searches cannot be handed each other's filter.
    ''' </summary>
    Public Class clsSearchArticleProductionFilter
        Implements ICloneable

        Public PrintChoiceTransfer As Boolean = False

        Public QueryDate As Boolean = False
        Public clsCSDate_Date_From As New clsCSDate
        Public clsCSDate_Date_To As New clsCSDate

        ''' <summary>
        ''' Copies the print flag and Query flag by value and the date pair through clsCSDate.Clone.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim ReturnObj As New clsSearchArticleProductionFilter

            ReturnObj.PrintChoiceTransfer = PrintChoiceTransfer

            ReturnObj.QueryDate = QueryDate
            ReturnObj.clsCSDate_Date_From = DirectCast(clsCSDate_Date_From.Clone, clsCSDate)
            ReturnObj.clsCSDate_Date_To = DirectCast(clsCSDate_Date_To.Clone, clsCSDate)

            Return ReturnObj
        End Function
    End Class

    ''' <summary>
    ''' Criteria for a main agreement search: start and end date ranges, yes/no choices, text fields
    ''' and three id selections.
    ''' </summary>
    Public Class clsSearchMainAgreementFilter
        Implements ICloneable

        Public PrintChoiceTransfer As Boolean = False
        Public SelectionNegatived As Boolean = False

        Public QueryStartDate As Boolean = False
        Public clsCSDate_StartDateFrom As New clsCSDate
        Public clsCSDate_StartDateTo As New clsCSDate

        Public QueryEndDate As Boolean = False
        Public clsCSDate_EndDateFrom As New clsCSDate
        Public clsCSDate_EndDateTo As New clsCSDate

        ''' <summary>
        ''' QuitYes/QuitNo and LockYes/LockNo are independent Booleans, not a tri-state value: both,
        ''' either or neither may be True, and this class does not enforce any combination.
        ''' </summary>
        Public QuitYes As Boolean = False
        Public QuitNo As Boolean = False

        Public LockYes As Boolean = False
        Public LockNo As Boolean = False

        ''' <summary>
        ''' Name, Number and Info start as empty strings rather than Nothing, so readers can test
        ''' them with a length or equality check without a null check.
        ''' </summary>
        Public Name As String = ""
        Public Number As String = ""

        Public Info As String = ""

        Public clsSQLSelectDefinition_PaymentPracticeType As New clsSQLSelectDefinition

        Public clsSQLSelectDefinition_Agent As New clsSQLSelectDefinition

        Public clsSQLSelectDefinition_Object As New clsSQLSelectDefinition

        ''' <summary>
        ''' Copied by Clone like the criteria themselves, so a clone of a changed filter is also
        ''' marked changed.
        ''' </summary>
        Public Changed As Boolean = False

        ''' <summary>
        ''' Copies every field: flags and strings by value, the four dates and the three select
        ''' definitions through their own Clone and DirectCast. Leaving one out would silently reset
        ''' it to its default in the copy.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim ReturnObj As New clsSearchMainAgreementFilter

            ReturnObj.PrintChoiceTransfer = PrintChoiceTransfer
            ReturnObj.SelectionNegatived = SelectionNegatived

            ReturnObj.QueryStartDate = QueryStartDate
            ReturnObj.clsCSDate_StartDateFrom = DirectCast(clsCSDate_StartDateFrom.Clone, clsCSDate)
            ReturnObj.clsCSDate_StartDateTo = DirectCast(clsCSDate_StartDateTo.Clone, clsCSDate)

            ReturnObj.QueryEndDate = QueryEndDate
            ReturnObj.clsCSDate_EndDateFrom = DirectCast(clsCSDate_EndDateFrom.Clone, clsCSDate)
            ReturnObj.clsCSDate_EndDateTo = DirectCast(clsCSDate_EndDateTo.Clone, clsCSDate)

            ReturnObj.QuitYes = QuitYes
            ReturnObj.QuitNo = QuitNo

            ReturnObj.LockYes = LockYes
            ReturnObj.LockNo = LockNo

            ReturnObj.Name = Name
            ReturnObj.Number = Number

            ReturnObj.Info = Info

            ReturnObj.clsSQLSelectDefinition_PaymentPracticeType = DirectCast(clsSQLSelectDefinition_PaymentPracticeType.Clone, clsSQLSelectDefinition)

            ReturnObj.clsSQLSelectDefinition_Agent = DirectCast(clsSQLSelectDefinition_Agent.Clone, clsSQLSelectDefinition)

            ReturnObj.clsSQLSelectDefinition_Object = DirectCast(clsSQLSelectDefinition_Object.Clone, clsSQLSelectDefinition)

            ReturnObj.Changed = Changed

            Return ReturnObj
        End Function
    End Class
    ''' <summary>
    ''' Criteria for a meeting search: start and end date ranges, an info text and selections for
    ''' event type, distributor and agent.
    ''' </summary>
    Public Class clsSearchMeetingFilter
        Implements ICloneable

        Public PrintChoiceTransfer As Boolean = False
        Public SelectionNegatived As Boolean = False

        Public QueryStartDate As Boolean = False
        Public clsCSDate_StartDateFrom As New clsCSDate
        Public clsCSDate_StartDateTo As New clsCSDate

        Public QueryEndDate As Boolean = False
        Public clsCSDate_EndDateFrom As New clsCSDate
        Public clsCSDate_EndDateTo As New clsCSDate

        Public Info As String = ""

        Public clsSQLSelectDefinition_EventType As New clsSQLSelectDefinition

        Public clsSQLSelectDefinition_Distributor As New clsSQLSelectDefinition

        Public clsSQLSelectDefinition_Agent As New clsSQLSelectDefinition

        Public Changed As Boolean = False

        ''' <summary>
        ''' Same copying pattern as the other filters; the three select definitions each go through
        ''' their own Clone before being cast back.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim ReturnObj As New clsSearchMeetingFilter

            ReturnObj.PrintChoiceTransfer = PrintChoiceTransfer
            ReturnObj.SelectionNegatived = SelectionNegatived

            ReturnObj.QueryStartDate = QueryStartDate
            ReturnObj.clsCSDate_StartDateFrom = DirectCast(clsCSDate_StartDateFrom.Clone, clsCSDate)
            ReturnObj.clsCSDate_StartDateTo = DirectCast(clsCSDate_StartDateTo.Clone, clsCSDate)

            ReturnObj.QueryEndDate = QueryEndDate
            ReturnObj.clsCSDate_EndDateFrom = DirectCast(clsCSDate_EndDateFrom.Clone, clsCSDate)
            ReturnObj.clsCSDate_EndDateTo = DirectCast(clsCSDate_EndDateTo.Clone, clsCSDate)

            ReturnObj.Info = Info

            ReturnObj.clsSQLSelectDefinition_EventType = DirectCast(clsSQLSelectDefinition_EventType.Clone, clsSQLSelectDefinition)

            ReturnObj.clsSQLSelectDefinition_Distributor = DirectCast(clsSQLSelectDefinition_Distributor.Clone, clsSQLSelectDefinition)

            ReturnObj.clsSQLSelectDefinition_Agent = DirectCast(clsSQLSelectDefinition_Agent.Clone, clsSQLSelectDefinition)

            ReturnObj.Changed = Changed

            Return ReturnObj
        End Function
    End Class
    ''' <summary>
    ''' Criteria for an article booking search: one date range, an info text and selections for
    ''' booking type, stock and user.
    ''' </summary>
    Public Class clsSearchArticleBookingFilter
        Implements ICloneable

        Public PrintChoiceTransfer As Boolean = False
        Public SelectionNegatived As Boolean = False
        Public QueryDate As Boolean = False
        Public clsCSDate_DateFrom As New clsCSDate
        Public clsCSDate_DateTo As New clsCSDate

        Public Info As String = ""

        Public clsSQLSelectDefinition_ArticleBookingType As New clsSQLSelectDefinition
        Public clsSQLSelectDefinition_Stock As New clsSQLSelectDefinition
        Public clsSQLSelectDefinition_User As New clsSQLSelectDefinition

        Public Changed As Boolean = False

        ''' <summary>
        ''' Copies flags and Info by value and the dates and select definitions through their own
        ''' Clone methods.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim ReturnObj As New clsSearchArticleBookingFilter

            ReturnObj.PrintChoiceTransfer = PrintChoiceTransfer
            ReturnObj.SelectionNegatived = SelectionNegatived

            ReturnObj.QueryDate = QueryDate
            ReturnObj.clsCSDate_DateFrom = DirectCast(clsCSDate_DateFrom.Clone, clsCSDate)
            ReturnObj.clsCSDate_DateTo = DirectCast(clsCSDate_DateTo.Clone, clsCSDate)

            ReturnObj.Info = Info
            ReturnObj.clsSQLSelectDefinition_ArticleBookingType = DirectCast(clsSQLSelectDefinition_ArticleBookingType.Clone, clsSQLSelectDefinition)
            ReturnObj.clsSQLSelectDefinition_Stock = DirectCast(clsSQLSelectDefinition_Stock.Clone, clsSQLSelectDefinition)
            ReturnObj.clsSQLSelectDefinition_User = DirectCast(clsSQLSelectDefinition_User.Clone, clsSQLSelectDefinition)

            ReturnObj.Changed = Changed

            Return ReturnObj
        End Function
    End Class
    ''' <summary>
    ''' Filter keyed by a single IdKey string, together with the print, negation and Changed flags.
    ''' </summary>
    Public Class clsSearchArticleSerialNumberFilter
        Implements ICloneable

        Public PrintChoiceTransfer As Boolean = False
        Public SelectionNegatived As Boolean = False

        Public IdKey As String = ""

        Public Changed As Boolean = False

        ''' <summary>
        ''' All members are Booleans or a String, so the initializer copy is complete.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Return New clsSearchArticleSerialNumberFilter With
                {
                    .PrintChoiceTransfer = PrintChoiceTransfer,
                    .SelectionNegatived = SelectionNegatived,
                    .IdKey = IdKey,
                    .Changed = Changed
                }
        End Function
    End Class

    ''' <summary>
    ''' The richest filter in this file: a record limit object, three date ranges, a title and four
    ''' id selections, three of which are turned into sub-select SQL fragments.
    ''' </summary>
    Public Class clsSearchEventFilter
        Implements ICloneable

        Public clsRecordLimitSelection As New clsRecordLimitSelection

        Public PrintChoiceTransfer As Boolean = False

        ''' <summary>
        ''' Named differently from the SelectionNegatived fields of the other filters, so code that
        ''' handles filters generically has to treat this name separately.
        ''' </summary>
        Public EventSelectionNegatived As Boolean = False

        Public QueryNewDate As Boolean = False
        Public clsCSDate_NewDate_From As New clsCSDate
        Public clsCSDate_NewDate_To As New clsCSDate

        Public QueryEventStartDate As Boolean = False
        Public clsCSDate_EventStartDateFrom As New clsCSDate
        Public clsCSDate_EventStartDateTo As New clsCSDate

        Public QueryEventEndDate As Boolean = False
        Public clsCSDate_EventEndDateFrom As New clsCSDate
        Public clsCSDate_EventEndDateTo As New clsCSDate

        Public EventTitle As String = ""

        Public clsSQLSelectDefinition_EventType As New clsSQLSelectDefinition
        ''' <summary>
        ''' Plain select against the fixed column E.E_IdKey's sibling E.E_EArtIdKey, built from the
        ''' event type definition on every read; Operator is not passed.
        ''' </summary>
        ReadOnly Property EventType_SQLSearch As String
            Get
                Return getSQLSearchBoxSelectString("E.E_EArtIdKey",
                                                   clsSQLSelectDefinition_EventType.Select, clsSQLSelectDefinition_EventType.Negative,
                                                   clsSQLSelectDefinition_EventType.SelectedBlock)
            End Get
        End Property

        Public clsSQLSelectDefinition_Distributor As New clsSQLSelectDefinition
        ''' <summary>
        ''' Sub-select form: passes the link table [F_SubHauptLieferant], its column holding the
        ''' chosen ids (SubHptLf_HptIdKey), the outer key E.E_IdKey and the link column
        ''' SubHptLf_EIdKey, plus Select, Negative, Operator and SelectedBlock. Agent_SQLSearch and
        ''' Project_SQLSearch use the same call with their own tables and columns.
        ''' </summary>
        ReadOnly Property Distributor_SQLSearch As String
            Get
                Return getSQLSearchBoxSubSelectString("[F_SubHauptLieferant].SubHptLf_HptIdKey",
                                                      "E.E_IdKey",
                                                      "[F_SubHauptLieferant]", "[F_SubHauptLieferant].SubHptLf_EIdKey",
                                                      clsSQLSelectDefinition_Distributor.Select, clsSQLSelectDefinition_Distributor.Negative, clsSQLSelectDefinition_Distributor.Operator,
                                                      clsSQLSelectDefinition_Distributor.SelectedBlock)
            End Get
        End Property

        Public clsSQLSelectDefinition_Agent As New clsSQLSelectDefinition
        ''' <summary>
        ''' Same call as Distributor_SQLSearch, pointed at [F_SubHauptVertreter] and its
        ''' SubHptVt_HptIdKey and SubHptVt_EIdKey columns.
        ''' </summary>
        ReadOnly Property Agent_SQLSearch As String
            Get
                Return getSQLSearchBoxSubSelectString("[F_SubHauptVertreter].SubHptVt_HptIdKey",
                                                      "E.E_IdKey",
                                                      "[F_SubHauptVertreter]", "[F_SubHauptVertreter].SubHptVt_EIdKey",
                                                      clsSQLSelectDefinition_Agent.Select, clsSQLSelectDefinition_Agent.Negative, clsSQLSelectDefinition_Agent.Operator,
                                                      clsSQLSelectDefinition_Agent.SelectedBlock)
            End Get
        End Property

        Public clsSQLSelectDefinition_Project As New clsSQLSelectDefinition
        ''' <summary>
        ''' Same call again, pointed at [F_SubProjekt] with SubProj_ProjIdKey and SubProj_EIdKey.
        ''' </summary>
        ReadOnly Property Project_SQLSearch As String
            Get
                Return getSQLSearchBoxSubSelectString("[F_SubProjekt].SubProj_ProjIdKey",
                                                      "E.E_IdKey",
                                                      "[F_SubProjekt]", "[F_SubProjekt].SubProj_EIdKey",
                                                      clsSQLSelectDefinition_Project.Select, clsSQLSelectDefinition_Project.Negative, clsSQLSelectDefinition_Project.Operator,
                                                      clsSQLSelectDefinition_Project.SelectedBlock)
            End Get
        End Property

        Public Changed As Boolean = False

        ''' <summary>
        ''' Copies the three date ranges, title, flags and four select definitions; the select
        ''' definitions are cloned individually so the *_SQLSearch properties of the copy read from
        ''' the copy's own definitions.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim ReturnObj As New clsSearchEventFilter

            ' Unlike every other object field in this file, this one is assigned directly rather
            ' than through its own Clone.
            ReturnObj.clsRecordLimitSelection = Me.clsRecordLimitSelection

            ReturnObj.PrintChoiceTransfer = PrintChoiceTransfer

            ReturnObj.EventSelectionNegatived = EventSelectionNegatived

            ReturnObj.QueryNewDate = QueryNewDate
            ReturnObj.clsCSDate_NewDate_From = DirectCast(clsCSDate_NewDate_From.Clone, clsCSDate)
            ReturnObj.clsCSDate_NewDate_To = DirectCast(clsCSDate_NewDate_To.Clone, clsCSDate)

            ReturnObj.QueryEventStartDate = QueryEventStartDate
            ReturnObj.clsCSDate_EventStartDateFrom = DirectCast(clsCSDate_EventStartDateFrom.Clone, clsCSDate)
            ReturnObj.clsCSDate_EventStartDateTo = DirectCast(clsCSDate_EventStartDateTo.Clone, clsCSDate)

            ReturnObj.QueryEventEndDate = QueryEventEndDate
            ReturnObj.clsCSDate_EventEndDateFrom = DirectCast(clsCSDate_EventEndDateFrom.Clone, clsCSDate)
            ReturnObj.clsCSDate_EventEndDateTo = DirectCast(clsCSDate_EventEndDateTo.Clone, clsCSDate)

            ReturnObj.EventTitle = EventTitle

            ReturnObj.clsSQLSelectDefinition_EventType = DirectCast(clsSQLSelectDefinition_EventType.Clone, clsSQLSelectDefinition)

            ReturnObj.clsSQLSelectDefinition_Distributor = DirectCast(clsSQLSelectDefinition_Distributor.Clone, clsSQLSelectDefinition)
            ReturnObj.clsSQLSelectDefinition_Agent = DirectCast(clsSQLSelectDefinition_Agent.Clone, clsSQLSelectDefinition)
            ReturnObj.clsSQLSelectDefinition_Project = DirectCast(clsSQLSelectDefinition_Project.Clone, clsSQLSelectDefinition)

            ReturnObj.Changed = Changed

            Return ReturnObj
        End Function
    End Class

    ''' <summary>
    ''' Criteria for a reminder search: one date range, a title, done/not-done flags and selections
    ''' for reminder type and admin.
    ''' </summary>
    Public Class clsSearchReminderFilter
        Implements ICloneable

        Public PrintChoiceTransfer As Boolean = False

        Public QueryReminderDate As Boolean = False
        Public clsCSDate_ReminderDateFrom As New clsCSDate
        Public clsCSDate_ReminderDateTo As New clsCSDate

        Public ReminderTitle As String = ""

        ''' <summary>
        ''' Two independent Booleans; both True, both False or one of them are all representable,
        ''' and no rule here picks between them.
        ''' </summary>
        Public ReminderEditing_Done As Boolean = False
        Public ReminderEditing_NotDone As Boolean = False

        Public clsSQLSelectDefinition_ReminderType As New clsSQLSelectDefinition

        Public clsSQLSelectDefinition_ReminderAdmin As New clsSQLSelectDefinition

        Public Changed As Boolean = False

        ''' <summary>
        ''' Copies flags and text by value and dates and select definitions through their own Clone.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim ReturnObj As New clsSearchReminderFilter

            ReturnObj.PrintChoiceTransfer = PrintChoiceTransfer

            ReturnObj.QueryReminderDate = QueryReminderDate
            ReturnObj.clsCSDate_ReminderDateFrom = DirectCast(clsCSDate_ReminderDateFrom.Clone, clsCSDate)
            ReturnObj.clsCSDate_ReminderDateTo = DirectCast(clsCSDate_ReminderDateTo.Clone, clsCSDate)

            ReturnObj.ReminderTitle = ReminderTitle

            ReturnObj.ReminderEditing_Done = ReminderEditing_Done
            ReturnObj.ReminderEditing_NotDone = ReminderEditing_NotDone

            ReturnObj.clsSQLSelectDefinition_ReminderType = DirectCast(clsSQLSelectDefinition_ReminderType.Clone, clsSQLSelectDefinition)

            ReturnObj.clsSQLSelectDefinition_ReminderAdmin = DirectCast(clsSQLSelectDefinition_ReminderAdmin.Clone, clsSQLSelectDefinition)

            ReturnObj.Changed = Changed

            Return ReturnObj
        End Function
    End Class

    ''' <summary>
    ''' Criteria for incoming payments on documents: a payment date range with a comment, a separate
    ''' cancellation block with its own date range and comment, and a payment kind selection.
    ''' </summary>
    Public Class clsSearchMainDocumentIncomingPaymentsFilter
        Implements ICloneable

        Public PrintChoiceTransfer As Boolean = False

        Public QueryDocumentIncomingPaymentsDate As Boolean = False
        Public clsCSDate_DocumentIncomingPaymentsDateFrom As New clsCSDate
        Public clsCSDate_DocumentIncomingPaymentsDateTo As New clsCSDate
        Public DocumentIncomingPaymentsComment As String = ""

        ''' <summary>
        ''' Two separate flags: one for the cancellation criterion itself and one for its date
        ''' range, so a search can ask about cancellation with or without restricting the date.
        ''' </summary>
        Public QueryDocumentIncomingPaymentsCancelation As Boolean = False
        Public QueryDocumentIncomingPaymentsCancelationDate As Boolean = False
        Public clsCSDate_DocumentIncomingPaymentsCancelationDateFrom As New clsCSDate
        Public clsCSDate_DocumentIncomingPaymentsCancelationDateTo As New clsCSDate
        Public DocumentIncomingPaymentsCancelationComment As String = ""

        Public clsSQLSelectDefinition_DocumentIncomingPaymentsCharacter As New clsSQLSelectDefinition
        ''' <summary>
        ''' Plain select bound to the fixed column BelSubZe.BelSubZe_ZahlungsArt, rebuilt from the
        ''' payment kind definition on each read.
        ''' </summary>
        ReadOnly Property DocumentIncomingPaymentsCharacter_SQLSearch As String
            Get
                Return getSQLSearchBoxSelectString("BelSubZe.BelSubZe_ZahlungsArt",
                                                                                    clsSQLSelectDefinition_DocumentIncomingPaymentsCharacter.Select,
                                                                                    clsSQLSelectDefinition_DocumentIncomingPaymentsCharacter.Negative,
                                                                                    clsSQLSelectDefinition_DocumentIncomingPaymentsCharacter.SelectedBlock)
            End Get
        End Property

        Public Changed As Boolean = False

        ''' <summary>
        ''' Field order differs from the declarations (the cancellation comment is copied before its
        ''' dates) but every field is still copied once, so the result is the same.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim ReturnObj As New clsSearchMainDocumentIncomingPaymentsFilter

            ReturnObj.PrintChoiceTransfer = PrintChoiceTransfer

            ReturnObj.QueryDocumentIncomingPaymentsDate = QueryDocumentIncomingPaymentsDate
            ReturnObj.clsCSDate_DocumentIncomingPaymentsDateFrom = DirectCast(clsCSDate_DocumentIncomingPaymentsDateFrom.Clone, clsCSDate)
            ReturnObj.clsCSDate_DocumentIncomingPaymentsDateTo = DirectCast(clsCSDate_DocumentIncomingPaymentsDateTo.Clone, clsCSDate)
            ReturnObj.DocumentIncomingPaymentsComment = DocumentIncomingPaymentsComment

            ReturnObj.QueryDocumentIncomingPaymentsCancelation = QueryDocumentIncomingPaymentsCancelation
            ReturnObj.QueryDocumentIncomingPaymentsCancelationDate = QueryDocumentIncomingPaymentsCancelationDate
            ReturnObj.DocumentIncomingPaymentsCancelationComment = DocumentIncomingPaymentsCancelationComment
            ReturnObj.clsCSDate_DocumentIncomingPaymentsCancelationDateFrom = DirectCast(clsCSDate_DocumentIncomingPaymentsCancelationDateFrom.Clone, clsCSDate)
            ReturnObj.clsCSDate_DocumentIncomingPaymentsCancelationDateTo = DirectCast(clsCSDate_DocumentIncomingPaymentsCancelationDateTo.Clone, clsCSDate)

            ReturnObj.clsSQLSelectDefinition_DocumentIncomingPaymentsCharacter = DirectCast(clsSQLSelectDefinition_DocumentIncomingPaymentsCharacter.Clone, clsSQLSelectDefinition)

            ReturnObj.Changed = Changed

            Return ReturnObj
        End Function
    End Class

    ''' <summary>
    ''' Criteria for account movements: a date range, a comment and three category flags.
    ''' </summary>
    Public Class clsSearchAccountMovementFilter
        Implements ICloneable

        Public PrintChoiceTransfer As Boolean = False

        Public QueryDate As Boolean = False
        Public clsCSDate_DateFrom As New clsCSDate
        Public clsCSDate_DateTo As New clsCSDate

        Public Comment As String = ""

        ''' <summary>
        ''' These three flags default to True, unlike every other Query flag in this file, so a new
        ''' filter starts with all three categories set and the caller clears the ones to leave out.
        ''' </summary>
        Public QueryIncomingPayments As Boolean = True
        Public QueryCashOut As Boolean = True
        Public QueryCancelation As Boolean = True

        Public Changed As Boolean = False

        ''' <summary>
        ''' Copies all fields; the date pair goes through clsCSDate.Clone and everything else by
        ''' value.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim ReturnObj As New clsSearchAccountMovementFilter

            ReturnObj.PrintChoiceTransfer = PrintChoiceTransfer

            ReturnObj.QueryDate = QueryDate
            ReturnObj.clsCSDate_DateFrom = DirectCast(clsCSDate_DateFrom.Clone, clsCSDate)
            ReturnObj.clsCSDate_DateTo = DirectCast(clsCSDate_DateTo.Clone, clsCSDate)

            ReturnObj.Comment = Comment

            ReturnObj.QueryIncomingPayments = QueryIncomingPayments
            ReturnObj.QueryCashOut = QueryCashOut
            ReturnObj.QueryCancelation = QueryCancelation

            ReturnObj.Changed = Changed

            Return ReturnObj
        End Function
    End Class

    ''' <summary>
    ''' Filter for an open item list keyed on one appointed date rather than a From/To range.
    ''' </summary>
    Public Class clsSearchMainDocumentOpenItemListFilter
        Implements ICloneable

        ''' <summary>
        ''' The only PrintChoiceTransfer in this file that defaults to True.
        ''' </summary>
        Public PrintChoiceTransfer As Boolean = True

        Public QueryAppointedDate As Boolean = False
        Public clsCSDate_AppointedDate As New clsCSDate

        Public Changed As Boolean = False

        ''' <summary>
        ''' Copies the two flags and Changed by value and the single date through clsCSDate.Clone.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim ReturnObj As New clsSearchMainDocumentOpenItemListFilter

            ReturnObj.PrintChoiceTransfer = PrintChoiceTransfer

            ReturnObj.QueryAppointedDate = QueryAppointedDate
            ReturnObj.clsCSDate_AppointedDate = DirectCast(clsCSDate_AppointedDate.Clone, clsCSDate)

            ReturnObj.Changed = Changed

            Return ReturnObj
        End Function
    End Class

#End Region

#Region "clsSQLSelectDefinition"

    Partial Public Class clsSQLSelectDefinition
        Implements ICloneable

        ''' <summary>
        ''' Select and Negative are the flags every *_SQLSearch property hands on; the sub-select
        ''' properties also hand on Operator.
        ''' </summary>
        Public [Select] As Boolean = False
        Public Negative As Boolean = False
        ''' <summary>
        ''' Has no initializer, so a new definition holds Operator_Enum's zero value until a caller
        ''' sets it.
        ''' </summary>
        Public [Operator] As Operator_Enum
        ''' <summary>
        ''' Backing stores for the selected and unselected id lists; GetSelectedBlockAsLong reads
        ''' the selection through the SelectedBlock property rather than this field directly.
        ''' </summary>
        Private _SelectedBlock As String = ""
        Private _UnSelectedBlock As String = ""

        ''' <summary>
        ''' Splits the SelectedBlock text at SplitChar (default ";") through the generic
        ''' GetSelectedBlock and converts each piece with Convert.ToInt64; for example "12;40" would
        ''' give the values 12 and 40. A piece that Convert.ToInt64 cannot parse, such as "abc",
        ''' raises FormatException, and one beyond the Long range raises OverflowException.
        ''' </summary>
        Public Function GetSelectedBlockAsLong(Optional SplitChar As String = ";") As IEnumerable(Of Long)
            Return GetSelectedBlock(Of Long)(SelectedBlock, SplitChar, AddressOf Convert.ToInt64)
        End Function


    End Class

#End Region

End Class
