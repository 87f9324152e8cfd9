' Holds editable display texts for article sets and for serial-number management, as part of the
' LanguageOptions class. Each member is a property over a private backing field: the getter
' returns the field and the setter overwrites it, with no checking, conversion or placeholder
' substitution. The Category, Description and DesignerSerializationVisibility attributes serve
' design-time tools: a PropertyGrid groups entries by category and shows the German description as
' help, and the designer serializer writes out the contents of each value rather than the value
' itself. String properties carry list column captions and message templates; TextType and Text
' properties carry button and label captions.
Option Strict Off
Option Explicit On

Imports System
Imports System.Collections.Generic
Imports System.ComponentModel


Partial Public Class LanguageOptions
	Implements iLanguage_KanBan
	
       ''' <summary>
       ''' Caption of the article-set list column for the stock quantity so far. Like every property
       ''' here, it accepts any value, Nothing included, and hands it back unchanged. Because it is
       ''' Overridable, a derived class can change what is returned or stored without touching this
       ''' class.
       ''' </summary>
       <Category("Article_Set"), Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Set - Artikel IST-Bestand bisher' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lsv_clm_Article_Set_Lot() As String
           Get
               ' No fallback is applied, so whatever the field holds reaches the caller as is,
               ' even Nothing or an empty string. The code that builds the column header has to
               ' cope with that.
               Return _lsv_clm_Article_Set_Lot
           End Get
           Set(Value As String)
               ' No event is raised when the caption changes, so anything that has already read
               ' the old text is not told about the new one.
               _lsv_clm_Article_Set_Lot = Value
           End Set
       End Property
       ''' <summary>
       ''' Caption of the article-set column for the purchase price, the E.K.-Preis. Only the header
       ''' text lives here; the column receives no currency or number formatting from this property.
       ''' </summary>
       <Category("Article_Set"), Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Set - E.K.-Preis' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lsv_clm_Article_Set_BasePrice() As String
           Get
               Return _lsv_clm_Article_Set_BasePrice
           End Get
           Set(Value As String)
               _lsv_clm_Article_Set_BasePrice = Value
           End Set
       End Property
       ''' <summary>
       ''' Caption of the article-set column for the sales price, the V.K.-Preis, which sits beside
       ''' the purchase-price caption above in the same Article_Set category.
       ''' </summary>
       <Category("Article_Set"), Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Set - V.K.-Preis' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lsv_clm_Article_Set_SalesPrice() As String
           Get
               Return _lsv_clm_Article_Set_SalesPrice
           End Get
           Set(Value As String)
               _lsv_clm_Article_Set_SalesPrice = Value
           End Set
       End Property
       ''' <summary>
       ''' Caption of the free-text info column of the article-set list.
       ''' </summary>
       <Category("Article_Set"), Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Set - Info' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lsv_clm_Article_Set_Info() As String
           Get
               Return _lsv_clm_Article_Set_Info
           End Get
           Set(Value As String)
               _lsv_clm_Article_Set_Info = Value
           End Set
       End Property
       ''' <summary>
       ''' Caption of the sort-order column of the article-set list. This property holds the header
       ''' text only.
       ''' </summary>
       <Category("Article_Set"), Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Set - Sortierung' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lsv_clm_Article_Set_Sort() As String
           Get
               Return _lsv_clm_Article_Set_Sort
           End Get
           Set(Value As String)
               _lsv_clm_Article_Set_Sort = Value
           End Set
       End Property
       ''' <summary>
       ''' Caption of the column that shows whether producing a set triggers a stock booking. The
       ''' description is long, but the stored value is just the header text, so a short caption
       ''' fits a list column best.
       ''' </summary>
       <Category("Article_Set"), Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Set - Angabe ob Lagerbuchung bei SET-Produktion ausgelöst werden soll' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lsv_clm_Article_Set_AutoBookingBySetProduction() As String
           Get
               Return _lsv_clm_Article_Set_AutoBookingBySetProduction
           End Get
           Set(Value As String)
               _lsv_clm_Article_Set_AutoBookingBySetProduction = Value
           End Set
       End Property
       ''' <summary>
       ''' Template for the question asked when a set article is deleted. The message properties
       ''' differ from the column captions in one way: their descriptions document placeholders. The
       ''' token #return# stands for a line break, and it is stored literally, so whatever displays
       ''' the message must replace it.
       ''' </summary>
       <Category("Article_Set"), Description("Hier geben Sie die Nachricht für 'Set-Artikel - Löschen' ein." & vbCrLf & "Platzhalter #return# - für Umbruch"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property msg_Article_Set_Delete() As String
           Get
               Return _msg_Article_Set_Delete
           End Get
           Set(Value As String)
               _msg_Article_Set_Delete = Value
           End Set
       End Property
       ''' <summary>
       ''' Template for a set article that has already been deleted. Besides #return#, its
       ''' description names #Zeit# for the deletion date and time and #Benutzer# for the deleting
       ''' user. For a text such as "Gelöscht am #Zeit# von #Benutzer#", the getter returns exactly
       ''' those tokens. The setter does not check that they are present.
       ''' </summary>
       <Category("Article_Set"), Description("Hier geben Sie die Nachricht für 'Set-Artikel - Bereits Gelöscht' ein." & vbCrLf & "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property msg_Article_Set_Killed() As String
           Get
               Return _msg_Article_Set_Killed
           End Get
           Set(Value As String)
               _msg_Article_Set_Killed = Value
           End Set
       End Property
       ''' <summary>
       ''' Template shown when the same article is entered twice in a set. It documents only
       ''' #return#, so it cannot name the articles concerned.
       ''' </summary>
       <Category("Article_Set"), Description("Hier geben Sie die Nachricht für 'Artikel-Set - Artikel - Doppelte Artikelerfassung' ein." & vbCrLf & "Platzhalter #return# - für Umbruch"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property msg_Article_Set_DoubleArticle() As String
           Get
               Return _msg_Article_Set_DoubleArticle
           End Get
           Set(Value As String)
               _msg_Article_Set_DoubleArticle = Value
           End Set
       End Property
       ''' <summary>
       ''' List form of the duplicate-article message. It adds #artikel#, which marks where the list
       ''' of duplicated articles goes; that lets a translation say which articles clash, unlike the
       ''' plain template above.
       ''' </summary>
       <Category("Article_Set"), Description("Hier geben Sie die Nachricht für 'Artikel-Set - Artikel - Doppelte Artikelerfassung - Auflistung' ein." & vbCrLf & "Platzhalter #return# - für Umbruch" & vbCrLf & "Platzhalter #artikel# - für Artikel-Auflistung"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property msg_Article_Set_DoubleArticleLst() As String
           Get
               Return _msg_Article_Set_DoubleArticleLst
           End Get
           Set(Value As String)
               _msg_Article_Set_DoubleArticleLst = Value
           End Set
       End Property
       ''' <summary>
       ''' Filed under Category Article rather than Article_Set, and its name lacks the Set part. A
       ''' category-sorted PropertyGrid therefore lists it with the article texts, even though it is
       ''' declared among the set texts. The category string alone decides that grouping.
       ''' </summary>
       <Category("Article"), Description("Hier geben Sie die Nachricht für 'Varianten-Artikel - Artikel ist Varianten-Artikel - Selektion daher nicht möglich' ein." & vbCrLf & "Platzhalter #return# - für Umbruch"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property msg_Article_ArticleVariante_SelectionNotPossible() As String
           Get
               Return _msg_Article_ArticleVariante_SelectionNotPossible
           End Get
           Set(Value As String)
               _msg_Article_ArticleVariante_SelectionNotPossible = Value
           End Set
       End Property
       ''' <summary>
       ''' Template for an article that is not a valid variant article. Only #return# is documented
       ''' for it.
       ''' </summary>
       <Category("Article_Set"), Description("Hier geben Sie die Nachricht für 'Varianten-Artikel - Kein gültiger Varianten-Artikel' ein." & vbCrLf & "Platzhalter #return# - für Umbruch"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property msg_Article_Set_NoArticleVariante() As String
           Get
               Return _msg_Article_Set_NoArticleVariante
           End Get
           Set(Value As String)
               _msg_Article_Set_NoArticleVariante = Value
           End Set
       End Property
       ''' <summary>
       ''' Template for an article that is not a valid set article. Like the neighbouring messages,
       ''' it carries no token for the article itself, so the wording has to stand on its own.
       ''' </summary>
       <Category("Article_Set"), Description("Hier geben Sie die Nachricht für 'Set-Artikel - Kein gültiger SET-Artikel' ein." & vbCrLf & "Platzhalter #return# - für Umbruch"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property msg_Article_Set_NoSetArticle() As String
           Get
               Return _msg_Article_Set_NoSetArticle
           End Get
           Set(Value As String)
               _msg_Article_Set_NoSetArticle = Value
           End Set
       End Property
       ''' <summary>
       ''' Template for an article that cannot take part in serial-number management. Although it
       ''' concerns serial numbers, it keeps the msg_Article_Set_ prefix and the Article_Set
       ''' category, so a PropertyGrid shows it with the set texts.
       ''' </summary>
       <Category("Article_Set"), Description("Hier geben Sie die Nachricht für 'Seriennumemr-Artikel - Kein gültiger Artikel für die Seriennummern-Verwaltung' ein." & vbCrLf & "Platzhalter #return# - für Umbruch"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property msg_Article_Set_NoSerialNumberArticle() As String
           Get
               Return _msg_Article_Set_NoSerialNumberArticle
           End Get
           Set(Value As String)
               _msg_Article_Set_NoSerialNumberArticle = Value
           End Set
       End Property
       ''' <summary>
       ''' Template for a set article that is not a stand-alone article. Only the #return#
       ''' line-break token is documented for it.
       ''' </summary>
       <Category("Article_Set"), Description("Hier geben Sie die Nachricht für 'Set-Artikel - Kein eigenständiger Artikel' ein." & vbCrLf & "Platzhalter #return# - für Umbruch"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property msg_Article_Set_SetArticleAboutArticle() As String
           Get
               Return _msg_Article_Set_SetArticleAboutArticle
           End Get
           Set(Value As String)
               _msg_Article_Set_SetArticleAboutArticle = Value
           End Set
       End Property
       ''' <summary>
       ''' Template asking whether to update an article's purchase price. #preis# marks where the
       ''' price is inserted. This property holds only the template with the literal token, so no
       ''' price formatting happens here.
       ''' </summary>
       <Category("Article_Set"), Description("Hier geben Sie die Nachricht für 'Artikel-Set - Artikel E.K.-Preis aktualisieren' ein." & vbCrLf & "Platzhalter #return# - für Umbruch" & vbCrLf & "Platzhalter #preis# - für E.K.-Preis"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property msg_Article_Set_SetBasePrice() As String
           Get
               Return _msg_Article_Set_SetBasePrice
           End Get
           Set(Value As String)
               _msg_Article_Set_SetBasePrice = Value
           End Set
       End Property
       ''' <summary>
       ''' Template for pasting copied set records. Its Category is Article_ProductionInfo, so a
       ''' category-sorted PropertyGrid shows it in that group rather than with the other set
       ''' messages.
       ''' </summary>
       <Category("Article_ProductionInfo"), Description("Hier geben Sie die Nachricht für 'Set-Artikel - Kopierte Datensätze einfügen' ein." & vbCrLf & "Platzhalter #return# - für Umbruch"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property msg_Article_Set_Copy() As String
           Get
               Return _msg_Article_Set_Copy
           End Get
           Set(Value As String)
               _msg_Article_Set_Copy = Value
           End Set
       End Property
       ''' <summary>
       ''' The serial-number texts start here. They are typed TextType for buttons and Text for
       ''' labels instead of String. DesignerSerializationVisibility.Content tells the designer to
       ''' generate code for the members of the stored object, rather than for the object itself.
       ''' </summary>
       <Category("Article_Serial"), Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Seriennummer-Verwaltung' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property btn_Article_Serial() As TextType
           Get
               Return _btn_Article_Serial
           End Get
           Set(Value As TextType)
               _btn_Article_Serial = Value
           End Set
       End Property
       ''' <summary>
       ''' Caption of the button that moves from a serial number to the customer it is linked to.
       ''' The matching label is lbl_Article_Serial_CustomerMatchcode further down.
       ''' </summary>
       <Category("Article_Serial"), Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Seriennummer-Verwaltung - Gehe zu Kunde' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property btn_Article_Serial_ShowCustomer() As TextType
           Get
               Return _btn_Article_Serial_ShowCustomer
           End Get
           Set(Value As TextType)
               _btn_Article_Serial_ShowCustomer = Value
           End Set
       End Property
       ''' <summary>
       ''' ShowOrder, ShowDelivery, ShowBill and ShowCredit each pair with a block of three labels
       ''' below: Info, Date and Number for the order, delivery note, bill and credit note. Adding
       ''' another document type would take one more button property and one more such triple.
       ''' </summary>
       <Category("Article_Serial"), Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Seriennummer-Verwaltung - Auftrag-Anzeige' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property btn_Article_Serial_ShowOrder() As TextType
           Get
               Return _btn_Article_Serial_ShowOrder
           End Get
           Set(Value As TextType)
               _btn_Article_Serial_ShowOrder = Value
           End Set
       End Property
       ''' <summary>
       ''' Caption of the button that opens the delivery note for a serial number. It pairs with the
       ''' DeliveryInfo, DeliveryDate and DeliveryNumber labels.
       ''' </summary>
       <Category("Article_Serial"), Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Seriennummer-Verwaltung - Lieferschein-Anzeige' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property btn_Article_Serial_ShowDelivery() As TextType
           Get
               Return _btn_Article_Serial_ShowDelivery
           End Get
           Set(Value As TextType)
               _btn_Article_Serial_ShowDelivery = Value
           End Set
       End Property
       ''' <summary>
       ''' Caption of the button that opens the bill for a serial number. It pairs with the
       ''' BillInfo, BillDate and BillNumber labels.
       ''' </summary>
       <Category("Article_Serial"), Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Seriennummer-Verwaltung - Rechnung-Anzeige' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property btn_Article_Serial_ShowBill() As TextType
           Get
               Return _btn_Article_Serial_ShowBill
           End Get
           Set(Value As TextType)
               _btn_Article_Serial_ShowBill = Value
           End Set
       End Property
       ''' <summary>
       ''' Caption of the button that opens the credit note for a serial number. It is the last of
       ''' the TextType buttons; every property after it is typed Text.
       ''' </summary>
       <Category("Article_Serial"), Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Seriennummer-Verwaltung - Gutschrift-Anzeige' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property btn_Article_Serial_ShowCredit() As TextType
           Get
               Return _btn_Article_Serial_ShowCredit
           End Get
           Set(Value As TextType)
               _btn_Article_Serial_ShowCredit = Value
           End Set
       End Property
       ''' <summary>
       ''' Headline label of the serial-number management area. Its category stays Article_Serial,
       ''' as it does for every button and label in this part.
       ''' </summary>
       <Category("Article_Serial"), Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Seriennummer-Verwaltung - Überschrift' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lbl_Article_Serial_Headline() As Text
           Get
               Return _lbl_Article_Serial_Headline
           End Get
           Set(Value As Text)
               _lbl_Article_Serial_Headline = Value
           End Set
       End Property
       ''' <summary>
       ''' Headline label for the article series, kept as a separate Text from the management
       ''' headline above so that each can be worded on its own.
       ''' </summary>
       <Category("Article_Serial"), Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Serie - Überschrift' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lbl_Article_Serial_Register() As Text
           Get
               Return _lbl_Article_Serial_Register
           End Get
           Set(Value As Text)
               _lbl_Article_Serial_Register = Value
           End Set
       End Property
       ''' <summary>
       ''' Label for entering a serial number. The description says the input consists of a prefix
       ''' plus a value, so the caption should make both parts clear to the user.
       ''' </summary>
       <Category("Article_Serial"), Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Seriennummer-Verwaltung - Seriennummer-Eingabe (Prefix + Wert)' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lbl_Article_Serial_SerialNumberInput() As Text
           Get
               Return _lbl_Article_Serial_SerialNumberInput
           End Get
           Set(Value As Text)
               _lbl_Article_Serial_SerialNumberInput = Value
           End Set
       End Property
       ''' <summary>
       ''' Label for the serial number itself, shown apart from the input label above.
       ''' </summary>
       <Category("Article_Serial"), Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Seriennummer-Verwaltung - Seriennummer' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lbl_Article_Serial_SerialNumber() As Text
           Get
               Return _lbl_Article_Serial_SerialNumber
           End Get
           Set(Value As Text)
               _lbl_Article_Serial_SerialNumber = Value
           End Set
       End Property
       ''' <summary>
       ''' Label for the manual lock on a serial number. LockInfo below labels the note that goes
       ''' with that lock.
       ''' </summary>
       <Category("Article_Serial"), Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Seriennummer-Verwaltung - Seriennummer - Manuelle Sperre' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lbl_Article_Serial_SerialNumberLock() As Text
           Get
               Return _lbl_Article_Serial_SerialNumberLock
           End Get
           Set(Value As Text)
               _lbl_Article_Serial_SerialNumberLock = Value
           End Set
       End Property
       ''' <summary>
       ''' Label for the note on a manual serial-number lock. It pairs with the lock label above.
       ''' </summary>
       <Category("Article_Serial"), Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Seriennummer-Verwaltung - Seriennummer - Manuelle Sperrinfo' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lbl_Article_Serial_SerialNumberLockInfo() As Text
           Get
               Return _lbl_Article_Serial_SerialNumberLockInfo
           End Get
           Set(Value As Text)
               _lbl_Article_Serial_SerialNumberLockInfo = Value
           End Set
       End Property
       ''' <summary>
       ''' Label beside the customer matchcode shown for a serial number. ShowCustomer is its
       ''' button, and this is the only customer label; the document blocks below each have three
       ''' labels.
       ''' </summary>
       <Category("Article_Serial"), Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Seriennummer-Verwaltung - Lieferschein Überschrift' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lbl_Article_Serial_CustomerMatchcode() As Text
           Get
               Return _lbl_Article_Serial_CustomerMatchcode
           End Get
           Set(Value As Text)
               _lbl_Article_Serial_CustomerMatchcode = Value
           End Set
       End Property
       ''' <summary>
       ''' Headline of the order block. OrderDate and OrderNumber label its fields. The delivery,
       ''' bill and credit blocks repeat this Info, Date and Number layout.
       ''' </summary>
       <Category("Article_Serial"), Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Seriennummer-Verwaltung - Auftrag Überschrift' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lbl_Article_Serial_OrderInfo() As Text
           Get
               Return _lbl_Article_Serial_OrderInfo
           End Get
           Set(Value As Text)
               _lbl_Article_Serial_OrderInfo = Value
           End Set
       End Property
       <Category("Article_Serial"), Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Seriennummer-Verwaltung - Auftrag-Datum' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lbl_Article_Serial_OrderDate() As Text
           Get
               Return _lbl_Article_Serial_OrderDate
           End Get
           Set(Value As Text)
               _lbl_Article_Serial_OrderDate = Value
           End Set
       End Property
       <Category("Article_Serial"), Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Seriennummer-Verwaltung - Auftrag-Nummer' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lbl_Article_Serial_OrderNumber() As Text
           Get
               Return _lbl_Article_Serial_OrderNumber
           End Get
           Set(Value As Text)
               _lbl_Article_Serial_OrderNumber = Value
           End Set
       End Property
       ''' <summary>
       ''' Headline of the delivery-note block. It is followed by the date and number labels for
       ''' that block.
       ''' </summary>
       <Category("Article_Serial"), Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Seriennummer-Verwaltung - Lieferschein Überschrift' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lbl_Article_Serial_DeliveryInfo() As Text
           Get
               Return _lbl_Article_Serial_DeliveryInfo
           End Get
           Set(Value As Text)
               _lbl_Article_Serial_DeliveryInfo = Value
           End Set
       End Property
       <Category("Article_Serial"), Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Seriennummer-Verwaltung - Lieferschein-Datum' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lbl_Article_Serial_DeliveryDate() As Text
           Get
               Return _lbl_Article_Serial_DeliveryDate
           End Get
           Set(Value As Text)
               _lbl_Article_Serial_DeliveryDate = Value
           End Set
       End Property
       <Category("Article_Serial"), Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Seriennummer-Verwaltung - Lieferschein-Nummer' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lbl_Article_Serial_DeliveryNumber() As Text
           Get
               Return _lbl_Article_Serial_DeliveryNumber
           End Get
           Set(Value As Text)
               _lbl_Article_Serial_DeliveryNumber = Value
           End Set
       End Property
       ''' <summary>
       ''' Headline of the bill block. It uses the same Info, Date and Number pattern as the order
       ''' and delivery blocks.
       ''' </summary>
       <Category("Article_Serial"), Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Seriennummer-Verwaltung - Rechnung Überschrift' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lbl_Article_Serial_BillInfo() As Text
           Get
               Return _lbl_Article_Serial_BillInfo
           End Get
           Set(Value As Text)
               _lbl_Article_Serial_BillInfo = Value
           End Set
       End Property
       <Category("Article_Serial"), Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Seriennummer-Verwaltung - Rechnung-Datum' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lbl_Article_Serial_BillDate() As Text
           Get
               Return _lbl_Article_Serial_BillDate
           End Get
           Set(Value As Text)
               _lbl_Article_Serial_BillDate = Value
           End Set
       End Property
       <Category("Article_Serial"), Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Seriennummer-Verwaltung - Rechnung-Nummer' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lbl_Article_Serial_BillNumber() As Text
           Get
               Return _lbl_Article_Serial_BillNumber
           End Get
           Set(Value As Text)
               _lbl_Article_Serial_BillNumber = Value
           End Set
       End Property
       ''' <summary>
       ''' Headline of the credit-note block, the last of the four document blocks.
       ''' </summary>
       <Category("Article_Serial"), Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Seriennummer-Verwaltung - Gutschrift Überschrift' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lbl_Article_Serial_CreditInfo() As Text
           Get
               Return _lbl_Article_Serial_CreditInfo
           End Get
           Set(Value As Text)
               _lbl_Article_Serial_CreditInfo = Value
           End Set
       End Property
       <Category("Article_Serial"), Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Seriennummer-Verwaltung - Gutschrift-Datum' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lbl_Article_Serial_CreditDate() As Text
           Get
               Return _lbl_Article_Serial_CreditDate
           End Get
           Set(Value As Text)
               _lbl_Article_Serial_CreditDate = Value
           End Set
       End Property
       <Category("Article_Serial"), Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Seriennummer-Verwaltung - Gutschrift-Nummer' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lbl_Article_Serial_CreditNumber() As Text
           Get
               Return _lbl_Article_Serial_CreditNumber
           End Get
           Set(Value As Text)
               _lbl_Article_Serial_CreditNumber = Value
           End Set
       End Property
       ''' <summary>
       ''' The labels for continuous serial-number creation start here: a headline, the
       ''' serial-number input, the number of serial numbers to create and an info text.
       ''' </summary>
       <Category("Article_Serial"), Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Seriennummer-Verwaltung - Fortlaufende Erstellung - Überschrift' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lbl_Article_Serial_Automatic_Headline() As Text
           Get
               Return _lbl_Article_Serial_Automatic_Headline
           End Get
           Set(Value As Text)
               _lbl_Article_Serial_Automatic_Headline = Value
           End Set
       End Property
       ''' <summary>
       ''' Label for the serial number that continuous creation starts from. It is kept apart from
       ''' the single-entry input label above.
       ''' </summary>
       <Category("Article_Serial"), Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Seriennummer-Verwaltung - Fortlaufende Erstellung - Seriennummer-Eingabe' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lbl_Article_Serial_Automatic_SerialNumberInput() As Text
           Get
               Return _lbl_Article_Serial_Automatic_SerialNumberInput
           End Get
           Set(Value As Text)
               _lbl_Article_Serial_Automatic_SerialNumberInput = Value
           End Set
       End Property
       ''' <summary>
       ''' Label for how many serial numbers continuous creation should produce. The count itself is
       ''' not held or checked here.
       ''' </summary>
       <Category("Article_Serial"), Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Seriennummer-Verwaltung - Fortlaufende Erstellung - Anzahl der zu erstellenden Seriennummern' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lbl_Article_Serial_Automatic_Count() As Text
           Get
               Return _lbl_Article_Serial_Automatic_Count
           End Get
           Set(Value As Text)
               _lbl_Article_Serial_Automatic_Count = Value
           End Set
       End Property
       ''' <summary>
       ''' The only Text-typed property whose description names the #return# token, so this info
       ''' label is where a multi-line explanation goes. As with the message templates, the token
       ''' stays literal in the stored value.
       ''' </summary>
       <Category("Article_Serial"), Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Seriennummer-Verwaltung - Fortlaufende Erstellung - Info' ein." & vbCrLf & "Platzhalter #return# - für Umbruch"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lbl_Article_Serial_Automatic_Info() As Text
           Get
               Return _lbl_Article_Serial_Automatic_Info
           End Get
           Set(Value As Text)
               _lbl_Article_Serial_Automatic_Info = Value
           End Set
       End Property

   End Class
