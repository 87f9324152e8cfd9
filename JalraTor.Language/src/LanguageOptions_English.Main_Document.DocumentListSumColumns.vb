' Holds the caption text for document list-view columns and document-position columns, one String
' per column, for the LanguageOptions_English options object. Each property is a plain read/write
' pair: the getter returns one backing field as stored and the setter replaces it, with no
' validation, defaulting or change notification. Because each property overrides a LanguageOptions
' member, code holding a LanguageOptions reference reads these values through virtual dispatch, so
' whatever a setter stores is what later readers of that caption get. The System.ComponentModel
' attributes affect only how a designer or PropertyGrid groups, describes and persists the
' properties, not runtime reads and writes.
Imports System.ComponentModel

Partial Public Class LanguageOptions_English
    Inherits LanguageOptions

#Region "Main_Document"

    ''' <summary>
    ''' Category "Main_Document" puts this and every other property here under one heading in a
    ''' categorized PropertyGrid, and the German Description text is shown in the grid's help pane.
    ''' DesignerSerializationVisibility.Content tells the designer serializer to persist the value's
    ''' contents rather than treat the property as a plain reference.
    ''' </summary>
    <Category("Main_Document"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Anzahl der Position' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Main_Document_CountPosition As String
        Get
            ' The field comes back exactly as stored, so a caption that was never assigned, or was
            ' assigned Nothing, reaches callers as Nothing rather than an empty string.
            Return _lsv_clm_Main_Document_CountPosition
        End Get
        Set(ByVal Value As String)
            ' No trimming or checks: the exact string passed in, including Nothing or an empty
            ' string, replaces the previous caption at once for every reader of this instance.
            _lsv_clm_Main_Document_CountPosition = Value
        End Set
    End Property

    ''' <summary>
    ''' Per its Description this labels the summed-weight column of the document list; only the
    ''' header text passes through here, never a weight value.
    ''' </summary>
    <Category("Main_Document"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Gewicht-Summe' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Main_Document_SumWeight As String
        Get
            ' Same pass-through rule as every getter here: no fallback text is substituted when
            ' the field is empty.
            Return _lsv_clm_Main_Document_SumWeight
        End Get
        Set(ByVal Value As String)
            _lsv_clm_Main_Document_SumWeight = Value
        End Set
    End Property

    ''' <summary>
    ''' The surcharge-sum caption and the licence-surcharge caption below use separate fields, so
    ''' changing one header leaves the other untouched.
    ''' </summary>
    <Category("Main_Document"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Teuerungszuschlag (Summe)' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Main_Document_AdditionSum As String
        Get
            Return _lsv_clm_Main_Document_AdditionSum
        End Get
        Set(ByVal Value As String)
            _lsv_clm_Main_Document_AdditionSum = Value
        End Set
    End Property

    ''' <summary>
    ''' Its own field keeps this licence-surcharge header independent of the surcharge-sum header
    ''' above it.
    ''' </summary>
    <Category("Main_Document"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Lizenzzuschlag (Summe)' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Main_Document_AdditionLicenceSum As String
        Get
            Return _lsv_clm_Main_Document_AdditionLicenceSum
        End Get
        Set(ByVal Value As String)
            _lsv_clm_Main_Document_AdditionLicenceSum = Value
        End Set
    End Property

    ''' <summary>
    ''' The Description names the overall net total of a document, which is distinct from the
    ''' per-position 'Summe' caption near the end of this region.
    ''' </summary>
    <Category("Main_Document"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Netto-Summe Gesamt' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Main_Document_SumNetAll As String
        Get
            Return _lsv_clm_Main_Document_SumNetAll
        End Get
        Set(ByVal Value As String)
            _lsv_clm_Main_Document_SumNetAll = Value
        End Set
    End Property

    ''' <summary>
    ''' The agency-commission caption and the two agent-commission captions below each use their own
    ''' field, so all three columns can carry different headers.
    ''' </summary>
    <Category("Main_Document"),
     Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Summe Ag-Provision' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Main_Document_SumAgencyProvision As String
        Get
            Return _lsv_clm_Main_Document_SumAgencyProvision
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_SumAgencyProvision = value
        End Set
    End Property

    ''' <summary>
    ''' The first agent-commission header; the second agent's column reads a different field, so the
    ''' two can be named apart.
    ''' </summary>
    <Category("Main_Document"),
     Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Summe Vt-Provision' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Main_Document_SumAgentProvision As String
        Get
            Return _lsv_clm_Main_Document_SumAgentProvision
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_SumAgentProvision = value
        End Set
    End Property

    ''' <summary>
    ''' The second agent-commission header; assigning it has no effect on the first agent's caption.
    ''' </summary>
    <Category("Main_Document"),
 Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Summe Vt-Provision 2' ein."),
 DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
     Public Overrides Property lsv_clm_Main_Document_SumAgent2Provision As String
        Get
            Return _lsv_clm_Main_Document_SumAgent2Provision
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_SumAgent2Provision = value
        End Set
    End Property

    ''' <summary>
    ''' Per its Description this labels the gross-profit total column; the property carries only
    ''' text, and no profit figure is computed or stored here.
    ''' </summary>
    <Category("Main_Document"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Summe Rohertrag' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Main_Document_SumGrossProfit As String
        Get
            Return _lsv_clm_Main_Document_SumGrossProfit
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_SumGrossProfit = value
        End Set
    End Property

    ''' <summary>
    ''' The Description labels this as the open-items sum column, even though the member name speaks
    ''' of voucher accounting; the stored text is whatever the options supply for that header.
    ''' </summary>
    <Category("Main_Document"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Offene-Posten (Summe)' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Main_Document_VoucherAccountingSum As String
        Get
            ' Returned unchanged, so the header shows exactly what was stored for the open-items
            ' column.
            Return _lsv_clm_Main_Document_VoucherAccountingSum
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_VoucherAccountingSum = value
        End Set
    End Property

    ''' <summary>
    ''' The Description calls this the document quantity ('Menge') column; the stock and
    ''' open-quantity captions that follow are separate fields, so each header is set on its own.
    ''' </summary>
    <Category("Main_Document"),
 Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Menge' ein."),
 DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Main_Document_LotSum As String
        Get
            Return _lsv_clm_Main_Document_LotSum
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_LotSum = value
        End Set
    End Property

    ''' <summary>
    ''' Per its Description this is the stock-level ('Lagerbestand') column header.
    ''' </summary>
    <Category("Main_Document"),
   Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Lagerbestand' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Main_Document_StockSum As String
        Get
            Return _lsv_clm_Main_Document_StockSum
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_StockSum = value
        End Set
    End Property

    ''' <summary>
    ''' Per its Description this is the open ('offen') quantity column header, kept apart from the
    ''' stock-level caption above.
    ''' </summary>
    <Category("Main_Document"),
Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - offen' ein."),
DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Main_Document_OpenStockSum As String
        Get
            Return _lsv_clm_Main_Document_OpenStockSum
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_OpenStockSum = value
        End Set
    End Property

    ''' <summary>
    ''' Only the column title for the print date lives here; nothing in this property formats or
    ''' parses a date.
    ''' </summary>
    <Category("Main_Document"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Druck-Datum' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Main_Document_PrintDate As String
        Get
            Return _lsv_clm_Main_Document_PrintDate
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_PrintDate = value
        End Set
    End Property

    ''' <summary>
    ''' The invoice-status header and the document-status header below are separate fields, so two
    ''' status columns can be told apart by their captions.
    ''' </summary>
    <Category("Main_Document"),
Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Rechnungsstatus' ein."),
DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Main_Document_BillStatus As String
        Get
            Return _lsv_clm_Main_Document_BillStatus
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_BillStatus = value
        End Set
    End Property

    ''' <summary>
    ''' Per its Description this is the general document-status column, independent of the
    ''' invoice-status caption above.
    ''' </summary>
    <Category("Main_Document"),
Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Beleg-Status' ein."),
DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Main_Document_DocumentStatus As String
        Get
            Return _lsv_clm_Main_Document_DocumentStatus
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_DocumentStatus = value
        End Set
    End Property

    ''' <summary>
    ''' This attribute list omits DesignerSerializationVisibility, so the designer uses the default
    ''' Visible setting for this property and for the later ones that also omit it.
    ''' </summary>
    <Category("Main_Document"),
        Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Herkunft des Beleges' an.")>
    Public Overrides Property lsv_clm_Main_Document_SourceOfDocument As String
        Get
            Return _lsv_clm_Main_Document_SourceOfDocument
        End Get
        Set(value As String)
            ' VB is case-insensitive, so Value here refers to the setter's parameter declared as
            ' value.
            _lsv_clm_Main_Document_SourceOfDocument = Value
        End Set
    End Property

    ''' <summary>
    ''' The Description documents a #id# placeholder for the numbering of cost allocations 1 to 7,
    ''' so one string serves all seven columns. The setter stores the token verbatim and the getter
    ''' returns it verbatim; for example, a stored 'Allocation #id#' is read back still as
    ''' 'Allocation #id#', because no number is substituted in this property.
    ''' </summary>
    <Category("Main_Document"),
        Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Rechnungsumlage 1-7' an." & vbNewLine &
                    "Platzhalter #id# - für Nummer der REchnungsumlage")>
    Public Overrides Property lsv_clm_Main_Document_CostAllocation As String
        Get
            ' The raw template, placeholder included, is what callers receive.
            Return _lsv_clm_Main_Document_CostAllocation
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_CostAllocation = Value
        End Set
    End Property

    ''' <summary>
    ''' Per its Description this heads the automatic posting total column; like the other captions
    ''' it holds only header text.
    ''' </summary>
    <Category("Main_Document"),
        Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Automatische Buchungssumme' an.")>
    Public Overrides Property lsv_clm_Main_Document_AutomaticPosting As String
        Get
            Return _lsv_clm_Main_Document_AutomaticPosting
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_AutomaticPosting = Value
        End Set
    End Property

    ''' <summary>
    ''' The cash-discount percentage header and the cash-discount amount header below are separate
    ''' fields, so a rate column and a total column can be labelled differently.
    ''' </summary>
    <Category("Main_Document"),
        Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Skonto (%)' an.")>
    Public Overrides Property lsv_clm_Main_Document_CashDiscountPercent As String
        Get
            Return _lsv_clm_Main_Document_CashDiscountPercent
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_CashDiscountPercent = Value
        End Set
    End Property

    ''' <summary>
    ''' Per its Description this is the cash-discount total column, independent of the percentage
    ''' caption above.
    ''' </summary>
    <Category("Main_Document"),
        Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Skonto-Summe' an.")>
    Public Overrides Property lsv_clm_Main_Document_CashDiscountSum As String
        Get
            Return _lsv_clm_Main_Document_CashDiscountSum
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_CashDiscountSum = Value
        End Set
    End Property

    ''' <summary>
    ''' This reminder caption carries DesignerSerializationVisibility.Content, while the reminder
    ''' sub-captions that follow use the default Visible setting.
    ''' </summary>
    <Category("Main_Document"),
Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Wiedervorlage' ein."),
DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Main_Document_Reminder As String
        Get
            Return _lsv_clm_Main_Document_Reminder
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_Reminder = value
        End Set
    End Property

    ''' <summary>
    ''' The first of several reminder sub-column headers (person in charge, done, priority, type,
    ''' title), each backed by its own field so each column can be renamed alone.
    ''' </summary>
    <Category("Main_Document"),
   Description("Hier geben Sie die Überschrift für List-View Columns im Bereich 'Beleg - Wiedervorlage - Bearbeiter' an.")>
    Public Overrides Property lsv_clm_Main_Document_Reminder_Administrator As String
        Get
            Return _lsv_clm_Main_Document_Reminder_Administrator
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_Reminder_Administrator = value
        End Set
    End Property

    ''' <summary>
    ''' Per its Description this heads the reminder's done column; it stores text only, not the
    ''' state it labels.
    ''' </summary>
    <Category("Main_Document"),
 Description("Hier geben Sie die Überschrift für List-View Columns im Bereich 'Beleg - Wiedervorlage - Erledigt' an.")>
    Public Overrides Property lsv_clm_Main_Document_Reminder_Done As String
        Get
            Return _lsv_clm_Main_Document_Reminder_Done
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_Reminder_Done = value
        End Set
    End Property

    ''' <summary>
    ''' Per its Description this heads the reminder priority column; no priority values pass through
    ''' this property.
    ''' </summary>
    <Category("Main_Document"),
Description("Hier geben Sie die Überschrift für List-View Columns im Bereich 'Beleg - Wiedervorlage - Priorität' an.")>
    Public Overrides Property lsv_clm_Main_Document_Reminder_Priority As String
        Get
            Return _lsv_clm_Main_Document_Reminder_Priority
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_Reminder_Priority = value
        End Set
    End Property

    ''' <summary>
    ''' Per its Description this heads the reminder type column.
    ''' </summary>
    <Category("Main_Document"),
Description("Hier geben Sie die Überschrift für List-View Columns im Bereich 'Beleg - Wiedervorlage - Art' an.")>
    Public Overrides Property lsv_clm_Main_Document_Reminder_Type As String
        Get
            Return _lsv_clm_Main_Document_Reminder_Type
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_Reminder_Type = value
        End Set
    End Property

    ''' <summary>
    ''' Per its Description this heads the reminder title column, the last of the reminder captions
    ''' in this region.
    ''' </summary>
    <Category("Main_Document"),
Description("Hier geben Sie die Überschrift für List-View Columns im Bereich 'Beleg - Wiedervorlage - Titel' an.")>
    Public Overrides Property lsv_clm_Main_Document_Reminder_Title As String
        Get
            Return _lsv_clm_Main_Document_Reminder_Title
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_Reminder_Title = value
        End Set
    End Property

    ''' <summary>
    ''' The empty parentheses after the property name are optional in VB and declare the same
    ''' parameterless property as the forms above. This starts the per-position captions, which
    ''' label the columns of a document's position list.
    ''' </summary>
    <Category("Main_Document"),
       Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - ID' an.")>
    Public Overrides Property lsv_clm_Main_Document_Position_Id() As String
        Get
            Return _lsv_clm_Main_Document_Position_Id
        End Get
        Set(ByVal value As String)
            _lsv_clm_Main_Document_Position_Id = Value
        End Set
    End Property

    ''' <summary>
    ''' The position number header; the caption below is kept separate for the original number
    ''' carried over when one document is taken into another.
    ''' </summary>
    <Category("Main_Document"),
       Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Positionsnummer' an.")>
    Public Overrides Property lsv_clm_Main_Document_Position_Number() As String
        Get
            Return _lsv_clm_Main_Document_Position_Number
        End Get
        Set(ByVal value As String)
            _lsv_clm_Main_Document_Position_Number = Value
        End Set
    End Property

    ''' <summary>
    ''' Per its Description this heads the column showing a position's original number from the
    ''' document it was taken over from, as distinct from the current position number above.
    ''' </summary>
    <Category("Main_Document"),
       Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Ursrüngliche Positionsnummer aus Beleg-Übernahme' an.")>
    Public Overrides Property lsv_clm_Main_Document_Position_NumberLink() As String
        Get
            Return _lsv_clm_Main_Document_Position_NumberLink
        End Get
        Set(ByVal value As String)
            _lsv_clm_Main_Document_Position_NumberLink = Value
        End Set
    End Property

    ''' <summary>
    ''' Per its Description this heads the position type column.
    ''' </summary>
    <Category("Main_Document"),
       Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Art' an.")>
    Public Overrides Property lsv_clm_Main_Document_Position_Type() As String
        Get
            Return _lsv_clm_Main_Document_Position_Type
        End Get
        Set(ByVal value As String)
            _lsv_clm_Main_Document_Position_Type = Value
        End Set
    End Property

    ''' <summary>
    ''' Several article identifiers follow (own number, supplier article number, code, match code),
    ''' each with its own caption field so the columns can be labelled independently.
    ''' </summary>
    <Category("Main_Document"),
       Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Artikel - Nummer' an.")>
    Public Overrides Property lsv_clm_Main_Document_Position_Article_Number() As String
        Get
            Return _lsv_clm_Main_Document_Position_Article_Number
        End Get
        Set(ByVal value As String)
            _lsv_clm_Main_Document_Position_Article_Number = Value
        End Set
    End Property

    ''' <summary>
    ''' Per its Description this is the supplier's article number column, kept distinct from the
    ''' article's own number above.
    ''' </summary>
    <Category("Main_Document"),
       Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Artikel - Lieferant-Artikelnummer' an.")>
    Public Overrides Property lsv_clm_Main_Document_Position_Article_DistributorArticleNumber() As String
        Get
            Return _lsv_clm_Main_Document_Position_Article_DistributorArticleNumber
        End Get
        Set(ByVal value As String)
            _lsv_clm_Main_Document_Position_Article_DistributorArticleNumber = Value
        End Set
    End Property

    ''' <summary>
    ''' Per its Description this heads the article code column.
    ''' </summary>
    <Category("Main_Document"),
       Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Artikel - Code' an.")>
    Public Overrides Property lsv_clm_Main_Document_Position_Article_Code() As String
        Get
            Return _lsv_clm_Main_Document_Position_Article_Code
        End Get
        Set(ByVal value As String)
            _lsv_clm_Main_Document_Position_Article_Code = Value
        End Set
    End Property

    ''' <summary>
    ''' Per its Description this heads the article match-code column.
    ''' </summary>
    <Category("Main_Document"),
       Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Artikel - MatchCode' an.")>
    Public Overrides Property lsv_clm_Main_Document_Position_Article_MatchCode() As String
        Get
            Return _lsv_clm_Main_Document_Position_Article_MatchCode
        End Get
        Set(ByVal value As String)
            _lsv_clm_Main_Document_Position_Article_MatchCode = Value
        End Set
    End Property

    <Category("Main_Document"),
       Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Artikel - Bezeichnung 1' an.")>
    Public Overrides Property lsv_clm_Main_Document_Position_Article_Description1() As String
        Get
            Return _lsv_clm_Main_Document_Position_Article_Description1
        End Get
        Set(ByVal value As String)
            _lsv_clm_Main_Document_Position_Article_Description1 = Value
        End Set
    End Property

    ''' <summary>
    ''' The second article description line header.
    ''' </summary>
    <Category("Main_Document"),
       Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Artikel - Bezeichnung 2' an.")>
    Public Overrides Property lsv_clm_Main_Document_Position_Article_Description2() As String
        Get
            Return _lsv_clm_Main_Document_Position_Article_Description2
        End Get
        Set(ByVal value As String)
            _lsv_clm_Main_Document_Position_Article_Description2 = Value
        End Set
    End Property

    ''' <summary>
    ''' The third article description line header.
    ''' </summary>
    <Category("Main_Document"),
       Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Artikel - Bezeichnung 3' an.")>
    Public Overrides Property lsv_clm_Main_Document_Position_Article_Description3() As String
        Get
            Return _lsv_clm_Main_Document_Position_Article_Description3
        End Get
        Set(ByVal value As String)
            _lsv_clm_Main_Document_Position_Article_Description3 = Value
        End Set
    End Property

    ''' <summary>
    ''' The fourth article description line header.
    ''' </summary>
    <Category("Main_Document"),
       Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Artikel - Bezeichnung 4' an.")>
    Public Overrides Property lsv_clm_Main_Document_Position_Article_Description4() As String
        Get
            Return _lsv_clm_Main_Document_Position_Article_Description4
        End Get
        Set(ByVal value As String)
            _lsv_clm_Main_Document_Position_Article_Description4 = Value
        End Set
    End Property

    ''' <summary>
    ''' The fifth and last numbered article description line header; the variant description below
    ''' has its own field.
    ''' </summary>
    <Category("Main_Document"),
       Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Artikel - Bezeichnung 5' an.")>
    Public Overrides Property lsv_clm_Main_Document_Position_Article_Description5() As String
        Get
            Return _lsv_clm_Main_Document_Position_Article_Description5
        End Get
        Set(ByVal value As String)
            _lsv_clm_Main_Document_Position_Article_Description5 = Value
        End Set
    End Property

    ''' <summary>
    ''' Per its Description this heads the article variant-description column, kept apart from the
    ''' numbered description lines.
    ''' </summary>
    <Category("Main_Document"),
      Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Artikel - Variantenbezeichnung' an.")>
    Public Overrides Property lsv_clm_Main_Document_Position_Article_DescriptionVariant() As String
        Get
            Return _lsv_clm_Main_Document_Position_Article_DescriptionVariant
        End Get
        Set(ByVal value As String)
            _lsv_clm_Main_Document_Position_Article_DescriptionVariant = value
        End Set
    End Property

    ''' <summary>
    ''' Per its Description this heads the article supplier column.
    ''' </summary>
    <Category("Main_Document"),
      Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Artikel - Lieferant' an.")>
    Public Overrides Property lsv_clm_Main_Document_Position_Article_MainDistributor() As String
        Get
            Return _lsv_clm_Main_Document_Position_Article_MainDistributor
        End Get
        Set(ByVal value As String)
            _lsv_clm_Main_Document_Position_Article_MainDistributor = value
        End Set
    End Property

    ''' <summary>
    ''' Per its Description this heads the article price-unit column; it is text only, with no unit
    ''' conversion involved.
    ''' </summary>
    <Category("Main_Document"),
       Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Artikel - Preis-Einheit' an.")>
    Public Overrides Property lsv_clm_Main_Document_Position_Article_PriceUnit() As String
        Get
            Return _lsv_clm_Main_Document_Position_Article_PriceUnit
        End Get
        Set(ByVal value As String)
            _lsv_clm_Main_Document_Position_Article_PriceUnit = Value
        End Set
    End Property

    ''' <summary>
    ''' Per its Description this heads the article material-group column.
    ''' </summary>
    <Category("Main_Document"),
       Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Artikel - Warengruppe' an.")>
    Public Overrides Property lsv_clm_Main_Document_Position_Article_MaterialGroup() As String
        Get
            Return _lsv_clm_Main_Document_Position_Article_MaterialGroup
        End Get
        Set(ByVal value As String)
            _lsv_clm_Main_Document_Position_Article_MaterialGroup = Value
        End Set
    End Property

    ''' <summary>
    ''' Per its Description this is the plain position quantity header; the captions after it label
    ''' quantities tied to follow-up documents.
    ''' </summary>
    <Category("Main_Document"),
       Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Menge' an.")>
    Public Overrides Property lsv_clm_Main_Document_Position_Lot() As String
        Get
            Return _lsv_clm_Main_Document_Position_Lot
        End Get
        Set(ByVal value As String)
            _lsv_clm_Main_Document_Position_Lot = Value
        End Set
    End Property

    ''' <summary>
    ''' The first of the follow-up quantity headers (quantity taken over, then quantities in order,
    ''' delivery, invoice, credit and incoming goods), each a separate field for its own column.
    ''' </summary>
    <Category("Main_Document"),
       Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Übernommene Menge' an.")>
    Public Overrides Property lsv_clm_Main_Document_Position_DependencyLot() As String
        Get
            Return _lsv_clm_Main_Document_Position_DependencyLot
        End Get
        Set(ByVal value As String)
            _lsv_clm_Main_Document_Position_DependencyLot = Value
        End Set
    End Property

    ''' <summary>
    ''' Per its Description this heads the quantity-in-order column.
    ''' </summary>
    <Category("Main_Document"),
       Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Auftragsmenge' an.")>
    Public Overrides Property lsv_clm_Main_Document_Position_DependencyLotInOrder() As String
        Get
            Return _lsv_clm_Main_Document_Position_DependencyLotInOrder
        End Get
        Set(ByVal value As String)
            _lsv_clm_Main_Document_Position_DependencyLotInOrder = Value
        End Set
    End Property

    ''' <summary>
    ''' Per its Description this heads the quantity-in-delivery column.
    ''' </summary>
    <Category("Main_Document"),
       Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Liefermenge' an.")>
    Public Overrides Property lsv_clm_Main_Document_Position_DependencyLotInDelivery() As String
        Get
            Return _lsv_clm_Main_Document_Position_DependencyLotInDelivery
        End Get
        Set(ByVal value As String)
            _lsv_clm_Main_Document_Position_DependencyLotInDelivery = Value
        End Set
    End Property

    ''' <summary>
    ''' Per its Description this heads the quantity-in-invoice column.
    ''' </summary>
    <Category("Main_Document"),
       Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Rechnungsmenge' an.")>
    Public Overrides Property lsv_clm_Main_Document_Position_DependencyLotInBill() As String
        Get
            Return _lsv_clm_Main_Document_Position_DependencyLotInBill
        End Get
        Set(ByVal value As String)
            _lsv_clm_Main_Document_Position_DependencyLotInBill = Value
        End Set
    End Property

    ''' <summary>
    ''' Per its Description this heads the quantity-in-credit-note column.
    ''' </summary>
    <Category("Main_Document"),
       Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Gutschriftmenge' an.")>
    Public Overrides Property lsv_clm_Main_Document_Position_DependencyLotInCredit() As String
        Get
            Return _lsv_clm_Main_Document_Position_DependencyLotInCredit
        End Get
        Set(ByVal value As String)
            _lsv_clm_Main_Document_Position_DependencyLotInCredit = Value
        End Set
    End Property

    ''' <summary>
    ''' Per its Description this heads the incoming-goods quantity column, the last of the follow-up
    ''' quantity captions.
    ''' </summary>
    <Category("Main_Document"),
       Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Menge in Warenzugänge' an.")>
    Public Overrides Property lsv_clm_Main_Document_Position_DependencyLotInIncomingGoodsMovement() As String
        Get
            Return _lsv_clm_Main_Document_Position_DependencyLotInIncomingGoodsMovement
        End Get
        Set(ByVal value As String)
            _lsv_clm_Main_Document_Position_DependencyLotInIncomingGoodsMovement = Value
        End Set
    End Property

    ''' <summary>
    ''' Per its Description this heads the quantity-definition column.
    ''' </summary>
    <Category("Main_Document"),
       Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Mengen-Definition' an.")>
    Public Overrides Property lsv_clm_Main_Document_Position_QuantityDefinition() As String
        Get
            Return _lsv_clm_Main_Document_Position_QuantityDefinition
        End Get
        Set(ByVal value As String)
            _lsv_clm_Main_Document_Position_QuantityDefinition = Value
        End Set
    End Property

    ''' <summary>
    ''' Per its Description this heads the position price column.
    ''' </summary>
    <Category("Main_Document"),
       Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Preis' an.")>
    Public Overrides Property lsv_clm_Main_Document_Position_Price() As String
        Get
            Return _lsv_clm_Main_Document_Position_Price
        End Get
        Set(ByVal value As String)
            _lsv_clm_Main_Document_Position_Price = Value
        End Set
    End Property

    ''' <summary>
    ''' Per its Description this heads the per-position total column, distinct from the
    ''' document-wide net total caption near the top of this region.
    ''' </summary>
    <Category("Main_Document"),
       Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Summe' an.")>
    Public Overrides Property lsv_clm_Main_Document_Position_Sum() As String
        Get
            Return _lsv_clm_Main_Document_Position_Sum
        End Get
        Set(ByVal value As String)
            _lsv_clm_Main_Document_Position_Sum = Value
        End Set
    End Property

#End Region

End Class
