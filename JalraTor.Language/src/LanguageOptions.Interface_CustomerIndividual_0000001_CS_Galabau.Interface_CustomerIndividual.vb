' Holds one part of the LanguageOptions class: editable interface texts such as context-menu
' captions, label captions, headline and tooltip texts, list-view column headers and message
' templates for a payment import and a customer address import. Every member carries Category and
' Description attributes, so a PropertyGrid groups it under that category and shows the German
' help text for it. Values are kept in three ways: auto-properties (String or Text) with
' compiler-made backing fields, Text properties with explicit backing fields that ignore Nothing,
' and String headline properties that pass values straight to separately named _Private members.
' No member calls another; values only go in through setters and come out through getters, so no
' call order is needed. Option Strict On with Option Infer Off means any new local needs an
' explicit As clause and every narrowing conversion must be written out.
Option Explicit On
Option Infer Off
Option Strict On
Imports System.ComponentModel

Partial Public Class LanguageOptions
  Implements iLanguage_KanBan

  ''' <summary>
  ''' This is an auto-implemented String property, so the compiler supplies a hidden backing field:
  ''' it starts as Nothing and stores any value, including Nothing, as given.
  ''' DesignerSerializationVisibility.Content tells the designer code generator to emit the value's
  ''' contents rather than the object reference itself.
  ''' </summary>
  <Category("Interface_IncomingPayments_Import"), _
   Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Schnittstelle - Zahlungseingang - Import - Rechnung zuordnen' ein."), _
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property cmnu_Interface_IncomingPayments_Import_InvoiceAssigning As String
  ''' <summary>
  ''' This is the second caption for the same import context menu. Because it shares the
  ''' Interface_IncomingPayments_Import category, a categorized PropertyGrid shows both captions in
  ''' one section.
  ''' </summary>
  <Category("Interface_IncomingPayments_Import"), _
   Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Schnittstelle - Zahlungseingang - Import - Weitere Rechnung zuordnen (SPLIT)' ein."), _
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property cmnu_Interface_IncomingPayments_Import_InvoiceAssigningMore As String

  ''' <summary>
  ''' An attribute argument must be a compile-time constant; joining literals and the vbNewLine
  ''' constant with &amp; still gives a constant, and the help pane shows the placeholder note on
  ''' its own line. The stored text keeps #anzahl# exactly as entered, because this property
  ''' substitutes nothing. This entry sits in the broader Interface category, so the grid does not
  ''' show it next to the two menu captions above.
  ''' </summary>
  <Category("Interface"), _
   Description("Hier geben Sie die Nachricht für 'Schnittstelle - Zahlungseingang - Import - Fehlerinfo - ausgewählte Einträge sind nicht zugeordnet' ein." & vbNewLine &
  "Platzhalter #anzahl# = Anzahl der fehlerhaften Einträge"), _
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_Interface_IncomingPayments_Import_ErrorInvoiceFailed As String


  ''' <summary>
  ''' Unlike the auto-properties, this Text property has an explicit backing field and a guarded
  ''' setter, so its value can be replaced but never cleared back to Nothing.
  ''' </summary>
  <Category("Interface_CustomerIndividual"), _
   Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstellen - Info zur Auswahl der Abgleich-Datei' ein."), _
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Interface_CustomerIndividual_Document_ImportFileSelection As Text
    Get
      ' The getter returns the backing field directly. Until a non-null value has been assigned,
      ' the result is whatever that field started with.
      Return _lbl_Interface_CustomerIndividual_Document_ImportFileSelection
    End Get
    Set(ByVal value As Text)
      ' An assignment of Nothing is silently dropped rather than stored. For example, after
      ' setting a Text A and then Nothing, the getter still returns A, so once a value is present
      ' readers never get Nothing back.
      If value Is Nothing Then Return
      _lbl_Interface_CustomerIndividual_Document_ImportFileSelection = value
    End Set
  End Property
  <Category("Interface_CustomerIndividual"), _
   Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstellen - Lieferant-Auswahl' ein."), _
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Interface_CustomerIndividual_Document_Distributor As Text
    Get
      Return _lbl_Interface_CustomerIndividual_Document_Distributor
    End Get
    Set(ByVal value As Text)
      ' This uses the same guard as the file-selection label: only a non-null Text replaces the
      ' current supplier-selection label.
      If value Is Nothing Then Return
      _lbl_Interface_CustomerIndividual_Document_Distributor = value
    End Set
  End Property
  ''' <summary>
  ''' This is the third label with the guarded setter, and it keeps its last non-null value in the
  ''' same way. To change it, a caller must assign a new non-null Text.
  ''' </summary>
  <Category("Interface_CustomerIndividual"), _
   Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstellen - Doppelte Beleg-Kontrolle' ein."), _
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Interface_CustomerIndividual_Document_ExistControl As Text
    Get
      Return _lbl_Interface_CustomerIndividual_Document_ExistControl
    End Get
    Set(ByVal value As Text)
      If value Is Nothing Then Return
      _lbl_Interface_CustomerIndividual_Document_ExistControl = value
    End Set
  End Property

  ''' <summary>
  ''' The headline text is a plain String that forwards to a separately named _Private member
  ''' instead of using an auto-property backing field. It has no DesignerSerializationVisibility
  ''' attribute, so the designer applies the default Visible setting.
  ''' </summary>
  <Category("Interface_CustomerIndividual"), _
   Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Schnittstellen - Abgleich' an.")>
  Public Overridable Property LabelHeadline_Interface_CustomerIndividual_Document_Import_1Normal As String
    Get
      Return LabelHeadline_Interface_CustomerIndividual_Document_Import_1Normal_Private
    End Get
    Set(value As String)
      ' Unlike the Text labels above, this setter has no null check: assigning Nothing stores
      ' Nothing, and the getter then returns it.
      LabelHeadline_Interface_CustomerIndividual_Document_Import_1Normal_Private = value
    End Set
  End Property
  ''' <summary>
  ''' This is the tooltip counterpart of the headline above. The 1Normal and 3ToolTipNormal suffixes
  ''' pair each headline with its tooltip, and the same pairing repeats below for the DocumentOrder,
  ''' Event and DocumentOffering variants.
  ''' </summary>
  <Category("Interface_CustomerIndividual"), _
   Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Schnittstellen - Abgleich' an.")>
  Public Overridable Property LabelHeadline_Interface_CustomerIndividual_Document_Import_3ToolTipNormal As String
    Get
      Return LabelHeadline_Interface_CustomerIndividual_Document_Import_3ToolTipNormal_Private
    End Get
    Set(value As String)
      LabelHeadline_Interface_CustomerIndividual_Document_Import_3ToolTipNormal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' All four headline properties share one Description text, so the grid help pane cannot tell
  ''' them apart; only the property name shows which import a value belongs to.
  ''' </summary>
  <Category("Interface_CustomerIndividual"), _
Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Schnittstellen - Abgleich' an.")>
  Public Overridable Property LabelHeadline_Interface_CustomerIndividual_DocumentOrder_Import_1Normal As String
    Get
      Return LabelHeadline_Interface_CustomerIndividual_DocumentOrder_Import_1Normal_Private
    End Get
    Set(value As String)
      LabelHeadline_Interface_CustomerIndividual_DocumentOrder_Import_1Normal_Private = value
    End Set
  End Property
  ''' <summary>
  ''' This tooltip pairs with the DocumentOrder headline just above. It forwards to its own _Private
  ''' member, with no null check, just like the Document pair.
  ''' </summary>
  <Category("Interface_CustomerIndividual"), _
Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Schnittstellen - Abgleich' an.")>
  Public Overridable Property LabelHeadline_Interface_CustomerIndividual_DocumentOrder_Import_3ToolTipNormal As String
    Get
      Return LabelHeadline_Interface_CustomerIndividual_DocumentOrder_Import_3ToolTipNormal_Private
    End Get
    Set(value As String)
      LabelHeadline_Interface_CustomerIndividual_DocumentOrder_Import_3ToolTipNormal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' This is the Event headline, with the same pass-through getter and setter as the other headline
  ''' properties.
  ''' </summary>
  <Category("Interface_CustomerIndividual"), _
Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Schnittstellen - Abgleich' an.")>
  Public Overridable Property LabelHeadline_Interface_CustomerIndividual_Event_Import_1Normal As String
    Get
      Return LabelHeadline_Interface_CustomerIndividual_Event_Import_1Normal_Private
    End Get
    Set(value As String)
      LabelHeadline_Interface_CustomerIndividual_Event_Import_1Normal_Private = value
    End Set
  End Property
  ''' <summary>
  ''' This tooltip for the Event headline stores Nothing as readily as any other string.
  ''' </summary>
  <Category("Interface_CustomerIndividual"), _
Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Schnittstellen - Abgleich' an.")>
  Public Overridable Property LabelHeadline_Interface_CustomerIndividual_Event_Import_3ToolTipNormal As String
    Get
      Return LabelHeadline_Interface_CustomerIndividual_Event_Import_3ToolTipNormal_Private
    End Get
    Set(value As String)
      LabelHeadline_Interface_CustomerIndividual_Event_Import_3ToolTipNormal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' This is the DocumentOffering headline, the last of the four headline pairs, with the same
  ''' unguarded forwarding to a _Private member.
  ''' </summary>
  <Category("Interface_CustomerIndividual"), _
Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Schnittstellen - Abgleich' an.")>
  Public Overridable Property LabelHeadline_Interface_CustomerIndividual_DocumentOffering_Import_1Normal As String
    Get
      Return LabelHeadline_Interface_CustomerIndividual_DocumentOffering_Import_1Normal_Private
    End Get
    Set(value As String)
      LabelHeadline_Interface_CustomerIndividual_DocumentOffering_Import_1Normal_Private = value
    End Set
  End Property
  ''' <summary>
  ''' This tooltip closes the DocumentOffering pair and follows the same pattern as the three
  ''' tooltips before it.
  ''' </summary>
  <Category("Interface_CustomerIndividual"), _
Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Schnittstellen - Abgleich' an.")>
  Public Overridable Property LabelHeadline_Interface_CustomerIndividual_DocumentOffering_Import_3ToolTipNormal As String
    Get
      Return LabelHeadline_Interface_CustomerIndividual_DocumentOffering_Import_3ToolTipNormal_Private
    End Get
    Set(value As String)
      LabelHeadline_Interface_CustomerIndividual_DocumentOffering_Import_3ToolTipNormal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' This auto-implemented Text property has no setter guard, so unlike the three guarded labels
  ''' above it accepts Nothing. It is the only member in the Interface_CustomerIndividual_0000001_CS
  ''' category, separate from the Galabau group that follows.
  ''' </summary>
  <Category("Interface_CustomerIndividual_0000001_CS"), _
   Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstelle - Adresse - CS - L4F - Adress-Import/Abgleich - Überschrift' ein."), _
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Interface_CustomerIndividual_0000001_CS_l4f_Headline As Text

  ''' <summary>
  ''' The Galabau group starts here. Every remaining member repeats the same category string, so a
  ''' categorized grid shows them as one section, and any spelling difference in one copy would
  ''' split that section.
  ''' </summary>
  <Category("Interface_CustomerIndividual_0000001_CS_Galabau"), _
    Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstelle - Adresse - CS - Galabau - Adress-Import/Abgleich - Überschrift' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Interface_CustomerIndividual_0000001_CS_Galabau_Headline As Text
  ''' <summary>
  ''' The file and selection labels are Text-typed auto-properties. Content serialization therefore
  ''' writes out the members of the assigned Text object rather than a reference to it.
  ''' </summary>
  <Category("Interface_CustomerIndividual_0000001_CS_Galabau"), _
   Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstelle - Adresse - CS - Galabau - Adress-Import/Abgleich - Datei' ein."), _
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Interface_CustomerIndividual_0000001_CS_Galabau_File As Text
  <Category("Interface_CustomerIndividual_0000001_CS_Galabau"), _
   Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstelle - Adresse - CS - Galabau - Adress-Import/Abgleich - Auswahl Land' ein."), _
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Interface_CustomerIndividual_0000001_CS_Galabau_State As Text
  <Category("Interface_CustomerIndividual_0000001_CS_Galabau"), _
   Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstelle - Adresse - CS - Galabau - Adress-Import/Abgleich - Auswahl Selektion' ein."), _
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Interface_CustomerIndividual_0000001_CS_Galabau_Selection As Text
  ''' <summary>
  ''' The five type-selection labels from here on all have this shape. Each starts as Nothing until
  ''' assigned, because there is no explicit backing field or initializer here.
  ''' </summary>
  <Category("Interface_CustomerIndividual_0000001_CS_Galabau"), _
   Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstelle - Adresse - CS - Galabau - Adress-Import/Abgleich - Auswahl Telefon-Art' ein."), _
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Interface_CustomerIndividual_0000001_CS_Galabau_PhoneType As Text
  <Category("Interface_CustomerIndividual_0000001_CS_Galabau"), _
   Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstelle - Adresse - CS - Galabau - Adress-Import/Abgleich - Auswahl Handy-Art' ein."), _
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Interface_CustomerIndividual_0000001_CS_Galabau_MobileType As Text
  <Category("Interface_CustomerIndividual_0000001_CS_Galabau"), _
   Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstelle - Adresse - CS - Galabau - Adress-Import/Abgleich - Auswahl Telefax-Art' ein."), _
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Interface_CustomerIndividual_0000001_CS_Galabau_FaxType As Text
  <Category("Interface_CustomerIndividual_0000001_CS_Galabau"), _
   Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstelle - Adresse - CS - Galabau - Adress-Import/Abgleich - Auswahl EMail-Art' ein."), _
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Interface_CustomerIndividual_0000001_CS_Galabau_EMailType As Text
  <Category("Interface_CustomerIndividual_0000001_CS_Galabau"), _
   Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstelle - Adresse - CS - Galabau - Adress-Import/Abgleich - Auswahl Internet-Art' ein."), _
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Interface_CustomerIndividual_0000001_CS_Galabau_InternetType As Text
  ''' <summary>
  ''' The column captions switch to plain String. As auto-properties they start as Nothing, so any
  ''' header that has never been assigned comes back as Nothing.
  ''' </summary>
  <Category("Interface_CustomerIndividual_0000001_CS_Galabau"), _
   Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstelle - Adresse - CS - Galabau - Adress-Import/Abgleich - Firma' ein."), _
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property col_Interface_CustomerIndividual_0000001_CS_Galabau_Company As String
  <Category("Interface_CustomerIndividual_0000001_CS_Galabau"), _
   Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstelle - Adresse - CS - Galabau - Adress-Import/Abgleich - Firma Zusatz 1' ein."), _
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property col_Interface_CustomerIndividual_0000001_CS_Galabau_CompanyAddOn1 As String
  <Category("Interface_CustomerIndividual_0000001_CS_Galabau"), _
   Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstelle - Adresse - CS - Galabau - Adress-Import/Abgleich - Firma Zusatz 2' ein."), _
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property col_Interface_CustomerIndividual_0000001_CS_Galabau_CompanyAddOn2 As String
  <Category("Interface_CustomerIndividual_0000001_CS_Galabau"), _
   Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstelle - Adresse - CS - Galabau - Adress-Import/Abgleich - Firma Zusatz 3' ein."), _
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property col_Interface_CustomerIndividual_0000001_CS_Galabau_CompanyAddOn3 As String
  ''' <summary>
  ''' These are the two contact-person columns, last name first and then first name, as separate
  ''' String captions; their order in the class has no effect on column order.
  ''' </summary>
  <Category("Interface_CustomerIndividual_0000001_CS_Galabau"), _
   Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstelle - Adresse - CS - Galabau - Adress-Import/Abgleich - Ansprechpartner Nachname' ein."), _
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property col_Interface_CustomerIndividual_0000001_CS_Galabau_CPLastName As String
  <Category("Interface_CustomerIndividual_0000001_CS_Galabau"), _
   Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstelle - Adresse - CS - Galabau - Adress-Import/Abgleich - Ansprechpartner Vorname' ein."), _
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property col_Interface_CustomerIndividual_0000001_CS_Galabau_CPFirstName As String
  <Category("Interface_CustomerIndividual_0000001_CS_Galabau"), _
   Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstelle - Adresse - CS - Galabau - Adress-Import/Abgleich - Straße' ein."), _
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property col_Interface_CustomerIndividual_0000001_CS_Galabau_Street As String
  <Category("Interface_CustomerIndividual_0000001_CS_Galabau"), _
   Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstelle - Adresse - CS - Galabau - Adress-Import/Abgleich - PLZ' ein."), _
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property col_Interface_CustomerIndividual_0000001_CS_Galabau_Postcode As String
  <Category("Interface_CustomerIndividual_0000001_CS_Galabau"), _
   Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstelle - Adresse - CS - Galabau - Adress-Import/Abgleich - Ort' ein."), _
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property col_Interface_CustomerIndividual_0000001_CS_Galabau_City As String
  ''' <summary>
  ''' The communication columns (phone, fax, mobile, email, internet) follow the same auto-property
  ''' pattern, so each one can be set on its own.
  ''' </summary>
  <Category("Interface_CustomerIndividual_0000001_CS_Galabau"), _
   Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstelle - Adresse - CS - Galabau - Adress-Import/Abgleich - Telefon' ein."), _
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property col_Interface_CustomerIndividual_0000001_CS_Galabau_Phone As String
  <Category("Interface_CustomerIndividual_0000001_CS_Galabau"), _
   Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstelle - Adresse - CS - Galabau - Adress-Import/Abgleich - Telefax' ein."), _
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property col_Interface_CustomerIndividual_0000001_CS_Galabau_Fax As String
  <Category("Interface_CustomerIndividual_0000001_CS_Galabau"), _
   Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstelle - Adresse - CS - Galabau - Adress-Import/Abgleich - Handy' ein."), _
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property col_Interface_CustomerIndividual_0000001_CS_Galabau_Mobile As String
  <Category("Interface_CustomerIndividual_0000001_CS_Galabau"), _
   Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstelle - Adresse - CS - Galabau - Adress-Import/Abgleich - E-Mail Adresse' ein."), _
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property col_Interface_CustomerIndividual_0000001_CS_Galabau_EMail As String
  <Category("Interface_CustomerIndividual_0000001_CS_Galabau"), _
   Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstelle - Adresse - CS - Galabau - Adress-Import/Abgleich - Internet' ein."), _
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property col_Interface_CustomerIndividual_0000001_CS_Galabau_Internet As String
  ''' <summary>
  ''' This message template is held as a String. The #return# token is stored exactly as entered;
  ''' nothing in this property turns it into a line break.
  ''' </summary>
  <Category("Interface_CustomerIndividual_0000001_CS_Galabau"), _
   Description("Hier geben Sie die Nachricht für 'Kostenstelle - Löschen' ein." & vbNewLine &
    "Platzhalter #return# - für Umbruch"), _
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_Interface_CustomerIndividual_0000001_CS_Galabau_Delete As String
  ''' <summary>
  ''' This template has three tokens, #return#, #Zeit# and #Benutzer#, and the stored string keeps
  ''' all of them literally. Its multi-line Description is again built only from constant pieces
  ''' joined with &amp;, which keeps it valid as an attribute argument.
  ''' </summary>
  <Category("Interface_CustomerIndividual_0000001_CS_Galabau"), _
   Description("Hier geben Sie die Nachricht für 'Kostenstelle - Bereits Gelöscht' ein." & vbNewLine &
    "Platzhalter #return# - für Umbruch, " &
    "#Zeit# - für Löschdatum und Zeit, " &
    "#Benutzer# für den Benutzer, der den Datensatz gelöscht hat."), _
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_Interface_CustomerIndividual_0000001_CS_Galabau_Killed As String

End Class
