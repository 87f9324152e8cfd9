' Holds per-user workflow settings as plain data classes nested in CSStructure: general behavior
' options, a report-default record tied to a database table, and dashboard tile settings split
' into a general part and an "other" part. The "other" part owns instances of the tile classes
' declared further down. Every class implements ICloneable by creating a fresh instance and
' copying each field. Value fields are assigned directly, while nested settings objects are
' replaced by the result of their own Clone, so a copy can be edited without changing its source.
' No class here validates ranges or runs any logic beyond copying.
Partial Public Class CSStructure
    ''' <summary>
    ''' Per-user behavior settings: fast-search switches with character counts, two text-box
    ''' selection modes, two groups of five communication-type objects, control scale factors, and
    ''' switch-plus-color pairs for document-type and stock-movement coloring. Clone is the only
    ''' member with code.
    ''' </summary>
    Public Class clsWorkflowUserBehavior
        Implements ICloneable

        ''' <summary>
        ''' ToolTip anzeigen
        ''' </summary>
        Public ToolTipShow As Boolean = False

        ''' <summary>
        ''' Clone copies these two by plain assignment, unlike the communication-type fields, which
        ''' it clones.
        ''' </summary>
        Public TextBoxSelArtNormal As SelectionArt
        Public TextBoxSelArtNumber As SelectionArt

        ''' <summary>
        ''' Each search area (document, position, main, article) pairs a SearchFast flag with a
        ''' NumberOfCharacters count, starting as off and 1. The count is Int16, so it holds at most
        ''' 32767, and nothing here rejects zero or negative values.
        ''' </summary>
        Public SearchFast_Document As Boolean = False
        Public Search_Document_NumberOfCharacters As Int16 = 1
        Public SearchFast_Position As Boolean = False
        Public Search_Position_NumberOfCharacters As Int16 = 1
        Public SearchFast_Main As Boolean = False
        Public Search_Main_NumberOfCharacters As Int16 = 1
        Public SearchFast_Article As Boolean = False
        Public Search_Article_NumberOfCharacters As Int16 = 1

        ''' <summary>
        ''' Inaktive Datensätze grundsätzlich ausblenden 
        ''' </summary>
        Public InactiveRecordsHide As Boolean = False

        ''' <summary>
        ''' These five fields and the five CP fields below each start as their own new
        ''' clsCommunicationType, so none is Nothing on a fresh instance. Clone relies on that: it
        ''' calls Clone on each without a null check and throws NullReferenceException if a caller
        ''' has set one to Nothing.
        ''' </summary>
        Public clsCommunicationType_Phone As New clsCommunicationType
        Public clsCommunicationType_Handy As New clsCommunicationType
        Public clsCommunicationType_Fax As New clsCommunicationType
        Public clsCommunicationType_Mail As New clsCommunicationType
        Public clsCommunicationType_Internet As New clsCommunicationType

        ''' <summary>
        ''' This second set of five uses the same type and the same clone handling as the set above.
        ''' They are separate objects, so changing one set never touches the other.
        ''' </summary>
        Public clsCommunicationType_PhoneCP As New clsCommunicationType
        Public clsCommunicationType_HandyCP As New clsCommunicationType
        Public clsCommunicationType_FaxCP As New clsCommunicationType
        Public clsCommunicationType_MailCP As New clsCommunicationType
        Public clsCommunicationType_InternetCP As New clsCommunicationType

        ''' <summary>
        ''' Eight scale factors, one per control kind, all starting at 0. Nothing here interprets 0
        ''' or limits the range; Clone copies each value unchanged.
        ''' </summary>
        Public Scale_Label As Decimal = 0
        Public Scale_Textbox As Decimal = 0
        Public Scale_Button As Decimal = 0
        Public Scale_ListView As Decimal = 0
        Public Scale_TreeView As Decimal = 0
        Public Scale_Checkbox As Decimal = 0
        Public Scale_RadioButton As Decimal = 0
        Public Scale_Menu As Decimal = 0

        ''' <summary>
        ''' Starts at -1 rather than 0. Clone passes the value through unchanged, so whatever the
        ''' reading code makes of -1 survives copying.
        ''' </summary>
        Public DocumentPositionICONsShow As Int16 = -1

        ''' <summary>
        ''' Each document type has a Boolean switch defaulting to True and a Color field left at
        ''' Color's default value. A fresh instance therefore has every switch on while the colors
        ''' are still unset until assigned.
        ''' </summary>
        Public DocumentTypeColoring_Request As Boolean = True
        Public DocumentTypeColoring_Request_Color As Color

        Public DocumentTypeColoring_Booking As Boolean = True
        Public DocumentTypeColoring_Booking_Color As Color

        Public DocumentTypeColoring_Offering As Boolean = True
        Public DocumentTypeColoring_Offering_Color As Color

        Public DocumentTypeColoring_Order As Boolean = True
        Public DocumentTypeColoring_Order_Color As Color

        Public DocumentTypeColoring_Delivery As Boolean = True
        Public DocumentTypeColoring_Delivery_Color As Color

        Public DocumentTypeColoring_Bill As Boolean = True
        Public DocumentTypeColoring_Bill_Color As Color

        Public DocumentTypeColoring_AAccountBill As Boolean = True
        Public DocumentTypeColoring_AAccountBill_Color As Color

        Public DocumentTypeColoring_Credit As Boolean = True
        Public DocumentTypeColoring_Credit_Color As Color

        Public DocumentTypeColoring_Retoure As Boolean = True
        Public DocumentTypeColoring_Retoure_Color As Color

        Public DocumentTypeColoring_Cash As Boolean = True
        Public DocumentTypeColoring_Cash_Color As Color

        Public DocumentTypeColoring_CashCancellation As Boolean = True
        Public DocumentTypeColoring_CashCancellation_Color As Color

        ''' <summary>
        ''' Stock-movement coloring uses the same switch-and-color pairing as the document types,
        ''' with six kinds: opening stock, inward goods movement, and neutral, negative, positive
        ''' and produce differences.
        ''' </summary>
        Public StockMovementColoring_OpeningStock As Boolean = True
        Public StockMovementColoring_OpeningStock_Color As Color

        Public StockMovementColoring_InwardGoodsMovement As Boolean = True
        Public StockMovementColoring_InwardGoodsMovement_Color As Color

        Public StockMovementColoring_Difference_Neutral As Boolean = True
        Public StockMovementColoring_Difference_Neutral_Color As Color

        Public StockMovementColoring_Difference_Negative As Boolean = True
        Public StockMovementColoring_Difference_Negative_Color As Color

        Public StockMovementColoring_Difference_Positive As Boolean = True
        Public StockMovementColoring_Difference_Positive_Color As Color

        Public StockMovementColoring_Difference_Produce As Boolean = True
        Public StockMovementColoring_Difference_Produce_Color As Color

        ''' <summary>
        ''' Builds the copy field by field. Booleans, numbers and Colors are copied by assignment,
        ''' while the ten communication-type objects are replaced by their own Clone results. A
        ''' field added to the class must also be added here, or the copy keeps that field's
        ''' initializer value instead of the source's value.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            ' New runs the field initializers first, so the copy briefly holds its own fresh
            ' clsCommunicationType objects. The assignments below overwrite them with clones of
            ' this instance's objects.
            Dim MyCopy As New clsWorkflowUserBehavior

            MyCopy.ToolTipShow = Me.ToolTipShow

            MyCopy.TextBoxSelArtNormal = Me.TextBoxSelArtNormal
            MyCopy.TextBoxSelArtNumber = Me.TextBoxSelArtNumber

            MyCopy.SearchFast_Document = Me.SearchFast_Document
            MyCopy.Search_Document_NumberOfCharacters = Me.Search_Document_NumberOfCharacters

            MyCopy.SearchFast_Position = Me.SearchFast_Position
            MyCopy.Search_Position_NumberOfCharacters = Me.Search_Position_NumberOfCharacters

            MyCopy.SearchFast_Main = Me.SearchFast_Main
            MyCopy.Search_Main_NumberOfCharacters = Me.Search_Main_NumberOfCharacters

            MyCopy.SearchFast_Article = Me.SearchFast_Article
            MyCopy.Search_Article_NumberOfCharacters = Me.Search_Article_NumberOfCharacters

            MyCopy.InactiveRecordsHide = Me.InactiveRecordsHide

            ' CType narrows the Object returned by Clone back to clsCommunicationType. It throws
            ' InvalidCastException if that Clone returns a different type.
            MyCopy.clsCommunicationType_Phone = CType(Me.clsCommunicationType_Phone.Clone, clsCommunicationType)
            MyCopy.clsCommunicationType_Handy = CType(Me.clsCommunicationType_Handy.Clone, clsCommunicationType)
            MyCopy.clsCommunicationType_Fax = CType(Me.clsCommunicationType_Fax.Clone, clsCommunicationType)
            MyCopy.clsCommunicationType_Mail = CType(Me.clsCommunicationType_Mail.Clone, clsCommunicationType)
            MyCopy.clsCommunicationType_Internet = CType(Me.clsCommunicationType_Internet.Clone, clsCommunicationType)

            MyCopy.clsCommunicationType_PhoneCP = CType(Me.clsCommunicationType_PhoneCP.Clone, clsCommunicationType)
            MyCopy.clsCommunicationType_HandyCP = CType(Me.clsCommunicationType_HandyCP.Clone, clsCommunicationType)
            MyCopy.clsCommunicationType_FaxCP = CType(Me.clsCommunicationType_FaxCP.Clone, clsCommunicationType)
            MyCopy.clsCommunicationType_MailCP = CType(Me.clsCommunicationType_MailCP.Clone, clsCommunicationType)
            MyCopy.clsCommunicationType_InternetCP = CType(Me.clsCommunicationType_InternetCP.Clone, clsCommunicationType)

            MyCopy.Scale_Label = Me.Scale_Label
            MyCopy.Scale_Textbox = Me.Scale_Textbox
            MyCopy.Scale_Button = Me.Scale_Button
            MyCopy.Scale_ListView = Me.Scale_ListView
            MyCopy.Scale_TreeView = Me.Scale_TreeView
            MyCopy.Scale_Checkbox = Me.Scale_Checkbox
            MyCopy.Scale_RadioButton = Me.Scale_RadioButton
            MyCopy.Scale_Menu = Me.Scale_Menu

            MyCopy.DocumentPositionICONsShow = Me.DocumentPositionICONsShow

            MyCopy.DocumentTypeColoring_Request = Me.DocumentTypeColoring_Request
            MyCopy.DocumentTypeColoring_Request_Color = Me.DocumentTypeColoring_Request_Color

            MyCopy.DocumentTypeColoring_Booking = Me.DocumentTypeColoring_Booking
            MyCopy.DocumentTypeColoring_Booking_Color = Me.DocumentTypeColoring_Booking_Color

            ' Retoure is copied here, out of declaration order. Each assignment is independent, so
            ' the order has no effect on the result.
            MyCopy.DocumentTypeColoring_Retoure = Me.DocumentTypeColoring_Retoure
            MyCopy.DocumentTypeColoring_Retoure_Color = Me.DocumentTypeColoring_Retoure_Color

            MyCopy.DocumentTypeColoring_Offering = Me.DocumentTypeColoring_Offering
            MyCopy.DocumentTypeColoring_Offering_Color = Me.DocumentTypeColoring_Offering_Color

            MyCopy.DocumentTypeColoring_Order = Me.DocumentTypeColoring_Order
            MyCopy.DocumentTypeColoring_Order_Color = Me.DocumentTypeColoring_Order_Color

            MyCopy.DocumentTypeColoring_Delivery = Me.DocumentTypeColoring_Delivery
            MyCopy.DocumentTypeColoring_Delivery_Color = Me.DocumentTypeColoring_Delivery_Color

            MyCopy.DocumentTypeColoring_Bill = Me.DocumentTypeColoring_Bill
            MyCopy.DocumentTypeColoring_Bill_Color = Me.DocumentTypeColoring_Bill_Color

            MyCopy.DocumentTypeColoring_AAccountBill = Me.DocumentTypeColoring_AAccountBill
            MyCopy.DocumentTypeColoring_AAccountBill_Color = Me.DocumentTypeColoring_AAccountBill_Color

            MyCopy.DocumentTypeColoring_Credit = Me.DocumentTypeColoring_Credit
            MyCopy.DocumentTypeColoring_Credit_Color = Me.DocumentTypeColoring_Credit_Color

            MyCopy.DocumentTypeColoring_Cash = Me.DocumentTypeColoring_Cash
            MyCopy.DocumentTypeColoring_Cash_Color = Me.DocumentTypeColoring_Cash_Color

            MyCopy.DocumentTypeColoring_CashCancellation = Me.DocumentTypeColoring_CashCancellation
            MyCopy.DocumentTypeColoring_CashCancellation_Color = Me.DocumentTypeColoring_CashCancellation_Color

            MyCopy.StockMovementColoring_OpeningStock = Me.StockMovementColoring_OpeningStock
            MyCopy.StockMovementColoring_OpeningStock_Color = Me.StockMovementColoring_OpeningStock_Color

            MyCopy.StockMovementColoring_InwardGoodsMovement = Me.StockMovementColoring_InwardGoodsMovement
            MyCopy.StockMovementColoring_InwardGoodsMovement_Color = Me.StockMovementColoring_InwardGoodsMovement_Color

            MyCopy.StockMovementColoring_Difference_Neutral = Me.StockMovementColoring_Difference_Neutral
            MyCopy.StockMovementColoring_Difference_Neutral_Color = Me.StockMovementColoring_Difference_Neutral_Color

            MyCopy.StockMovementColoring_Difference_Negative = Me.StockMovementColoring_Difference_Negative
            MyCopy.StockMovementColoring_Difference_Negative_Color = Me.StockMovementColoring_Difference_Negative_Color

            MyCopy.StockMovementColoring_Difference_Positive = Me.StockMovementColoring_Difference_Positive
            MyCopy.StockMovementColoring_Difference_Positive_Color = Me.StockMovementColoring_Difference_Positive_Color

            MyCopy.StockMovementColoring_Difference_Produce = Me.StockMovementColoring_Difference_Produce
            MyCopy.StockMovementColoring_Difference_Produce_Color = Me.StockMovementColoring_Difference_Produce_Color

            ' ICloneable types the result as Object, so callers cast it back with CType or
            ' DirectCast.
            Return MyCopy
        End Function

    End Class
    ''' <summary>
    ''' Per-user report defaults: an IdKey, the owning user, two report-selection default objects
    ''' and optional save information. Read-only properties supply the table name and its key
    ''' column.
    ''' </summary>
    Public Class clsWorkflowUserReport
        Implements ICloneable

        ''' <summary>
        ''' Starts at -1 until a key is assigned. Clone copies it unchanged, so a copy carries the
        ''' same key as its source.
        ''' </summary>
        Public IdKey As Long = -1

        ''' <summary>
        ''' Returns a fixed table name. The property is typed Object even though the value is always
        ''' a String, so callers comparing or concatenating it may need a conversion.
        ''' </summary>
        Public ReadOnly Property dbTableName As Object
            Get
                Return "C_HauptUserKonstantenAllgemein_Report"
            End Get
        End Property

        ''' <summary>
        ''' Fixed name of the key column that pairs with IdKey. Like dbTableName, it is a constant
        ''' String returned as Object.
        ''' </summary>
        Public ReadOnly Property dbPrimaryFieldName As Object
            Get
                Return "HptUserKonRep_IdKey"
            End Get
        End Property

        ''' <summary>
        ''' These three start as new objects, so Clone can call Clone on them without a null check.
        ''' clsSaveInfo below has no initializer and starts as Nothing.
        ''' </summary>
        Public clsMain_User As New clsMain
        Public clsReportSelectionDefault As New clsReportSelectionDefault
        Public clsReportSelectionDefault_Document As New clsReportSelectionDefault_Document
        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Copies IdKey by value and deep-copies the nested objects through their own Clone
        ''' methods. clsSaveInfo is the only one guarded, because it is the only one that starts as
        ''' Nothing.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim MyCopy As New clsWorkflowUserReport

            MyCopy.IdKey = Me.IdKey
            ' Without this Clone call, the copy and the source would share one clsMain object, and
            ' an edit through either would show in both.
            MyCopy.clsMain_User = CType(Me.clsMain_User.Clone, clsMain)

            MyCopy.clsReportSelectionDefault = CType(Me.clsReportSelectionDefault.Clone, clsReportSelectionDefault)
            MyCopy.clsReportSelectionDefault_Document = CType(Me.clsReportSelectionDefault_Document.Clone, clsReportSelectionDefault_Document)
            ' If keeps the Nothing case: a source without save information yields a copy without
            ' it, instead of throwing on the Clone call.
            MyCopy.clsSaveInfo = If(Me.clsSaveInfo IsNot Nothing, CType(Me.clsSaveInfo.Clone, clsSaveInfo), Nothing)

            Return MyCopy
        End Function

    End Class
    ''' <summary>
    ''' General dashboard settings: a pin flag and a timer interval, followed by one group each for
    ''' birthdays, reminders, events, projects and objects. Each group has an index, a display style
    ''' and one or more background colors.
    ''' </summary>
    Public Class clsWorkflowUserDashboardGeneral
        Implements ICloneable

        Public PinDashboard As Boolean
        ''' <summary>
        ''' A Long with no initializer, so it starts at 0. Nothing here sets a unit or a lower
        ''' bound.
        ''' </summary>
        Public TimerInterval As Long

        ''' <summary>
        ''' The Index fields in this and the other dashboard classes have no initializer and start
        ''' at 0 on a fresh instance. Nothing here keeps them distinct.
        ''' </summary>
        Public BirthdayIndex As Long
        Public BirthdayDisplayStyle As enumDashboardDisplayStyle
        ''' <summary>
        ''' BirthdaySort is the only sort field in this class with an explicit default of None.
        ''' ReminderSort has no initializer and starts at the enum's zero value.
        ''' </summary>
        Public BirthdaySort As enumSort = enumSort.None
        ''' <summary>
        ''' The advance and backlash ranges are Long day counts, each with its own background color,
        ''' plus BirthdayCurrentBackColor. None of them is range-checked here.
        ''' </summary>
        Public BirthdayAdvanceDayRange As Long
        Public BirthdayAdvanceBackColor As Color
        Public BirthdayBacklashDayRange As Long
        Public BirthdayBacklashBackColor As Color
        Public BirthdayCurrentBackColor As Color

        ''' <summary>
        ''' Reminder settings combine a day range, four visibility flags, and three colors (future,
        ''' normal, due) for each of three sources: events, commercial-agency documents and billing
        ''' documents.
        ''' </summary>
        Public ReminderIndex As Long
        Public ReminderDayRange As Long
        Public Reminder_ViewOwn As Boolean
        Public Reminder_ViewOther As Boolean
        Public Reminder_ViewGroup As Boolean
        Public Reminder_ViewAllOther As Boolean
        Public ReminderEventBackgroundColorFuture As Color
        Public ReminderEventBackgroundColorNormal As Color
        Public ReminderEventBackgroundColorDue As Color
        Public ReminderDocumentCommercialAgencyBackgroundColorFuture As Color
        Public ReminderDocumentCommercialAgencyBackgroundColorNormal As Color
        Public ReminderDocumentCommercialAgencyBackgroundColorDue As Color
        Public ReminderDocumentBillingBackgroundColorFuture As Color
        Public ReminderDocumentBillingBackgroundColorNormal As Color
        Public ReminderDocumentBillingBackgroundColorDue As Color
        Public ReminderDisplayStyle As enumDashboardDisplayStyle
        Public ReminderSort As enumSort
        Public ReminderSortType As enumReminderSortType

        Public EventIndex As Long
        Public EventBackgroundColor As Color
        Public EventDisplayStyle As enumDashboardDisplayStyle
        ''' <summary>
        ''' Only EventTrailing has an explicit 0, but the other Long fields here also start at 0 by
        ''' default, so the initializer changes nothing.
        ''' </summary>
        Public EventTrailing As Long = 0

        Public ProjectIndex As Long
        Public ProjectBackgroundColor As Color
        Public ProjectDisplayStyle As enumDashboardDisplayStyle

        Public ObjectIndex As Long
        Public ObjectBackgroundColor As Color
        Public ObjectDisplayStyle As enumDashboardDisplayStyle

        ''' <summary>
        ''' No field here holds a nested settings object, so plain field-by-field assignment already
        ''' gives an independent copy.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim MyCopy As New clsWorkflowUserDashboardGeneral

            MyCopy.PinDashboard = Me.PinDashboard
            MyCopy.TimerInterval = Me.TimerInterval

            MyCopy.BirthdayIndex = Me.BirthdayIndex
            MyCopy.BirthdayAdvanceDayRange = Me.BirthdayAdvanceDayRange
            MyCopy.BirthdayBacklashDayRange = Me.BirthdayBacklashDayRange
            MyCopy.BirthdayAdvanceBackColor = Me.BirthdayAdvanceBackColor
            MyCopy.BirthdayCurrentBackColor = Me.BirthdayCurrentBackColor
            MyCopy.BirthdayBacklashBackColor = Me.BirthdayBacklashBackColor
            MyCopy.BirthdayDisplayStyle = Me.BirthdayDisplayStyle
            MyCopy.BirthdaySort = Me.BirthdaySort

            MyCopy.ReminderIndex = Me.ReminderIndex
            MyCopy.ReminderDayRange = Me.ReminderDayRange
            MyCopy.Reminder_ViewOwn = Me.Reminder_ViewOwn
            MyCopy.Reminder_ViewOther = Me.Reminder_ViewOther
            MyCopy.Reminder_ViewGroup = Me.Reminder_ViewGroup
            MyCopy.Reminder_ViewAllOther = Me.Reminder_ViewAllOther
            MyCopy.ReminderEventBackgroundColorFuture = Me.ReminderEventBackgroundColorFuture
            MyCopy.ReminderEventBackgroundColorNormal = Me.ReminderEventBackgroundColorNormal
            MyCopy.ReminderEventBackgroundColorDue = Me.ReminderEventBackgroundColorDue
            MyCopy.ReminderDocumentCommercialAgencyBackgroundColorFuture = Me.ReminderDocumentCommercialAgencyBackgroundColorFuture
            MyCopy.ReminderDocumentCommercialAgencyBackgroundColorNormal = Me.ReminderDocumentCommercialAgencyBackgroundColorNormal
            MyCopy.ReminderDocumentCommercialAgencyBackgroundColorDue = Me.ReminderDocumentCommercialAgencyBackgroundColorDue
            MyCopy.ReminderDocumentBillingBackgroundColorFuture = Me.ReminderDocumentBillingBackgroundColorFuture
            MyCopy.ReminderDocumentBillingBackgroundColorNormal = Me.ReminderDocumentBillingBackgroundColorNormal
            MyCopy.ReminderDocumentBillingBackgroundColorDue = Me.ReminderDocumentBillingBackgroundColorDue
            MyCopy.ReminderDisplayStyle = Me.ReminderDisplayStyle
            MyCopy.ReminderSort = Me.ReminderSort
            MyCopy.ReminderSortType = Me.ReminderSortType

            MyCopy.EventIndex = Me.EventIndex
            MyCopy.EventBackgroundColor = Me.EventBackgroundColor
            MyCopy.EventDisplayStyle = Me.EventDisplayStyle
            MyCopy.EventTrailing = Me.EventTrailing

            MyCopy.ProjectIndex = Me.ProjectIndex
            MyCopy.ProjectBackgroundColor = Me.ProjectBackgroundColor
            MyCopy.ProjectDisplayStyle = Me.ProjectDisplayStyle

            MyCopy.ObjectIndex = Me.ObjectIndex
            MyCopy.ObjectBackgroundColor = Me.ObjectBackgroundColor
            MyCopy.ObjectDisplayStyle = Me.ObjectDisplayStyle

            Return MyCopy
        End Function

    End Class
    ''' <summary>
    ''' Further dashboard settings: a news tile with a URL and a seen flag, four document tiles held
    ''' as separate settings objects, an inward-goods tile with two QM objects, and an
    ''' article-produce tile with four state colors and two Integer counts.
    ''' </summary>
    Public Class clsWorkflowUserDashboardOther
        Implements ICloneable

        Public CSNewsIndex As Long
        Public CSNewsBackgroundColor As Color
        Public CSNewsDisplayStyle As enumDashboardDisplayStyle
        ''' <summary>
        ''' A String with no initializer, so it starts as Nothing. Clone shares the same string
        ''' instance, which is enough because .NET strings are immutable.
        ''' </summary>
        Public CSNewsUrl As String
        Public CSNewsUrlSeen As Boolean

        ''' <summary>
        ''' Two tiles use the same clsWfDashboard_Document class, each as its own instance, so
        ''' editing one never changes the other.
        ''' </summary>
        Public clsWfDashboard_Document_CommercialAgency_Current As New clsWfDashboard_Document
        Public clsWfDashboard_Document_Billing_Current As New clsWfDashboard_Document
        Public clsWfDashboard_Document_OpenBill As New clsWfDashboard_Document_OpenBill
        Public clsWfDashboard_Document_OpenBooking As New clsWfDashboard_Document_OpenBooking

        Public InwardGoodsMovement_Index As Long
        Public InwardGoodsMovement_DisplayStyle As enumDashboardDisplayStyle
        Public InwardGoodsMovement_BackgroundColor As Color
        ''' <summary>
        ''' Created together with the owning object, so Clone can call Clone on it unconditionally,
        ''' like the four document objects above.
        ''' </summary>
        Public clsWfDashboard_Document_OpenQM As New clsWfDashboard_Document_OpenQM
        Public clsWfDashboard_Document_QMFailed As New clsWfDashboard_Document_QMFailed

        Public ArticleProduce_Index As Long
        Public ArticleProduce_DisplayStyle As enumDashboardDisplayStyle
        Public ArticleProduce_BackgroundColor_Open As Color
        Public ArticleProduce_BackgroundColor_Due As Color
        Public ArticleProduce_BackgroundColor_Overdue As Color
        Public ArticleProduce_BackgroundColor_Finish As Color
        ''' <summary>
        ''' These are Integer rather than Long like the Index fields. Both start at 0, and Clone
        ''' copies them as they are.
        ''' </summary>
        Public ArticleProduce_Backlash As Integer
        Public ArticleProduce_Foreshots As Integer

        ''' <summary>
        ''' Copies the plain values by assignment and replaces each of the six nested tile objects
        ''' with its own Clone result, cast back with CType. A nested field set to Nothing would
        ''' make this throw NullReferenceException.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim MyCopy As New clsWorkflowUserDashboardOther

            MyCopy.CSNewsIndex = Me.CSNewsIndex
            MyCopy.CSNewsBackgroundColor = Me.CSNewsBackgroundColor
            MyCopy.CSNewsDisplayStyle = Me.CSNewsDisplayStyle
            MyCopy.CSNewsUrl = Me.CSNewsUrl
            MyCopy.CSNewsUrlSeen = Me.CSNewsUrlSeen

            ' Each tile is cloned separately, so a copy of this class can change a tile's colors
            ' or visibility without altering the source's tile.
            MyCopy.clsWfDashboard_Document_CommercialAgency_Current = CType(Me.clsWfDashboard_Document_CommercialAgency_Current.Clone, clsWfDashboard_Document)
            MyCopy.clsWfDashboard_Document_Billing_Current = CType(Me.clsWfDashboard_Document_Billing_Current.Clone, clsWfDashboard_Document)
            MyCopy.clsWfDashboard_Document_OpenBill = CType(Me.clsWfDashboard_Document_OpenBill.Clone, clsWfDashboard_Document_OpenBill)
            MyCopy.clsWfDashboard_Document_OpenBooking = CType(Me.clsWfDashboard_Document_OpenBooking.Clone, clsWfDashboard_Document_OpenBooking)

            MyCopy.clsWfDashboard_Document_OpenQM = CType(Me.clsWfDashboard_Document_OpenQM.Clone, clsWfDashboard_Document_OpenQM)
            MyCopy.clsWfDashboard_Document_QMFailed = CType(Me.clsWfDashboard_Document_QMFailed.Clone, clsWfDashboard_Document_QMFailed)

            MyCopy.InwardGoodsMovement_Index = Me.InwardGoodsMovement_Index
            MyCopy.InwardGoodsMovement_DisplayStyle = Me.InwardGoodsMovement_DisplayStyle
            MyCopy.InwardGoodsMovement_BackgroundColor = Me.InwardGoodsMovement_BackgroundColor

            MyCopy.ArticleProduce_Index = Me.ArticleProduce_Index
            MyCopy.ArticleProduce_DisplayStyle = Me.ArticleProduce_DisplayStyle
            MyCopy.ArticleProduce_BackgroundColor_Open = Me.ArticleProduce_BackgroundColor_Open
            MyCopy.ArticleProduce_BackgroundColor_Due = Me.ArticleProduce_BackgroundColor_Due
            MyCopy.ArticleProduce_BackgroundColor_Overdue = Me.ArticleProduce_BackgroundColor_Overdue
            MyCopy.ArticleProduce_BackgroundColor_Finish = Me.ArticleProduce_BackgroundColor_Finish
            MyCopy.ArticleProduce_Backlash = Me.ArticleProduce_Backlash
            MyCopy.ArticleProduce_Foreshots = Me.ArticleProduce_Foreshots

            Return MyCopy
        End Function

    End Class
    ''' <summary>
    ''' Settings for one document-list tile: an index, a display style, a display flag and
    ''' background color for each of ten document kinds, and a Trailing count.
    ''' clsWorkflowUserDashboardOther holds two instances of it.
    ''' </summary>
    Public Class clsWfDashboard_Document
        Implements ICloneable

        Public Index As Long
        ''' <summary>
        ''' Starts as Invisible, and every per-kind Display flag below starts as False, so a fresh
        ''' instance enables nothing until values are assigned.
        ''' </summary>
        Public DisplayStyle As enumDashboardDisplayStyle = enumDashboardDisplayStyle.Invisible

        Public Retoure_BgColor As Color
        Public Retoure_Display As Boolean = False

        Public Offering_BgColor As Color
        Public Offering_Display As Boolean = False

        Public Order_BgColor As Color
        Public Order_Display As Boolean = False

        Public Delivery_BgColor As Color
        Public Delivery_Display As Boolean = False

        Public Bill_BgColor As Color
        Public Bill_Display As Boolean = False

        Public Credit_BgColor As Color
        Public Credit_Display As Boolean = False

        Public Request_BgColor As Color
        Public Request_Display As Boolean = False

        Public Booking_BgColor As Color
        Public Booking_Display As Boolean = False

        Public Cashpoint_BgColor As Color
        Public Cashpoint_Display As Boolean = False

        Public CashpointRetoure_BgColor As Color
        Public CashpointRetoure_Display As Boolean = False

        ''' <summary>
        ''' A Long that starts at 0, like EventTrailing in the general dashboard settings. Clone
        ''' copies it unchanged.
        ''' </summary>
        Public Trailing As Long = 0

        ''' <summary>
        ''' Holds only value fields, so assignment gives an independent copy. The order of the pairs
        ''' here follows the declarations.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim MyCopy As New clsWfDashboard_Document

            MyCopy.Index = Me.Index
            MyCopy.DisplayStyle = Me.DisplayStyle
            MyCopy.Retoure_BgColor = Me.Retoure_BgColor
            MyCopy.Retoure_Display = Me.Retoure_Display

            MyCopy.Offering_BgColor = Me.Offering_BgColor
            MyCopy.Offering_Display = Me.Offering_Display

            MyCopy.Order_BgColor = Me.Order_BgColor
            MyCopy.Order_Display = Me.Order_Display

            MyCopy.Delivery_BgColor = Me.Delivery_BgColor
            MyCopy.Delivery_Display = Me.Delivery_Display

            MyCopy.Bill_BgColor = Me.Bill_BgColor
            MyCopy.Bill_Display = Me.Bill_Display

            MyCopy.Credit_BgColor = Me.Credit_BgColor
            MyCopy.Credit_Display = Me.Credit_Display

            MyCopy.Request_BgColor = Me.Request_BgColor
            MyCopy.Request_Display = Me.Request_Display

            MyCopy.Booking_BgColor = Me.Booking_BgColor
            MyCopy.Booking_Display = Me.Booking_Display

            MyCopy.Cashpoint_BgColor = Me.Cashpoint_BgColor
            MyCopy.Cashpoint_Display = Me.Cashpoint_Display

            MyCopy.CashpointRetoure_BgColor = Me.CashpointRetoure_BgColor
            MyCopy.CashpointRetoure_Display = Me.CashpointRetoure_Display

            MyCopy.Trailing = Me.Trailing

            Return MyCopy
        End Function
    End Class
    ''' <summary>
    ''' Open-bill tile: an index, a display style starting as Invisible, a sort starting as None,
    ''' and six show-flag and color pairs for unpaid bills, past payment target, account statement
    ''' and three dunning levels.
    ''' </summary>
    Public Class clsWfDashboard_Document_OpenBill
        Implements ICloneable

        Public Index As Long
        Public DisplayStyle As enumDashboardDisplayStyle = enumDashboardDisplayStyle.Invisible
        Public Sort As enumSort = enumSort.None

        ''' <summary>
        ''' The show flags have no initializer and start as False, and the colors start at Color's
        ''' default value.
        ''' </summary>
        Public UnpayedBillingBillShowUnpayed As Boolean
        Public UnpayedBillingBillUnpayedColor As Color

        Public UnpayedBillingBillShowPastPaymentTarget As Boolean
        Public UnpayedBillingBillPastPaymentTargetColor As Color

        Public UnpayedBillingBillShowAccountStatement As Boolean
        Public UnpayedBillingBillAccountStatementColor As Color

        Public UnpayedBillingBillShowDunning1 As Boolean
        Public UnpayedBillingBillDunning1Color As Color

        Public UnpayedBillingBillShowDunning2 As Boolean
        Public UnpayedBillingBillDunning2Color As Color

        Public UnpayedBillingBillShowDunning3 As Boolean
        Public UnpayedBillingBillDunning3Color As Color

        ''' <summary>
        ''' Every field is a value, so the copy is complete and independent once these assignments
        ''' finish.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim MyCopy As New clsWfDashboard_Document_OpenBill

            MyCopy.Index = Me.Index
            MyCopy.DisplayStyle = Me.DisplayStyle
            MyCopy.Sort = Me.Sort
            MyCopy.UnpayedBillingBillShowUnpayed = Me.UnpayedBillingBillShowUnpayed
            MyCopy.UnpayedBillingBillUnpayedColor = Me.UnpayedBillingBillUnpayedColor
            MyCopy.UnpayedBillingBillShowPastPaymentTarget = Me.UnpayedBillingBillShowPastPaymentTarget
            MyCopy.UnpayedBillingBillPastPaymentTargetColor = Me.UnpayedBillingBillPastPaymentTargetColor
            MyCopy.UnpayedBillingBillShowAccountStatement = Me.UnpayedBillingBillShowAccountStatement
            MyCopy.UnpayedBillingBillAccountStatementColor = Me.UnpayedBillingBillAccountStatementColor
            MyCopy.UnpayedBillingBillShowDunning1 = Me.UnpayedBillingBillShowDunning1
            MyCopy.UnpayedBillingBillDunning1Color = Me.UnpayedBillingBillDunning1Color
            MyCopy.UnpayedBillingBillShowDunning2 = Me.UnpayedBillingBillShowDunning2
            MyCopy.UnpayedBillingBillDunning2Color = Me.UnpayedBillingBillDunning2Color
            MyCopy.UnpayedBillingBillShowDunning3 = Me.UnpayedBillingBillShowDunning3
            MyCopy.UnpayedBillingBillDunning3Color = Me.UnpayedBillingBillDunning3Color

            Return MyCopy
        End Function
    End Class
    ''' <summary>
    ''' Open-booking tile with a sort mode, a flag for sorting distributors first that starts as
    ''' False, and three background colors for the without, with and overdue destination cases.
    ''' </summary>
    Public Class clsWfDashboard_Document_OpenBooking
        Implements ICloneable

        Public Index As Long
        Public DisplayStyle As enumDashboardDisplayStyle = enumDashboardDisplayStyle.Invisible

        Public Sort As enumSort = enumSort.None
        Public Sort_DistributorFirst As Boolean = False

        Public OpenBookingDocument_WithoutDestination_BackgroundColor As Color
        Public OpenBookingDocument_WithDestination_BackgroundColor As Color
        Public OpenBookingDocument_OverdueDestination_BackgroundColor As Color

        ''' <summary>
        ''' Follows the same pattern as the other tile clones: each field is assigned directly, and
        ''' there are no nested objects.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim MyCopy As New clsWfDashboard_Document_OpenBooking

            MyCopy.Index = Me.Index
            MyCopy.DisplayStyle = Me.DisplayStyle
            MyCopy.Sort = Me.Sort
            MyCopy.Sort_DistributorFirst = Me.Sort_DistributorFirst

            MyCopy.OpenBookingDocument_WithoutDestination_BackgroundColor = Me.OpenBookingDocument_WithoutDestination_BackgroundColor
            MyCopy.OpenBookingDocument_WithDestination_BackgroundColor = Me.OpenBookingDocument_WithDestination_BackgroundColor
            MyCopy.OpenBookingDocument_OverdueDestination_BackgroundColor = Me.OpenBookingDocument_OverdueDestination_BackgroundColor

            Return MyCopy
        End Function
    End Class
    ''' <summary>
    ''' QM tile for inward goods movements: an index, a display style starting as Invisible, a sort
    ''' starting as None, colors for open and done entries, and a backlash count.
    ''' </summary>
    Public Class clsWfDashboard_Document_OpenQM
        Implements ICloneable

        Public Index As Long
        Public DisplayStyle As enumDashboardDisplayStyle = enumDashboardDisplayStyle.Invisible
        Public Sort As enumSort = enumSort.None

        Public InwardGoodsMovementInQM_BackgroundColor_Open As Color
        Public InwardGoodsMovementInQM_BackgroundColor_Done As Color
        ''' <summary>
        ''' Defaults to 1, while ArticleProduce_Backlash in clsWorkflowUserDashboardOther has no
        ''' initializer and starts at 0.
        ''' </summary>
        Public InwardGoodsMovementInQM_Backlash As Integer = 1

        ''' <summary>
        ''' Copies six values field by field, so the result shares no objects with its source.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim MyCopy As New clsWfDashboard_Document_OpenQM

            MyCopy.Index = Me.Index
            MyCopy.DisplayStyle = Me.DisplayStyle
            MyCopy.Sort = Me.Sort
            MyCopy.InwardGoodsMovementInQM_BackgroundColor_Open = Me.InwardGoodsMovementInQM_BackgroundColor_Open
            MyCopy.InwardGoodsMovementInQM_BackgroundColor_Done = Me.InwardGoodsMovementInQM_BackgroundColor_Done
            MyCopy.InwardGoodsMovementInQM_Backlash = Me.InwardGoodsMovementInQM_Backlash

            Return MyCopy
        End Function

    End Class
End Class
