' Holds the localisable captions and message texts for the customer special-discount screens and
' for the ongoing document-processing screens. Each text is an Overridable property over its own
' private backing field. Every getter returns its field unchanged and every setter overwrites it
' without checks, events or conversion, so a value stays Nothing until something assigns it. The
' System.ComponentModel attributes Description, Category and DesignerSerializationVisibility are
' read by property-grid and designer tooling to explain, group and serialize the entries. The
' class is Partial and declares that it implements iLanguage_KanBan; none of the properties below
' carries an Implements clause.
Imports System.ComponentModel

Partial Public Class LanguageOptions
  Implements iLanguage_KanBan

#Region "Haupt - Kunde - Sonderrabatt typabhängige Artikelrabatte"

#Region "Listview"

  ''' <summary>
  ''' First of two list-view column captions in the Main_Customer_SpecialMainTypeArticleDiscount
  ''' category. A property grid groups all members with exactly this category string, so editing the
  ''' string moves the entry to another group. DesignerSerializationVisibility.Content asks the
  ''' designer serializer to write the value's contents rather than a plain value assignment.
  ''' </summary>
  <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Kunde - Sonderrabatt - Beleg-Merkmal' ein."),
   System.ComponentModel.Category("Main_Customer_SpecialMainTypeArticleDiscount"),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_clm_Main_Customer_SpecialMainTypeArticleDiscount_DocumentNote() As String
    Get
      ' Returns whatever was last assigned; before any assignment the caller receives Nothing, not
      ' an empty string.
      Return _lsv_clm_Main_Customer_SpecialMainTypeArticleDiscount_DocumentNote
    End Get
    Set(ByVal value As String)
      ' Stores the given string as is, including an empty string or Nothing, with no trimming and
      ' no change notification. A control already showing the old caption keeps it until it reads
      ' the property again.
      _lsv_clm_Main_Customer_SpecialMainTypeArticleDiscount_DocumentNote = value
    End Set
  End Property
  ''' <summary>
  ''' Private backing field, so a derived class that overrides the property cannot reach it and must
  ''' keep its own storage.
  ''' </summary>
  Private _lsv_clm_Main_Customer_SpecialMainTypeArticleDiscount_DocumentNote As String

  ''' <summary>
  ''' Second column caption of the same list-view group. It shares the category and the get/set
  ''' pattern of the document-note caption, so both appear next to each other in a property grid.
  ''' </summary>
  <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Kunde - Sonderrabatt - Information der Sonderrabatt' ein."),
   System.ComponentModel.Category("Main_Customer_SpecialMainTypeArticleDiscount"),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_clm_Main_Customer_SpecialMainTypeArticleDiscount_DiscountInfo() As String
    Get
      Return _lsv_clm_Main_Customer_SpecialMainTypeArticleDiscount_DiscountInfo
    End Get
    Set(ByVal value As String)
      ' Plain assignment. Setting this caption leaves the document-note caption untouched, because
      ' each property has its own field.
      _lsv_clm_Main_Customer_SpecialMainTypeArticleDiscount_DiscountInfo = value
    End Set
  End Property
  Private _lsv_clm_Main_Customer_SpecialMainTypeArticleDiscount_DiscountInfo As String

#End Region

