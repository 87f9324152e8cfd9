' Supplies the English texts that LanguageOptions exposes for the document area. These are message
' texts for automatic billing, document positions, permission checks and invoicing, plus captions
' and abbreviations for document source kinds, document types, statuses and position kinds. Each
' property is a plain pass-through over its own backing field, so an assigned value is returned
' unchanged, with no validation, trimming or placeholder replacement. The attributes serve the
' design-time property grid: Category puts every entry under Main_Document, and Description gives
' the editor prompt along with the #...# tokens the text may carry. Because each member Overrides
' its LanguageOptions counterpart, code holding a base-class reference reads these values.
Imports System.ComponentModel

Partial Public Class LanguageOptions_English
    Inherits LanguageOptions


#Region "Main.Document"

#Region "Beleg - Automat"
    ''' <summary>
    ''' Message for an aborted automatic invoice run. The Description pieces are joined with
    ''' vbNewLine, so the property grid's help pane shows each placeholder on its own line.
    ''' DesignerSerializationVisibility.Content tells the designer serializer to write out the
    ''' property's content.
    ''' </summary>
    <Category("Main_Document"), Description("Hier geben Sie die Nachricht für 'Beleg - Automatische Rechnungserstellung - Abbruch' ein." & vbNewLine &
            "Platzhalter #return# - für Umbruch" & vbNewLine &
            "Platzhalter #alterwert# - für alter MwSt.-Wert" & vbNewLine &
            "Platzhalter #neuerwert# - für neuer MwSt.-Wert"),
    System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Main_Document_ControlBilling_Cancel() As String
        Get
            ' Returns the stored text exactly as assigned, with tokens such as #return# still in
            ' place. If nothing was ever assigned, the field's default comes back, which for a
            ' String is Nothing.
            Return _msg_Main_Document_ControlBilling_Cancel
        End Get
        Set(value As String)
            ' Assignment overwrites without any check, so Nothing, an empty string or text without
            ' placeholders is accepted and later read back unchanged.
            _msg_Main_Document_ControlBilling_Cancel = value
        End Set
    End Property

    ''' <summary>
    ''' Message for an automatic invoice run whose result was saved. Its Description announces the
    ''' same three tokens as the cancel message, so text entered here may use #return#, #alterwert#
    ''' and #neuerwert#.
    ''' </summary>
    <Category("Main_Document"), Description("Hier geben Sie die Nachricht für 'Beleg - Automatische Rechnungserstellung - Speicherung' ein." & vbNewLine &
            "Platzhalter #return# - für Umbruch" & vbNewLine &
            "Platzhalter #alterwert# - für alter MwSt.-Wert" & vbNewLine &
            "Platzhalter #neuerwert# - für neuer MwSt.-Wert"),
     System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Main_Document_ControlBilling_OK() As String
        Get
            ' The getter and setter touch only this one field and no shared state, so a read after
            ' a write returns the same string instance.
            Return _msg_Main_Document_ControlBilling_OK
        End Get
        Set(value As String)
            _msg_Main_Document_ControlBilling_OK = value
        End Set
    End Property

    ''' <summary>
    ''' Message for an automatic run that created no invoice. It follows the same pass-through
    ''' pattern and carries the same placeholder list as the two messages above.
    ''' </summary>
    <Category("Main_Document"), Description("Hier geben Sie die Nachricht für 'Beleg - Automatische Rechnungserstellung - Keine Rechnung erstellt' ein." & vbNewLine &
            "Platzhalter #return# - für Umbruch" & vbNewLine &
            "Platzhalter #alterwert# - für alter MwSt.-Wert" & vbNewLine &
            "Platzhalter #neuerwert# - für neuer MwSt.-Wert"),
     System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Main_Document_ControlBilling_NoBill() As String
        Get
            ' Any token substitution has to happen after this getter returns; the property itself
            ' only hands back the raw template.
            Return _msg_Main_Document_ControlBilling_NoBill
        End Get
        Set(value As String)
            _msg_Main_Document_ControlBilling_NoBill = value
        End Set
    End Property

    ''' <summary>
    ''' Text shown while invoices are being created from contract data. Like its neighbours, it
    ''' keeps its own field, so changing it does not affect the other billing messages.
    ''' </summary>
    <Category("Main_Document"), Description("Hier geben Sie die Nachricht für 'Beleg - Automatische Rechnungserstellung - Anzeige erstelle Rechnungen aus Vertragsdaten' ein." & vbNewLine &
            "Platzhalter #return# - für Umbruch" & vbNewLine &
            "Platzhalter #alterwert# - für alter MwSt.-Wert" & vbNewLine &
            "Platzhalter #neuerwert# - für neuer MwSt.-Wert"),
     System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Main_Document_ControlBilling_ShowStep() As String
        Get
            Return _msg_Main_Document_ControlBilling_ShowStep
        End Get
        Set(value As String)
            ' No change notification is raised here, so a consumer that cached the earlier value
            ' keeps showing it until it reads the property again.
            _msg_Main_Document_ControlBilling_ShowStep = value
        End Set
    End Property

    ''' <summary>
    ''' Information text about automatic invoice creation, and the last of the five ControlBilling
    ''' messages in this region. All five share the Main_Document category and the same three-token
    ''' Description.
    ''' </summary>
    <Category("Main_Document"), Description("Hier geben Sie die Nachricht für 'Beleg - Automatische Rechnungserstellung - Info zur automatischen Rechnungserstellung' ein." & vbNewLine &
            "Platzhalter #return# - für Umbruch" & vbNewLine &
            "Platzhalter #alterwert# - für alter MwSt.-Wert" & vbNewLine &
            "Platzhalter #neuerwert# - für neuer MwSt.-Wert"),
     System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Main_Document_ControlBilling_Info() As String
        Get
            ' Returned verbatim, so a #return# token in the stored text reaches the caller as
            ' literal characters.
            Return _msg_Main_Document_ControlBilling_Info
        End Get
        Set(value As String)
            _msg_Main_Document_ControlBilling_Info = value
        End Set
    End Property
