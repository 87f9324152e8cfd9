' Holds the captions for the document screen: its buttons, its section and document-type
' headlines, and its header field labels, each as an overridable property that passes straight
' through to its own backing field. Button captions are typed TextType and every label caption is
' typed Text, so a value cannot be moved between the two groups without a conversion. Every
' property carries Category "Main_Document", so a property grid lists them all in one group no
' matter which Region block they sit in, and the Description attribute supplies the German help
' line shown under the selected entry. DesignerSerializationVisibility.Content tells the designer
' serializer to write out the members of each caption object rather than a single reference to it.
' No property validates, converts or raises a change notification, and none depends on another, so
' they may be read and written in any order.
Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Main_Document"

#Region "Button"

#Region "Main_Document.Position"

    ''' <summary>
    ''' Die Beschriftung des Buttons für Automatische Rechnungserstellung - Ende
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Beleg - Automatische Rechnungserstellung - Ende' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_Document_ControlBilling_End As TextType
        Get
            ' No fallback or default is applied here, so a caption that was never assigned comes
            ' back in whatever state the backing field holds; this button belongs with the
            ' ControlBilling headline label further down.
            Return _btn_Main_Document_ControlBilling_End
        End Get
        Set(value As TextType)
            ' The value is stored without any check, so Nothing is accepted and later returned as
            ' is by the getter; code that draws the button has to handle that case.
            _btn_Main_Document_ControlBilling_End = value
        End Set
    End Property
    ''' <summary>
    ''' Die Beschriftung des Buttons für Eingabe Normal-Position
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Beleg - Position - Eingabe Normal-Position' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_Document_Position_Normal As TextType
        Get
            ' This is the first of six Position properties (normal, contingency item, comment,
            ' subtotal, form feed, article info); each has its own field, so changing one caption
            ' leaves the other five untouched.
            Return _btn_Main_Document_Position_Normal
        End Get
        Set(value As TextType)
            ' The property is Overridable, so a derived language class can replace this setter; a
            ' write through a LanguageOptions reference then runs the derived code instead of this
            ' assignment.
            _btn_Main_Document_Position_Normal = value
        End Set
    End Property
    ''' <summary>
    ''' Die Beschriftung des Buttons für Eingabe Eventual-Position
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Beleg - Position - Eingabe Eventual-Position' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_Document_Position_ContingencyItem As TextType
        Get
            ' Kept apart from the normal-position caption so the two entry buttons can carry
            ' different wording; the getter hands back the stored object unchanged.
            Return _btn_Main_Document_Position_ContingencyItem
        End Get
        Set(value As TextType)
            ' Plain assignment: the last write wins and the earlier caption is dropped without any
            ' notification, so an open screen shows the new text only if it reads the property
            ' again.
            _btn_Main_Document_Position_ContingencyItem = value
        End Set
    End Property
    ''' <summary>
    ''' Die Beschriftung des Buttons für Eingabe Kommentar
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Beleg - Position - Eingabe Kommentar' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_Document_Position_Comment As TextType
        Get
            ' Returns the caption of the comment-entry button; because the type is TextType, like
            ' the other button captions, it can be assigned from another button property but not
            ' from a label property typed Text.
            Return _btn_Main_Document_Position_Comment
        End Get
        Set(value As TextType)
            ' Nothing is validated here; an empty or Nothing caption is stored exactly as given.
            _btn_Main_Document_Position_Comment = value
        End Set
    End Property

    ''' <summary>
    ''' Die Beschriftung des Buttons für Eingabe Zwischen-Summe
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Beleg - Position - Eingabe Zwischensumme' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_Document_Position_SubTotal As TextType
        Get
            ' Subtotal entry caption; the Description spells it "Zwischensumme" while the summary
            ' writes "Zwischen-Summe", and only the Description string appears in a property grid.
            Return _btn_Main_Document_Position_SubTotal
        End Get
        Set(value As TextType)
            ' Replaces the stored subtotal caption; a derived class overriding the getter alone
            ' would still have this base setter write the field that the base getter reads.
            _btn_Main_Document_Position_SubTotal = value
        End Set
    End Property
    ''' <summary>
    ''' Die Beschriftung des Buttons für Eingabe Seitenvorschub
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Beleg - Position - Eingabe Seitenvorschubs' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_Document_Position_FormFeed As TextType
        Get
            ' Returns the form-feed entry caption; nothing in this property connects it to actual
            ' page breaking, it only carries the text.
            Return _btn_Main_Document_Position_FormFeed
        End Get
        Set(value As TextType)
            ' Assignment without checks, as with the other Position captions.
            _btn_Main_Document_Position_FormFeed = value
        End Set
    End Property
    ''' <summary>
    ''' Die Beschriftung des Buttons für Eingabe Artikel-Info
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Beleg - Position - Artikel-Info' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_Document_Position_ArticleInfo As TextType
        Get
            ' Article-info caption; it lives in the Position region and its Description names the
            ' position area, though unlike the other five it is not an entry button.
            Return _btn_Main_Document_Position_ArticleInfo
        End Get
        Set(value As TextType)
            ' Stores the article-info caption; passing Nothing clears it without raising an error.
            _btn_Main_Document_Position_ArticleInfo = value
        End Set
    End Property

    ''' <summary>
    ''' Die Beschriftung des Buttons für Hv. Provision ausschütten
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Beleg - HV. Provision übertragen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_Document_TransferCommercialAgencyDocuments As TextType
        Get
            ' Caption for the button that transfers the commercial-agency commission; it sits
            ' outside the Position group, alongside the CommercialAgency headlines in the label
            ' section below.
            Return _btn_Main_Document_TransferCommercialAgencyDocuments
        End Get
        Set(value As TextType)
            ' Last of the button setters; every button property shares this pattern of storing the
            ' value directly with no side effects.
            _btn_Main_Document_TransferCommercialAgencyDocuments = value
        End Set
    End Property

