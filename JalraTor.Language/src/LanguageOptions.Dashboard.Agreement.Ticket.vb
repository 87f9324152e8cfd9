' Declares the dashboard's display texts as public, overridable auto-properties on the partial
' LanguageOptions class, so that one language object carries every headline, empty-list message
' and label the start page needs. Every property but one is a String, and each starts out as
' Nothing until something assigns it. Most panels come as a pair: a Headline property that names
' the panel and a NoEntry property holding the text for an empty list. The Category and
' Description attributes carry no logic; they only group the properties under "Dashboard" and
' supply help text for editors, such as a PropertyGrid, that read component metadata. Option
' Explicit On and Option Infer Off require every variable to be declared with an explicit type.
Option Explicit On
Option Infer Off

Partial Public Class LanguageOptions
  Implements iLanguage_KanBan


#Region "Page: Dashboard"

#Region "Properties"

#Region "Kunden mit Verträge - Neu - Überschrift"
  ''' <summary>
  ''' A PropertyGrid reads Category and Description through TypeDescriptor. The property is then
  ''' listed in the Dashboard group, with the German sentence as its help text. Editing either
  ''' attribute changes only that editing view and never the stored string.
  ''' </summary>
  <System.ComponentModel.Category("Dashboard")>
  <System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Kunden mit Verträge - Neu - Überschrift' ein.")>
  Public Overridable Property Dashboard_CustomerWithAgreementWithOutStart_Headline As String
#End Region

#Region "Kunden mit Verträge - Neu - Keine Kunde neuen Verträge vorhanden ... "
  ''' <summary>
  ''' Second half of the pair above: the Headline names the panel, and this NoEntry text stands in
  ''' when the panel has no rows. The shared name stem and the suffix are the only link between the
  ''' two inside this class, so keep them aligned when renaming.
  ''' </summary>
  <System.ComponentModel.Category("Dashboard")>
  <System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Kunden mit Verträge - Keine Kunden neuen Verträge vorhanden' ein.")>
  Public Overridable Property Dashboard_CustomerWithAgreementWithOutStart_NoEntry As String
#End Region

#Region "Kunde mit Verträge - Aktuell - Überschrift"
  ''' <summary>
  ''' Differs from the WithOutStart headline above only in its name stem. Each panel keeps its own
  ''' property, so changing one of the two strings does not touch the other.
  ''' </summary>
  <System.ComponentModel.Category("Dashboard")>
  <System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Kunden mit Verträge - Neu - Überschrift' ein.")>
  Public Overridable Property Dashboard_CustomerWithAgreement_Headline As String
#End Region

#Region "Kunden mit Verträge - Neu - Keine Kunde neuen Verträge vorhanden ... "
  ''' <summary>
  ''' Empty-list text for the current customers-with-agreements panel, matched to the headline above
  ''' by the CustomerWithAgreement stem.
  ''' </summary>
  <System.ComponentModel.Category("Dashboard")>
  <System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Kunden mit Verträge - Keine Kunden neuen Verträge vorhanden' ein.")>
  Public Overridable Property Dashboard_CustomerWithAgreement_NoEntry As String
#End Region


