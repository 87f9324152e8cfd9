Imports System.ComponentModel

Partial Public Class LanguageOptions
  Implements iLanguage_KanBan


#Region "Dashboard"
  ''' <summary>
  ''' Each caption is an auto-implemented String with no initializer, so it stays Nothing until
  ''' something assigns it. Code that shows these labels has to handle Nothing.
  ''' </summary>
  <Category("Dashboard")>
  <Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Ziel-Datum' ein.")>
  Public Overridable Property Dashboard_ArticleInProduction_TargetDone As String

  ''' <summary>
  ''' Caption for the current working time of an article in production. Like every property in this
  ''' region it carries Category("Dashboard"), so a PropertyGrid bound to this object lists it in
  ''' one group with the other start-page captions. It also shows the Description text under the
  ''' grid, and that text is fixed German whatever language the caption itself holds.
  ''' </summary>
  <Category("Dashboard")>
  <Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Zeit-aktuell' ein.")>
  Public Overridable Property Dashboard_ArticleInProduction_TimeAtWorking As String

  ''' <summary>
  ''' Caption for working time beyond the target. Do not confuse it with
  ''' Dashboard_ArticleInProduction_TimeAtWorking_Over, which differs only by an underscore and has
  ''' its own description, so check which one a screen reads before editing either.
  ''' </summary>
  <Category("Dashboard")>
  <Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Zeit-drüber' ein.")>
  Public Overridable Property Dashboard_ArticleInProduction_TimeAtWorkingOver As String

  ''' <summary>
  ''' Caption for the calculated time. Since the property is Overridable, a derived language class
  ''' can override it to return fixed text, and assignments to the base storage would then no longer
  ''' show.
  ''' </summary>
  <Category("Dashboard")>
  <Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Zeit-berechnet' ein.")>
  Public Overridable Property Dashboard_ArticleInProduction_TimeAtWorkingCalculated As String

  ''' <summary>
  ''' The description quotes a sample ending in a colon. The property adds no punctuation of its
  ''' own, so any colon a translation wants has to be part of the assigned string.
  ''' </summary>
  <Category("Dashboard")>
  <Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Arbeitszeit im geplanten Bereich:' ein.")>
  Public Overridable Property Dashboard_ArticleInProduction_TimeAtWorking_Okay As String

  <Category("Dashboard")>
  <Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Arbeitszeit über dem geplanten Bereich:' ein.")>
  Public Overridable Property Dashboard_ArticleInProduction_TimeAtWorking_Over As String

  ''' <summary>
  ''' Caption for open working time within the planned range. It is the third of the Okay, Over and
  ''' Open group, each a separate string with no shared prefix built in code.
  ''' </summary>
  <Category("Dashboard")>
  <Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Offene Arbeitszeit im geplanten Bereich:' ein.")>
  Public Overridable Property Dashboard_ArticleInProduction_TimeAtWorking_Open As String

  ''' <summary>
  ''' The EKinfo captions label a change to an article's main purchase price (EK). They cover the
  ''' current and future purchase price, the change in percent, the current selling price (VK) and
  ''' the EK-VK difference now and later.
  ''' </summary>
  <Category("Dashboard")>
  <Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Artikel - EKinfo-Haupt Änderung - EK aktuell' ein.")>
  Public Overridable Property Dashboard_Article_BaseInfo_Main_BasePrice_Current As String

  <Category("Dashboard")>
  <Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Artikel - EKinfo-Haupt Änderung - EK zukünftig' ein.")>
  Public Overridable Property Dashboard_Article_BaseInfo_Main_BasePrice_Future As String

  ''' <summary>
  ''' The percent sign in the description is only sample text. This property holds a label, not a
  ''' number, and does no arithmetic on prices.
  ''' </summary>
  <Category("Dashboard")>
  <Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Artikel - EKinfo-Haupt Änderung - EK Erhöhung %' ein.")>
  Public Overridable Property Dashboard_Article_BaseInfo_Main_BasePrice_ChangePercent As String

  <Category("Dashboard")>
  <Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Artikel - EKinfo-Haupt Änderung - VK aktuell' ein.")>
  Public Overridable Property Dashboard_Article_BaseInfo_Main_SellingPrice_Current As String

  ''' <summary>
  ''' The difference has both current and future captions, while the selling price above has only a
  ''' current one. Each is an independent string.
  ''' </summary>
  <Category("Dashboard")>
  <Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Artikel - EKinfo-Haupt Änderung - EK-VK Dif aktuell' ein.")>
  Public Overridable Property Dashboard_Article_BaseInfo_Main_BaseSellingPriceDif_Current As String

  <Category("Dashboard")>
  <Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Artikel - EKinfo-Haupt Änderung - EK-VK Dif zukünftig' ein.")>
  Public Overridable Property Dashboard_Article_BaseInfo_Main_BaseSellingPriceDif_Future As String

  ''' <summary>
  ''' Open orders use a Headline and NoEntry pair. The same pairing recurs for open invoices,
  ''' objects, projects, unchecked bank connections and contact rhythms, so a new section would
  ''' follow the same pattern.
  ''' </summary>
  <Category("Dashboard")>
  <Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Belege - Offene Bestellungen - Überschrift' ein.")>
  Public Overridable Property Dashboard_Document_OpenBooking_Headline As String

  ''' <summary>
  ''' Each NoEntry caption is the text for an empty section, per its description. Leaving it unset
  ''' yields Nothing rather than a message.
  ''' </summary>
  <Category("Dashboard")>
  <Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Belege - Offene Bestellungen - Keine offenen Bestellungen vorhanden' ein.")>
  Public Overridable Property Dashboard_Document_OpenBooking_NoEntry As String

  <Category("Dashboard")>
  <Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Belege - Offene Rechnungen - Überschrift' ein.")>
  Public Overridable Property Dashboard_Document_OpenBill_Headline As String

  <Category("Dashboard")>
  <Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Belege - Offene Rechnungen - Keine offenen Rechnungen vorhanden' ein.")>
  Public Overridable Property Dashboard_Document_OpenBill_NoEntry As String

  ''' <summary>
  ''' Caption for the case where no invoice types exist. This is a different case from
  ''' Dashboard_Document_OpenBill_NoEntry, which covers no open invoices.
  ''' </summary>
  <Category("Dashboard")>
  <Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Belege - Offene Rechnungen - Keine Rechnungsarten vorhanden' ein.")>
  Public Overridable Property Dashboard_Document_OpenBill_NoState As String

  ''' <summary>
  ''' Each of these State captions names one billing or dunning stage of an open invoice. Adding a
  ''' stage means adding a caption here.
  ''' </summary>
  <Category("Dashboard")>
  <Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Belege - Offene Rechnungen - Status Offen' ein.")>
  Public Overridable Property Dashboard_Document_OpenBill_State_Unpayed As String

  ''' <summary>
  ''' Caption for an invoice still open after its payment target has passed. It is distinct from the
  ''' plain Unpayed caption.
  ''' </summary>
  <Category("Dashboard")>
  <Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Belege - Offene Rechnungen - Status Offen über Zahlungsziel' ein.")>
  Public Overridable Property Dashboard_Document_OpenBill_State_UnpayedPostPaymentTarget As String

  <Category("Dashboard")>
  <Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Belege - Offene Rechnungen - Status Kontoauszug' ein.")>
  Public Overridable Property Dashboard_Document_OpenBill_State_AccountStatement As String

  ''' <summary>
  ''' The dunning levels are three fixed properties (first, second and third reminder). A fourth
  ''' level would have no caption unless a property is added here.
  ''' </summary>
  <Category("Dashboard")>
  <Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Belege - Offene Rechnungen - Status Erste Mahnung' ein.")>
  Public Overridable Property Dashboard_Document_OpenBill_State_Dunning1 As String

  <Category("Dashboard")>
  <Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Belege - Offene Rechnungen - Status Zweite Mahnung' ein.")>
  Public Overridable Property Dashboard_Document_OpenBill_State_Dunning2 As String

  <Category("Dashboard")>
  <Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Belege - Offene Rechnungen - Status Dritte Mahnung' ein.")>
  Public Overridable Property Dashboard_Document_OpenBill_State_Dunning3 As String

  <Category("Dashboard")>
  <Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Belege - Offene Rechnungen - Status Dritte Mahnung' ein.")>
  Public Overridable Property Dashboard_Document_OpenBill_State_Unknown As String

  ''' <summary>
  ''' The PayedState captions say how much of an invoice is paid (nothing or part). They are
  ''' separate from the State captions above, which name the billing or dunning stage.
  ''' </summary>
  <Category("Dashboard")>
  <Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Belege - Offene Rechnungen - Komplett offen' ein.")>
  Public Overridable Property Dashboard_Document_OpenBill_PayedState_CompleteUnpayed As String

  ''' <summary>
  ''' Caption for an invoice that is partly paid. It pairs with CompleteUnpayed, and no caption for
  ''' a fully paid invoice is declared in this group.
  ''' </summary>
  <Category("Dashboard")>
  <Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Belege - Offene Rechnungen - Teilweise bezahlt' ein.")>
  Public Overridable Property Dashboard_Document_OpenBill_PayedState_PartialPayed As String

  ''' <summary>
  ''' Caption for a document's delivery date. It is a separate string from
  ''' Dashboard_Document_DocumentDeliveryDate, and neither serves as a fallback for the other.
  ''' </summary>
  <Category("Dashboard")>
  <Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Belege - vor. Lieferdatum' ein.")>
  Public Overridable Property Dashboard_Document_DeliveryDate As String

  ''' <summary>
  ''' Caption for the document date shown with each listed document.
  ''' </summary>
  <Category("Dashboard")>
  <Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Belege - Belegdatum' ein.")>
  Public Overridable Property Dashboard_Document_DocumentDate As String

  <Category("Dashboard")>
  <Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Belege - Belegdatum' ein.")>
  Public Overridable Property Dashboard_Document_DocumentDeliveryDate As String

  ''' <summary>
  ''' Total sum and net sum have separate captions. Nothing here derives one from the other, so each
  ''' language must set both.
  ''' </summary>
  <Category("Dashboard")>
  <Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Belege - Totalsumme' ein.")>
  Public Overridable Property Dashboard_Document_Sum As String

  <Category("Dashboard")>
  <Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Belege - NettoSumme' ein.")>
  Public Overridable Property Dashboard_Document_SumNetto As String

  <Category("Dashboard")>
  <Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Belege - Belegdatum' ein.")>
  Public Overridable Property Dashboard_Document_DocumentDeliveryInfo As String

  ''' <summary>
  ''' City and zip code are two captions. How they are ordered or joined on screen is not decided by
  ''' this class.
  ''' </summary>
  <Category("Dashboard")>
  <Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Belege - Ort' ein.")>
  Public Overridable Property Dashboard_Document_City As String

  <Category("Dashboard")>
  <Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Belege - PLZ' ein.")>
  Public Overridable Property Dashboard_Document_Zip As String

  ''' <summary>
  ''' Caption for further document information.
  ''' </summary>
  <Category("Dashboard")>
  <Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Belege - Weitere Beleginfo' ein.")>
  Public Overridable Property Dashboard_Document_AdditionalInfo As String

  ''' <summary>
  ''' Headline for the current objects section. Its empty-state text is Dashboard_Object_NoEntry.
  ''' </summary>
  <Category("Dashboard")>
  <Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Objekte - Aktuell - Überschrift' ein.")>
  Public Overridable Property Dashboard_Object_Headline As String

  <Category("Dashboard")>
  <Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Objekte - Keine vorhanden' ein.")>
  Public Overridable Property Dashboard_Object_NoEntry As String

  ''' <summary>
  ''' Headline for the current projects section. It is paired with Dashboard_Project_NoEntry for
  ''' when no projects exist.
  ''' </summary>
  <Category("Dashboard")>
  <Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Projekte - Aktuell - Überschrift' ein.")>
  Public Overridable Property Dashboard_Project_Headline As String

  <Category("Dashboard")>
  <Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Projekte - Keine Projekte vorhanden' ein.")>
  Public Overridable Property Dashboard_Project_NoEntry As String

  ''' <summary>
  ''' The None, One and More captions cover zero, one and several customers. None of the three is
  ''' derived from another, so a translation has to fill in all of them.
  ''' </summary>
  <Category("Dashboard")>
  <Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Projekte - Keine Kunden zum Projekt' ein.")>
  Public Overridable Property Dashboard_Project_MainCount_None As String

  ''' <summary>
  ''' According to the descriptions, a project with 0 customers takes the None caption, 1 takes One
  ''' and several take More. The choice among them is made by whatever code reads these properties,
  ''' not here.
  ''' </summary>
  <Category("Dashboard")>
  <Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Projekte - Ein Kunden zum Projekt' ein.")>
  Public Overridable Property Dashboard_Project_MainCount_One As String

  <Category("Dashboard")>
  <Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Projekte - Mehrere Kunden zum Projekt' ein.")>
  Public Overridable Property Dashboard_Project_MainCount_More As String

  ''' <summary>
  ''' These follow the same three-way split as the customer captions, here for events on a
  ''' project.
  ''' </summary>
  <Category("Dashboard")>
  <Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Projekte - Keine Ereignisse zum Projekt' ein.")>
  Public Overridable Property Dashboard_Project_EventCount_None As String

  ''' <summary>
  ''' Event caption for exactly one event. As with the customer captions, an unset value leaves that
  ''' count case without text.
  ''' </summary>
  <Category("Dashboard")>
  <Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Projekte - Ein Ereignis zum Projekt' ein.")>
  Public Overridable Property Dashboard_Project_EventCount_One As String

  <Category("Dashboard")>
  <Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Projekte - Mehrere Ereignisse zum Projekt' ein.")>
  Public Overridable Property Dashboard_Project_EventCount_More As String

  ''' <summary>
  ''' This is the same three-way split again, for documents on a project.
  ''' </summary>
  <Category("Dashboard")>
  <Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Projekte - Keine Belege zum Projekt' ein.")>
  Public Overridable Property Dashboard_Project_DocumentCount_None As String

  ''' <summary>
  ''' Document caption for exactly one document on the project.
  ''' </summary>
  <Category("Dashboard")>
  <Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Projekte - Ein Beleg zum Projekt' ein.")>
  Public Overridable Property Dashboard_Project_DocumentCount_One As String

  <Category("Dashboard")>
  <Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Projekte - Mehrere Belege zum Projekt' ein.")>
  Public Overridable Property Dashboard_Project_DocumentCount_More As String

  ''' <summary>
  ''' Headline for the unchecked bank connections section.
  ''' </summary>
  <Category("Dashboard")>
  <Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Ungeprüfte Bankverbindungen - Überschrift' ein.")>
  Public Overridable Property Dashboard_BankConnectionNotChecked_Headline As String

  ''' <summary>
  ''' Empty-state caption shown when no unchecked bank connections exist.
  ''' </summary>
  <Category("Dashboard")>
  <Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Ungeprüfte Bankverbindungen - Keine ungeprüfte Bankverbindungen vorhanden' ein.")>
  Public Overridable Property Dashboard_BankConnectionNotChecked_NoEntry As String

  ''' <summary>
  ''' Headline for the contact rhythm section, paired with
  ''' Dashboard_ContactRhythmWithCustomer_NoEntry.
  ''' </summary>
  <Category("Dashboard")>
  <Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Kontakt Rhythmen - Überschrift' ein.")>
  Public Overridable Property Dashboard_ContactRhythmWithCustomer_Headline As String

  <Category("Dashboard")>
  <Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Kunden mit Verträge - Keine Kunden neuen Verträge vorhanden' ein.")>
  Public Overridable Property Dashboard_ContactRhythmWithCustomer_NoEntry As String

  ''' <summary>
  ''' Date, LastDate and NextDate are three independent captions for an appointment, the last
  ''' appointment and the upcoming one, each set on its own.
  ''' </summary>
  <Category("Dashboard")>
  <Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Kunden mit Verträge - Termin' ein.")>
  Public Overridable Property Dashboard_ContactRhythmWithCustomer_Date As String

  <Category("Dashboard")>
  <Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Kunden mit Verträge - Letzter Termin' ein.")>
  Public Overridable Property Dashboard_ContactRhythmWithCustomer_LastDate As String

  ''' <summary>
  ''' Caption for the upcoming appointment. Any subclass overriding these properties must override
  ''' each one separately, because none of them forwards to another.
  ''' </summary>
  <Category("Dashboard")>
  <Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Kunden mit Verträge - Zukünftiger Termin' ein.")>
  Public Overridable Property Dashboard_ContactRhythmWithCustomer_NextDate As String

#End Region


End Class