#End Region

#End Region

#Region "Label"

#Region "Überschriften"
    ''' <summary>
    ''' Die Beschriftung des Label für die Überschrift 'Suche...'
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Suche - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_Search_Headline As Text
        Get
            ' Label captions begin here and use the type Text rather than TextType; this one heads
            ' the search area of the document screen.
            Return _lbl_Main_Document_Search_Headline
        End Get
        Set(value As Text)
            ' Stores the search headline; the designer serializes the members of the assigned
            ' object because of the Content visibility setting.
            _lbl_Main_Document_Search_Headline = value
        End Set
    End Property
    ''' <summary>
    ''' Die Beschriftung des Label für die Überschrift 'Zusatz-Eingaben...'
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Zusatzeingabe - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_AdditionalInput_Headline As Text
        Get
            ' Headline for the additional-input area; it has its own field, so it is independent
            ' of the search headline even if both show the same words.
            Return _lbl_Main_Document_AdditionalInput_Headline
        End Get
        Set(value As Text)
            ' Direct assignment; no trimming or length limit is applied to the headline.
            _lbl_Main_Document_AdditionalInput_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Die Beschriftung des Label für die Überschrift 'Handelsvertretung'
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Handelsvertretung - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_CommercialAgency_Headline As Text
        Get
            ' Parent headline for the commercial-agency section; the five CommercialAgency
            ' document headlines that follow (offer, order, delivery note, bill, credit) each keep
            ' a separate value.
            Return _lbl_Main_Document_CommercialAgency_Headline
        End Get
        Set(value As Text)
            ' Changing this section headline does not cascade to the five document headlines
            ' beneath it; each one has to be set on its own.
            _lbl_Main_Document_CommercialAgency_Headline = value
        End Set
    End Property
    ''' <summary>
    ''' Die Beschriftung des Label für die Überschrift 'Angebot'
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Handelsvertretung - Angebot - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_CommercialAgency_Offering_Headline As Text
        Get
            ' Offer headline within the commercial-agency section; the Billing section has its own
            ' offer headline, so the same word can be worded differently in each section.
            Return _lbl_Main_Document_CommercialAgency_Offering_Headline
        End Get
        Set(value As Text)
            ' Writes only the commercial-agency offer caption;
            ' lbl_Main_Document_Billing_Offering_Headline is a separate field and stays as it is.
            _lbl_Main_Document_CommercialAgency_Offering_Headline = value
        End Set
    End Property
    ''' <summary>
    ''' Die Beschriftung des Label für die Überschrift 'Auftrag'
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Handelsvertretung - Auftrag - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_CommercialAgency_Order_Headline As Text
        Get
            ' Order headline for the commercial-agency section, mirrored by
            ' lbl_Main_Document_Billing_Order_Headline in the billing section.
            Return _lbl_Main_Document_CommercialAgency_Order_Headline
        End Get
        Set(value As Text)
            ' Stores the value as given; a Nothing here leaves the commercial-agency order
            ' headline without a caption object.
            _lbl_Main_Document_CommercialAgency_Order_Headline = value
        End Set
    End Property
    ''' <summary>
    ''' Die Beschriftung des Label für die Überschrift 'Lieferschein'
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Handelsvertretung - Lieferschein - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_CommercialAgency_Delivery_Headline As Text
        Get
            ' Delivery-note headline in the commercial-agency section; the name says Delivery, the
            ' summary says 'Lieferschein'.
            Return _lbl_Main_Document_CommercialAgency_Delivery_Headline
        End Get
        Set(value As Text)
            ' Plain store with no event, so a bound form does not refresh until it reads the
            ' property again.
            _lbl_Main_Document_CommercialAgency_Delivery_Headline = value
        End Set
    End Property
    ''' <summary>
    ''' Die Beschriftung des Label für die Überschrift 'Rechnung'
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Handelsvertretung - Rechnung - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_CommercialAgency_Bill_Headline As Text
        Get
            ' Bill headline for the commercial-agency section; the billing section has both a Bill
            ' and an AAccountBill headline, while this section has only this one.
            Return _lbl_Main_Document_CommercialAgency_Bill_Headline
        End Get
        Set(value As Text)
            ' Overwrites the commercial-agency bill caption only.
            _lbl_Main_Document_CommercialAgency_Bill_Headline = value
        End Set
    End Property
    ''' <summary>
    ''' Die Beschriftung des Label für die Überschrift 'Gutschrift'
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Handelsvertretung - Gutschrift - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_CommercialAgency_Credit_Headline As Text
        Get
            ' Credit-note headline, the last of the five commercial-agency document headlines.
            Return _lbl_Main_Document_CommercialAgency_Credit_Headline
        End Get
        Set(value As Text)
            ' Assignment without validation, matching every other caption setter in this class.
            _lbl_Main_Document_CommercialAgency_Credit_Headline = value
        End Set
    End Property
    ''' <summary>
    ''' Die Beschriftung des Label für die Überschrift 'Fakturation'
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Fakturation - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_Billing_Headline As Text
        Get
            ' Parent headline for the billing section; the ten Billing document headlines that
            ' follow, from Retoure through AccountStatement, are stored separately.
            Return _lbl_Main_Document_Billing_Headline
        End Get
        Set(value As Text)
            ' Setting the section headline leaves the ten document headlines below it unchanged.
            _lbl_Main_Document_Billing_Headline = value
        End Set
    End Property
    ''' <summary>
    ''' Die Beschriftung des Label für die Überschrift 'Retoure'
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Fakturation - Retoure - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_Billing_Retoure_Headline As Text
        Get
            ' Return headline; it appears only in the billing section and has no counterpart under
            ' CommercialAgency.
            Return _lbl_Main_Document_Billing_Retoure_Headline
        End Get
        Set(value As Text)
            ' Stores the return headline; the name keeps the spelling Retoure, so searches for an
            ' English form will not find it.
            _lbl_Main_Document_Billing_Retoure_Headline = value
        End Set
    End Property
    ''' <summary>
    ''' Die Beschriftung des Label für die Überschrift 'Angebot'
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Fakturation - Angebot - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_Billing_Offering_Headline As Text
        Get
            ' Offer headline in the billing section; independent of the commercial-agency offer
            ' headline even though both summaries read 'Angebot'.
            Return _lbl_Main_Document_Billing_Offering_Headline
        End Get
        Set(value As Text)
            ' Writes only the billing offer caption.
            _lbl_Main_Document_Billing_Offering_Headline = value
        End Set
    End Property
    ''' <summary>
    ''' Die Beschriftung des Label für die Überschrift 'Auftrag'
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Fakturation - Auftrag - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_Billing_Order_Headline As Text
        Get
            ' Order headline in the billing section, parallel to the commercial-agency order
            ' headline.
            Return _lbl_Main_Document_Billing_Order_Headline
        End Get
        Set(value As Text)
            ' Direct assignment; the previous caption object is simply replaced.
            _lbl_Main_Document_Billing_Order_Headline = value
        End Set
    End Property
    ''' <summary>
    ''' Die Beschriftung des Label für die Überschrift 'Lieferschein'
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Fakturation - Lieferschein - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_Billing_Delivery_Headline As Text
        Get
            ' Delivery-note headline in the billing section.
            Return _lbl_Main_Document_Billing_Delivery_Headline
        End Get
        Set(value As Text)
            ' Stores the value without checks or notification.
            _lbl_Main_Document_Billing_Delivery_Headline = value
        End Set
    End Property
    ''' <summary>
    ''' Die Beschriftung des Label für die Überschrift 'Rechnung'
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Fakturation - Rechnung - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_Billing_Bill_Headline As Text
        Get
            ' Bill headline in the billing section; its Description is 'Beleg - Fakturation -
            ' Rechnung - Überschrift'.
            Return _lbl_Main_Document_Billing_Bill_Headline
        End Get
        Set(value As Text)
            ' Replaces the billing bill caption; AAccountBill below has its own field and is not
            ' touched.
            _lbl_Main_Document_Billing_Bill_Headline = value
        End Set
    End Property
    ''' <summary>
    ''' Die Beschriftung des Label für die Überschrift 'Gutschrift'
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Fakturation - Gutschrift - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_Billing_Credit_Headline As Text
        Get
            ' Credit-note headline in the billing section.
            Return _lbl_Main_Document_Billing_Credit_Headline
        End Get
        Set(value As Text)
            ' Plain store; Nothing is accepted.
            _lbl_Main_Document_Billing_Credit_Headline = value
        End Set
    End Property
    ''' <summary>
    ''' Die Beschriftung des Label für die Überschrift 'Anfrage beim Lieferant'
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Fakturation - Anfrage beim Lieferant - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_Billing_Request_Headline As Text
        Get
            ' Headline for a request to a supplier; its Description names the supplier
            ' ('Lieferant'), in contrast to the customer-facing billing headlines above.
            Return _lbl_Main_Document_Billing_Request_Headline
        End Get
        Set(value As Text)
            ' Stores the supplier-request caption directly.
            _lbl_Main_Document_Billing_Request_Headline = value
        End Set
    End Property
    ''' <summary>
    ''' Die Beschriftung des Label für die Überschrift 'Bestellung beim Lieferant'
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Fakturation - Bestellung beim Lieferant - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_Billing_Booking_Headline As Text
        Get
            ' Headline for an order placed with a supplier; the property name says Booking, while
            ' the summary and Description call it 'Bestellung beim Lieferant'.
            Return _lbl_Main_Document_Billing_Booking_Headline
        End Get
        Set(value As Text)
            ' Direct assignment, with the same behavior as the other headline setters.
            _lbl_Main_Document_Billing_Booking_Headline = value
        End Set
    End Property
    ''' <summary>
    ''' Die Beschriftung des Label für die Überschrift 'Rechnung'
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Fakturation - Rechnung - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_Billing_AAccountBill_Headline As Text
        Get
            ' A second bill headline in the billing section; its summary and Description read
            ' 'Rechnung', so in a property grid it is told apart from
            ' lbl_Main_Document_Billing_Bill_Headline only by its property name.
            Return _lbl_Main_Document_Billing_AAccountBill_Headline
        End Get
        Set(value As Text)
            ' Writes the AAccountBill caption only; the Billing_Bill headline keeps its own value.
            _lbl_Main_Document_Billing_AAccountBill_Headline = value
        End Set
    End Property
    ''' <summary>
    ''' Die Beschriftung des Label für die Überschrift 'Kontoauszug'
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Fakturation - Kontoauszug - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_Billing_AccountStatement_Headline As Text
        Get
            ' Account-statement headline, the last of the ten billing document headlines.
            Return _lbl_Main_Document_Billing_AccountStatement_Headline
        End Get
        Set(value As Text)
            ' Stores the account-statement caption unchanged.
            _lbl_Main_Document_Billing_AccountStatement_Headline = value
        End Set
    End Property
    ''' <summary>
    ''' Die Beschriftung des Label für die Überschrift 'Automatische Rechnungserstellung'
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Fakturation - Automatische Rechnungserstellung - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_ControlBilling_Headline As Text
        Get
            ' Headline for automatic invoice creation; it pairs with the
            ' btn_Main_Document_ControlBilling_End button caption at the top of this class, which
            ' uses TextType instead of Text.
            Return _lbl_Main_Document_ControlBilling_Headline
        End Get
        Set(value As Text)
            ' Assigning this headline does not change the matching end button caption; the two are
            ' kept in separate fields.
            _lbl_Main_Document_ControlBilling_Headline = value
        End Set
    End Property