#Region "Verträge - Neu - Überschrift"
  ''' <summary>
  ''' Overridable lets a derived language class replace the getter and setter. Reads through a
  ''' LanguageOptions reference then reach the derived version, not the hidden backing field of this
  ''' auto-property.
  ''' </summary>
  <System.ComponentModel.Category("Dashboard")>
  <System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Verträge - Neu - Überschrift' ein.")>
  Public Overridable Property Dashboard_Agreement_Headline As String
#End Region

#Region "Verträge - Neu - Keine Kunde neuen Verträge vorhanden ... "
  ''' <summary>
  ''' Empty-list text matched to the Agreement headline; a panel with zero rows would show this
  ''' string in place of a list.
  ''' </summary>
  <System.ComponentModel.Category("Dashboard")>
  <System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Verträge - Keine neuen Verträge vorhanden' ein.")>
  Public Overridable Property Dashboard_Agreement_NoEntry As String
#End Region


#Region "Verträge - Neu - Überschrift"
  ''' <summary>
  ''' Agreement headline variant for the WithOutStart panel, kept apart from the plain Agreement
  ''' headline so the two panels can be worded differently.
  ''' </summary>
  <System.ComponentModel.Category("Dashboard")>
  <System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Verträge - Neu - Überschrift' ein.")>
  Public Overridable Property Dashboard_AgreementWithOutStart_Headline As String
#End Region

#Region "Verträge - Neu - Keine Kunde neuen Verträge vorhanden ... "
  ''' <summary>
  ''' Empty-list text for the WithOutStart agreement panel; it pairs with the headline directly
  ''' above through the shared stem.
  ''' </summary>
  <System.ComponentModel.Category("Dashboard")>
  <System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Verträge - Keine neuen Verträge vorhanden' ein.")>
  Public Overridable Property Dashboard_AgreementWithOutStart_NoEntry As String
#End Region

#Region "Verträge - Temp Vorgang - Überschrift"
  ''' <summary>
  ''' Headline for the AgreementTempTable panel. Its TempTable stem separates it from the other
  ''' agreement panels, even though its Description text reads like theirs.
  ''' </summary>
  <System.ComponentModel.Category("Dashboard")>
  <System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Verträge - Neu - Überschrift' ein.")>
  Public Overridable Property Dashboard_AgreementTempTable_Headline As String
#End Region

#Region "Verträge - Temp Vorgang - Keine Kunde neuen Verträge vorhanden ... "
  ''' <summary>
  ''' Empty-list text for the AgreementTempTable panel, following the same Headline and NoEntry
  ''' pattern.
  ''' </summary>
  <System.ComponentModel.Category("Dashboard")>
  <System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Verträge - Keine neuen Verträge vorhanden' ein.")>
  Public Overridable Property Dashboard_AgreementTempTable_NoEntry As String
#End Region


#Region "Tickets - Aktuell - Überschrift"
  ''' <summary>
  ''' Headline for the ticket panel; like the other headlines it is a plain String, so any
  ''' formatting has to happen where it is displayed.
  ''' </summary>
  <System.ComponentModel.Category("Dashboard")>
  <System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Tickets - Aktuell - Überschrift' ein.")>
  Public Overridable Property Dashboard_Ticket_Headline As String
#End Region

#Region "Tickets - Aktuell - Keine Tickets vorhanden ... "
  ''' <summary>
  ''' Empty-list text for the ticket panel, paired with the ticket headline by the Dashboard_Ticket
  ''' stem.
  ''' </summary>
  <System.ComponentModel.Category("Dashboard")>
  <System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Tickets - Keine vorhanden' ein.")>
  Public Overridable Property Dashboard_Ticket_NoEntry As String
#End Region


#Region "Eintrag - Neu"
  ''' <summary>
  ''' Unlike the pairs above, this property and the next three belong to no single panel. Their
  ''' names mark an entry as new, an empty container, and the edit mode with its info text.
  ''' </summary>
  <System.ComponentModel.Category("Dashboard")>
  <System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Eintrag - Neu' ein.")>
  Public Overridable Property Dashboard_EntryIsNew As String
#End Region

#Region "Eintrag - Keine Einträge vorhanden ... "
  ''' <summary>
  ''' Text for the case where the dashboard has no entries at all. The name uses Container, not
  ''' NoEntry, so a search for the NoEntry suffix will not find it.
  ''' </summary>
  <System.ComponentModel.Category("Dashboard")>
  <System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Eintrag - Keine Einträge vorhanden' ein.")>
  Public Overridable Property Dashboard_NoContainer As String
#End Region

#Region "Eintrag - Bearbeitungsmodus - Text"
  ''' <summary>
  ''' Text shown for the edit mode of a dashboard entry; it pairs with the info text below.
  ''' </summary>
  <System.ComponentModel.Category("Dashboard")>
  <System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Eintrag - Bearbeitungsmodus' ein.")>
  Public Overridable Property Dashboard_EditContainer As String
#End Region

#Region "Eintrag - Bearbeitungsmodus - Info-Text"
  ''' <summary>
  ''' Longer explanatory text for the same edit mode, kept separate from the short edit-mode text so
  ''' the two can be set independently.
  ''' </summary>
  <System.ComponentModel.Category("Dashboard")>
  <System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Eintrag - Bearbeitungsmodus - Info-Text' ein.")>
  Public Overridable Property Dashboard_EditInfoText As String
#End Region


#Region "CS-News"

#Region "CS-News - Aktuell - Überschrift"
  ''' <summary>
  ''' Headline for the CSNews panel, which sits in its own nested region together with its empty
  ''' text, show text and label.
  ''' </summary>
  <System.ComponentModel.Category("Dashboard")>
  <System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - CS-News - Aktuell - Überschrift' ein.")>
  Public Overridable Property Dashboard_CSNews_Headline As String
