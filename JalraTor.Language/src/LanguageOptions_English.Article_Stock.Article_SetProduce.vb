' Defines a set of overridden LanguageOptions properties. They hold captions for buttons, labels,
' text fields, list-view columns, a menu, messages and table cells used by the article-set
' booking, article statistics and article stock screens. Every property is a plain get/set pair
' over one backing field of its own, with no logic beyond storing and returning the value. Their
' attributes let a PropertyGrid show them by category with German help text, and let the designer
' serializer persist them. No call order is required: any setter may run at any time, and each
' getter returns the value most recently given to its own setter.
Imports System.ComponentModel
Imports JalraTor.Language.TextType

Partial Public Class LanguageOptions_English
    Inherits LanguageOptions

#Region "Lagerbewegung"

#Region "Artikel-Set Buchung"

#Region "Buttonliste"

#Region "Artikel-Set Buchung"

    ''' <summary>
    ''' Category("Article_SetProduce") places this property under that heading in a categorized
    ''' PropertyGrid. Description supplies the help text shown below the grid.
    ''' DesignerSerializationVisibility.Content tells the designer serializer to write out the
    ''' members of the value rather than a reference to it. The same three attributes recur on every
    ''' property below, varying only in category and text.
    ''' </summary>
    <Category("Article_SetProduce")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Artikel-Set Buchung - Artikel aus Zubehör produzieren (Lagerumbuchung)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_Article_SetProduce As TextType
        Set(value As TextType)
            ' The setter stores the incoming TextType as it arrives, with no null check,
            ' validation or change notification, so whatever the caller passes is exactly what
            ' later reads return.
            _btn_Article_SetProduce = value
        End Set
        Get
            ' Because the property Overrides a LanguageOptions member, code holding a
            ' LanguageOptions reference to a LanguageOptions_English instance reaches this getter
            ' through virtual dispatch and gets this stored button caption.
            Return _btn_Article_SetProduce
        End Get
    End Property

#End Region

#End Region

#Region "Labelliste"

#Region "Artikel-Set Buchung"

    ''' <summary>
    ''' Label captions are typed Text rather than TextType, but the accessors still only pass the
    ''' object through and add no formatting, lookup or defaulting of their own.
    ''' </summary>
    <Category("Article_SetProduce")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Set Buchung - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_SetProduceArticle_Set_Headline As Text
        Set(value As Text)
            ' Assigning Nothing is accepted and stored without complaint, so a later read of this
            ' headline caption then yields Nothing to the caller.
            _lbl_Article_SetProduceArticle_Set_Headline = value
        End Set
        Get
            Return _lbl_Article_SetProduceArticle_Set_Headline
        End Get
    End Property

    <Category("Article_SetProduce")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Set Buchung - Infor' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_SetProduce_InfoShow As Text
        Set(value As Text)
            ' Each setter writes exactly one field, and no property reads or writes another
            ' property's field. The properties are therefore independent and may be set in any
            ' order, for example when a designer or deserializer restores them one by one.
            _lbl_Article_SetProduce_InfoShow = value
        End Set
        Get
            Return _lbl_Article_SetProduce_InfoShow
        End Get
    End Property

    <Category("Article_SetProduce")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Set Buchung - Fertigungsstart-Datum' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_SetProduce_Date As Text
        Set(value As Text)
            ' The date label and txt_Article_SetProduce_Date further down are separate properties
            ' with separate fields, so changing one caption never alters the other.
            _lbl_Article_SetProduce_Date = value
        End Set
        Get
            Return _lbl_Article_SetProduce_Date
        End Get
    End Property

    <Category("Article_SetProduce")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Set Buchung - Zu fertigende Menge' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_SetProduce_Lot As Text
        Set(value As Text)
            ' The quantity label follows the same pass-through pattern; the getter returns the
            ' Text instance last assigned, or whatever the field held before any assignment.
            _lbl_Article_SetProduce_Lot = value
        End Set
        Get
            Return _lbl_Article_SetProduce_Lot
        End Get
    End Property

    <Category("Article_SetProduce")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Set Buchung - Buchen in Lager' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_SetProduce_InStock As Text
        Set(value As Text)
            ' The stock-target label here and txt_Article_SetProduce_InStock are distinct
            ' overrides, so translators must set both if both controls should read alike.
            _lbl_Article_SetProduce_InStock = value
        End Set
        Get
            Return _lbl_Article_SetProduce_InStock
        End Get
    End Property

    <Category("Article_SetProduce")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Set Buchung - Sofort einbuchen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_SetProduce_CompletionNow As Text
        Set(value As Text)
            ' CompletionNow and CompletionDate below are two independent captions; setting one has
            ' no effect on the value the other's getter returns.
            _lbl_Article_SetProduce_CompletionNow = value
        End Set
        Get
            Return _lbl_Article_SetProduce_CompletionNow
        End Get
    End Property

    <Category("Article_SetProduce")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Set Buchung - Fertigstellung verzögert zum' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_SetProduce_CompletionDate As Text
        Set(value As Text)
            ' The getter hands back this label's own field only, so the delayed-completion label
            ' and its text-field counterpart can hold different wording.
            _lbl_Article_SetProduce_CompletionDate = value
        End Set
        Get
            Return _lbl_Article_SetProduce_CompletionDate
        End Get
    End Property

    <Category("Article_SetProduce")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Set Buchung - Information' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_SetProduce_Info As Text
        Set(value As Text)
            ' The information label keeps whatever Text object it receives; nothing here ties it
            ' to txt_Article_SetProduce_Info, which has its own field.
            _lbl_Article_SetProduce_Info = value
        End Set
        Get
            Return _lbl_Article_SetProduce_Info
        End Get
    End Property

    <Category("Article_SetProduce")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Set Buchung - Zugehörige Artikel' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_SetProduce_ArticleHeadline As Text
        Set(value As Text)
            ' The headline for the associated-articles list is stored and returned unchanged, like
            ' every other label in this block.
            _lbl_Article_SetProduce_ArticleHeadline = value
        End Set
        Get
            Return _lbl_Article_SetProduce_ArticleHeadline
        End Get
    End Property

#End Region

#End Region

#Region "Textfeldliste"

#Region "Artikel-Set Buchung"

    ''' <summary>
    ''' Text-field captions use the Text type like the labels, so the same rules apply: no
    ''' validation, no null check, and the value read is the value last written.
    ''' </summary>
    <Category("Article_SetProduce")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Set Buchung - Fertigungsstart-Datum' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_SetProduce_Date As Text
        Set(value As Text)
            _txt_Article_SetProduce_Date = value
        End Set
        Get
            Return _txt_Article_SetProduce_Date
        End Get
    End Property

    <Category("Article_SetProduce")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Set Buchung - Zu fertigende Menge' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_SetProduce_Lot As Text
        Set(value As Text)
            ' The quantity text-field caption is independent of lbl_Article_SetProduce_Lot even
            ' though both describe the quantity to produce.
            _txt_Article_SetProduce_Lot = value
        End Set
        Get
            Return _txt_Article_SetProduce_Lot
        End Get
    End Property

    <Category("Article_SetProduce")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Set Buchung - Buchen in Lager' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_SetProduce_InStock As Text
        Set(value As Text)
            ' The stock text-field caption is stored only in its own field; the label with the
            ' matching description stays separate.
            _txt_Article_SetProduce_InStock = value
        End Set
        Get
            Return _txt_Article_SetProduce_InStock
        End Get
    End Property

    <Category("Article_SetProduce")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Set Buchung - Fertigstellung verzögert zum' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_SetProduce_StockMovementDate As Text
        Set(value As Text)
            ' The property is named StockMovementDate while its Description names the
            ' delayed-completion field. The accessors touch only
            ' _txt_Article_SetProduce_StockMovementDate, so a rename must change this override,
            ' its field and the base member together.
            _txt_Article_SetProduce_StockMovementDate = value
        End Set
        Get
            Return _txt_Article_SetProduce_StockMovementDate
        End Get
    End Property

    <Category("Article_SetProduce")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Set Buchung - Information' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_SetProduce_Info As Text
        Set(value As Text)
            ' As with the other text-field captions, the assigned object is stored without any
            ' check and returned unchanged by the getter.
            _txt_Article_SetProduce_Info = value
        End Set
        Get
            Return _txt_Article_SetProduce_Info
        End Get
    End Property

#End Region

#End Region

#Region "Listviewcolumnliste"

#Region "Artikel-Set Buchung"

    ''' <summary>
    ''' List-view column captions are plain String values, unlike the Text and TextType captions
    ''' above, so the getter returns exactly the string last assigned as the column header text.
    ''' </summary>
    <Category("Article_SetProduce")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Set Buchung - Benötigte Menge' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Article_SetProduce_RequiredLot As String
        Set(value As String)
            ' Nothing or an empty string is stored unchanged; the setter neither trims the value
            ' nor falls back to a default header.
            _lsv_clm_Article_SetProduce_RequiredLot = value
        End Set
        Get
            Return _lsv_clm_Article_SetProduce_RequiredLot
        End Get
    End Property

#End Region

#End Region

#Region "Menîliste"

#Region "Artikel-Set Buchung"

    ''' <summary>
    ''' This property alone uses the "Menu" category rather than "Article_SetProduce", so in a
    ''' categorized PropertyGrid it appears beside other menu captions instead of with the rest of
    ''' this block. The explicit ByVal on its setter is the Visual Basic default and changes
    ''' nothing.
    ''' </summary>
    <Category("Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Artikel-Set Buchung - Lagerauswahl' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_Article_SetProduce_ArticleStockChange As Menu
        Set(ByVal value As Menu)
            ' The Menu object is stored exactly as passed, so the getter returns the same value to
            ' any code building the stock-selection menu.
            _mnu_Article_SetProduce_ArticleStockChange = value
        End Set
        Get
            Return _mnu_Article_SetProduce_ArticleStockChange
        End Get
    End Property

#End Region

#End Region

#Region "Meldungsliste"

#Region "Artikel-Set Buchung"

    ''' <summary>
    ''' The Description documents the placeholders #return# and #articleshow# that the message text
    ''' may contain. Neither accessor replaces them, so any substitution must happen in code that
    ''' reads this property. The attribute string joins constants with &amp; and vbNewLine, which is
    ''' a constant expression and therefore allowed as an attribute argument; the help text shows on
    ''' two lines.
    ''' </summary>
    <Category("Article_SetProduce")>
    <Description("Hier geben Sie die Nachricht für 'Artikel-Set Buchung - Artikellager fehlt' ein." & vbNewLine & "Platzhalter #return# - für Umbruch | #articleshow# - für Auflistung der Artikel")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Article_SetProduce_NotArticleStock As String
        Set(value As String)
            ' For example, setting "No stock for:#return##articleshow#" stores that exact text,
            ' placeholders included, and the getter returns it unchanged.
            _msg_Article_SetProduce_NotArticleStock = value
        End Set
        Get
            Return _msg_Article_SetProduce_NotArticleStock
        End Get
    End Property

    <Category("Article_SetProduce")>
    <Description("Hier geben Sie die Nachricht für 'Artikel-Set Buchung - Nicht genügend Lagerbestand der Einzelartikel vorhanden' ein." & vbNewLine & "Platzhalter #return# - für Umbruch | #articleshow# - für Auflistung der Artikel")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Article_SetProduce_NotEnoughStocklot As String
        Set(value As String)
            ' This message accepts the same two placeholders as
            ' msg_Article_SetProduce_NotArticleStock but keeps them in a separate field, so the
            ' two messages can be worded independently.
            _msg_Article_SetProduce_NotEnoughStocklot = value
        End Set
        Get
            Return _msg_Article_SetProduce_NotEnoughStocklot
        End Get
    End Property

