' Holds the captions and messages for the article inventory entry screen as read-write properties
' of the language options. Radio-button and checkbox captions are typed as Text. List-view column
' headers, list-view item captions for booking types and message texts are plain Strings. Each
' accessor only reads or writes its own backing field, with no validation, conversion or change
' notification, so any value assigned, including Nothing, comes back exactly as stored. The
' attributes control how a property grid or designer groups, explains and serializes each entry,
' and every property is Overridable, so a derived language class can replace single texts.
Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Article_Inventory"

    ''' <summary>
    ''' Category puts this entry in the Article_Inventory group of a property grid, and Description
    ''' gives the German hint shown there: the caption of the radio button for the booking type
    ''' 'Other'. Content visibility makes the designer serializer write out the members of the Text
    ''' object rather than assigning a whole new instance.
    ''' </summary>
    <System.ComponentModel.Category("Article_Inventory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Artikel-Inventureingabe - Art der Artikel-Buchung - Sonstiges' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Article_Inventory_ArticleBookingType_Other As Text
        Get
            ' Returns the stored Text reference untouched; nothing here supplies a default
            ' caption, so an unassigned property yields whatever the backing field was initialised
            ' with.
            Return Me._rad_Article_Inventory_ArticleBookingType_Other
        End Get
        Set(value As Text)
            ' Accepts any value without checks, Nothing included, and raises no event, so nothing
            ' here tells a control already showing the old caption that it changed.
            Me._rad_Article_Inventory_ArticleBookingType_Other = value
        End Set
    End Property

    ''' <summary>
    ''' Caption of the radio button that shows the total stock; together with the day-exact caption
    ''' below it labels the two stock-display choices of the inventory screen.
    ''' </summary>
    <System.ComponentModel.Category("Article_Inventory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Artikel-Inventureingabe - Bestand-Anzeige - Gesamtbestand' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Article_Inventory_StockShow_TotalStock As Text
        Get
            ' Plain read of the backing field; the getter and setter share only that field, so
            ' this property is independent of every other entry.
            Return Me._rad_Article_Inventory_StockShow_TotalStock
        End Get
        Set(value As Text)
            Me._rad_Article_Inventory_StockShow_TotalStock = value
        End Set
    End Property

    ''' <summary>
    ''' Caption of the stock-display radio button for a day-exact stock figure, the counterpart of
    ''' the total-stock caption above.
    ''' </summary>
    <System.ComponentModel.Category("Article_Inventory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Artikel-Inventureingabe - Bestand-Anzeige - Tagesgenau' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Article_Inventory_StockShow_DayExact As Text
        Get
            Return Me._rad_Article_Inventory_StockShow_DayExact
        End Get
        Set(value As Text)
            ' Overwrites the previous caption in place; because the property is Overridable, a
            ' derived class that overrides it may ignore this field entirely.
            Me._rad_Article_Inventory_StockShow_DayExact = value
        End Set
    End Property

    ''' <summary>
    ''' Unlike the radio-button entries above, this and the following five checkbox captions carry
    ''' the Article_FastInput category. A property grid therefore lists them under that group rather
    ''' than Article_Inventory, although their German hints describe the inventory entry screen.
    ''' This one captions the checkbox that sets all articles not counted to 0.
    ''' </summary>
    <System.ComponentModel.Category("Article_FastInput")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Artikel-Inventureingabe - Bearbeitung - alle nicht gezählten Artikel auf 0 setzen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Article_Inventory_SetArticle0 As Text
        Get
            ' The checkbox caption read here and the message in msg_Article_Inventory_SetArticle0
            ' further down are separate fields, so changing one leaves the other untouched.
            Return Me._chk_Article_Inventory_SetArticle0
        End Get
        Set(value As Text)
            Me._chk_Article_Inventory_SetArticle0 = value
        End Set
    End Property

    ''' <summary>
    ''' Caption of the checkbox that groups the display by article and stock location during the
    ''' preliminary inventory.
    ''' </summary>
    <System.ComponentModel.Category("Article_FastInput")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Artikel-Inventureingabe - Bearbeitung - Anzeige gruppiert nach Artikel und Lager bei der Vorab-Inventur' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Article_Inventory_isGrouped As Text
        Get
            ' Returns the Text object as stored; the grouping behaviour itself is not decided by
            ' this property, only its label.
            Return Me._chk_Article_Inventory_isGrouped
        End Get
        Set(value As Text)
            Me._chk_Article_Inventory_isGrouped = value
        End Set
    End Property

    ''' <summary>
    ''' Caption of the checkbox that shows confirmed articles; paired with the unconfirmed-articles
    ''' caption that follows.
    ''' </summary>
    <System.ComponentModel.Category("Article_FastInput")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Artikel-Inventureingabe - Bearbeitung - Bestätigte Artikel anzeigen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Article_Inventory_ArticleConfirmed As Text
        Get
            Return Me._chk_Article_Inventory_ArticleConfirmed
        End Get
        Set(value As Text)
            Me._chk_Article_Inventory_ArticleConfirmed = value
        End Set
    End Property

    ''' <summary>
    ''' Caption of the checkbox that shows unconfirmed articles, the second half of the confirmed
    ''' and unconfirmed filter pair.
    ''' </summary>
    <System.ComponentModel.Category("Article_FastInput")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Artikel-Inventureingabe - Bearbeitung - Unbestätigte Artikel anzeigen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Article_Inventory_ArticleUnConfirmed As Text
        Get
            Return Me._chk_Article_Inventory_ArticleUnConfirmed
        End Get
        Set(value As Text)
            ' No cross-check with the confirmed caption is made, so both checkbox labels may even
            ' hold the same text.
            Me._chk_Article_Inventory_ArticleUnConfirmed = value
        End Set
    End Property

    ''' <summary>
    ''' Caption of the checkbox that shows active articles; the next property holds the matching
    ''' caption for inactive ones.
    ''' </summary>
    <System.ComponentModel.Category("Article_FastInput")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Artikel-Inventureingabe - Bearbeitung - Anzeige aktive Artikel' anzeigen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Article_Inventory_ArticleType_Active As Text
        Get
            Return Me._chk_Article_Inventory_ArticleType_Active
        End Get
        Set(value As Text)
            Me._chk_Article_Inventory_ArticleType_Active = value
        End Set
    End Property

    ''' <summary>
    ''' Caption of the checkbox that shows inactive articles, the last of the six Article_FastInput
    ''' entries in this region.
    ''' </summary>
    <System.ComponentModel.Category("Article_FastInput")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Artikel-Inventureingabe - Bearbeitung - Anzeige deaktive Artikel' anzeigen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Article_Inventory_ArticleType_InActive As Text
        Get
            ' Returns the stored caption untouched, so any formatting of the label is left to
            ' whatever reads it.
            Return Me._chk_Article_Inventory_ArticleType_InActive
        End Get
        Set(value As Text)
            Me._chk_Article_Inventory_ArticleType_InActive = value
        End Set
    End Property

    ''' <summary>
    ''' First of the list-view column headers, which are plain Strings instead of Text objects, so
    ''' each holds only the header text. This one heads the column for the stock location.
    ''' </summary>
    <System.ComponentModel.Category("Article_Inventory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Inventureingabe - Lager' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Inventory_Stock As String
        Get
            ' A String backing field that was never assigned reads as Nothing unless it is
            ' initialised elsewhere, and the getter passes that on unchanged.
            Return Me._lsv_clm_Article_Inventory_Stock
        End Get
        Set(value As String)
            Me._lsv_clm_Article_Inventory_Stock = value
        End Set
    End Property

    ''' <summary>
    ''' Header of the column naming the person who made the inventory entry; the entry-date header
    ''' below belongs with it.
    ''' </summary>
    <System.ComponentModel.Category("Article_Inventory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Inventureingabe - Bearbeiter' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Inventory_Editor As String
        Get
            Return Me._lsv_clm_Article_Inventory_Editor
        End Get
        Set(value As String)
            Me._lsv_clm_Article_Inventory_Editor = value
        End Set
    End Property

    ''' <summary>
    ''' Header of the column for the date of the inventory entry, the date partner of the editor
    ''' column.
    ''' </summary>
    <System.ComponentModel.Category("Article_Inventory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Inventureingabe - Bearbeitungsdatum' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Inventory_EntryDate As String
        Get
            Return Me._lsv_clm_Article_Inventory_EntryDate
        End Get
        Set(value As String)
            Me._lsv_clm_Article_Inventory_EntryDate = value
        End Set
    End Property

    ''' <summary>
    ''' Header of the column naming who confirmed the entry; paired with the confirmation-date
    ''' header that follows.
    ''' </summary>
    <System.ComponentModel.Category("Article_Inventory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Inventureingabe - Bestätigt von' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Inventory_Processor As String
        Get
            Return Me._lsv_clm_Article_Inventory_Processor
        End Get
        Set(value As String)
            Me._lsv_clm_Article_Inventory_Processor = value
        End Set
    End Property

    ''' <summary>
    ''' Header of the column for the confirmation date.
    ''' </summary>
    <System.ComponentModel.Category("Article_Inventory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Inventureingabe - Bestätigt-Datum' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Inventory_ProcessorDate As String
        Get
            Return Me._lsv_clm_Article_Inventory_ProcessorDate
        End Get
        Set(value As String)
            Me._lsv_clm_Article_Inventory_ProcessorDate = value
        End Set
    End Property

    ''' <summary>
    ''' Header of the column naming who requested a recount. The next three headers complete the
    ''' recount trail: request date, who processed the recount and when.
    ''' </summary>
    <System.ComponentModel.Category("Article_Inventory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Inventureingabe - Neuzählung angefordert von' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Inventory_Recount As String
        Get
            Return Me._lsv_clm_Article_Inventory_Recount
        End Get
        Set(value As String)
            Me._lsv_clm_Article_Inventory_Recount = value
        End Set
    End Property

    ''' <summary>
    ''' Header of the column for the date the recount was requested.
    ''' </summary>
    <System.ComponentModel.Category("Article_Inventory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Inventureingabe - Anforderungsdatum' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Inventory_RecountDate As String
        Get
            Return Me._lsv_clm_Article_Inventory_RecountDate
        End Get
        Set(value As String)
            Me._lsv_clm_Article_Inventory_RecountDate = value
        End Set
    End Property

    ''' <summary>
    ''' Header of the column naming who processed the recount.
    ''' </summary>
    <System.ComponentModel.Category("Article_Inventory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Inventureingabe - Neuzählung bearbeitet von' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Inventory_RecountConfirmed As String
        Get
            Return Me._lsv_clm_Article_Inventory_RecountConfirmed
        End Get
        Set(value As String)
            Me._lsv_clm_Article_Inventory_RecountConfirmed = value
        End Set
    End Property

    ''' <summary>
    ''' Header of the column for the date of the recount itself.
    ''' </summary>
    <System.ComponentModel.Category("Article_Inventory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Inventureingabe - Datum der Neuzählung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Inventory_RecountConfirmedDate As String
        Get
            Return Me._lsv_clm_Article_Inventory_RecountConfirmedDate
        End Get
        Set(value As String)
            Me._lsv_clm_Article_Inventory_RecountConfirmedDate = value
        End Set
    End Property

    ''' <summary>
    ''' Header of the column for the article matchcode; the following headers cover the article's
    ''' descriptions, numbers and code.
    ''' </summary>
    <System.ComponentModel.Category("Article_Inventory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Inventureingabe - Artikel-Matchcode' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Inventory_ArticleMatchcode As String
        Get
            Return Me._lsv_clm_Article_Inventory_ArticleMatchcode
        End Get
        Set(value As String)
            Me._lsv_clm_Article_Inventory_ArticleMatchcode = value
        End Set
    End Property

    ''' <summary>
    ''' The five description headers, numbered 1 to 5, are independent fields, so each can be worded
    ''' or left empty on its own.
    ''' </summary>
    <System.ComponentModel.Category("Article_Inventory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Inventureingabe - Artikel-Beschreibung 1' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Inventory_ArticleDescription1 As String
        Get
            Return Me._lsv_clm_Article_Inventory_ArticleDescription1
        End Get
        Set(value As String)
            Me._lsv_clm_Article_Inventory_ArticleDescription1 = value
        End Set
    End Property

    <System.ComponentModel.Category("Article_Inventory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Inventureingabe - Artikel-Beschreibung 2' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Inventory_ArticleDescription2 As String
        Get
            Return Me._lsv_clm_Article_Inventory_ArticleDescription2
        End Get
        Set(value As String)
            Me._lsv_clm_Article_Inventory_ArticleDescription2 = value
        End Set
    End Property

    <System.ComponentModel.Category("Article_Inventory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Inventureingabe - Artikel-Beschreibung 3' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Inventory_ArticleDescription3 As String
        Get
            Return Me._lsv_clm_Article_Inventory_ArticleDescription3
        End Get
        Set(value As String)
            Me._lsv_clm_Article_Inventory_ArticleDescription3 = value
        End Set
    End Property

    <System.ComponentModel.Category("Article_Inventory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Inventureingabe - Artikel-Beschreibung 4' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Inventory_ArticleDescription4 As String
        Get
            Return Me._lsv_clm_Article_Inventory_ArticleDescription4
        End Get
        Set(value As String)
            Me._lsv_clm_Article_Inventory_ArticleDescription4 = value
        End Set
    End Property

    ''' <summary>
    ''' Header for the fifth and last article-description column.
    ''' </summary>
    <System.ComponentModel.Category("Article_Inventory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Inventureingabe - Artikel-Beschreibung 5' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Inventory_ArticleDescription5 As String
        Get
            Return Me._lsv_clm_Article_Inventory_ArticleDescription5
        End Get
        Set(value As String)
            Me._lsv_clm_Article_Inventory_ArticleDescription5 = value
        End Set
    End Property

    ''' <summary>
    ''' Header of the column for the article number.
    ''' </summary>
    <System.ComponentModel.Category("Article_Inventory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Inventureingabe - Artikel-Nummer' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Inventory_ArticleNumber As String
        Get
            Return Me._lsv_clm_Article_Inventory_ArticleNumber
        End Get
        Set(value As String)
            Me._lsv_clm_Article_Inventory_ArticleNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Header of the column for the supplier's article number, kept apart from the article's own
    ''' number above.
    ''' </summary>
    <System.ComponentModel.Category("Article_Inventory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Inventureingabe - Artikel-Nummer des Lieferanten' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Inventory_ArticleNumberDistributor As String
        Get
            Return Me._lsv_clm_Article_Inventory_ArticleNumberDistributor
        End Get
        Set(value As String)
            Me._lsv_clm_Article_Inventory_ArticleNumberDistributor = value
        End Set
    End Property

    ''' <summary>
    ''' Header of the column for the article code.
    ''' </summary>
    <System.ComponentModel.Category("Article_Inventory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Inventureingabe - Artikel-Code' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Inventory_ArticleCode As String
        Get
            Return Me._lsv_clm_Article_Inventory_ArticleCode
        End Get
        Set(value As String)
            Me._lsv_clm_Article_Inventory_ArticleCode = value
        End Set
    End Property

    ''' <summary>
    ''' Header of the column for the actual stock recorded before this count; the next three headers
    ''' follow it as counted stock, difference and difference in percent.
    ''' </summary>
    <System.ComponentModel.Category("Article_Inventory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Inventureingabe - Artikel IST-Bestand bisher' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Inventory_ArticleActualStockOld As String
        Get
            Return Me._lsv_clm_Article_Inventory_ArticleActualStockOld
        End Get
        Set(value As String)
            Me._lsv_clm_Article_Inventory_ArticleActualStockOld = value
        End Set
    End Property

    ''' <summary>
    ''' Header of the column for the newly counted stock. Only the label lives here; nothing in this
    ''' property computes or checks a quantity.
    ''' </summary>
    <System.ComponentModel.Category("Article_Inventory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Inventureingabe - Artikel - gezählter Bestand' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Inventory_ArticleActualStockNew As String
        Get
            Return Me._lsv_clm_Article_Inventory_ArticleActualStockNew
        End Get
        Set(value As String)
            Me._lsv_clm_Article_Inventory_ArticleActualStockNew = value
        End Set
    End Property

    ''' <summary>
    ''' Header of the column for the stock difference. This header is only a label; no value is
    ''' worked out here.
    ''' </summary>
    <System.ComponentModel.Category("Article_Inventory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Inventureingabe - Artikel - Differenzbestand' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Inventory_ArticleStockDifference As String
        Get
            Return Me._lsv_clm_Article_Inventory_ArticleStockDifference
        End Get
        Set(value As String)
            Me._lsv_clm_Article_Inventory_ArticleStockDifference = value
        End Set
    End Property

    ''' <summary>
    ''' Header of the column for the difference expressed as a percentage; as with the other
    ''' headers, only the caption is stored.
    ''' </summary>
    <System.ComponentModel.Category("Article_Inventory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Inventureingabe - Artikel - Differenz in Prozent' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Inventory_ArticleStockDifferencePercent As String
        Get
            Return Me._lsv_clm_Article_Inventory_ArticleStockDifferencePercent
        End Get
        Set(value As String)
            Me._lsv_clm_Article_Inventory_ArticleStockDifferencePercent = value
        End Set
    End Property

    ''' <summary>
    ''' First of seven list-view item captions naming the kind of article booking; this one labels a
    ''' booking made by the inventory. They are item texts shown in rows, not column headers.
    ''' </summary>
    <System.ComponentModel.Category("Article_Inventory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Items für 'Artikel-Inventureingabe - Art der Artikel-Buchung - Inventur' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_Article_Inventory_ArticleBookingType_Inventory As String
        Get
            Return Me._lsv_itm_Article_Inventory_ArticleBookingType_Inventory
        End Get
        Set(value As String)
            Me._lsv_itm_Article_Inventory_ArticleBookingType_Inventory = value
        End Set
    End Property

    ''' <summary>
    ''' Item caption for a difference booking.
    ''' </summary>
    <System.ComponentModel.Category("Article_Inventory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Items für 'Artikel-Inventureingabe - Art der Artikel-Buchung - Differenzbuchung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_Article_Inventory_ArticleBookingType_Difference As String
        Get
            Return Me._lsv_itm_Article_Inventory_ArticleBookingType_Difference
        End Get
        Set(value As String)
            Me._lsv_itm_Article_Inventory_ArticleBookingType_Difference = value
        End Set
    End Property

    ''' <summary>
    ''' Item caption for a rebooking between stocks.
    ''' </summary>
    <System.ComponentModel.Category("Article_Inventory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Items für 'Artikel-Inventureingabe - Art der Artikel-Buchung - Umbuchung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_Article_Inventory_ArticleBookingType_Rebooking As String
        Get
            Return Me._lsv_itm_Article_Inventory_ArticleBookingType_Rebooking
        End Get
        Set(value As String)
            Me._lsv_itm_Article_Inventory_ArticleBookingType_Rebooking = value
        End Set
    End Property

    ''' <summary>
    ''' Item caption for a rebooking caused by a commission; the next property covers the reverse
    ''' direction, a booking back out of a commission.
    ''' </summary>
    <System.ComponentModel.Category("Article_Inventory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Items für 'Artikel-Inventureingabe - Art der Artikel-Buchung - Umbuchung durch Kommission' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_Article_Inventory_ArticleBookingType_RebookingCommission As String
        Get
            Return Me._lsv_itm_Article_Inventory_ArticleBookingType_RebookingCommission
        End Get
        Set(value As String)
            Me._lsv_itm_Article_Inventory_ArticleBookingType_RebookingCommission = value
        End Set
    End Property

    ''' <summary>
    ''' Item caption for a booking back from a commission.
    ''' </summary>
    <System.ComponentModel.Category("Article_Inventory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Items für 'Artikel-Inventureingabe - Art der Artikel-Buchung - Rückbuchung aus Kommission' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_Article_Inventory_ArticleBookingType_BackpostingCommission As String
        Get
            Return Me._lsv_itm_Article_Inventory_ArticleBookingType_BackpostingCommission
        End Get
        Set(value As String)
            Me._lsv_itm_Article_Inventory_ArticleBookingType_BackpostingCommission = value
        End Set
    End Property

    ''' <summary>
    ''' Item caption for a rebooking caused by production.
    ''' </summary>
    <System.ComponentModel.Category("Article_Inventory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Items für 'Artikel-Inventureingabe - Art der Artikel-Buchung - Umbuchung durch Fertigung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_Article_Inventory_ArticleBookingType_RebookingProduction As String
        Get
            Return Me._lsv_itm_Article_Inventory_ArticleBookingType_RebookingProduction
        End Get
        Set(value As String)
            Me._lsv_itm_Article_Inventory_ArticleBookingType_RebookingProduction = value
        End Set
    End Property

    ''' <summary>
    ''' Item caption for a rebooking caused by external production of an ordered article, the last
    ''' booking-type caption in this region.
    ''' </summary>
    <System.ComponentModel.Category("Article_Inventory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Items für 'Artikel-Inventureingabe - Art der Artikel-Buchung - Umbuchung durch Fertigung außer Haus (Bestellartikel)' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_Article_Inventory_ArticleBookingType_RebookingProductionOrderArticle As String
        Get
            ' Returns the caption as stored; the seven booking-type captions share no state, so
            ' each must be set separately for a language.
            Return Me._lsv_itm_Article_Inventory_ArticleBookingType_RebookingProductionOrderArticle
        End Get
        Set(value As String)
            Me._lsv_itm_Article_Inventory_ArticleBookingType_RebookingProductionOrderArticle = value
        End Set
    End Property

    ''' <summary>
    ''' First of the message texts. Their Description is a constant expression joined with
    ''' vbNewLine, so the property grid shows the hint on two lines. The second line tells
    ''' translators to write the token #return# where the message needs a line break. This message
    ''' reports that an article was entered twice.
    ''' </summary>
    <System.ComponentModel.Category("Article_Inventory")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Artikel-Inventureingabe - Artikel - Doppelte Artikelerfassung' ein." & vbNewLine &
                                       "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_Inventory_DoubleArticle As String
        Get
            ' Returns the text with any #return# tokens still in it; no substitution happens in
            ' this getter.
            Return Me._msg_Article_Inventory_DoubleArticle
        End Get
        Set(value As String)
            ' Stores the message as typed, tokens included, with no check that #return# is spelled
            ' correctly.
            Me._msg_Article_Inventory_DoubleArticle = value
        End Set
    End Property

    ''' <summary>
    ''' Message shown while connecting to a mobile device during import; like the other messages it
    ''' may contain #return# tokens.
    ''' </summary>
    <System.ComponentModel.Category("Article_Inventory")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Artikel-Inventureingabe - Import - Nachricht um Verbindung zu mobilen Gerät herzustellen' ein." & vbNewLine &
                                       "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_Inventory_ConnectingMobileDevice As String
        Get
            Return Me._msg_Article_Inventory_ConnectingMobileDevice
        End Get
        Set(value As String)
            Me._msg_Article_Inventory_ConnectingMobileDevice = value
        End Set
    End Property

    ''' <summary>
    ''' Message shown when the import finds no Mobile-Center installed.
    ''' </summary>
    <System.ComponentModel.Category("Article_Inventory")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Artikel-Inventureingabe - Import - Nachricht das kein Mobile-Center installiert wurde' ein." & vbNewLine &
                                       "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_Inventory_NoMobileCenterInstalled As String
        Get
            Return Me._msg_Article_Inventory_NoMobileCenterInstalled
        End Get
        Set(value As String)
            Me._msg_Article_Inventory_NoMobileCenterInstalled = value
        End Set
    End Property

    ''' <summary>
    ''' Message for setting all articles not counted to 0. It is a separate field from the checkbox
    ''' caption chk_Article_Inventory_SetArticle0, so the two texts can differ.
    ''' </summary>
    <System.ComponentModel.Category("Article_Inventory")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Artikel-Inventureingabe - Bearbeitung - alle nicht gezählten Artikel auf 0 setzen' ein." & vbNewLine &
                                       "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_Inventory_SetArticle0 As String
        Get
            Return Me._msg_Article_Inventory_SetArticle0
        End Get
        Set(value As String)
            Me._msg_Article_Inventory_SetArticle0 = value
        End Set
    End Property

    ''' <summary>
    ''' Informational message for the Excel import, the last entry in the Article_Inventory region.
    ''' </summary>
    <System.ComponentModel.Category("Article_Inventory")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Artikel-Inventureingabe - Import - Excel - Info' ein." & vbNewLine &
                                       "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_Inventory_ExcelImportInfo As String
        Get
            ' Returns the message unchanged, #return# tokens included, so line breaks are only
            ' produced by code that reads it and replaces the token.
            Return Me._msg_Article_Inventory_ExcelImportInfo
        End Get
        Set(value As String)
            Me._msg_Article_Inventory_ExcelImportInfo = value
        End Set
    End Property

#End Region

End Class