#End Region

#Region "CS-News - Aktuell - Keine Tickets vorhanden ... "
  ''' <summary>
  ''' Empty-list text for the CSNews panel, following the Headline and NoEntry pattern.
  ''' </summary>
  <System.ComponentModel.Category("Dashboard")>
  <System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - CS-News - Keine vorhanden' ein.")>
  Public Overridable Property Dashboard_CSNews_NoEntry As String
#End Region

#Region "CS-News - Neuigkeit anzeigen"
  ''' <summary>
  ''' Text for showing a single news item; it is a String, unlike the label property below.
  ''' </summary>
  <System.ComponentModel.Category("Dashboard")>
  <System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - CS-News - Neuigkeit anzeigen' ein.")>
  Public Overridable Property Dashboard_CSNews_Show As String
#End Region

#Region "CS-News - Neuigkeit anzeigen - Label"
  ''' <summary>
  ''' The only property here typed Text instead of String. DesignerSerializationVisibility.Content
  ''' tells a designer serializer to write out the members of the Text object rather than the
  ''' reference, so the object's own contents are what get persisted.
  ''' </summary>
  <System.ComponentModel.Category("Dashboard")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Dashboard - CS-News - Neuigkeit anzeigen' ein.")>
  Public Overridable Property lbl_Dashboard_CSNews_Viewer As Text
#End Region

#End Region

#Region "Verträge nicht gestartet – JIRA ist fertig: "
  ''' <summary>
  ''' Unlike its Headline and NoEntry neighbours, this property has no suffix. The three together
  ''' form one group of label, headline and empty-list text for agreements that have not been
  ''' started.
  ''' </summary>
  <System.ComponentModel.Category("Dashboard")>
  <System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Verträge nicht gestartet – JIRA ist fertig: ' ein.")>
  Public Overridable Property Dashboard_AgreementJiraNotStarted As String
#End Region

#Region "Verträge nicht gestartet – JIRA ist fertig: - Überschrift"
  ''' <summary>
  ''' Headline of the not-started agreements panel named by the property above.
  ''' </summary>
  <System.ComponentModel.Category("Dashboard")>
  <System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Verträge nicht gestartet – JIRA ist fertig - Überschrift' ein.")>
  Public Overridable Property Dashboard_AgreementJiraNotStarted_Headline As String
#End Region

#Region "Verträge nicht gestartet – JIRA ist fertig: - Keine vorhanden"
  ''' <summary>
  ''' Empty-list text of the same panel. It pairs with the headline above through the shared name
  ''' stem, not through its Description wording.
  ''' </summary>
  <System.ComponentModel.Category("Dashboard")>
  <System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Verträge - ohne Startdatum - Keine vorhanden' ein.")>
  Public Overridable Property Dashboard_AgreementJiraNotStarted_NoEntry As String
#End Region


#Region "Verträge mit Provisionsstop: "
  ''' <summary>
  ''' Label text for agreements with a commission stop, again the suffix-free member of a
  ''' three-property group.
  ''' </summary>
  <System.ComponentModel.Category("Dashboard")>
  <System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Verträge mit Provisionsstop: ' ein.")>
  Public Overridable Property Dashboard_AgreementWithProvStop As String
#End Region

#Region "Verträge mit Provisionsstop: - Überschrift"
  ''' <summary>
  ''' Headline of the commission-stop panel.
  ''' </summary>
  <System.ComponentModel.Category("Dashboard")>
  <System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Verträge mit Provisionsstop - Überschrift' ein.")>
  Public Overridable Property Dashboard_AgreementWithProvStop_Headline As String
#End Region

#Region "Verträge mit Provisionsstop: - Keine vorhanden"
  ''' <summary>
  ''' Empty-list text of the commission-stop panel.
  ''' </summary>
  <System.ComponentModel.Category("Dashboard")>
  <System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Verträge mit Provisionsstop - Keine vorhanden' ein.")>
  Public Overridable Property Dashboard_AgreementWithProvStop_NoEntry As String
#End Region

#Region "Verträge mit Provisionsstorno: "
  ''' <summary>
  ''' Label text for agreements with a commission cancellation, built like the commission-stop group
  ''' with ProvCancel in place of ProvStop.
  ''' </summary>
  <System.ComponentModel.Category("Dashboard")>
  <System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Verträge mit Provisionsstorno: ' ein.")>
  Public Overridable Property Dashboard_AgreementWithProvCancel As String
#End Region

#Region "Verträge mit Provisionsstorno: - Überschrift"
  ''' <summary>
  ''' Headline of the commission-cancellation panel.
  ''' </summary>
  <System.ComponentModel.Category("Dashboard")>
  <System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Verträge mit Provisionsstorno - Überschrift' ein.")>
  Public Overridable Property Dashboard_AgreementWithProvCancel_Headline As String