#End Region

#End Region

#End Region

#End Region

#Region "Statistik"

#Region "Artikelstatistik"

#Region "Buttonliste"

#Region "Artikelstatistik"

    ''' <summary>
    ''' The statistics captions use category "Article_Statistic", so a categorized PropertyGrid
    ''' lists them under their own heading, apart from the article-set and stock captions.
    ''' </summary>
    <Category("Article_Statistic")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Artikel - Statistik' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_Article_Statistic As TextType
        Set(value As TextType)
            ' Like btn_Article_SetProduce, this button caption is a TextType stored as given,
            ' without validation.
            _btn_Article_Statistic = value
        End Set
        Get
            Return _btn_Article_Statistic
        End Get
    End Property

#End Region

#End Region

#Region "Labelliste"

#Region "Artikelstatistik"

    <Category("Article_Statistic")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Statistik - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_Statistic_Headline As Text
        Set(value As Text)
            ' The statistics headline label is a Text pass-through with its own field.
            _lbl_Article_Statistic_Headline = value
        End Set
        Get
            Return _lbl_Article_Statistic_Headline
        End Get
    End Property

    <Category("Article_Statistic")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Statistik - Auswahl - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_Statistic_Selection_Headline As Text
        Set(value As Text)
            ' The selection headline is independent of lbl_Article_Statistic_Headline; each getter
            ' returns only its own stored value.
            _lbl_Article_Statistic_Selection_Headline = value
        End Set
        Get
            Return _lbl_Article_Statistic_Selection_Headline
        End Get
    End Property