#End Region

#Region "Beleg - Position"
    ''' <summary>
    ''' Message that asks about recalculating the price of a position taken over from another
    ''' document. It is the only position message whose Description lists the #alterwert# and
    ''' #neuerwert# tokens.
    ''' </summary>
    <Category("Main_Document"), Description("Hier geben Sie die Nachricht für 'Beleg - Position - Preis neuberechnen bei übernommener Position' ein." & vbNewLine &
            "Platzhalter #return# - für Umbruch" & vbNewLine &
            "Platzhalter #alterwert# - für alter MwSt.-Wert" & vbNewLine &
            "Platzhalter #neuerwert# - für neuer MwSt.-Wert"),
     System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Main_Document_Position_GetNewPrice() As String
        Get
            ' Plain read of the backing field; this getter does not look up a price or recalculate
            ' one.
            Return _msg_Main_Document_Position_GetNewPrice
        End Get
        Set(value As String)
            _msg_Main_Document_Position_GetNewPrice = value
        End Set
    End Property

    ''' <summary>
    ''' Message for an ordered quantity above the maximum stock. From here on the position messages
    ''' announce only #return# in their Description, so the editor sees no other tokens offered for
    ''' them.
    ''' </summary>
    <Category("Main_Document"), Description("Hier geben Sie die Nachricht für 'Beleg - Position - Position der Bestellung überschreitet den maximalen Lagerbestand' ein." & vbNewLine &
            "Platzhalter #return# - für Umbruch"),
     System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Main_Document_Position_TooManyLotInStock() As String
        Get
            Return _msg_Main_Document_Position_TooManyLotInStock
        End Get
        Set(value As String)
            ' Stores the warning text as given; this setter does not compare any quantity with
            ' stock levels.
            _msg_Main_Document_Position_TooManyLotInStock = value
        End Set
    End Property

    ''' <summary>
    ''' Message for a document position that falls below the available stock. It is independent of
    ''' the "too many" message above and has its own field.
    ''' </summary>
    <Category("Main_Document"), Description("Hier geben Sie die Nachricht für 'Beleg - Position - Position des Beleges unterchreitet den verfügbaren Lagerbestand' ein." & vbNewLine &
            "Platzhalter #return# - für Umbruch"),
     System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Main_Document_Position_TooLittleLotInStock() As String
        Get
            Return _msg_Main_Document_Position_TooLittleLotInStock
        End Get
        Set(value As String)
            _msg_Main_Document_Position_TooLittleLotInStock = value
        End Set
    End Property

    ''' <summary>
    ''' Message for a position whose margin falls below the configured minimum. The property only
    ''' holds the wording and performs no margin calculation.
    ''' </summary>
    <Category("Main_Document"), Description("Hier geben Sie die Nachricht für 'Beleg - Position - Position des Beleg unterchreitet die angegebene Mindestmarge." & vbNewLine &
            "Platzhalter #return# - für Umbruch"),
     System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Main_Document_Position_MinimumMarginUnderrun() As String
        Get
            Return _msg_Main_Document_Position_MinimumMarginUnderrun
        End Get
        Set(value As String)
            _msg_Main_Document_Position_MinimumMarginUnderrun = value
        End Set
    End Property

    ''' <summary>
    ''' Cash-on-delivery conflict raised from the article side. Its wording adds that the article
    ''' cannot be selected, which separates it from the payment-practice variant below, though both
    ''' describe the same conflict.
    ''' </summary>
    <Category("Main_Document"), Description("Hier geben Sie die Nachricht für 'Beleg - Position - Der Position wurde eine Artikel-Art hinterlegt, welche keine Zahlungs-Art mit Nachnahme zulässt, welche jedoch unter Zahlungs-Art ausgewählt wurde. Artikel kann nicht ausgewählt werden." & vbNewLine &
            "Platzhalter #return# - für Umbruch"),
     System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Main_Document_Position_CashOnDeliveryIsDeactivate_Article() As String
        Get
            Return _msg_Main_Document_Position_CashOnDeliveryIsDeactivate_Article
        End Get
        Set(value As String)
            _msg_Main_Document_Position_CashOnDeliveryIsDeactivate_Article = value
        End Set
    End Property

    ''' <summary>
    ''' Cash-on-delivery conflict raised from the payment-practice side. It has its own field, so
    ''' the two conflict messages can be worded differently.
    ''' </summary>
    <Category("Main_Document"), Description("Hier geben Sie die Nachricht für 'Beleg - Position - Der Position wurde eine Artikel-Art hinterlegt, welche keine Zahlungs-Art mit Nachnahme zulässt, welche jedoch unter Zahlungs-Art ausgewählt wurde. " & vbNewLine &
            "Platzhalter #return# - für Umbruch"),
     System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Main_Document_Position_CashOnDeliveryIsDeactivate_PaymentPractice() As String
        Get
            Return _msg_Main_Document_Position_CashOnDeliveryIsDeactivate_PaymentPractice
        End Get
        Set(value As String)
            _msg_Main_Document_Position_CashOnDeliveryIsDeactivate_PaymentPractice = value
        End Set
    End Property

    ''' <summary>
    ''' Message shown when no order proposals could be determined.
    ''' </summary>
    <Category("Main_Document"), Description("Hier geben Sie die Nachricht für 'Beleg - Position - Es konnten keine Bestellvorschläge ermittelt werden." & vbNewLine &
            "Platzhalter #return# - für Umbruch"),
     System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Main_Document_Position_NoneOrderProposal() As String
        Get
            Return _msg_Main_Document_Position_NoneOrderProposal
        End Get
        Set(value As String)
            _msg_Main_Document_Position_NoneOrderProposal = value
        End Set
    End Property

    ''' <summary>
    ''' Price-change message. The Description lists #PreisAlt# and #PreisNeu# on a single line
    ''' separated by |. For example, a stored "was #PreisAlt#, now #PreisNeu#" comes back from the
    ''' getter unchanged, because replacing the tokens with amounts such as 10.00 and 12.50 is not
    ''' done here.
    ''' </summary>
    <Category("Main_Document"), Description("Hier geben Sie die Nachricht für 'Beleg - Position - Preisänderung." & vbNewLine &
            "Platzhalter #return# - für Umbruch | #PreisAlt#  für Ursprungspreis | #PreisNeu# für neuer Preis"),
    System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Main_Document_Position_PriceChanged() As String
        Get
            Return _msg_Main_Document_Position_PriceChanged
        End Get
        Set(value As String)
            ' Accepts any string, including one that omits #PreisAlt# or #PreisNeu#; nothing here
            ' enforces that a token is present.
            _msg_Main_Document_Position_PriceChanged = value
        End Set
    End Property

    ''' <summary>
    ''' Message for a document that contains no positions at all.
    ''' </summary>
    <Category("Main_Document"), Description("Hier geben Sie die Nachricht für 'Beleg - Position - Der Beleg enthält keine Position." & vbNewLine &
            "Platzhalter #return# - für Umbruch"),
        System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Main_Document_Position_NoPositionInDocument() As String
        Get
            Return _msg_Main_Document_Position_NoPositionInDocument
        End Get
        Set(value As String)
            _msg_Main_Document_Position_NoPositionInDocument = value
        End Set
    End Property

    ''' <summary>
    ''' Message for a document that has positions but none of the 'normal' kind. Its field is
    ''' separate from the no-positions message above, so each case keeps its own text.
    ''' </summary>
    <Category("Main_Document"), Description("Hier geben Sie die Nachricht für 'Beleg - Position - Der Beleg enthält keine 'Normale' Position." & vbNewLine &
            "Platzhalter #return# - für Umbruch"),
        System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Main_Document_Position_NoNormalPositionInDocument() As String
        Get
            Return _msg_Main_Document_Position_NoNormalPositionInDocument
        End Get
        Set(value As String)
            _msg_Main_Document_Position_NoNormalPositionInDocument = value
        End Set
    End Property

    ''' <summary>
    ''' Message for articles under serial-number management that were not assigned correctly. It is
    ''' the last entry of the position region.
    ''' </summary>
    <Category("Main_Document"), Description("Hier geben Sie die Nachricht für 'Beleg - Position - Der Beleg enthält Artikel mit Seriennummer-Verwaltung, welche jedoch nicht korrekt zugewiesen wurden." & vbNewLine &
            "Platzhalter #return# - für Umbruch"),
        System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Main_Document_Position_SerialNumberFailed() As String
        Get
            Return _msg_Main_Document_Position_SerialNumberFailed
        End Get
        Set(value As String)
            ' Last setter of the position messages; like the others, it stores the value and
            ' returns nothing.
            _msg_Main_Document_Position_SerialNumberFailed = value
        End Set
    End Property

#End Region

#Region "Beleg - Neueingabe"
    ''' <summary>
    ''' Permission message for creating a new document of the selected type. The Description
    ''' announces #BelegArt# as the token for the document type, alongside #return#.
    ''' </summary>
    <Category("Main_Document"), Description("Hier geben Sie die Nachricht für 'Beleg - Neueingabe - Keine Berechtigung zur Neueingabe der ausgewählten Belegart" & vbNewLine &
            "Platzhalter #return# - für Umbruch | #BelegArt# für Belegart"),
          System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Main_Document_NoAuthority_New() As String
        Get
            Return _msg_Main_Document_NoAuthority_New
        End Get
        Set(value As String)
            _msg_Main_Document_NoAuthority_New = value
        End Set
    End Property

    ''' <summary>
    ''' Permission message for changing a document. It carries #BelegArt# and has its own field, so
    ''' its wording can differ from the create and delete texts.
    ''' </summary>
    <Category("Main_Document"), Description("Hier geben Sie die Nachricht für 'Beleg - Neueingabe - Keine Berechtigung zur Neueingabe der ausgewählten Belegart" & vbNewLine &
            "Platzhalter #return# - für Umbruch | #BelegArt# für Belegart"),
     System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Main_Document_NoAuthority_Change() As String
        Get
            Return _msg_Main_Document_NoAuthority_Change
        End Get
        Set(value As String)
            _msg_Main_Document_NoAuthority_Change = value
        End Set
    End Property

    ''' <summary>
    ''' Permission message for deleting a document. It is the third of three NoAuthority properties,
    ''' and each one stores its text independently.
    ''' </summary>
    <Category("Main_Document"), Description("Hier geben Sie die Nachricht für 'Beleg - Neueingabe - Keine Berechtigung zur Neueingabe der ausgewählten Belegart" & vbNewLine &
            "Platzhalter #return# - für Umbruch | #BelegArt# für Belegart"),
     System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Main_Document_NoAuthority_Delete() As String
        Get
            Return _msg_Main_Document_NoAuthority_Delete
        End Get
        Set(value As String)
            _msg_Main_Document_NoAuthority_Delete = value
        End Set
    End Property
#End Region

#Region "Beleg - Fakturation"
    ''' <summary>
    ''' Message for a contract end date that failed during automatic invoice creation. The
    ''' Description announces six tokens, from #VertragId# to #VertragNummer#, plus #return#. The
    ''' getter returns all of them unexpanded, so whatever fills in contract and customer values
    ''' must match the token spelling exactly.
    ''' </summary>
    <Category("Main_Document"), Description("Hier geben Sie die Nachricht für 'Beleg - Fakturation - Automatische Rechnungserstellung - Fehlern eines Vertrag-Enddatums' ein." & vbNewLine &
            "Platzhalter #return# - für Umbruch | #VertragId# - für Vertrag-ID | #KundeId# - für Kunde-ID | #Matchcode# - für Kunde-Matchcode | #VertragName# - für Vertrag-Name | #VertragNummer# - für Vertrag-Nummer"),
     System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Main_Document_ControlBilling_FailedEndDate() As String
        Get
            Return _msg_Main_Document_ControlBilling_FailedEndDate
        End Get
        Set(value As String)
            ' The field is overwritten as a whole; the six tokens are not parsed or checked when
            ' the value is set.
            _msg_Main_Document_ControlBilling_FailedEndDate = value
        End Set
    End Property
#End Region

#Region "Description-Field"
    ''' <summary>
    ''' Start of the caption and abbreviation entries. These Description attributes have no
    ''' vbNewLine parts and no DesignerSerializationVisibility attribute, so the default
    ''' serialization visibility applies to them. This one is the abbreviation for the
    ''' commercial-agency source kind.
    ''' </summary>
    <Category("Main_Document"), Description("Hier geben Sie die Abkürzung eines Description-Feldes für 'Grundbeleg-Art Handelsvertretung' an.")>
    Public Overrides Property des_Main_Document_SourceCommercialAgency_Abbreviation() As String
        Get
            Return _des_Main_Document_SourceCommercialAgency_Abbreviation
        End Get
        Set(value As String)
            _des_Main_Document_SourceCommercialAgency_Abbreviation = value
        End Set
    End Property

    ''' <summary>
    ''' Abbreviation for the billing source kind. It is stored apart from its full caption further
    ''' down, so the short and long forms can be edited separately.
    ''' </summary>
    <Category("Main_Document"), Description("Hier geben Sie die Abkürzung eines Description-Feldes für 'Grundbeleg-Art Faktura' an.")>
    Public Overrides Property des_Main_Document_SourceBilling_Abbreviation() As String
        Get
            Return _des_Main_Document_SourceBilling_Abbreviation
        End Get
        Set(value As String)
            _des_Main_Document_SourceBilling_Abbreviation = value
        End Set
    End Property

    ''' <summary>
    ''' Abbreviation for the ordering source kind, the third of the three abbreviations.
    ''' </summary>
    <Category("Main_Document"), Description("Hier geben Sie die Abkürzung eines Description-Feldes für 'Grundbeleg-Art Bestellung' an.")>
    Public Overrides Property des_Main_Document_SourceOrdering_Abbreviation() As String
        Get
            Return _des_Main_Document_SourceOrdering_Abbreviation
        End Get
        Set(value As String)
            _des_Main_Document_SourceOrdering_Abbreviation = value
        End Set
    End Property

    ''' <summary>
    ''' Full caption for the commercial-agency source kind. It pairs with the abbreviation at the
    ''' top of this region but shares no field with it.
    ''' </summary>
    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Grundbeleg-Art Handelsvertretung' an.")>
    Public Overrides Property des_Main_Document_SourceCommercialAgency() As String
        Get
            Return _des_Main_Document_SourceCommercialAgency
        End Get
        Set(value As String)
            _des_Main_Document_SourceCommercialAgency = value
        End Set
    End Property

    ''' <summary>
    ''' Full caption for the billing source kind.
    ''' </summary>
    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Grundbeleg-Art Faktura' an.")>
    Public Overrides Property des_Main_Document_SourceBilling() As String
        Get
            Return _des_Main_Document_SourceBilling
        End Get
        Set(value As String)
            _des_Main_Document_SourceBilling = value
        End Set
    End Property

    ''' <summary>
    ''' Full caption for the ordering source kind. An empty string assigned here is returned as
    ''' empty.
    ''' </summary>
    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Grundbeleg-Art Bestellung' an.")>
    Public Overrides Property des_Main_Document_SourceOrdering() As String
        Get
            Return _des_Main_Document_SourceOrdering
        End Get
        Set(value As String)
            _des_Main_Document_SourceOrdering = value
        End Set
    End Property

    ''' <summary>
    ''' Start of the document-type captions, which run from request through cash-receipt return.
    ''' Each type has its own property and field.
    ''' </summary>
    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Beleg-Art Anfrage' an.")>
    Public Overrides Property des_Main_Document_Type_Request() As String
        Get
            Return _des_Main_Document_Type_Request
        End Get
        Set(value As String)
            _des_Main_Document_Type_Request = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the order-placement document type, distinct from the order caption that follows.
    ''' </summary>
    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Beleg-Art Bestellung' an.")>
    Public Overrides Property des_Main_Document_Type_Booking() As String
        Get
            Return _des_Main_Document_Type_Booking
        End Get
        Set(value As String)
            _des_Main_Document_Type_Booking = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the offer document type.
    ''' </summary>
    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Beleg-Art Angebot' an.")>
    Public Overrides Property des_Main_Document_Type_Offering() As String
        Get
            Return _des_Main_Document_Type_Offering
        End Get
        Set(value As String)
            _des_Main_Document_Type_Offering = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the customer-order document type.
    ''' </summary>
    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Beleg-Art Auftrag' an.")>
    Public Overrides Property des_Main_Document_Type_Order() As String
        Get
            Return _des_Main_Document_Type_Order
        End Get
        Set(value As String)
            _des_Main_Document_Type_Order = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the delivery-note document type.
    ''' </summary>
    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Beleg-Art Lieferschein' an.")>
    Public Overrides Property des_Main_Document_Type_Delivery() As String
        Get
            Return _des_Main_Document_Type_Delivery
        End Get
        Set(value As String)
            _des_Main_Document_Type_Delivery = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the invoice document type.
    ''' </summary>
    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Beleg-Art Rechnung' an.")>
    Public Overrides Property des_Main_Document_Type_Bill() As String
        Get
            Return _des_Main_Document_Type_Bill
        End Get
        Set(value As String)
            _des_Main_Document_Type_Bill = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the credit-note document type.
    ''' </summary>
    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Beleg-Art Gutschrift' an.")>
    Public Overrides Property des_Main_Document_Type_Credit() As String
        Get
            Return _des_Main_Document_Type_Credit
        End Get
        Set(value As String)
            _des_Main_Document_Type_Credit = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the cash-receipt document type. Its return counterpart follows as a separate
    ''' property.
    ''' </summary>
    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Beleg-Art Kassenbeleg' an.")>
    Public Overrides Property des_Main_Document_Type_Cash() As String
        Get
            Return _des_Main_Document_Type_Cash
        End Get
        Set(value As String)
            _des_Main_Document_Type_Cash = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for a cash-receipt return. It is the last document-type caption before the status
    ''' captions begin.
    ''' </summary>
    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Beleg-Art Kassenbeleg-Retoure' an.")>
    Public Overrides Property des_Main_Document_Type_CashCancellation() As String
        Get
            Return _des_Main_Document_Type_CashCancellation
        End Get
        Set(value As String)
            _des_Main_Document_Type_CashCancellation = value
        End Set
    End Property

    ''' <summary>
    ''' Start of the document-status captions. This one labels a document whose status is Ok.
    ''' </summary>
    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Beleg-Status Ok' an.")>
    Public Overrides Property des_Main_Document_Status_Ok() As String
        Get
            Return _des_Main_Document_Status_Ok
        End Get
        Set(value As String)
            _des_Main_Document_Status_Ok = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the outstanding status. The dunning captions that follow refine it and share the
    ''' OutstandingDunningStatus name prefix.
    ''' </summary>
    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Beleg-Status Offen' an.")>
    Public Overrides Property des_Main_Document_Status_Outstanding() As String
        Get
            Return _des_Main_Document_Status_Outstanding
        End Get
        Set(value As String)
            _des_Main_Document_Status_Outstanding = value
        End Set
    End Property

    ''' <summary>
    ''' The dunning captions numbered 0 to 3 differ only in their digit suffix. Each one keeps its
    ''' own field, so renaming one level leaves the others untouched.
    ''' </summary>
    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Beleg-Status Kontoauszug erhalten' an.")>
    Public Overrides Property des_Main_Document_Status_OutstandingDunningStatus0() As String
        Get
            Return _des_Main_Document_Status_OutstandingDunningStatus0
        End Get
        Set(value As String)
            _des_Main_Document_Status_OutstandingDunningStatus0 = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the first dunning level.
    ''' </summary>
    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Beleg-Status 1. Mahnung erhalten' an.")>
    Public Overrides Property des_Main_Document_Status_OutstandingDunningStatus1() As String
        Get
            Return _des_Main_Document_Status_OutstandingDunningStatus1
        End Get
        Set(value As String)
            _des_Main_Document_Status_OutstandingDunningStatus1 = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the second dunning level.
    ''' </summary>
    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Beleg-Status 2. Mahnung erhalten' an.")>
    Public Overrides Property des_Main_Document_Status_OutstandingDunningStatus2() As String
        Get
            Return _des_Main_Document_Status_OutstandingDunningStatus2
        End Get
        Set(value As String)
            _des_Main_Document_Status_OutstandingDunningStatus2 = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the third dunning level, the highest numbered one; the remaining dunning
    ''' captions use names instead of digits.
    ''' </summary>
    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Beleg-Status 3. Mahnung erhalten' an.")>
    Public Overrides Property des_Main_Document_Status_OutstandingDunningStatus3() As String
        Get
            Return _des_Main_Document_Status_OutstandingDunningStatus3
        End Get
        Set(value As String)
            _des_Main_Document_Status_OutstandingDunningStatus3 = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the status in which a lawyer handles the claim.
    ''' </summary>
    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Beleg-Status Rechtsanwalt' an.")>
    Public Overrides Property des_Main_Document_Status_OutstandingDunningStatusAdvocat() As String
        Get
            Return _des_Main_Document_Status_OutstandingDunningStatusAdvocat
        End Get
        Set(value As String)
            _des_Main_Document_Status_OutstandingDunningStatusAdvocat = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the title status.
    ''' </summary>
    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Beleg-Status Titel' an.")>
    Public Overrides Property des_Main_Document_Status_OutstandingDunningStatusSection() As String
        Get
            Return _des_Main_Document_Status_OutstandingDunningStatusSection
        End Get
        Set(value As String)
            _des_Main_Document_Status_OutstandingDunningStatusSection = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the written-off status.
    ''' </summary>
    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Beleg-Status Ausgebucht' an.")>
    Public Overrides Property des_Main_Document_Status_OutstandingDunningStatusAdjust() As String
        Get
            Return _des_Main_Document_Status_OutstandingDunningStatusAdjust
        End Get
        Set(value As String)
            _des_Main_Document_Status_OutstandingDunningStatusAdjust = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the debt-collection status, the last of the status captions.
    ''' </summary>
    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Beleg-Status Inkasso' an.")>
    Public Overrides Property des_Main_Document_Status_OutstandingDunningStatusCashing() As String
        Get
            Return _des_Main_Document_Status_OutstandingDunningStatusCashing
        End Get
        Set(value As String)
            _des_Main_Document_Status_OutstandingDunningStatusCashing = value
        End Set
    End Property

    ''' <summary>
    ''' Start of the five position-kind captions. This one is for an ordinary position.
    ''' </summary>
    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Positions-Art Position' an.")>
    Public Overrides Property des_Main_Document_Position_Character_Position() As String
        Get
            Return _des_Main_Document_Position_Character_Position
        End Get
        Set(value As String)
            _des_Main_Document_Position_Character_Position = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for an optional (eventual) position.
    ''' </summary>
    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Positions-Art Eventual-Position' an.")>
    Public Overrides Property des_Main_Document_Position_Character_EventualPosition() As String
        Get
            Return _des_Main_Document_Position_Character_EventualPosition
        End Get
        Set(value As String)
            _des_Main_Document_Position_Character_EventualPosition = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for a comment position.
    ''' </summary>
    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Positions-Art Kommentar' an.")>
    Public Overrides Property des_Main_Document_Position_Character_Comment() As String
        Get
            Return _des_Main_Document_Position_Character_Comment
        End Get
        Set(value As String)
            _des_Main_Document_Position_Character_Comment = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for a subtotal position.
    ''' </summary>
    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Positions-Art Zwischensumme' an.")>
    Public Overrides Property des_Main_Document_Position_Character_SubTotal() As String
        Get
            Return _des_Main_Document_Position_Character_SubTotal
        End Get
        Set(value As String)
            _des_Main_Document_Position_Character_SubTotal = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for a page-break position, the last property in the class.
    ''' </summary>
    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Positions-Art Seitenvorschub' an.")>
    Public Overrides Property des_Main_Document_Position_Character_FormFeed() As String
        Get
            Return _des_Main_Document_Position_Character_FormFeed
        End Get
        Set(value As String)
            ' Like every setter above, it assigns straight to the backing field, so the most
            ' recent assignment wins.
            _des_Main_Document_Position_Character_FormFeed = value
        End Set
    End Property
#End Region

#End Region

End Class
