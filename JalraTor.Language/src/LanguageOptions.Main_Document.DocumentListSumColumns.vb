Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "iLanguage Member"


#Region "Main_Document"


#Region "List-View-Column"


    ''' <summary>
    ''' Every caption property in this region uses the Category text "Main_Document", so the
    ''' property grid files them all under one heading. The text must match exactly, because any
    ''' other spelling opens a separate group in the grid. The Description text is the German help
    ''' shown under the grid for the selected property.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Summe Vt-Provision 2' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Document_SumAgent2Provision As String
        Get
            ' The getter returns exactly what the setter last stored. No fallback or default text
            ' is applied here.
            Return _lsv_clm_Main_Document_SumAgent2Provision
        End Get
        Set(value As String)
            ' The setter takes the value as given. Nothing, an empty string and text with
            ' surrounding spaces are all stored unchanged. No event is raised on change, so
            ' anything showing the caption has to read it again to pick up an edit.
            _lsv_clm_Main_Document_SumAgent2Provision = value
        End Set
    End Property

    ''' <summary>
    ''' The Content value of DesignerSerializationVisibility tells the designer serializer to write
    ''' out the contents of the value rather than the value as a whole. Hidden would leave the
    ''' property out of generated code, so changing this setting changes what a designer saves for
    ''' this caption.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Summe Rohertrag' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Document_SumGrossProfit As String
        Get
            ' The accessor pair is Overridable, so a derived class can supply its own Get and Set.
            ' Once they are overridden, this field read runs only if the override calls MyBase,
            ' which lets a subclass hand out a different caption without touching the stored one.
            Return _lsv_clm_Main_Document_SumGrossProfit
        End Get
        Set(value As String)
            ' A new assignment replaces the old text whole. Setting "Rohertrag" after "Gross
            ' profit" leaves only "Rohertrag" for the next read, and this property keeps no
            ' earlier value.
            _lsv_clm_Main_Document_SumGrossProfit = value
        End Set
    End Property

    ''' <summary>
    ''' Each property in this region reads and writes a field named after itself, so no two captions
    ''' share storage. Editing one entry in the property grid cannot change any other caption.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Offene-Posten (Summe)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Document_VoucherAccountingSum As String
        Get
            ' The help text speaks of a sum of open items, but the getter hands back only the
            ' heading text. No sum is computed or held here for this column.
            Return _lsv_clm_Main_Document_VoucherAccountingSum
        End Get
        Set(value As String)
            ' An assignment from code and an edit in the property grid both end up here, because
            ' the grid writes through the property descriptor, which calls this Set accessor.
            _lsv_clm_Main_Document_VoucherAccountingSum = value
        End Set
    End Property

    ''' <summary>
    ''' The Description text is a constant fixed in the attribute at compile time, so the grid shows
    ''' the same German help whatever language the stored captions are in. Only the caption values
    ''' differ from one language set to another.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Menge' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Document_LotSum As String
        Get
            ' The getter has no side effects. Repeated reads, such as a property grid refreshing
            ' its rows, cost one field read and leave the object unchanged.
            Return _lsv_clm_Main_Document_LotSum
        End Get
        Set(value As String)
            ' No length limit is applied, so a long caption is stored in full. How much of it fits
            ' into a column header is not decided here.
            _lsv_clm_Main_Document_LotSum = value
        End Set
    End Property

    ''' <summary>
    ''' Main_Document is not one of the grid's built-in category names, so the grid shows it
    ''' literally as the group heading, underscore included.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Lagerbestand' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Document_StockSum As String
        Get
            Return _lsv_clm_Main_Document_StockSum
        End Get
        Set(value As String)
            ' The stock caption and the open-stock caption that follows are kept apart. Writing
            ' this one does not touch the next property's field.
            _lsv_clm_Main_Document_StockSum = value
        End Set
    End Property

    ''' <summary>
    ''' This 'offen' caption is independent of the DocumentStatus_OpenLot and DocumentStatus_OpenSum
    ''' captions further down, although all three concern open amounts. Each has its own field and
    ''' its own grid entry.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - offen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Document_OpenStockSum As String
        Get
            Return _lsv_clm_Main_Document_OpenStockSum
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_OpenStockSum = value
        End Set
    End Property

    ''' <summary>
    ''' The column this caption labels shows a print date, yet only heading text is held here. No
    ''' date format is stored or applied by this property.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Druck-Datum' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Document_PrintDate As String
        Get
            Return _lsv_clm_Main_Document_PrintDate
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_PrintDate = value
        End Set
    End Property

    ''' <summary>
    ''' BillStatus and the DocumentStatus caption after it are separate headings: one for the
    ''' invoice status and one for the document status, as their help texts say.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Rechnungsstatus' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Document_BillStatus As String
        Get
            Return _lsv_clm_Main_Document_BillStatus
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_BillStatus = value
        End Set
    End Property

    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Beleg-Status' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Document_DocumentStatus As String
        Get
            ' The DocumentStatus_ prefix on the next two property names is only part of their
            ' names. Those properties neither read nor write this field.
            Return _lsv_clm_Main_Document_DocumentStatus
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_DocumentStatus = value
        End Set
    End Property

    ''' <summary>
    ''' OpenLot and OpenSum are two independent captions, one for the open quantity and one for the
    ''' open net sum. Changing one leaves the other as it was.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - offene (nicht übernommene) Menge' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Document_DocumentStatus_OpenLot As String
        Get
            Return _lsv_clm_Main_Document_DocumentStatus_OpenLot
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_DocumentStatus_OpenLot = value
        End Set
    End Property

    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - offene (nicht übernommene) Netto-Summe' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Document_DocumentStatus_OpenSum As String
        Get
            Return _lsv_clm_Main_Document_DocumentStatus_OpenSum
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_DocumentStatus_OpenSum = value
        End Set
    End Property

    ''' <summary>
    ''' Only the heading for the collective document number is held here. The number values
    ''' themselves never pass through this property.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Sammel Beleg-Nummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Document_CollectiveBillNumber As String
        Get
            Return _lsv_clm_Main_Document_CollectiveBillNumber
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_CollectiveBillNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Unlike most captions above, the Description for the clerk caption carries no 'Beleg -'
    ''' prefix, but the property behaves the same way.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Sachbearbeiter' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Document_Clerk As String
        Get
            Return _lsv_clm_Main_Document_Clerk
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_Clerk = value
        End Set
    End Property

    ''' <summary>
    ''' The help text names the complaint status. The caption is plain text and holds none of the
    ''' status values shown under it.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Reklamations-Status' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Document_TicketState As String
        Get
            Return _lsv_clm_Main_Document_TicketState
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_TicketState = value
        End Set
    End Property

    ''' <summary>
    ''' This heading, for the matchcode taken over, is separate from the Position_Article_MatchCode
    ''' caption below. Setting one leaves the other as it was.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Matchcode (Übernommen)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Document_MatchcodeAccepted As String
        Get
            Return _lsv_clm_Main_Document_MatchcodeAccepted
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_MatchcodeAccepted = value
        End Set
    End Property

    ''' <summary>
    ''' The help text mentions manual or automatic payment plans, but only one caption string is
    ''' stored. Which of the two a row has is not encoded in this property.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Zahlungsplan (Manuell oder Automatisch)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Document_PaymentShedule As String
        Get
            Return _lsv_clm_Main_Document_PaymentShedule
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_PaymentShedule = value
        End Set
    End Property

    ''' <summary>
    ''' This property and the following ones up to the Reason caption have no
    ''' DesignerSerializationVisibility attribute, so they use the default Visible. Moving a
    ''' property into or out of this group changes how the designer serializes it.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Herkunft des Beleges' an.")>
    Public Overridable Property lsv_clm_Main_Document_SourceOfDocument As String
        Get
            ' The help text says "Überschrift für List-View Elemente" rather than naming a column.
            ' The type and the plain field access are still the same as for the column captions
            ' above.
            Return _lsv_clm_Main_Document_SourceOfDocument
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_SourceOfDocument = value
        End Set
    End Property

    ''' <summary>
    ''' The help text is joined from constants with vbNewLine, which keeps it a constant expression
    ''' as attribute arguments require. Putting a variable or a function call into it stops it from
    ''' compiling. vbNewLine puts the placeholder note on its own line in the help pane.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Rechnungsumlage 1-7' an." & vbNewLine &
                 "Platzhalter #id# - für Nummer der REchnungsumlage")>
    Public Overridable Property lsv_clm_Main_Document_CostAllocation As String
        Get
            ' Whatever text is stored comes back unchanged, placeholder included. After setting
            ' "Umlage #id#", this getter returns "Umlage #id#", not a text with a number in it, so
            ' any replacement of #id# happens outside this property.
            Return _lsv_clm_Main_Document_CostAllocation
        End Get
        Set(value As String)
            ' Nothing here checks that the text contains #id# or spells it that way. Any string,
            ' with or without the placeholder, is accepted and stored.
            _lsv_clm_Main_Document_CostAllocation = value
        End Set
    End Property

    ''' <summary>
    ''' The help text names an automatic posting sum. The property holds only the heading for it,
    ''' not the sum.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Automatische Buchungssumme' an.")>
    Public Overridable Property lsv_clm_Main_Document_AutomaticPosting As String
        Get
            Return _lsv_clm_Main_Document_AutomaticPosting
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_AutomaticPosting = value
        End Set
    End Property

    ''' <summary>
    ''' No percent sign is added to the caption here. A heading meant to show one, such as "Skonto
    ''' %", must carry it in the stored text.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Skonto (%)' an.")>
    Public Overridable Property lsv_clm_Main_Document_CashDiscountPercent As String
        Get
            Return _lsv_clm_Main_Document_CashDiscountPercent
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_CashDiscountPercent = value
        End Set
    End Property

    ''' <summary>
    ''' The discount-sum heading is stored apart from the discount-percent heading above, so the two
    ''' columns can be named independently.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Skonto-Summe' an.")>
    Public Overridable Property lsv_clm_Main_Document_CashDiscountSum As String
        Get
            Return _lsv_clm_Main_Document_CashDiscountSum
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_CashDiscountSum = value
        End Set
    End Property

    ''' <summary>
    ''' This caption is separate from the CostAllocation pattern above and is not described as
    ''' taking the #id# placeholder, so one heading text covers the tax-rate column.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Rechnungsumlage - MwSt.-Satz' an.")>
    Public Overridable Property lsv_clm_Main_Document_CostAllocation_SalesTax As String
        Get
            Return _lsv_clm_Main_Document_CostAllocation_SalesTax
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_CostAllocation_SalesTax = value
        End Set
    End Property

    ''' <summary>
    ''' The DesignerSerializationVisibility attribute appears again here, from Reason through
    ''' Reminder. It is left off once more from the reminder detail captions onward.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Beleg-Grund' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Document_Reason As String
        Get
            ' The heading labels the document reason column. The reason texts themselves are not
            ' stored here.
            Return _lsv_clm_Main_Document_Reason
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_Reason = value
        End Set
    End Property

    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Mahndatum (letztes)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Document_LastDunningStateDate As String
        Get
            ' Per the help text, the column holds the date of the last dunning step. Only its
            ' heading lives here, with no date or dunning level.
            Return _lsv_clm_Main_Document_LastDunningStateDate
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_LastDunningStateDate = value
        End Set
    End Property

    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Kundenportal-Auftrag ka/nein' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Document_IsCustomerPortalOrder As String
        Get
            ' The column under this heading holds a yes or no flag for customer-portal orders. The
            ' caption carries no such flag, and the yes or no wording in the rows is not set here.
            Return _lsv_clm_Main_Document_IsCustomerPortalOrder
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_IsCustomerPortalOrder = value
        End Set
    End Property

    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Wiedervorlage' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Document_Reminder As String
        Get
            ' The reminder heading is one caption. The Reminder_ captions that follow are five
            ' further properties, each with its own field, not parts of this one.
            Return _lsv_clm_Main_Document_Reminder
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_Reminder = value
        End Set
    End Property

    ''' <summary>
    ''' This reminder detail caption, the ones after it and all position and article captions below
    ''' carry no DesignerSerializationVisibility attribute.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Überschrift für List-View Columns im Bereich 'Beleg - Wiedervorlage - Bearbeiter' an.")>
    Public Overridable Property lsv_clm_Main_Document_Reminder_Administrator As String
        Get
            ' Headings for the reminder's clerk, done state, priority, type and title come in this
            ' run. Each can be renamed without touching the reminder heading above.
            Return _lsv_clm_Main_Document_Reminder_Administrator
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_Reminder_Administrator = value
        End Set
    End Property

    <Category("Main_Document")>
    <Description("Hier geben Sie die Überschrift für List-View Columns im Bereich 'Beleg - Wiedervorlage - Erledigt' an.")>
    Public Overridable Property lsv_clm_Main_Document_Reminder_Done As String
        Get
            ' The heading for the done state is text only. Whether a reminder is done is not held
            ' in this property.
            Return _lsv_clm_Main_Document_Reminder_Done
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_Reminder_Done = value
        End Set
    End Property

    <Category("Main_Document")>
    <Description("Hier geben Sie die Überschrift für List-View Columns im Bereich 'Beleg - Wiedervorlage - Priorität' an.")>
    Public Overridable Property lsv_clm_Main_Document_Reminder_Priority As String
        Get
            ' Priority values are not held or ranked here. The property supplies only the column
            ' heading.
            Return _lsv_clm_Main_Document_Reminder_Priority
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_Reminder_Priority = value
        End Set
    End Property

    <Category("Main_Document")>
    <Description("Hier geben Sie die Überschrift für List-View Columns im Bereich 'Beleg - Wiedervorlage - Art' an.")>
    Public Overridable Property lsv_clm_Main_Document_Reminder_Type As String
        Get
            ' This Type caption belongs to reminders. The Position_Type caption further down is a
            ' different property with its own field.
            Return _lsv_clm_Main_Document_Reminder_Type
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_Reminder_Type = value
        End Set
    End Property

    <Category("Main_Document")>
    <Description("Hier geben Sie die Überschrift für List-View Columns im Bereich 'Beleg - Wiedervorlage - Titel' an.")>
    Public Overridable Property lsv_clm_Main_Document_Reminder_Title As String
        Get
            ' The reminder title heading closes the reminder captions. The properties after it
            ' label position and article columns.
            Return _lsv_clm_Main_Document_Reminder_Title
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_Reminder_Title = value
        End Set
    End Property

    ''' <summary>
    ''' Position and article captions start here. They share the Main_Document category with the
    ''' document-level captions, so the grid lists them in the same group, mixed in by name.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - ID' an.")>
    Public Overridable Property lsv_clm_Main_Document_Position_Id As String
        Get
            ' The heading for the position's ID is separate from the position number heading next,
            ' even though both identify a position.
            Return _lsv_clm_Main_Document_Position_Id
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_Position_Id = value
        End Set
    End Property

    <Category("Main_Document")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Positionsnummer' an.")>
    Public Overridable Property lsv_clm_Main_Document_Position_Number As String
        Get
            ' The position number heading and the NumberLink heading below are stored apart, so
            ' the current number and the carried-over number can be labelled differently.
            Return _lsv_clm_Main_Document_Position_Number
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_Position_Number = value
        End Set
    End Property

    ''' <summary>
    ''' NumberLink is a caption of its own, separate from the Number caption above. Its help text
    ''' ties it to the position number carried over when a document is taken over.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Ursrüngliche Positionsnummer aus Beleg-Übernahme' an.")>
    Public Overridable Property lsv_clm_Main_Document_Position_NumberLink As String
        Get
            Return _lsv_clm_Main_Document_Position_NumberLink
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_Position_NumberLink = value
        End Set
    End Property

    <Category("Main_Document")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Art' an.")>
    Public Overridable Property lsv_clm_Main_Document_Position_Type As String
        Get
            ' Only the heading for the position type is stored. No list of position types is kept
            ' here.
            Return _lsv_clm_Main_Document_Position_Type
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_Position_Type = value
        End Set
    End Property

    <Category("Main_Document")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Artikel - Nummer' an.")>
    Public Overridable Property lsv_clm_Main_Document_Position_Article_Number As String
        Get
            ' The article number heading is separate from the distributor article number heading
            ' that follows, so the two number columns can carry different names.
            Return _lsv_clm_Main_Document_Position_Article_Number
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_Position_Article_Number = value
        End Set
    End Property

    <Category("Main_Document")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Artikel - Lieferant-Artikelnummer' an.")>
    Public Overridable Property lsv_clm_Main_Document_Position_Article_DistributorArticleNumber As String
        Get
            ' Per the help text, this heading labels the supplier's own article number, not the
            ' article number above.
            Return _lsv_clm_Main_Document_Position_Article_DistributorArticleNumber
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_Position_Article_DistributorArticleNumber = value
        End Set
    End Property

    <Category("Main_Document")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Artikel - Code' an.")>
    Public Overridable Property lsv_clm_Main_Document_Position_Article_Code As String
        Get
            ' Code, EAN and MatchCode each get their own heading, although all three identify an
            ' article.
            Return _lsv_clm_Main_Document_Position_Article_Code
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_Position_Article_Code = value
        End Set
    End Property

    <Category("Main_Document")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Artikel - EAN (European Article Number)' an.")>
    Public Overridable Property lsv_clm_Main_Document_Position_Article_EAN As String
        Get
            ' The EAN heading is plain text. No check digit or format is tested, since the
            ' property holds only the caption.
            Return _lsv_clm_Main_Document_Position_Article_EAN
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_Position_Article_EAN = value
        End Set
    End Property

    <Category("Main_Document")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Artikel - MatchCode' an.")>
    Public Overridable Property lsv_clm_Main_Document_Position_Article_MatchCode As String
        Get
            ' This article matchcode heading is independent of the MatchcodeAccepted caption
            ' higher up.
            Return _lsv_clm_Main_Document_Position_Article_MatchCode
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_Position_Article_MatchCode = value
        End Set
    End Property

    ''' <summary>
    ''' Description1 to Description5 are five independent captions with nothing here linking them.
    ''' Renaming one column heading leaves the other four unchanged.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Artikel - Bezeichnung 1' an.")>
    Public Overridable Property lsv_clm_Main_Document_Position_Article_Description1 As String
        Get
            Return _lsv_clm_Main_Document_Position_Article_Description1
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_Position_Article_Description1 = value
        End Set
    End Property

    <Category("Main_Document")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Artikel - Bezeichnung 2' an.")>
    Public Overridable Property lsv_clm_Main_Document_Position_Article_Description2 As String
        Get
            Return _lsv_clm_Main_Document_Position_Article_Description2
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_Position_Article_Description2 = value
        End Set
    End Property

    <Category("Main_Document")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Artikel - Bezeichnung 3' an.")>
    Public Overridable Property lsv_clm_Main_Document_Position_Article_Description3 As String
        Get
            Return _lsv_clm_Main_Document_Position_Article_Description3
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_Position_Article_Description3 = value
        End Set
    End Property

    <Category("Main_Document")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Artikel - Bezeichnung 4' an.")>
    Public Overridable Property lsv_clm_Main_Document_Position_Article_Description4 As String
        Get
            Return _lsv_clm_Main_Document_Position_Article_Description4
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_Position_Article_Description4 = value
        End Set
    End Property

    <Category("Main_Document")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Artikel - Bezeichnung 5' an.")>
    Public Overridable Property lsv_clm_Main_Document_Position_Article_Description5 As String
        Get
            Return _lsv_clm_Main_Document_Position_Article_Description5
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_Position_Article_Description5 = value
        End Set
    End Property

    <Category("Main_Document")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Artikel - Variantenbezeichnung' an.")>
    Public Overridable Property lsv_clm_Main_Document_Position_Article_DescriptionVariant As String
        Get
            ' The variant description heading is a separate caption from Description1 to
            ' Description5 and has its own field.
            Return _lsv_clm_Main_Document_Position_Article_DescriptionVariant
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_Position_Article_DescriptionVariant = value
        End Set
    End Property

    <Category("Main_Document")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Artikel - Haupt-Lieferant' an.")>
    Public Overridable Property lsv_clm_Main_Document_Position_Article_MainDistributor As String
        Get
            ' The main-distributor heading is separate from the distributor article number
            ' heading, so renaming one does not rename the other.
            Return _lsv_clm_Main_Document_Position_Article_MainDistributor
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_Position_Article_MainDistributor = value
        End Set
    End Property

    <Category("Main_Document")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Artikel - Preis-Einheit' an.")>
    Public Overridable Property lsv_clm_Main_Document_Position_Article_PriceUnit As String
        Get
            ' Only the heading for the price unit is stored. No unit or conversion factor is held
            ' or applied here.
            Return _lsv_clm_Main_Document_Position_Article_PriceUnit
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_Position_Article_PriceUnit = value
        End Set
    End Property

    <Category("Main_Document")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Artikel - Warengruppe' an.")>
    Public Overridable Property lsv_clm_Main_Document_Position_Article_MaterialGroup As String
        Get
            ' The material group heading is text only. No list of groups is kept or checked here.
            Return _lsv_clm_Main_Document_Position_Article_MaterialGroup
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_Position_Article_MaterialGroup = value
        End Set
    End Property

    <Category("Main_Document")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Menge' an.")>
    Public Overridable Property lsv_clm_Main_Document_Position_Lot As String
        Get
            ' The position quantity heading is separate from the document-level LotSum heading
            ' near the top, so the two views can name their quantity columns differently.
            Return _lsv_clm_Main_Document_Position_Lot
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_Position_Lot = value
        End Set
    End Property

    ''' <summary>
    ''' DependencyLot and DependencyLotInOrder are separate captions; their help texts name the
    ''' taken-over quantity and the order quantity. Each keeps its own stored text.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Übernommene Menge' an.")>
    Public Overridable Property lsv_clm_Main_Document_Position_DependencyLot As String
        Get
            Return _lsv_clm_Main_Document_Position_DependencyLot
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_Position_DependencyLot = value
        End Set
    End Property

    <Category("Main_Document")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Auftragsmenge' an.")>
    Public Overridable Property lsv_clm_Main_Document_Position_DependencyLotInOrder As String
        Get
            ' No caption here falls back to another. An empty text stored for the order quantity
            ' is returned as empty and is not replaced by the DependencyLot heading.
            Return _lsv_clm_Main_Document_Position_DependencyLotInOrder
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_Position_DependencyLotInOrder = value
        End Set
    End Property

#End Region '"List-View-Column"

#End Region 'Main_Document

#End Region 'iLanguage Member

End Class