#End Region

#End Region

#End Region

#End Region

#Region "Lagerbestand"

#Region "Artikellagerbestand"

#Region "Buttonliste"

#Region "Artikellagerbestand"

    ''' <summary>
    ''' The stock captions are grouped under "Article_Stock". The button caption is a TextType,
    ''' matching the other button properties in this class.
    ''' </summary>
    <Category("Article_Stock")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Artikel - Lagerbestand' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_Article_Stock As TextType
        Set(value As TextType)
            _btn_Article_Stock = value
        End Set
        Get
            Return _btn_Article_Stock
        End Get
    End Property

#End Region

#End Region

#Region "Labelliste"

#Region "Artikellagerbestand"

    <Category("Article_Stock")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Lagerbestand - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_Stock_Headline As Text
        Set(value As Text)
            ' The stock headline setter stores the value without checking it, and the getter
            ' returns it as is.
            _lbl_Article_Stock_Headline = value
        End Set
        Get
            Return _lbl_Article_Stock_Headline
        End Get
    End Property

    <Category("Article_Stock")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Lagerbestand - Auswahl - Überschrif' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_Stock_Selection_Headline As Text
        Set(value As Text)
            ' The selection headline for the stock screen keeps its own field, separate from the
            ' statistics selection headline above.
            _lbl_Article_Stock_Selection_Headline = value
        End Set
        Get
            Return _lbl_Article_Stock_Selection_Headline
        End Get
    End Property

    <Category("Article_Stock")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Lagerbestand - Lagerbewegung - Überschrift Gesamtanzeige' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_Stock_Movement_Headline As Text
        Set(value As Text)
            ' The movement headlines that follow all share the Article_Stock category. In a
            ' PropertyGrid using its default categorized-alphabetical sort, they appear ordered by
            ' name, not by their order in this file.
            _lbl_Article_Stock_Movement_Headline = value
        End Set
        Get
            Return _lbl_Article_Stock_Movement_Headline
        End Get
    End Property

    <Category("Article_Stock")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Lagerbestand - Lagerbewegung - Überschrift Differenzbuchungen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_Stock_Movement_Difference_Headline As Text
        Set(value As Text)
            ' The difference-bookings headline is stored in its own field, so it can differ from
            ' the produce-difference headline below.
            _lbl_Article_Stock_Movement_Difference_Headline = value
        End Set
        Get
            Return _lbl_Article_Stock_Movement_Difference_Headline
        End Get
    End Property

    <Category("Article_Stock")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Lagerbestand - Lagerbewegung - Überschrift Differenzbuchungen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_Stock_Movement_DifferenceProduce_Headline As Text
        Set(value As Text)
            ' This headline has its own field and override, even though its help text matches the
            ' one above, so both must be filled in separately.
            _lbl_Article_Stock_Movement_DifferenceProduce_Headline = value
        End Set
        Get
            Return _lbl_Article_Stock_Movement_DifferenceProduce_Headline
        End Get
    End Property

    <Category("Article_Stock")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Lagerbestand - Lagerbewegung - Offene Bestellungen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_Stock_Movement_OpenBooking_Headline As Text
        Set(value As Text)
            ' The open-orders-to-suppliers headline is a separate Text caption, stored and
            ' returned unchanged.
            _lbl_Article_Stock_Movement_OpenBooking_Headline = value
        End Set
        Get
            Return _lbl_Article_Stock_Movement_OpenBooking_Headline
        End Get
    End Property

    <Category("Article_Stock")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Lagerbestand - Lagerbewegung - Warenzugänge' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_Stock_Movement_IncomingGoodsMovement_Headline As Text
        Set(value As Text)
            ' The incoming-goods headline follows the same pattern; assigning Nothing stores
            ' Nothing.
            _lbl_Article_Stock_Movement_IncomingGoodsMovement_Headline = value
        End Set
        Get
            Return _lbl_Article_Stock_Movement_IncomingGoodsMovement_Headline
        End Get
    End Property

    <Category("Article_Stock")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Lagerbestand - Lagerbewegung - Offene Aufträge' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_Stock_Movement_OpenOrder_Headline As Text
        Set(value As Text)
            ' The open-customer-orders headline keeps its own field and is read back unchanged.
            _lbl_Article_Stock_Movement_OpenOrder_Headline = value
        End Set
        Get
            Return _lbl_Article_Stock_Movement_OpenOrder_Headline
        End Get
    End Property

    <Category("Article_Stock")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Lagerbestand - Lagerbewegung - Nicht berechnete Lieferscheine' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_Stock_Movement_OpenDelivery_Headline As Text
        Set(value As Text)
            ' The uninvoiced delivery-notes headline is stored without validation.
            _lbl_Article_Stock_Movement_OpenDelivery_Headline = value
        End Set
        Get
            Return _lbl_Article_Stock_Movement_OpenDelivery_Headline
        End Get
    End Property

    <Category("Article_Stock")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Lagerbestand - Lagerbewegung - Rechnungen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_Stock_Movement_Bill_Headline As Text
        Set(value As Text)
            ' The invoices headline is stored exactly as given.
            _lbl_Article_Stock_Movement_Bill_Headline = value
        End Set
        Get
            Return _lbl_Article_Stock_Movement_Bill_Headline
        End Get
    End Property

    <Category("Article_Stock")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Lagerbestand - Lagerbewegung - Gutschriften' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_Stock_Movement_Credit_Headline As Text
        Set(value As Text)
            ' The credit-notes headline is the last label caption of the stock screen; like the
            ' others, it is stored and returned as given.
            _lbl_Article_Stock_Movement_Credit_Headline = value
        End Set
        Get
            Return _lbl_Article_Stock_Movement_Credit_Headline
        End Get
    End Property