#Region "Nachrichten"

  ''' <summary>
  ''' Message for deleting a special discount. The description built here advertises the #return#
  ''' placeholder, but the setter stores the text verbatim and the getter returns it with any marker
  ''' still in place. Nothing in this class replaces the placeholder.
  ''' </summary>
  <Description("Hier geben Sie die Nachricht für 'Haupt - Kunde - Sonderrabatt - Löschen' ein." & vbNewLine &
               "Platzhalter #return# - für Umbruch"),
   System.ComponentModel.Category("Main_Customer_SpecialMainTypeArticleDiscount"),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_Main_Customer_SpecialMainTypeArticleDiscount_Delete() As String
    Get
      ' A caller that shows this text directly displays a literal #return# unless it substitutes
      ' the marker itself.
      Return _msg_Main_Customer_SpecialMainTypeArticleDiscount_Delete
    End Get
    Set(ByVal value As String)
      _msg_Main_Customer_SpecialMainTypeArticleDiscount_Delete = value
    End Set
  End Property
  Private _msg_Main_Customer_SpecialMainTypeArticleDiscount_Delete As String

  ''' <summary>
  ''' Question text for copying all marked records to every customer with the same debitor number.
  ''' The description joins two constant strings with vbNewLine, which is allowed in an attribute
  ''' argument because the whole expression is a compile-time constant. The property grid therefore
  ''' shows the placeholder hint on its own line.
  ''' </summary>
  <Description("Hier geben Sie die Nachricht für 'Haupt - Kunde - Sonderrabatt - alle markierten Datensätze auf alle Kunden mit gleicher Debitor-Nummer übertragen' ein." & vbNewLine &
               "Platzhalter #return# - für Umbruch"),
   System.ComponentModel.Category("Main_Customer_SpecialMainTypeArticleDiscount"),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_Main_Customer_SpecialMainTypeArticleDiscount_SetBySameDebitor() As String
    Get
      ' Returns the raw question text, including any placeholder markers.
      Return _msg_Main_Customer_SpecialMainTypeArticleDiscount_SetBySameDebitor
    End Get
    Set(ByVal value As String)
      _msg_Main_Customer_SpecialMainTypeArticleDiscount_SetBySameDebitor = value
    End Set
  End Property
  Private _msg_Main_Customer_SpecialMainTypeArticleDiscount_SetBySameDebitor As String

  ''' <summary>
  ''' Success text that belongs with the SetBySameDebitor question. The two live in separate fields,
  ''' so translating one leaves the other unchanged, and each must be filled on its own.
  ''' </summary>
  <Description("Hier geben Sie die Nachricht für 'Haupt - Kunde - Sonderrabatt - Es wurden alle markierten Datensätze auf alle Kunden mit gleicher Debitor-Nummer übertragen' ein." & vbNewLine &
               "Platzhalter #return# - für Umbruch"),
   System.ComponentModel.Category("Main_Customer_SpecialMainTypeArticleDiscount"),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_Main_Customer_SpecialMainTypeArticleDiscount_SetBySameDebitorOk() As String
    Get
      Return _msg_Main_Customer_SpecialMainTypeArticleDiscount_SetBySameDebitorOk
    End Get
    Set(ByVal value As String)
      ' Overwrites only this message. The question text above keeps its own value.
      _msg_Main_Customer_SpecialMainTypeArticleDiscount_SetBySameDebitorOk = value
    End Set
  End Property
  Private _msg_Main_Customer_SpecialMainTypeArticleDiscount_SetBySameDebitorOk As String

#End Region

#Region "Kontextmenüs"

  ''' <summary>
  ''' Context-menu caption for the same copy-to-same-debitor action. Unlike the column and message
  ''' entries it is typed Text instead of String. Its Category value is "Charting", so a property
  ''' grid lists it in that group rather than beside the other
  ''' Main_Customer_SpecialMainTypeArticleDiscount entries.
  ''' </summary>
  <Description("Hier geben Sie die Beschriftung des Kontextmenüs 'Haupt - Kunde - Sonderrabatt - alle markierten Datensätze auf alle Kunden mit gleicher Debitor-Nummer übertragen' ein."),
   System.ComponentModel.Category("Charting"),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property cmnu_Main_Customer_SpecialMainTypeArticleDiscount_SetBySameDebitor As Text
    Get
      Return _cmnu_Main_Customer_SpecialMainTypeArticleDiscount_SetBySameDebitor
    End Get
    Set(ByVal value As Text)
      ' Stores the passed Text value as given; no copy or validation happens here.
      _cmnu_Main_Customer_SpecialMainTypeArticleDiscount_SetBySameDebitor = value
    End Set
  End Property
  ''' <summary>
  ''' Holds Nothing until the setter runs, so the getter can return Nothing.
  ''' </summary>
  Private _cmnu_Main_Customer_SpecialMainTypeArticleDiscount_SetBySameDebitor As Text

#End Region

#End Region

#Region "Belegier Bearbeitungen"

#Region "Rechnungsfilter"

  ''' <summary>
  ''' Headline of the bill filter. Here Category precedes Description in the attribute list, and
  ''' attribute order has no effect on how tools read them. The headline is a Text value, while the
  ''' two item labels that follow are plain Strings.
  ''' </summary>
  <System.ComponentModel.Category("BillFilter"),
   Description("Hier geben Sie die Beschriftung der Überschrift des Filters 'Rechnungsfilter'."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property Label_RunningProcessing_CaptionFilter_BillOptions() As Text
    Get
      ' Returns the stored Text value unchanged.
      Return _Label_RunningProcessing_CaptionFilter_BillOptions
    End Get
    Set(ByVal value As Text)
      _Label_RunningProcessing_CaptionFilter_BillOptions = value
    End Set
  End Property
  Private _Label_RunningProcessing_CaptionFilter_BillOptions As Text

  ''' <summary>
  ''' List-view item label for the paid state of the bill filter. This property has no
  ''' DesignerSerializationVisibility attribute, so the default Visible applies and a designer
  ''' serializes the string value itself.
  ''' </summary>
  <System.ComponentModel.Category("BillFilter"),
   Description("Hier geben Sie die Bezeichnung für List-View Item im Bereich 'Anzeige - Bezahlt' an.")>
  Public Overridable Property ListViewItem_BillFilter_Payed_1Normal() As String
    Get
      Return _ListViewItem_BillFilter_Payed_1Normal
    End Get
    Set(ByVal value As String)
      ' Stores the label as given; the unpaid label keeps its own separate value.
      _ListViewItem_BillFilter_Payed_1Normal = value
    End Set
  End Property
  Private _ListViewItem_BillFilter_Payed_1Normal As String

  ''' <summary>
  ''' Counterpart label for the unpaid state. The _1Normal suffix is part of the property name, so
  ''' renaming it breaks any code that refers to the property by that name.
  ''' </summary>
  <System.ComponentModel.Category("BillFilter"),
   Description("Hier geben Sie die Bezeichnung für List-View Item im Bereich 'Anzeige - Offen' an.")>
  Public Overridable Property ListViewItem_BillFilter_Unpayed_1Normal() As String
    Get
      Return _ListViewItem_BillFilter_Unpayed_1Normal
    End Get
    Set(ByVal value As String)
      _ListViewItem_BillFilter_Unpayed_1Normal = value
    End Set
  End Property
  Private _ListViewItem_BillFilter_Unpayed_1Normal As String