#End Region

#Region "Verträge mit Provisionsstorno: - Keine vorhanden"
  ''' <summary>
  ''' Empty-list text of the commission-cancellation panel.
  ''' </summary>
  <System.ComponentModel.Category("Dashboard")>
  <System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Verträge mit Provisionsstorno - Keine vorhanden' ein.")>
  Public Overridable Property Dashboard_AgreementWithProvCancel_NoEntry As String
#End Region


#Region "Gutschriften freigegebenen: "
  ''' <summary>
  ''' Label text for released credits; together with the NotFreeSet group below it forms two
  ''' mirrored groups of three.
  ''' </summary>
  <System.ComponentModel.Category("Dashboard")>
  <System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Gutschriften - freigegebenen: ' ein.")>
  Public Overridable Property Dashboard_CreditsFreeSet As String
#End Region

#Region "Gutschriften freigegebenen: - Überschrift"
  ''' <summary>
  ''' Headline of the released-credits panel.
  ''' </summary>
  <System.ComponentModel.Category("Dashboard")>
  <System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Gutschriften freigegebenen - Überschrift' ein.")>
  Public Overridable Property Dashboard_CreditsFreeSet_Headline As String
#End Region

#Region "Gutschriften freigegebenen: - Keine vorhanden"
  ''' <summary>
  ''' Empty-list text of the released-credits panel.
  ''' </summary>
  <System.ComponentModel.Category("Dashboard")>
  <System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Gutschriften freigegebenen - Keine vorhanden' ein.")>
  Public Overridable Property Dashboard_CreditsFreeSet_NoEntry As String
#End Region

#Region "Gutschriften nicht freigegebenen: "
  ''' <summary>
  ''' Label text for credits not yet released. It differs from the released group only by NotFreeSet
  ''' in its name, so mixing up the two stems swaps their texts.
  ''' </summary>
  <System.ComponentModel.Category("Dashboard")>
  <System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Gutschriften nicht freigegebenen: ' ein.")>
  Public Overridable Property Dashboard_CreditsNotFreeSet As String
#End Region

#Region "Gutschriften nicht freigegebenen: - Überschrift"
  ''' <summary>
  ''' Headline of the not-released credits panel.
  ''' </summary>
  <System.ComponentModel.Category("Dashboard")>
  <System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Gutschriften nicht freigegebenen - Überschrift' ein.")>
  Public Overridable Property Dashboard_CreditsNotFreeSet_Headline As String
#End Region

#Region "Gutschriften nicht freigegebenen: - Keine vorhanden"
  ''' <summary>
  ''' Empty-list text of the not-released credits panel.
  ''' </summary>
  <System.ComponentModel.Category("Dashboard")>
  <System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Gutschriften nicht freigegebenen - Keine vorhanden' ein.")>
  Public Overridable Property Dashboard_CreditsNotFreeSet_NoEntry As String
#End Region

#Region "Kunde mit Klärungsbedarf - Klärungsfälle: "
  ''' <summary>
  ''' Label text for clarification cases of customers that need clarification; the property below is
  ''' a per-user variant of it.
  ''' </summary>
  <System.ComponentModel.Category("Dashboard")>
  <System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Kunde mit Klärungsbedarf - Klärungsfälle: ' ein.")>
  Public Overridable Property Dashboard_CustomerWithClarificationNeeded_ClarificationNeeded As String
  ''' <summary>
  ''' Has no Category or Description attribute, so a PropertyGrid lists it under its default
  ''' category with no help text instead of in the Dashboard group.
  ''' </summary>
  Public Overridable Property Dashboard_CustomerWithClarificationNeeded_ClarificationNeededUser As String
#End Region

#Region "Kunde mit Klärungsbedarf - Klärungsfälle - Überschrift"
  ''' <summary>
  ''' Headline of the customers-needing-clarification panel.
  ''' </summary>
  <System.ComponentModel.Category("Dashboard")>
  <System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Kunde - Aktuell - Überschrift' ein.")>
  Public Overridable Property Dashboard_CustomerWithClarificationNeeded_Headline As String
#End Region