#End Region

#End Region

#Region "Listviewcolumnliste"

#Region "Artikellagerbestand"

    ''' <summary>
    ''' Stock list-view column captions are Strings. The getter returns the exact header text last
    ''' assigned, with no formatting or defaulting.
    ''' </summary>
    <Category("Article_Stock")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Lagerbestand - Name des Lagers' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Article_Stock_Name As String
        Set(value As String)
            _lsv_clm_Article_Stock_Name = value
        End Set
        Get
            Return _lsv_clm_Article_Stock_Name
        End Get
    End Property

    <Category("Article_Stock")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Lagerbestand - Lagerbewegung - Kunde (Matchcode)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Article_Stock_Movement_Matchcode As String
        Set(value As String)
            ' The customer-matchcode column caption is independent of every other column caption,
            ' and each has its own field.
            _lsv_clm_Article_Stock_Movement_Matchcode = value
        End Set
        Get
            Return _lsv_clm_Article_Stock_Movement_Matchcode
        End Get
    End Property

    <Category("Article_Stock")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Lagerbestand - Lagerbewegung - Beleg-Art' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Article_Stock_Movement_DocumentType As String
        Set(value As String)
            ' The document-type column header is stored verbatim; an empty string stays empty.
            _lsv_clm_Article_Stock_Movement_DocumentType = value
        End Set
        Get
            Return _lsv_clm_Article_Stock_Movement_DocumentType
        End Get
    End Property

    <Category("Article_Stock")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Lagerbestand - Lagerbewegung - Beleg-Datum' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Article_Stock_Movement_DocumentDate As String
        Set(value As String)
            ' The document-date column caption is kept as plain text; no date formatting happens
            ' here.
            _lsv_clm_Article_Stock_Movement_DocumentDate = value
        End Set
        Get
            Return _lsv_clm_Article_Stock_Movement_DocumentDate
        End Get
    End Property

    <Category("Article_Stock")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Lagerbestand - Lagerbewegung - Beleg-Nummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Article_Stock_Movement_DocumentNumber As String
        Set(value As String)
            ' The document-number column header follows the same String pass-through as the other
            ' columns.
            _lsv_clm_Article_Stock_Movement_DocumentNumber = value
        End Set
        Get
            Return _lsv_clm_Article_Stock_Movement_DocumentNumber
        End Get
    End Property

    <Category("Article_Stock")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Lagerbestand - Lagerbewegung - Vorgangs/Lieferschein -Nummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Article_Stock_Movement_ProcessDeliveryNumber As String
        Set(value As String)
            ' The process or delivery-note number column caption is stored exactly as supplied.
            _lsv_clm_Article_Stock_Movement_ProcessDeliveryNumber = value
        End Set
        Get
            Return _lsv_clm_Article_Stock_Movement_ProcessDeliveryNumber
        End Get
    End Property

    <Category("Article_Stock")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Lagerbestand - Lagerbewegung - Freie Beleg/Rechnung -Nummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Article_Stock_Movement_FreeDocumentBillingNumber As String
        Set(value As String)
            ' The free-document or invoice number column caption is stored exactly as supplied.
            _lsv_clm_Article_Stock_Movement_FreeDocumentBillingNumber = value
        End Set
        Get
            Return _lsv_clm_Article_Stock_Movement_FreeDocumentBillingNumber
        End Get
    End Property

    <Category("Article_Stock")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Lagerbestand - Lagerbewegung - Menge' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Article_Stock_Movement_Lot As String
        Set(value As String)
            ' The quantity column caption is separate from cell_Article_Stock_Lot below, so the
            ' column header and the table-cell label can differ.
            _lsv_clm_Article_Stock_Movement_Lot = value
        End Set
        Get
            Return _lsv_clm_Article_Stock_Movement_Lot
        End Get
    End Property

    <Category("Article_Stock")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Lagerbestand - Lagerbewegung - Lagerbestand' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Article_Stock_Movement_StockLot As String
        Set(value As String)
            ' The stock-level column caption is stored in its own field and returned unchanged.
            _lsv_clm_Article_Stock_Movement_StockLot = value
        End Set
        Get
            Return _lsv_clm_Article_Stock_Movement_StockLot
        End Get
    End Property

    <Category("Article_Stock")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Lagerbestand - Lagerbewegung - Offene Stückzahl in Beleg' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Article_Stock_Movement_StockOpen As String
        Set(value As String)
            ' The open-quantity column caption is independent of the stock-level column, even
            ' though both describe quantities.
            _lsv_clm_Article_Stock_Movement_StockOpen = value
        End Set
        Get
            Return _lsv_clm_Article_Stock_Movement_StockOpen
        End Get
    End Property

#End Region

#End Region

#Region "Zellenliste"

#Region "Artikellagerbestand"

    ''' <summary>
    ''' Table-cell captions are Strings like the column headers; this quantity label is read back
    ''' exactly as written.
    ''' </summary>
    <Category("Article_Stock")>
    <Description("Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Artikel - Lagerbestand - Beschriftung - Menge' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property cell_Article_Stock_Lot As String
        Set(value As String)
            _cell_Article_Stock_Lot = value
        End Set
        Get
            Return _cell_Article_Stock_Lot
        End Get
    End Property

    ''' <summary>
    ''' The sum cell caption is the last property of the class; like all the others, it stores the
    ''' assigned string without change and returns it on read.
    ''' </summary>
    <Category("Article_Stock")>
    <Description("Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Artikel - Lagerbestand - Beschriftung - Summe' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property cell_Article_Stock_Sum As String
        Set(value As String)
            _cell_Article_Stock_Sum = value
        End Set
        Get
            Return _cell_Article_Stock_Sum
        End Get
    End Property

#End Region

#End Region

#End Region

#End Region

End Class