#End Region

#Region "Lieferfilter"

  ''' <summary>
  ''' Headline of the delivery-note filter. It has the same shape as the bill filter: a Text
  ''' headline with Content serialization, followed by two String item labels without that
  ''' attribute.
  ''' </summary>
  <System.ComponentModel.Category("DeliveryFilter"),
   Description("Hier geben Sie die Beschriftung der Überschrift des Filters 'Lieferscheinfilter'."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property Label_RunningProcessing_CaptionFilter_DeliveryOptions() As Text
    Get
      Return _Label_RunningProcessing_CaptionFilter_DeliveryOptions
    End Get
    Set(ByVal value As Text)
      _Label_RunningProcessing_CaptionFilter_DeliveryOptions = value
    End Set
  End Property
  Private _Label_RunningProcessing_CaptionFilter_DeliveryOptions As Text

  ''' <summary>
  ''' Label for delivery notes not yet taken over into a bill. It pairs with the TakeOver label
  ''' below, but the two are independent strings and nothing here keeps their wording consistent.
  ''' </summary>
  <System.ComponentModel.Category("DeliveryFilter"),
   Description("Hier geben Sie die Bezeichnung für List-View Item im Bereich 'Anzeige - Nicht in Rg. übernommen' an.")>
  Public Overridable Property ListViewItem_DeliveryFilter_NoTakeOver_1Normal() As String
    Get
      Return _ListViewItem_DeliveryFilter_NoTakeOver_1Normal
    End Get
    Set(ByVal value As String)
      _ListViewItem_DeliveryFilter_NoTakeOver_1Normal = value
    End Set
  End Property
  Private _ListViewItem_DeliveryFilter_NoTakeOver_1Normal As String

  ''' <summary>
  ''' Label for delivery notes already taken over into a bill; it is stored and returned exactly
  ''' like its counterpart.
  ''' </summary>
  <System.ComponentModel.Category("DeliveryFilter"),
   Description("Hier geben Sie die Bezeichnung für List-View Item im Bereich 'Anzeige - In Rg. übernommen' an.")>
  Public Overridable Property ListViewItem_DeliveryFilter_TakeOver_1Normal() As String
    Get
      Return _ListViewItem_DeliveryFilter_TakeOver_1Normal
    End Get
    Set(ByVal value As String)
      _ListViewItem_DeliveryFilter_TakeOver_1Normal = value
    End Set
  End Property
  Private _ListViewItem_DeliveryFilter_TakeOver_1Normal As String

#End Region

#Region "Angebotsfilter"

  ''' <summary>
  ''' Headline of the offer filter. Its Category string is "OrderFilter" although the property names
  ''' say Offer. The property-grid group follows the string, not the name.
  ''' </summary>
  <System.ComponentModel.Category("OrderFilter"),
   Description("Hier geben Sie die Beschriftung der Überschrift des Filters 'Angebotsfilter'."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property Label_RunningProcessing_CaptionFilter_OfferOptions() As Text
    Get
      Return _Label_RunningProcessing_CaptionFilter_OfferOptions
    End Get
    Set(ByVal value As Text)
      _Label_RunningProcessing_CaptionFilter_OfferOptions = value
    End Set
  End Property
  Private _Label_RunningProcessing_CaptionFilter_OfferOptions As Text

  ''' <summary>
  ''' Label for offers not completely taken over into a delivery note or bill. It pairs with the
  ''' TakeOver label that follows.
  ''' </summary>
  <System.ComponentModel.Category("OrderFilter"),
   Description("Hier geben Sie die Bezeichnung für List-View Item im Bereich 'Anzeige - Nicht in Lf. oder Rg. komplett übernommen' an.")>
  Public Overridable Property ListViewItem_OfferFilter_NoTakeOver_1Normal() As String
    Get
      Return _ListViewItem_OfferFilter_NoTakeOver_1Normal
    End Get
    Set(ByVal value As String)
      _ListViewItem_OfferFilter_NoTakeOver_1Normal = value
    End Set
  End Property
  Private _ListViewItem_OfferFilter_NoTakeOver_1Normal As String

  ''' <summary>
  ''' Label for offers completely taken over. Like the other item labels it carries no Content
  ''' serialization attribute.
  ''' </summary>
  <System.ComponentModel.Category("OrderFilter"),
   Description("Hier geben Sie die Bezeichnung für List-View Item im Bereich 'Anzeige - In Lf. oder Rg. komplett übernommen' an.")>
  Public Overridable Property ListViewItem_OfferFilter_TakeOver_1Normal() As String
    Get
      Return _ListViewItem_OfferFilter_TakeOver_1Normal
    End Get
    Set(ByVal value As String)
      _ListViewItem_OfferFilter_TakeOver_1Normal = value
    End Set
  End Property
  Private _ListViewItem_OfferFilter_TakeOver_1Normal As String

#End Region

#Region "Druckstatus"

  ''' <summary>
  ''' Headline of the print-status selection box in the ShopDocumentSeen category. It is again a
  ''' Text value with Content serialization, and the two String labels below fill the list of
  ''' states.
  ''' </summary>
  <System.ComponentModel.Category("ShopDocumentSeen"),
   Description("Hier geben Sie die Beschriftung des Labels für 'Druckstatus - Auswahlbox - Überschrift' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_ShopDocumentSeen_Selection_Headline() As Text
    Get
      Return _lbl_ShopDocumentSeen_Selection_Headline
    End Get
    Set(ByVal value As Text)
      _lbl_ShopDocumentSeen_Selection_Headline = value
    End Set
  End Property
  Private _lbl_ShopDocumentSeen_Selection_Headline As Text

  ''' <summary>
  ''' Label for documents marked as seen. Without the Content attribute it is serialized by value.
  ''' </summary>
  <System.ComponentModel.Category("ShopDocumentSeen"),
   Description("Hier geben Sie die Bezeichnung für List-View Item im Bereich 'Anzeige - Gesehen' an.")>
  Public Overridable Property ListViewItem_ShopDocumentSeen_Seen_1Normal() As String
    Get
      Return _ListViewItem_ShopDocumentSeen_Seen_1Normal
    End Get
    Set(ByVal value As String)
      _ListViewItem_ShopDocumentSeen_Seen_1Normal = value
    End Set
  End Property
  Private _ListViewItem_ShopDocumentSeen_Seen_1Normal As String

  ''' <summary>
  ''' Label for unseen documents; it is separate from the seen label, so each must be set.
  ''' </summary>
  <System.ComponentModel.Category("ShopDocumentSeen"),
   Description("Hier geben Sie die Bezeichnung für List-View Item im Bereich 'Anzeige - Ungesehen' an.")>
  Public Overridable Property ListViewItem_ShopDocumentSeen_Unseen_1Normal() As String
    Get
      Return _ListViewItem_ShopDocumentSeen_Unseen_1Normal
    End Get
    Set(ByVal value As String)
      _ListViewItem_ShopDocumentSeen_Unseen_1Normal = value
    End Set
  End Property
  Private _ListViewItem_ShopDocumentSeen_Unseen_1Normal As String

#End Region

#Region "Bearbeitungen fortlaufend - Belegverarbeitung - Nicht benötigte Artikel"

  ''' <summary>
  ''' Headline for the not-needed-articles view of document processing. Its category,
  ''' RunningProcessing_Documents_ArticleOutOfStock, keeps its seven entries apart from the general
  ''' RunningProcessing_Documents group further down.
  ''' </summary>
  <System.ComponentModel.Category("RunningProcessing_Documents_ArticleOutOfStock"),
   Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Bearbeitungen fortlaufend - Belegverarbeitung' an."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property LabelHeadline_RunningProcessing_Documents_OutOfStock() As Text
    Get
      Return _LabelHeadline_RunningProcessing_Documents_OutOfStock
    End Get
    Set(ByVal value As Text)
      _LabelHeadline_RunningProcessing_Documents_OutOfStock = value
    End Set
  End Property
  Private _LabelHeadline_RunningProcessing_Documents_OutOfStock As Text

  ''' <summary>
  ''' Info text shown as a prompt to make a selection in the not-needed-articles view. It is a Text
  ''' value with Content serialization, like the headline above.
  ''' </summary>
  <System.ComponentModel.Category("RunningProcessing_Documents_ArticleOutOfStock"),
   Description("Hier geben Sie die Beschriftung der Info 'Bitte auswählen' an."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property Label_RunningProcessing_Documents_OutOfStockInfo() As Text
    Get
      Return _Label_RunningProcessing_Documents_OutOfStockInfo
    End Get
    Set(ByVal value As Text)
      _Label_RunningProcessing_Documents_OutOfStockInfo = value
    End Set
  End Property
  Private _Label_RunningProcessing_Documents_OutOfStockInfo As Text

  ''' <summary>
  ''' First of five String column headers for this view: Article, RequestedLot, AvailableLot,
  ''' Difference and UsedDocuments. Unlike the filter item labels, these headers do carry the
  ''' Content serialization attribute.
  ''' </summary>
  <System.ComponentModel.Category("RunningProcessing_Documents_ArticleOutOfStock"),
   Description("Hier geben Sie die Beschriftung eines Listviewheaders 'Artikel' an."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property ListViewHeader_RunningProcessing_Documents_OutOfStock_Article() As String
    Get
      Return _ListViewHeader_RunningProcessing_Documents_OutOfStock_Article
    End Get
    Set(ByVal value As String)
      _ListViewHeader_RunningProcessing_Documents_OutOfStock_Article = value
    End Set
  End Property
  Private _ListViewHeader_RunningProcessing_Documents_OutOfStock_Article As String

  ''' <summary>
  ''' Header for the requested-quantity column. Only the caption is stored here; no quantity value
  ''' passes through this class.
  ''' </summary>
  <System.ComponentModel.Category("RunningProcessing_Documents_ArticleOutOfStock"),
   Description("Hier geben Sie die Beschriftung eines Listviewheaders 'Benötigt' an."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property ListViewHeader_RunningProcessing_Documents_OutOfStock_RequestedLot() As String
    Get
      Return _ListViewHeader_RunningProcessing_Documents_OutOfStock_RequestedLot
    End Get
    Set(ByVal value As String)
      _ListViewHeader_RunningProcessing_Documents_OutOfStock_RequestedLot = value
    End Set
  End Property
  Private _ListViewHeader_RunningProcessing_Documents_OutOfStock_RequestedLot As String

  ''' <summary>
  ''' Header for the available-quantity column; it is stored and returned unchanged, like its
  ''' neighbours.
  ''' </summary>
  <System.ComponentModel.Category("RunningProcessing_Documents_ArticleOutOfStock"),
   Description("Hier geben Sie die Beschriftung eines Listviewheaders 'Verfügbar' an."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property ListViewHeader_RunningProcessing_Documents_OutOfStock_AvailableLot() As String
    Get
      Return _ListViewHeader_RunningProcessing_Documents_OutOfStock_AvailableLot
    End Get
    Set(ByVal value As String)
      _ListViewHeader_RunningProcessing_Documents_OutOfStock_AvailableLot = value
    End Set
  End Property
  Private _ListViewHeader_RunningProcessing_Documents_OutOfStock_AvailableLot As String

  ''' <summary>
  ''' Header for the difference column. The property holds only the caption text, so changing it has
  ''' no effect on how any difference is computed.
  ''' </summary>
  <System.ComponentModel.Category("RunningProcessing_Documents_ArticleOutOfStock"),
   Description("Hier geben Sie die Beschriftung eines Listviewheaders 'Differenz' an."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property ListViewHeader_RunningProcessing_Documents_OutOfStock_Difference() As String
    Get
      Return _ListViewHeader_RunningProcessing_Documents_OutOfStock_Difference
    End Get
    Set(ByVal value As String)
      _ListViewHeader_RunningProcessing_Documents_OutOfStock_Difference = value
    End Set
  End Property
  Private _ListViewHeader_RunningProcessing_Documents_OutOfStock_Difference As String

  ''' <summary>
  ''' Header for the column that lists the documents using an article; it is the last of the five
  ''' headers of this view.
  ''' </summary>
  <System.ComponentModel.Category("RunningProcessing_Documents_ArticleOutOfStock"),
   Description("Hier geben Sie die Beschriftung eines Listviewheaders 'Belege' an."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property ListViewHeader_RunningProcessing_Documents_OutOfStock_UsedDocuments() As String
    Get
      Return _ListViewHeader_RunningProcessing_Documents_OutOfStock_UsedDocuments
    End Get
    Set(ByVal value As String)
      _ListViewHeader_RunningProcessing_Documents_OutOfStock_UsedDocuments = value
    End Set
  End Property
  Private _ListViewHeader_RunningProcessing_Documents_OutOfStock_UsedDocuments As String

#End Region

#Region "Bearbeitungen fortlaufend - Belegverarbeitung"

  ''' <summary>
  ''' Headline of the general document-processing screen. Its members use OrderArrears in their
  ''' names but belong to the RunningProcessing_Documents category.
  ''' </summary>
  <System.ComponentModel.Category("RunningProcessing_Documents"),
   Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Bearbeitungen fortlaufend - Belegverarbeitung' an."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property LabelHeadline_RunningProcessing_OrderArrears() As Text
    Get
      Return _LabelHeadline_RunningProcessing_OrderArrears
    End Get
    Set(ByVal value As Text)
      _LabelHeadline_RunningProcessing_OrderArrears = value
    End Set
  End Property
  Private _LabelHeadline_RunningProcessing_OrderArrears As Text

  ''' <summary>
  ''' Caption over the date-range filter. The start and end captions below are separate Text values,
  ''' so all three can be worded independently.
  ''' </summary>
  <System.ComponentModel.Category("RunningProcessing_Documents"),
   Description("Hier geben Sie die Beschriftung der Überschrift des Filters 'Zeitraum'."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property Label_RunningProcessing_OrderArrears_CaptionFilter_DateRange() As Text
    Get
      Return _Label_RunningProcessing_OrderArrears_CaptionFilter_DateRange
    End Get
    Set(ByVal value As Text)
      _Label_RunningProcessing_OrderArrears_CaptionFilter_DateRange = value
    End Set
  End Property
  Private _Label_RunningProcessing_OrderArrears_CaptionFilter_DateRange As Text

  ''' <summary>
  ''' Caption for the start of the date range.
  ''' </summary>
  <System.ComponentModel.Category("RunningProcessing_Documents"),
   Description("Hier geben Sie die Beschriftung der Überschrift des Filters 'Zeitraum Von'."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property Label_RunningProcessing_OrderArrears_CaptionFilter_DateRangeStart() As Text
    Get
      Return _Label_RunningProcessing_OrderArrears_CaptionFilter_DateRangeStart
    End Get
    Set(ByVal value As Text)
      _Label_RunningProcessing_OrderArrears_CaptionFilter_DateRangeStart = value
    End Set
  End Property
  Private _Label_RunningProcessing_OrderArrears_CaptionFilter_DateRangeStart As Text

  ''' <summary>
  ''' Caption for the end of the date range; like the start caption it is returned exactly as
  ''' stored.
  ''' </summary>
  <System.ComponentModel.Category("RunningProcessing_Documents"),
   Description("Hier geben Sie die Beschriftung der Überschrift des Filters 'Zeitraum Bis'."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property Label_RunningProcessing_OrderArrears_CaptionFilter_DateRangeEnd() As Text
    Get
      Return _Label_RunningProcessing_OrderArrears_CaptionFilter_DateRangeEnd
    End Get
    Set(ByVal value As Text)
      _Label_RunningProcessing_OrderArrears_CaptionFilter_DateRangeEnd = value
    End Set
  End Property
  Private _Label_RunningProcessing_OrderArrears_CaptionFilter_DateRangeEnd As Text

  ''' <summary>
  ''' Caption for the task heading of this screen, stored as a Text value.
  ''' </summary>
  <System.ComponentModel.Category("RunningProcessing_Documents"),
   Description("Hier geben Sie die Beschriftung der Überschrift des Vorgangs 'Unbekannt' an."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property Label_RunningProcessing_OrderArrears_CaptionTask_Order() As Text
    Get
      Return _Label_RunningProcessing_OrderArrears_CaptionTask_Order
    End Get
    Set(ByVal value As Text)
      _Label_RunningProcessing_OrderArrears_CaptionTask_Order = value
    End Set
  End Property
  Private _Label_RunningProcessing_OrderArrears_CaptionTask_Order As Text

  ''' <summary>
  ''' Prompt shown before a first selection has been made; it is returned as stored, with no default
  ''' text supplied here.
  ''' </summary>
  <System.ComponentModel.Category("RunningProcessing_Documents"),
   Description("Hier geben Sie die Beschriftung der Info 'Bitte auswählen' an."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property Label_RunningProcessing_OrderArrears_FirstLoadInfo() As Text
    Get
      Return _Label_RunningProcessing_OrderArrears_FirstLoadInfo
    End Get
    Set(ByVal value As Text)
      _Label_RunningProcessing_OrderArrears_FirstLoadInfo = value
    End Set
  End Property
  Private _Label_RunningProcessing_OrderArrears_FirstLoadInfo As Text

  ''' <summary>
  ''' First of five checkbox captions for the processing tasks: print, convert to delivery note,
  ''' print that delivery note, convert to bill, print that bill. Each caption has its own field.
  ''' </summary>
  <System.ComponentModel.Category("RunningProcessing_Documents"),
   Description("Hier geben Sie die Beschriftung des Vorgangs 'Drucken' an."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property Checkbox_RunningProcessing_OrderArrears_Task_OrderPrint() As Text
    Get
      Return _Checkbox_RunningProcessing_OrderArrears_Task_OrderPrint
    End Get
    Set(ByVal value As Text)
      _Checkbox_RunningProcessing_OrderArrears_Task_OrderPrint = value
    End Set
  End Property
  Private _Checkbox_RunningProcessing_OrderArrears_Task_OrderPrint As Text

  ''' <summary>
  ''' Caption for the task that takes an order over into a delivery note.
  ''' </summary>
  <System.ComponentModel.Category("RunningProcessing_Documents"),
   Description("Hier geben Sie die Beschriftung des Vorgangs 'In Lieferschein übernehmen' an."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property Checkbox_RunningProcessing_OrderArrears_Task_OrderConvertToDelivery() As Text
    Get
      Return _Checkbox_RunningProcessing_OrderArrears_Task_OrderConvertToDelivery
    End Get
    Set(ByVal value As Text)
      _Checkbox_RunningProcessing_OrderArrears_Task_OrderConvertToDelivery = value
    End Set
  End Property
  Private _Checkbox_RunningProcessing_OrderArrears_Task_OrderConvertToDelivery As Text

  ''' <summary>
  ''' Caption for printing the delivery note that was produced by the conversion.
  ''' </summary>
  <System.ComponentModel.Category("RunningProcessing_Documents"),
   Description("Hier geben Sie die Beschriftung des Vorgangs 'Lieferschein drucken' an."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property Checkbox_RunningProcessing_OrderArrears_Task_OrderPrintConvertedDelivery() As Text
    Get
      Return _Checkbox_RunningProcessing_OrderArrears_Task_OrderPrintConvertedDelivery
    End Get
    Set(ByVal value As Text)
      _Checkbox_RunningProcessing_OrderArrears_Task_OrderPrintConvertedDelivery = value
    End Set
  End Property
  Private _Checkbox_RunningProcessing_OrderArrears_Task_OrderPrintConvertedDelivery As Text

  ''' <summary>
  ''' Caption for the task that takes an order over into a bill.
  ''' </summary>
  <System.ComponentModel.Category("RunningProcessing_Documents"),
   Description("Hier geben Sie die Beschriftung des Vorgangs 'In Rechnung übernehmen' an."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property Checkbox_RunningProcessing_OrderArrears_Task_OrderConvertToBill() As Text
    Get
      Return _Checkbox_RunningProcessing_OrderArrears_Task_OrderConvertToBill
    End Get
    Set(ByVal value As Text)
      _Checkbox_RunningProcessing_OrderArrears_Task_OrderConvertToBill = value
    End Set
  End Property
  Private _Checkbox_RunningProcessing_OrderArrears_Task_OrderConvertToBill As Text

  ''' <summary>
  ''' Caption for printing the converted bill; it is the last of the five task checkboxes.
  ''' </summary>
  <System.ComponentModel.Category("RunningProcessing_Documents"),
   Description("Hier geben Sie die Beschriftung des Vorgangs 'Rechnung drucken' an."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property Checkbox_RunningProcessing_OrderArrears_Task_OrderPrintConvertedBill() As Text
    Get
      Return _Checkbox_RunningProcessing_OrderArrears_Task_OrderPrintConvertedBill
    End Get
    Set(ByVal value As Text)
      _Checkbox_RunningProcessing_OrderArrears_Task_OrderPrintConvertedBill = value
    End Set
  End Property
  Private _Checkbox_RunningProcessing_OrderArrears_Task_OrderPrintConvertedBill As Text

  ''' <summary>
  ''' Caption for the refresh button. It is typed TextType, a third value type beside String and
  ''' Text, so code reading the button captions handles a different type than the labels use.
  ''' </summary>
  <System.ComponentModel.Category("RunningProcessing_Documents"),
   Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Bearbeitungen fortlaufend - Belegverarbeitung - Aktualisieren' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property Button_RunningProcessing_OrderArrears_Refresh() As TextType
    Get
      Return _Button_RunningProcessing_OrderArrears_Refresh
    End Get
    Set(ByVal value As TextType)
      _Button_RunningProcessing_OrderArrears_Refresh = value
    End Set
  End Property
  Private _Button_RunningProcessing_OrderArrears_Refresh As TextType

  ''' <summary>
  ''' Caption for the start-task button. It is also a TextType held in its own field, so it is set
  ''' independently of the refresh button.
  ''' </summary>
  <System.ComponentModel.Category("RunningProcessing_Documents"),
   Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Bearbeitungen fortlaufend - Belegverarbeitung - Aktualisieren' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property Button_RunningProcessing_OrderArrears_StartTask() As TextType
    Get
      Return _Button_RunningProcessing_OrderArrears_StartTask
    End Get
    Set(ByVal value As TextType)
      _Button_RunningProcessing_OrderArrears_StartTask = value
    End Set
  End Property
  Private _Button_RunningProcessing_OrderArrears_StartTask As TextType

  ''' <summary>
  ''' The four context-menu entries come in pairs: a _1Normal caption and a _3ToolTipNormal tooltip
  ''' for each menu item. All four are Strings without the Content serialization attribute.
  ''' </summary>
  <System.ComponentModel.Category("RunningProcessing_Documents"),
   Description("Hier geben Sie die Beschriftung für das Popup-Menü 'Beleg im Hauptfenster aufrufen' an.")>
  Public Overridable Property ContextMenu_RunningProcessing_OrderArrears_GotoDocument_1Normal() As String
    Get
      Return _ContextMenu_RunningProcessing_OrderArrears_GotoDocument_1Normal
    End Get
    Set(ByVal value As String)
      _ContextMenu_RunningProcessing_OrderArrears_GotoDocument_1Normal = value
    End Set
  End Property
  Private _ContextMenu_RunningProcessing_OrderArrears_GotoDocument_1Normal As String

  ''' <summary>
  ''' Tooltip for the go-to-document menu item. It is stored separately from the caption, so an
  ''' empty tooltip does not affect the caption.
  ''' </summary>
  <System.ComponentModel.Category("RunningProcessing_Documents"),
   Description("Hier geben Sie die ToolTip Beschriftung für das Popup-Menü 'Beleg im Hauptfenster aufrufen' an.")>
  Public Overridable Property ContextMenu_RunningProcessing_OrderArrears_GotoDocument_3ToolTipNormal() As String
    Get
      Return _ContextMenu_RunningProcessing_OrderArrears_GotoDocument_3ToolTipNormal
    End Get
    Set(ByVal value As String)
      _ContextMenu_RunningProcessing_OrderArrears_GotoDocument_3ToolTipNormal = value
    End Set
  End Property
  Private _ContextMenu_RunningProcessing_OrderArrears_GotoDocument_3ToolTipNormal As String

  ''' <summary>
  ''' Caption for the menu item that opens the customer in the main window.
  ''' </summary>
  <System.ComponentModel.Category("RunningProcessing_Documents"),
   Description("Hier geben Sie die Beschriftung für das Popup-Menü 'Kunde im Hauptfenster aufrufen' an.")>
  Public Overridable Property ContextMenu_RunningProcessing_OrderArrears_GotoCustomer_1Normal() As String
    Get
      Return _ContextMenu_RunningProcessing_OrderArrears_GotoCustomer_1Normal
    End Get
    Set(ByVal value As String)
      _ContextMenu_RunningProcessing_OrderArrears_GotoCustomer_1Normal = value
    End Set
  End Property
  Private _ContextMenu_RunningProcessing_OrderArrears_GotoCustomer_1Normal As String

  ''' <summary>
  ''' Tooltip for the go-to-customer menu item; it is paired with the caption above.
  ''' </summary>
  <System.ComponentModel.Category("RunningProcessing_Documents"),
   Description("Hier geben Sie die ToolTip Beschriftung für das Popup-Menü 'Kunde im Hauptfenster aufrufen' an.")>
  Public Overridable Property ContextMenu_RunningProcessing_OrderArrears_GotoCustomer_3ToolTipNormal() As String
    Get
      Return _ContextMenu_RunningProcessing_OrderArrears_GotoCustomer_3ToolTipNormal
    End Get
    Set(ByVal value As String)
      _ContextMenu_RunningProcessing_OrderArrears_GotoCustomer_3ToolTipNormal = value
    End Set
  End Property
  Private _ContextMenu_RunningProcessing_OrderArrears_GotoCustomer_3ToolTipNormal As String

  ''' <summary>
  ''' Message text shown when the processing run is started. It is a String with Content
  ''' serialization and is returned exactly as stored, with no placeholder handling in this class.
  ''' </summary>
  <System.ComponentModel.Category("RunningProcessing_Documents"),
   Description("Hier geben Sie die Nachricht für 'Bearbeitung fortlaufend - Vorgang starten"),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property MsgBox_RunningProcessing_OrderArrears_StartProcess() As String
    Get
      Return _MsgBox_RunningProcessing_OrderArrears_StartProcess
    End Get
    Set(ByVal value As String)
      _MsgBox_RunningProcessing_OrderArrears_StartProcess = value
    End Set
  End Property
  Private _MsgBox_RunningProcessing_OrderArrears_StartProcess As String

#End Region

#End Region

End Class