#Region "Kunde mit Klärungsbedarf - Klärungsfälle - Keine vorhanden"
  ''' <summary>
  ''' Empty-list text of the same clarification panel.
  ''' </summary>
  <System.ComponentModel.Category("Dashboard")>
  <System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Kunde - Keine vorhanden' ein.")>
  Public Overridable Property Dashboard_CustomerWithClarificationNeeded_NoEntry As String
#End Region

#Region "Tagesaufträge - Tagesaufträge – Übergabe an Versand"

#Region "Tagesaufträge - Tagesaufträge – Übergabe an Versand - nein "
  ''' <summary>
  ''' Headline of the daily-order panel for orders not yet handed to shipping. Its name uses Open,
  ''' while its Headline-NoEntry partner pair below uses SendToShipping.
  ''' </summary>
  <System.ComponentModel.Category("Dashboard")>
  <System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Tagesaufträge - Tagesaufträge – Übergabe an Versand - nein ' ein.")>
  Public Overridable Property Dashboard_DocumentOrderItem_Daily_Open_Headline As String
#End Region

#Region "Tagesaufträge - Tagesaufträge – Übergabe an Versand - nein - Keine offener Auftrag: "
  ''' <summary>
  ''' Empty-list text of the open daily-order panel.
  ''' </summary>
  <System.ComponentModel.Category("Dashboard")>
  <System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Tagesaufträge - Keine offener Auftrag: ' ein.")>
  Public Overridable Property Dashboard_DocumentOrderItem_Daily_Open_NoEntry As String
#End Region

#Region "Tagesaufträge - Tagesaufträge – Übergabe an Versand "
  ''' <summary>
  ''' Headline of the daily-order panel for orders handed to shipping, the other half of the Open
  ''' and SendToShipping split.
  ''' </summary>
  <System.ComponentModel.Category("Dashboard")>
  <System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Tagesaufträge - Tagesaufträge – Übergabe an Versand - ja' ein.")>
  Public Overridable Property Dashboard_DocumentOrderItem_Daily_SendToShipping_Headline As String
#End Region

#Region "Tagesaufträge - Tagesaufträge – Übergabe an Versand - Keine Übergabe an Versand "
  ''' <summary>
  ''' Empty-list text of the daily-order shipping panel, matched to the headline above by the
  ''' SendToShipping stem.
  ''' </summary>
  <System.ComponentModel.Category("Dashboard")>
  <System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Tagesaufträge - Tagesaufträge nicht an den Versand übergeben: ' ein.")>
  Public Overridable Property Dashboard_DocumentOrderItem_Daily_SendToShipping_NoEntry As String
#End Region

#End Region

#Region "Tagesaufträge - Tagesaufträge – Lieferung überfällig "
  ''' <summary>
  ''' Headline of the panel for daily orders past their delivery date.
  ''' </summary>
  <System.ComponentModel.Category("Dashboard")>
  <System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Tagesaufträge - Tagesaufträge – Lieferung überfällig' ein.")>
  Public Overridable Property Dashboard_DocumentOrderItem_Daily_OverDate_Headline As String
#End Region

#Region "Tagesaufträge - Tagesaufträge – Lieferung überfällig- Keine Tagesaufträge über dem Lieferdatum "
  ''' <summary>
  ''' Empty-list text of the overdue daily-order panel.
  ''' </summary>
  <System.ComponentModel.Category("Dashboard")>
  <System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Tagesaufträge - Kein Tagesaufträge über dem Lieferdatum: ' ein.")>
  Public Overridable Property Dashboard_DocumentOrderItem_Daily_OverDate_NoEntry As String
#End Region


#Region "Kommissionsaufträge - Kommissionsaufträge  – Lieferterminanfrage "

#Region "Kommissionsaufträge - Kommissionsaufträge  – Lieferterminanfrage – nein "
  ''' <summary>
  ''' Headline of the commission-order panel for orders without a delivery-date request; it pairs
  ''' with WithShippingDates below as the no and yes cases.
  ''' </summary>
  <System.ComponentModel.Category("Dashboard")>
  <System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Kommissionsaufträge - Kommissionsaufträge  – Lieferterminanfrage – nein' ein.")>
  Public Overridable Property Dashboard_DocumentOrderItem_Commission_NotRequested_Headline As String
#End Region