#End Region

#Region "Beleg-Informationen"
    ''' <summary>
    ''' die Beschriftung des Label für 'Verknüpfung'
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Verknüpfung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_Link As Text
        Get
            ' Document-information labels begin here; this one captions the link field of a
            ' document.
            Return _lbl_Main_Document_Link
        End Get
        Set(value As Text)
            ' Stores the link label; no check on content or length is made.
            _lbl_Main_Document_Link = value
        End Set
    End Property
    ''' <summary>
    ''' die Beschriftung des Label für 'Datum'
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Datum' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_Date As Text
        Get
            ' Label for the document date; it is distinct from the creation-date label and from
            ' the customer's document date below.
            Return _lbl_Main_Document_Date
        End Get
        Set(value As Text)
            ' Direct store of the date label caption.
            _lbl_Main_Document_Date = value
        End Set
    End Property
    ''' <summary>
    ''' die Beschriftung des Label für 'Erstellungs-Datum'
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Erstellungs-Datum' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_CreationDate As Text
        Get
            ' Creation-date label, separate from the plain date label so the two fields can carry
            ' different captions.
            Return _lbl_Main_Document_CreationDate
        End Get
        Set(value As Text)
            ' Plain assignment with no notification.
            _lbl_Main_Document_CreationDate = value
        End Set
    End Property
    ''' <summary>
    ''' die Beschriftung des Label für 'Lieferant'
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Lieferant' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_Distributor As Text
        Get
            ' Supplier label; the property name says Distributor, while the summary says
            ' 'Lieferant'.
            Return _lbl_Main_Document_Distributor
        End Get
        Set(value As Text)
            ' Stores the supplier label unchanged.
            _lbl_Main_Document_Distributor = value
        End Set
    End Property
    ''' <summary>
    ''' die Beschriftung des Label für 'Vertreter'
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Vertreter' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_Agent As Text
        Get
            ' Label for the sales representative ('Vertreter').
            Return _lbl_Main_Document_Agent
        End Get
        Set(value As Text)
            ' Assignment only; the agent label has no link to the commercial-agency headlines.
            _lbl_Main_Document_Agent = value
        End Set
    End Property
    ''' <summary>
    ''' die Beschriftung des Label für 'Beleg-Merkmal'
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Beleg-Merkmal' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_DocumentNote As Text
        Get
            ' Label for the document attribute field; the name says DocumentNote, while the
            ' summary reads 'Beleg-Merkmal'.
            Return _lbl_Main_Document_DocumentNote
        End Get
        Set(value As Text)
            ' Direct store; Nothing is kept as Nothing.
            _lbl_Main_Document_DocumentNote = value
        End Set
    End Property
    ''' <summary>
    ''' die Beschriftung des Label für 'Vorgangs-Nummer'
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Vorgangs-Nummer' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_ProcessNumber As Text
        Get
            ' Process-number label ('Vorgangs-Nummer'), kept apart from the free document-number
            ' label that follows.
            Return _lbl_Main_Document_ProcessNumber
        End Get
        Set(value As Text)
            ' Stores the process-number caption.
            _lbl_Main_Document_ProcessNumber = value
        End Set
    End Property
    ''' <summary>
    ''' die Beschriftung des Label für 'freie Beleg-Nummer'
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - freie Beleg-Nummer' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_DocumentNumber As Text
        Get
            ' Label for the free document number; the word 'freie' appears only in the summary and
            ' Description, not in the property name.
            Return _lbl_Main_Document_DocumentNumber
        End Get
        Set(value As Text)
            ' Plain assignment.
            _lbl_Main_Document_DocumentNumber = value
        End Set
    End Property
    ''' <summary>
    ''' die Beschriftung des Label für 'Beleg-Datum des Kunden'
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Beleg-Datum des Kunden' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_DateCustomer As Text
        Get
            ' First of three customer-side labels (customer's document date, customer's document
            ' number, customer's reference mark), each stored separately.
            Return _lbl_Main_Document_DateCustomer
        End Get
        Set(value As Text)
            ' Stores the customer-date caption without conversion.
            _lbl_Main_Document_DateCustomer = value
        End Set
    End Property
    ''' <summary>
    ''' die Beschriftung des Label für 'Beleg-Nummer des Kunden'
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Beleg-Nummer des Kunden' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_NumberCustomer As Text
        Get
            ' Customer document-number label, the second of the customer-side trio.
            Return _lbl_Main_Document_NumberCustomer
        End Get
        Set(value As Text)
            ' Direct assignment of the customer-number caption.
            _lbl_Main_Document_NumberCustomer = value
        End Set
    End Property
    ''' <summary>
    ''' die Beschriftung des Label für 'Zeichen des Kunden'
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Zeichen des Kunden' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_CustomerMark As Text
        Get
            ' Label for the customer's reference mark ('Zeichen des Kunden'), the last of the
            ' customer-side trio.
            Return _lbl_Main_Document_CustomerMark
        End Get
        Set(value As Text)
            ' Stores the customer-mark caption unchanged.
            _lbl_Main_Document_CustomerMark = value
        End Set
    End Property
    ''' <summary>
    ''' die Beschriftung des Label für 'Beleg-Text'
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Beleg-Text' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_DocumentText As Text
        Get
            ' Document-text label; the header-text and footer-text labels that follow are separate
            ' fields.
            Return _lbl_Main_Document_DocumentText
        End Get
        Set(value As Text)
            ' Plain store of the document-text caption.
            _lbl_Main_Document_DocumentText = value
        End Set
    End Property
    ''' <summary>
    ''' die Beschriftung des Label für 'Beleg-Kopftext'
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Beleg-Kopftext' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_HeaderText As Text
        Get
            ' Header-text label ('Beleg-Kopftext').
            Return _lbl_Main_Document_HeaderText
        End Get
        Set(value As Text)
            ' Stores the header-text caption; the footer-text caption is not affected.
            _lbl_Main_Document_HeaderText = value
        End Set
    End Property
    ''' <summary>
    ''' die Beschriftung des Label für 'Beleg-Fusstext'
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Beleg-Fusstext' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_FooterText As Text
        Get
            ' Footer-text label; the Description writes 'Fusstext' with a double s, and that
            ' spelling is what a property grid shows.
            Return _lbl_Main_Document_FooterText
        End Get
        Set(value As Text)
            ' Direct assignment of the footer caption.
            _lbl_Main_Document_FooterText = value
        End Set
    End Property
    ''' <summary>
    ''' die Beschriftung des Label für 'Voraussichtliches Lieferdatum'
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Voraussichtliches Lieferdatum' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_ExpectedDeliveryDate As Text
        Get
            ' Expected delivery date label; the next property covers the same expectation as a
            ' calendar week ('KW'), so there are two captions for one concept.
            Return _lbl_Main_Document_ExpectedDeliveryDate
        End Get
        Set(value As Text)
            ' Stores the expected-date caption independently of the calendar-week caption.
            _lbl_Main_Document_ExpectedDeliveryDate = value
        End Set
    End Property
    ''' <summary>
    ''' die Beschriftung des Label für 'Voraussichtliches Lieferwoche (KW)'
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Voraussichtliches Lieferwoche (KW)' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_ExpectedDeliveryCalendarWeek As Text
        Get
            ' Expected delivery calendar-week label; its Description keeps the wording
            ' 'Voraussichtliches Lieferwoche (KW)' exactly as written.
            Return _lbl_Main_Document_ExpectedDeliveryCalendarWeek
        End Get
        Set(value As Text)
            ' Plain assignment; changing this caption does not touch the expected-date label.
            _lbl_Main_Document_ExpectedDeliveryCalendarWeek = value
        End Set
    End Property
    ''' <summary>
    ''' die Beschriftung des Label für 'Liefer-Information'
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Liefer-Information' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_DeliveryInfo As Text
        Get
            ' Label for free delivery information, placed between the expected and the desired
            ' delivery labels.
            Return _lbl_Main_Document_DeliveryInfo
        End Get
        Set(value As Text)
            ' Stores the delivery-info caption.
            _lbl_Main_Document_DeliveryInfo = value
        End Set
    End Property
    ''' <summary>
    ''' die Beschriftung des Label für 'Wunsch Liefertermin des Kunden'
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Wunsch Liefertermin des Kunden' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_DesiredDeliveryDate As Text
        Get
            ' Customer's desired delivery date label; it mirrors the expected-date label, but on
            ' the customer side.
            Return _lbl_Main_Document_DesiredDeliveryDate
        End Get
        Set(value As Text)
            ' Direct store; no link to the expected-date label is kept.
            _lbl_Main_Document_DesiredDeliveryDate = value
        End Set
    End Property
    ''' <summary>
    ''' die Beschriftung des Label für 'Wunsch Liefer-KW des Kunden'
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Wunsch Liefer-KW des Kunden' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_DesiredDeliveryCalendarWeek As Text
        Get
            ' Customer's desired delivery calendar-week label, the last property in this class and
            ' the counterpart to the expected calendar-week label.
            Return _lbl_Main_Document_DesiredDeliveryCalendarWeek
        End Get
        Set(value As Text)
            ' Stores the value as given; like every setter here, it accepts Nothing and raises no
            ' notification.
            _lbl_Main_Document_DesiredDeliveryCalendarWeek = value
        End Set
    End Property


#End Region

#End Region

#End Region

End Class
