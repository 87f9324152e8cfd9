' Declares, in one part of the partial class LanguageOptions, the caption settings for labels on
' the document (Beleg) screens. These cover general document fields, the address block, the input
' panels for automatically generated orders, delivery notes and invoices, and two billing-control
' fields. Every member is an auto-implemented Overridable property of type Text with the same
' three System.ComponentModel attributes, so the file has no logic, no shared state and no
' required call order. Category puts them all in one Main_Document group in a PropertyGrid, and
' Description supplies the German help text shown for the selected entry.
' DesignerSerializationVisibility.Content tells designer serializers to write out the members of
' each Text value rather than the reference itself. The class states Implements iLanguage_KanBan,
' but none of these properties has an Implements clause, so this file binds none of them to that
' interface.
Imports System.ComponentModel

Partial Public Class LanguageOptions
  Implements iLanguage_KanBan

#Region "Interface KanBan - Variable"

#Region "Main_Document"

  ''' <summary>
  ''' Caption for the customer's requested delivery information on a document. Like every property
  ''' here it is auto-implemented with no initializer, so it holds whatever value other code assigns
  ''' or loads. Overridable lets a derived options class replace its getter and setter.
  ''' </summary>
  <Category("Main_Document")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Wunsch Liefer-Info des Kunden' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Main_Document_DesiredDeliveryInfo As Text

  ''' <summary>
  ''' Caption for the document reason field. The German Description string is metadata for the
  ''' property editor and is separate from the caption value the property holds.
  ''' </summary>
  <Category("Main_Document")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Beleg-Grund' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Main_Document_Reason As Text

  ''' <summary>
  ''' Caption for the order type. The following property holds the caption for the order info field.
  ''' </summary>
  <Category("Main_Document")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Auftrag-Art' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Main_Document_OrderType As Text

  <Category("Main_Document")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Auftrag-Info' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Main_Document_OrderInfo As Text

  ''' <summary>
  ''' Caption for the credit-note information field.
  ''' </summary>
  <Category("Main_Document")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Gutschrift-Info' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Main_Document_CreditInfo As Text

  ''' <summary>
  ''' Caption for the clerk responsible for the document.
  ''' </summary>
  <Category("Main_Document")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Sachbearbeiter' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Main_Document_Clerk As Text

  ''' <summary>
  ''' Caption for a line item's position number. The next property is a separate headline caption
  ''' for changing that number, so the two can differ in wording.
  ''' </summary>
  <Category("Main_Document")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Positions-Nummer' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Main_Document_PositionNumber As Text

  <Category("Main_Document")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Überschrift - Positionsnummer verändern' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Main_Document_SetPositionNumber_Headline As Text

  ''' <summary>
  ''' Start of the address-block captions: visitor, shipping and billing address, then contact
  ''' person and the individual address fields. All of them reuse the exact Category text
  ''' "Main_Document". A PropertyGrid groups entries by that exact string, so any variation would
  ''' split them into a separate group.
  ''' </summary>
  <Category("Main_Document")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Adresse - Besuchsadresse' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Main_Document_Address_Visitor As Text

  <Category("Main_Document")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Adresse - Lieferadresse' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Main_Document_Address_Shipping As Text

  <Category("Main_Document")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Adresse - Rechnungsadresse' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Main_Document_Address_Billing As Text

  <Category("Main_Document")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Adresse - Ansprechpartner' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Main_Document_Address_ContactPerson As Text

  ''' <summary>
  ''' Three independent captions for up to three company-name lines, Company1 to Company3. Each is
  ''' set on its own.
  ''' </summary>
  <Category("Main_Document")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Adresse - Firmenname 1' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Main_Document_Address_Company1 As Text

  <Category("Main_Document")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Adresse - Firmenname 2' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Main_Document_Address_Company2 As Text

  <Category("Main_Document")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Adresse - Firmenname 3' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Main_Document_Address_Company3 As Text

  ''' <summary>
  ''' Despite the name State, the description marks this as the caption for the country (Land). The
  ''' federal-state caption is lbl_Main_Document_Address_FederalState further down.
  ''' </summary>
  <Category("Main_Document")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Adresse - Land' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Main_Document_Address_State As Text

  ''' <summary>
  ''' One caption covers postcode, city and district together, so the screen shows a single label
  ''' for that combined line.
  ''' </summary>
  <Category("Main_Document")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Adresse - PLZ / Ort / Ortsteil' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Main_Document_Address_PostCodeCity As Text

  ''' <summary>
  ''' One caption for the combined street, house number and additional company-name line.
  ''' </summary>
  <Category("Main_Document")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Adresse - Straße / Nr. / ZusatzFirmenname 1' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Main_Document_Address_StreetNumber As Text

  <Category("Main_Document")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Adresse - Bundesland' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Main_Document_Address_FederalState As Text

  ''' <summary>
  ''' Caption for the GLN (Global Location Number) field of the address.
  ''' </summary>
  <Category("Main_Document")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Adresse - GLN (Globale Lokationsnummer)' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Main_Document_Address_GLN As Text

  <Category("Main_Document")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Adresse - Nachname' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Main_Document_Address_LastName As Text

  <Category("Main_Document")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Adresse - Vorname' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Main_Document_Address_Firstname As Text

  ''' <summary>
  ''' Salutation and title share this single caption.
  ''' </summary>
  <Category("Main_Document")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Adresse - Anrede / Titel' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Main_Document_Address_SalutationTitle As Text

  ''' <summary>
  ''' Headline of the input-parameter panel for an automatically generated order. The seven
  ''' Link_Booking captions from here on are mirrored one-to-one by the Link_Delivery and Link_Bill
  ''' groups: Headline, Date, ProcessNumber, DocumentNumber, DateCustomer and NumberCustomer,
  ''' followed by CustomerMark. Adding a field to one group leaves the three panels' caption sets
  ''' unequal unless the other two get a matching property.
  ''' </summary>
  <Category("Main_Document")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Automatisch generierte Bestellung - Eingabeparameter' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Main_Document_Link_Booking_Headline As Text

  ''' <summary>
  ''' Caption for the order date on the generated-order panel.
  ''' </summary>
  <Category("Main_Document")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Automatisch generierte Bestellung - Bestell-Datum' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Main_Document_Link_Booking_Date As Text

  <Category("Main_Document")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Automatisch generierte Bestellung - Vorgangs-Nummer' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Main_Document_Link_Booking_ProcessNumber As Text

  ''' <summary>
  ''' Caption for the free document number on the generated-order panel.
  ''' </summary>
  <Category("Main_Document")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Automatisch generierte Bestellung - Freie Beleg-Nummer' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Main_Document_Link_Booking_DocumentNumber As Text

  ''' <summary>
  ''' Captions for the customer's own document date and, next, the customer's document number. These
  ''' are customer-side values, distinct from the ProcessNumber and DocumentNumber captions above.
  ''' </summary>
  <Category("Main_Document")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Automatisch generierte Bestellung - Beleg-Datum Kd.' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Main_Document_Link_Booking_DateCustomer As Text

  <Category("Main_Document")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Automatisch generierte Bestellung - Beleg-Nr. Kd.' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Main_Document_Link_Booking_NumberCustomer As Text

  ''' <summary>
  ''' Caption for the customer's reference mark on the generated-order panel. It closes the
  ''' Link_Booking group.
  ''' </summary>
  <Category("Main_Document")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Automatisch generierte Bestellung - Zeichen des Kunden' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Main_Document_Link_Booking_CustomerMark As Text

  ''' <summary>
  ''' Headline of the input-parameter panel for an automatically generated delivery note. It opens
  ''' the second of the three parallel Link groups.
  ''' </summary>
  <Category("Main_Document")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Automatisch generierter Lieferschein - Eingabeparameter' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Main_Document_Link_Delivery_Headline As Text

  ''' <summary>
  ''' The description again names the order date (Bestell-Datum), so the delivery-note panel labels
  ''' its date field the same way as the order panel.
  ''' </summary>
  <Category("Main_Document")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Automatisch generierter Lieferschein - Bestell-Datum' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Main_Document_Link_Delivery_Date As Text

  <Category("Main_Document")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Automatisch generierter Lieferschein - Vorgangs-Nummer' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Main_Document_Link_Delivery_ProcessNumber As Text

  <Category("Main_Document")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Automatisch generierter Lieferschein - Freie Beleg-Nummer' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Main_Document_Link_Delivery_DocumentNumber As Text

  <Category("Main_Document")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Automatisch generierter Lieferschein - Beleg-Datum Kd.' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Main_Document_Link_Delivery_DateCustomer As Text

  <Category("Main_Document")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Automatisch generierter Lieferschein - Beleg-Nr. Kd.' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Main_Document_Link_Delivery_NumberCustomer As Text

  <Category("Main_Document")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Automatisch generierter Lieferschein - Zeichen des Kunden' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Main_Document_Link_Delivery_CustomerMark As Text

  ''' <summary>
  ''' Headline of the input-parameter panel for an automatically generated invoice. It opens the
  ''' third parallel Link group, which again runs from Date through CustomerMark.
  ''' </summary>
  <Category("Main_Document")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Automatisch generierte Rechnung - Eingabeparameter' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Main_Document_Link_Bill_Headline As Text

  <Category("Main_Document")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Automatisch generierte Rechnung - Bestell-Datum' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Main_Document_Link_Bill_Date As Text

  <Category("Main_Document")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Automatisch generierte Rechnung - Vorgangs-Nummer' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Main_Document_Link_Bill_ProcessNumber As Text

  <Category("Main_Document")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Automatisch generierte Rechnung - Freie Beleg-Nummer' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Main_Document_Link_Bill_DocumentNumber As Text

  <Category("Main_Document")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Automatisch generierte Rechnung - Beleg-Datum Kd.' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Main_Document_Link_Bill_DateCustomer As Text

  <Category("Main_Document")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Automatisch generierte Rechnung - Beleg-Nr. Kd.' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Main_Document_Link_Bill_NumberCustomer As Text

  <Category("Main_Document")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Automatisch generierte Rechnung - Zeichen des Kunden' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Main_Document_Link_Bill_CustomerMark As Text

  ''' <summary>
  ''' Although described under the automatically generated invoice, this pair is named
  ''' ControlBilling rather than Link_Bill. It has no counterpart in the order or delivery-note
  ''' groups. This one holds the caption for the invoice date.
  ''' </summary>
  <Category("Main_Document")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Automatisch generierte Rechnung - Rechnungsdatum' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Main_Document_ControlBilling_DocumentDate As Text

  ''' <summary>
  ''' Caption for the accounting period of the generated invoice. It is the last property in the
  ''' Main_Document region.
  ''' </summary>
  <Category("Main_Document")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Automatisch generierte Rechnung - Abrechnungszeitraum' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Main_Document_ControlBilling_AccountingPeriod As Text

#End Region

#End Region

End Class