#Region "Kommissionsaufträge - Kommissionsaufträge  – Lieferterminanfrage – nein – Keine Kommissionsaufträge ohne Liefertermin-Anfrage "
  ''' <summary>
  ''' Empty-list text of the commission-order panel without a delivery-date request.
  ''' </summary>
  <System.ComponentModel.Category("Dashboard")>
  <System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Kommissionsaufträge - Keine Kommissionsaufträge ohne Liefertermin-Anfrage ' ein.")>
  Public Overridable Property Dashboard_DocumentOrderItem_Commission_NotRequested_NoEntry As String
#End Region

#Region "Kommissionsaufträge - Kommissionsaufträge  – Lieferterminanfrage – ja "
  ''' <summary>
  ''' Headline of the commission-order panel for orders with a delivery-date request.
  ''' </summary>
  <System.ComponentModel.Category("Dashboard")>
  <System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Kommissionsaufträge - Kommissionsaufträge  – Lieferterminanfrage – ja' ein.")>
  Public Overridable Property Dashboard_DocumentOrderItem_Commission_WithShippingDates_Headline As String
#End Region

#Region "Kommissionsaufträge - Kommissionsaufträge  – Lieferterminanfrage – ja - Keine Kommissionsaufträge mit Liefertermin-Anfrage  "
  ''' <summary>
  ''' Empty-list text of the commission-order panel with a delivery-date request. It pairs with the
  ''' headline above by name, whatever its Description wording says.
  ''' </summary>
  <System.ComponentModel.Category("Dashboard")>
  <System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Kommissionsaufträge - Keine Kommissionsaufträge ohne Liefertermin-Anfrage ' ein.")>
  Public Overridable Property Dashboard_DocumentOrderItem_Commission_WithShippingDates_NoEntry As String
#End Region

#End Region

#Region "Kommissionsaufträge - Kommissionsaufträge  – Übergabe an Versand "

#Region "Kommissionsaufträge - Kommissionsaufträge  – Übergabe an Versand - ja "
  ''' <summary>
  ''' Headline of the commission-order panel for orders handed to shipping.
  ''' </summary>
  <System.ComponentModel.Category("Dashboard")>
  <System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Kommissionsaufträge - Kommissionsaufträge  – Übergabe an Versand - ja' ein.")>
  Public Overridable Property Dashboard_DocumentOrderItem_Commission_SendToShipping_Headline As String
#End Region

#Region "Kommissionsaufträge - Kommissionsaufträge  – Übergabe an Versand - ja - Kein Auftrag in Bearbeitung "
  ''' <summary>
  ''' Empty-list text of the commission shipping panel.
  ''' </summary>
  <System.ComponentModel.Category("Dashboard")>
  <System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Kommissionsaufträge - Kein Auftrag in Bearbeitung' ein.")>
  Public Overridable Property Dashboard_DocumentOrderItem_Commission_SendToShipping_NoEntry As String
#End Region

#End Region

#Region "Kommissionsaufträge - Kommissionsaufträge  – Lieferung überfällig "
  ''' <summary>
  ''' Headline of the overdue commission-order panel. Its name extends the SendToShipping stem with
  ''' OverDate, so a rename of that stem has to cover these two properties too.
  ''' </summary>
  <System.ComponentModel.Category("Dashboard")>
  <System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Kommissionsaufträge - Kommissionsaufträge  – Lieferung überfällig' ein.")>
  Public Overridable Property Dashboard_DocumentOrderItem_Commission_SendToShipping_OverDate_Headline As String
#End Region

#Region "Kommissionsaufträge - Kommissionsaufträge  – Lieferung überfällig - Kein Kommissionsaufträge über dem Lieferdatum "
  ''' <summary>
  ''' Empty-list text of the overdue commission-order panel.
  ''' </summary>
  <System.ComponentModel.Category("Dashboard")>
  <System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Kommissionsaufträge - Kein Kommissionsaufträge über dem Lieferdatum' ein.")>
  Public Overridable Property Dashboard_DocumentOrderItem_Commission_SendToShipping_OverDate_NoEntry As String
#End Region

#Region "Anstehende Lieferscheine "
  ''' <summary>
  ''' Headline for upcoming delivery notes, the only panel here with a Headline but no NoEntry
  ''' partner. An empty-list text for it would have to be added as a new property following the same
  ''' pattern.
  ''' </summary>
  <System.ComponentModel.Category("Dashboard")>
  <System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Anstehende Lieferscheine' ein.")>
  Public Overridable Property Dashboard_DocumentDeliveryInfo_ToTargetTime_Headline As String
#End Region

#End Region


#End Region

End Class
