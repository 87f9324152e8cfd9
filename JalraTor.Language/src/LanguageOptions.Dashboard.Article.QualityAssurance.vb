' Holds the editable caption texts for the start-page dashboard as one part of the partial
' LanguageOptions class. Each member is an auto-implemented, Overridable String. Its Category
' attribute files it under "Dashboard", and its Description attribute carries the German help text
' that a property editor such as a PropertyGrid shows for it. The values start as Nothing and are
' only stored: nothing here sets a default, validates or formats them. The Implements clause
' applies to the whole combined class, so the interface's members can be satisfied by properties
' declared in any part of it.
Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Dashboard"
    '############################################################################################################
    '###### Bereich Dashboard
    '############################################################################################################

    <System.ComponentModel.Category("Dashboard"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Artieklbuchungen - in Produktion - Heutige - Überschrift' ein.")>
    Public Overridable Property Dashboard_ArticleBookingProduction_Today_Headline As String

    ''' <summary>
    ''' This is the counterpart of the "today" headline for entries further ahead. It returns the
    ''' stored text unchanged, so no number of days is put into it here.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Artieklbuchungen - in Produktion - In x Tagen - Überschrift' ein.")>
    Public Overridable Property Dashboard_ArticleBookingProduction_InXDays_Headline As String

    ''' <summary>
    ''' This is the text for an empty production-booking list, going by its Description. With no
    ''' fallback, an unassigned value reads as Nothing rather than as an empty string, so a reader
    ''' that concatenates it gets no text at all.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Artieklbuchungen - in Produktion - Keine vorhanden' ein.")>
    Public Overridable Property Dashboard_ArticleBookingProduction_NoEntry As String


    ''' <summary>
    ''' This starts the reminder group, which follows the same headline, "in x days" headline and
    ''' no-entry pattern as the production bookings above. The three values are independent, so
    ''' translating one leaves the others untouched.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Wiedervorlagen - Heutige - Überschrift' ein.")>
    Public Overridable Property Dashboard_Reminder_Today_Headline As String

    ''' <summary>
    ''' Like the production "in x days" headline, this is plain text with no placeholder handling in
    ''' this class.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Wiedervorlagen - In x Tagen - Überschrift' ein.")>
    Public Overridable Property Dashboard_Reminder_InXDays_Headline As String

    ''' <summary>
    ''' This is used when there are no reminders to list, per its Description. Leaving it empty is
    ''' allowed, because the property accepts any string, including "".
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Wiedervorlagen - Keine vorhanden' ein.")>
    Public Overridable Property Dashboard_Reminder_NoEntry As String


    ''' <summary>
    ''' The calendar section has only a headline and a no-entry text, with no "in x days" variant.
    ''' Its Description text is independent of the property name, so editing one does not change the
    ''' other.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Wiedervorlagen - Heutige - Überschrift' ein.")>
    Public Overridable Property Dashboard_Calendar_Headline As String

    ''' <summary>
    ''' This is the empty-state text for the calendar. Like every member here, it is Overridable, so
    ''' a derived language class can supply a fixed value by overriding the getter.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Wiedervorlagen - Keine vorhanden' ein.")>
    Public Overridable Property Dashboard_Calendar_NoEntry As String


    ''' <summary>
    ''' This is the headline over the latest events, per its Description.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Ereignisse - Letzte EReignisse - Überschrift' ein.")>
    Public Overridable Property Dashboard_Event_Latest_Headline As String

    ''' <summary>
    ''' This is the empty-state text for the events section. It is separate from every other NoEntry
    ''' property, so each section can have its own wording.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Ereignisse - Keine vorhanden' ein.")>
    Public Overridable Property Dashboard_Event_NoEntry As String

    ''' <summary>
    ''' There are two headline settings for current documents, told apart only by the FK and HV
    ''' suffixes as written. Both map to the single shared empty-state text declared below.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Belege - Faktura - Aktuelle - Überschrift' ein.")>
    Public Overridable Property Dashboard_Document_Today_FK_Headline As String

    ''' <summary>
    ''' This is the second document headline. Changing it does not affect the FK headline or the
    ''' shared NoEntry text.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Belege - HV - Aktuelle - Überschrift' ein.")>
    Public Overridable Property Dashboard_Document_Today_HV_Headline As String


    ''' <summary>
    ''' This is one empty-state text for the whole document section, so it covers both the FK and HV
    ''' headlines. There is no per-kind variant.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Belege - Keine vorhanden' ein.")>
    Public Overridable Property Dashboard_Document_NoEntry As String

    ''' <summary>
    ''' The inward goods movement section starts here: a headline, an empty-state text, and three
    ''' item labels for delivery note, bill and article.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Warenzugänge - Heutige - Überschrift' ein.")>
    Public Overridable Property Dashboard_InwardGoodsMovement_Today_Headline As String

    <System.ComponentModel.Category("Dashboard"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Warenzugänge - Keine vorhanden' ein.")>
    Public Overridable Property Dashboard_InwardGoodsMovement_NoEntry As String

    ''' <summary>
    ''' This is a short label rather than a headline. Per its Description, it is the caption for the
    ''' delivery-note entry of an incoming-goods item.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Warenzugänge - Lieferschein' ein.")>
    Public Overridable Property Dashboard_InwardGoodsMovement_Delivery As String

    ''' <summary>
    ''' This is the label for the bill (invoice) entry, with the same role as the delivery label
    ''' above.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Warenzugänge - Rechnung' ein.")>
    Public Overridable Property Dashboard_InwardGoodsMovement_Bill As String

    ''' <summary>
    ''' This is the label for the article entry in the inward goods section. It is a separate
    ''' property from the Article labels of the quality-assurance group, so the two can be worded
    ''' differently.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Warenzugänge - Artikel' ein.")>
    Public Overridable Property Dashboard_InwardGoodsMovement_Article As String

    ''' <summary>
    ''' The failed quality-assurance group starts here. Besides the headline and empty-state text,
    ''' it carries labels for the article, the failure marker and the two origins, booking and
    ''' inward goods.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Beanstandete Qualitätsprüfungen - Überschrift' ein.")>
    Public Overridable Property Dashboard_FailQualityAssurance_Headline As String

    <System.ComponentModel.Category("Dashboard"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Beanstandete Qualitätsprüfungen - Keine vorhanden' ein.")>
    Public Overridable Property Dashboard_FailQualityAssurance_NoEntry As String

    <System.ComponentModel.Category("Dashboard"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Beanstandete Qualitätsprüfungen - Artikel' ein.")>
    Public Overridable Property Dashboard_FailQualityAssurance_Article As String

    ''' <summary>
    ''' This is the caption that marks an item as failed ("Beanstandet" in its Description).
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Beanstandete Qualitätsprüfungen - Beanstandet' ein.")>
    Public Overridable Property Dashboard_FailQualityAssurance_QSFail As String

    ''' <summary>
    ''' This and the next property label where a failed check came from: a booking or inward goods.
    ''' They are two independent strings, so neither one is derived from the other.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Beanstandete Qualitätsprüfungen - Buchung' ein.")>
    Public Overridable Property Dashboard_FailQualityAssurance_IsBooking As String

    <System.ComponentModel.Category("Dashboard"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Beanstandete Qualitätsprüfungen - Wareneingang' ein.")>
    Public Overridable Property Dashboard_FailQualityAssurance_IsInwardGoods As String


    ''' <summary>
    ''' This is the headline for open quality checks, kept under the InwardGoodsMovement prefix
    ''' rather than in the FailQualityAssurance group.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Warenzugänge - Offene Qualitätsprüfungen - Überschrift' ein.")>
    Public Overridable Property Dashboard_InwardGoodsMovement_OpenQualityAssurance_Headline As String

    <System.ComponentModel.Category("Dashboard"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Warenzugänge - Offene Qualitätsprüfungen - Keine vorhanden' ein.")>
    Public Overridable Property Dashboard_InwardGoodsMovement_OpenQualityAssurance_NoEntry As String

    ''' <summary>
    ''' The minimum-order group for main articles starts here. It pairs a headline and an
    ''' empty-state text with three column-style labels: reorder level, stock and available stock.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Artikel - Mind. Bestellmenge - Überschrift' ein.")>
    Public Overridable Property Dashboard_Article_MinOrder_Main_Headline As String

    <System.ComponentModel.Category("Dashboard"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Artikel - Mind. Bestellmenge - Keine Artikel unter Mind. Bestellmenge vorhanden' ein.")>
    Public Overridable Property Dashboard_Article_MinOrder_Main_NoEntry As String

    ''' <summary>
    ''' This is the reorder-level caption ("Meldebestand" in its Description). It is kept apart from
    ''' the two stock captions that follow.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Artikel - Mind. Bestellmenge - Meldebestand' ein.")>
    Public Overridable Property Dashboard_Article_MinOrder_Main_StockLimit As String

    <System.ComponentModel.Category("Dashboard"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Artikel - Mind. Bestellmenge - Bestand' ein.")>
    Public Overridable Property Dashboard_Article_MinOrder_Main_Stock As String

    ''' <summary>
    ''' This is the caption for available stock, which sits alongside the plain stock caption above.
    ''' VgMg is used as it stands in the name.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Artikel - Mind. Bestellmenge - verfügbarer Bestand' ein.")>
    Public Overridable Property Dashboard_Article_MinOrder_Main_Stock_VgMg As String

    ''' <summary>
    ''' This is the first of four "open" captions. This one and the next share the same Description
    ''' text, as do the last two, so the property name is the only thing that tells each pair apart
    ''' in an editor.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Artikel aufrufen' ein.")>
    Public Overridable Property Dashboard_Article_Open As String

    <System.ComponentModel.Category("Dashboard"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Artikel aufrufen' ein.")>
    Public Overridable Property Dashboard_Article_Open_Separat As String

    ''' <summary>
    ''' This is the caption for opening an article from the order-related entries. Its Description
    ''' text is shared with the production variant that follows.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Artikel Fertigung aufrufen' ein.")>
    Public Overridable Property Dashboard_Article_Open_Order As String

    <System.ComponentModel.Category("Dashboard"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Artikel Fertigung aufrufen' ein.")>
    Public Overridable Property Dashboard_Article_Open_Production As String

    ''' <summary>
    ''' The below-zero group starts here, with headline and empty-state pairs for set articles,
    ''' order articles and production articles, in that order.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Artikel-Set - Unter Null - Überschrift' ein.")>
    Public Overridable Property Dashboard_Article_UnderNull_Set_Headline As String

    <System.ComponentModel.Category("Dashboard"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Artikel-Set - Unter Null - Keine Artikel unter Null' ein.")>
    Public Overridable Property Dashboard_Article_UnderNull_Set_NoEntry As String

    ''' <summary>
    ''' This is the headline for order articles below zero. Its empty-state text is the next
    ''' property.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Bestellartikel - Unter Null - Überschrift' ein.")>
    Public Overridable Property Dashboard_Article_UnderNull_Order_Headline As String

    <System.ComponentModel.Category("Dashboard"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Bestellartikel - Unter Null - Keine Artikel unter Null vorhanden' ein.")>
    Public Overridable Property Dashboard_Article_UnderNull_Order_NoEntry As String


    ''' <summary>
    ''' This is the headline for production articles below zero, which completes the three
    ''' below-zero pairs.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Fertigungsartikel unter Null - Überschrift' ein.")>
    Public Overridable Property Dashboard_Article_UnderNull_Production_Headline As String

    <System.ComponentModel.Category("Dashboard"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Fertigungsartikel unter Null - Keine Artikel unter Null vorhanden' ein.")>
    Public Overridable Property Dashboard_Article_UnderNull_Production_NoEntry As String


    ''' <summary>
    ''' These minimum-order pairs for set, order and production articles mirror the below-zero pairs
    ''' above. Together with the main-article group, they give four separate minimum-order
    ''' headlines.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Artikel-Set - Mind. Bestellmenge - Überschrift' ein.")>
    Public Overridable Property Dashboard_Article_MinOrder_Set_Headline As String

    <System.ComponentModel.Category("Dashboard"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Artikel-Set - Mind. Bestellmenge - Keine Artikel unter Mind. Bestellmenge vorhanden' ein.")>
    Public Overridable Property Dashboard_Article_MinOrder_Set_NoEntry As String

    <System.ComponentModel.Category("Dashboard"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Bestellartikel - Mind. Bestellmenge - Überschrift' ein.")>
    Public Overridable Property Dashboard_Article_MinOrder_Order_Headline As String

    <System.ComponentModel.Category("Dashboard"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Bestellartikel - Mind. Bestellmenge - Keine Artikel unter Mind. Bestellmenge vorhanden' ein.")>
    Public Overridable Property Dashboard_Article_MinOrder_Order_NoEntry As String


    ''' <summary>
    ''' In its Description, the production pair speaks of the reporting level rather than the
    ''' minimum order quantity. Only the Description text shows this; the stored string is handled
    ''' the same way as the others.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Fertigungsartikel unter Meldebestand - Überschrift' ein.")>
    Public Overridable Property Dashboard_Article_MinOrder_Production_Headline As String

    <System.ComponentModel.Category("Dashboard"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Fertigungsartikel unter Meldebestand - Keine Artikel unter Meldebestand vorhanden' ein.")>
    Public Overridable Property Dashboard_Article_MinOrder_Production_NoEntry As String

    ''' <summary>
    ''' The BaseInfo pairs separate Main from Sub purchase-price-change lists. Each has its own
    ''' headline and empty-state text.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Artikel - EKinfo-Haupt Änderung - Überschrift' ein.")>
    Public Overridable Property Dashboard_Article_BaseInfo_Main_Headline As String

    <System.ComponentModel.Category("Dashboard"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Artikel - EKinfo-Haupt Änderung - Keine offenen EK-Preis Veränderungen vorhanden' ein.")>
    Public Overridable Property Dashboard_Article_BaseInfo_Main_NoEntry As String

    <System.ComponentModel.Category("Dashboard"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Artikel - EKinfo-Sub Änderung - Überschrift' ein.")>
    Public Overridable Property Dashboard_Article_BaseInfo_Sub_Headline As String

    <System.ComponentModel.Category("Dashboard"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Artikel - EKinfo-Sub Änderung - Keine offenen EK-Preis Veränderungen vorhanden' ein.")>
    Public Overridable Property Dashboard_Article_BaseInfo_Sub_NoEntry As String

    ''' <summary>
    ''' This label exists only for the Sub list and has no Main counterpart. Per its Description, it
    ''' captions the origin of a change.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Artikel - EKinfo-Sub Änderung - Ursprung' ein.")>
    Public Overridable Property Dashboard_Article_BaseInfo_Sub_Source As String

    ''' <summary>
    ''' The ArticleInProduction captions start here: customer, document number, amount and amount
    ''' done. Each is a standalone label with no headline or empty-state text.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Artikel aufrufen' ein.")>
    Public Overridable Property Dashboard_ArticleInProduction_Customer As String


    ''' <summary>
    ''' The Description quotes the caption with a trailing colon. Any colon lives in the stored
    ''' text, because the class adds none itself.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Auf. Nr.:' ein.")>
    Public Overridable Property Dashboard_ArticleInProduction_DocumentNumber As String


    ''' <summary>
    ''' This is the quantity caption. The next property holds the separate caption for the quantity
    ''' already produced.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Menge' ein.")>
    Public Overridable Property Dashboard_ArticleInProduction_Amount As String

    ''' <summary>
    ''' This is the last caption in the Dashboard region. Like the others, it defaults to Nothing
    ''' until it is assigned.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Mg. gefertigt' ein.")>
    Public Overridable Property Dashboard_ArticleInProduction_AmountDone As String


#End Region


End Class
