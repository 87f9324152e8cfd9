' Holds the localizable captions, tooltip texts and one message text for the record search
' checkboxes, the main image section and the customer sub-distributor section of a form, as part
' of the LanguageOptions class that implements iLanguage_KanBan. Two storage styles sit side by
' side. String properties have getters and setters that pass straight through to a matching field
' whose name ends in _Private. Auto-implemented properties of type Text are marked for content
' serialization. Category and Description attributes let a property grid group the entries by
' section and show an editing hint for each, and since no member reads another, they can be set
' and read in any order.
Imports System.ComponentModel
Imports ZenbeTix.Utils.Language

''' <summary>
''' Sprach-Optionen für die Zeichen-Texte der Controls auf der Formular-Seite 
''' </summary>
Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

    ''' <summary>
    ''' Auto-implemented Text property with no initializer, so it holds Nothing until something
    ''' assigns it; DesignerSerializationVisibility.Content makes the designer write out the members
    ''' of the Text object instead of a reference to it, which lets the caption be edited in place
    ''' in a property grid.
    ''' </summary>
    <Category("RecordSearch")>
    <Description("Hier geben Sie die Beschriftung der Checkbox für 'Suche - alle Adressarten' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_RecordSearch_AllAddressIdentifier As Text

    ''' <summary>
    ''' Second checkbox caption of the RecordSearch group; a property grid groups entries whose
    ''' Category strings are equal, so it is listed next to the one above.
    ''' </summary>
    <Category("RecordSearch")>
    <Description("Hier geben Sie die Beschriftung der Checkbox für 'Suche - Nur in PLZ-Gebiet' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_RecordSearch_SearchOnlyWithPostcode As Text

    ''' <summary>
    ''' String-typed caption with no serialization attribute, whose value lives in
    ''' LabelHeadlineImage_1Normal_Private; since it is Overridable, a derived class that overrides
    ''' it decides for itself whether that field is still used.
    ''' </summary>
    <Category("Main Image")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Bilder des Haupt-Datensatzes' an.")>
    Public Overridable Property LabelHeadlineImage_1Normal As String
        Get
            ' Returns the stored reference unchanged with no fallback text, so a caption that was
            ' never set comes back as Nothing.
            Return LabelHeadlineImage_1Normal_Private
        End Get
        Set(value As String)
            ' Stores whatever is passed, including Nothing or an empty string, without trimming or
            ' checking; a later assignment simply replaces the earlier one.
            LabelHeadlineImage_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' ToolTip partner of the headline caption above; most labels here come as a _1Normal caption
    ''' plus a _3ToolTipNormal tooltip, so adding a label normally means adding both properties and
    ''' their two backing fields.
    ''' </summary>
    <Category("Main Image")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Bilder des Haupt-Datensatzes' an.")>
    Public Overridable Property LabelHeadlineImage_3ToolTipNormal As String
        Get
            ' The tooltip is read on its own; an empty tooltip is returned as empty, and the
            ' caption text is never substituted for it.
            Return LabelHeadlineImage_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Writing the tooltip leaves the caption field untouched, because each has its own
            ' _Private field.
            LabelHeadlineImage_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Heading for the register of image material already created, kept separate from the
    ''' main-record image headline so the two headings can be worded differently.
    ''' </summary>
    <Category("Main Image")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Angelegtes Bildmaterial' an.")>
    Public Overridable Property LabelHeadlineImageRegister_1Normal As String
        Get
            Return LabelHeadlineImageRegister_1Normal_Private
        End Get
        Set(value As String)
            LabelHeadlineImageRegister_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' ToolTip partner of the register heading, set and read independently of its caption.
    ''' </summary>
    <Category("Main Image")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Angelegtes Bildmaterial' an.")>
    Public Overridable Property LabelHeadlineImageRegister_3ToolTipNormal As String
        Get
            Return LabelHeadlineImageRegister_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelHeadlineImageRegister_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the image-name label; its getter and setter follow the same pass-through rule as
    ''' the headline properties above.
    ''' </summary>
    <Category("Main Image")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Bild-Name' an.")>
    Public Overridable Property LabelImageName_1Normal As String
        Get
            Return LabelImageName_1Normal_Private
        End Get
        Set(value As String)
            LabelImageName_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip text for the image-name label, stored in its own _Private field.
    ''' </summary>
    <Category("Main Image")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Bild-Name' an.")>
    Public Overridable Property LabelImageName_3ToolTipNormal As String
        Get
            Return LabelImageName_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelImageName_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' First of three list-view headings for the image search options (name, description, display
    ''' order); these headings have only a caption and no _3ToolTipNormal partner.
    ''' </summary>
    <Category("Main Image")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Bild-Name' an.")>
    Public Overridable Property ListViewHeadlineSearchImageName_1Normal As String
        Get
            Return ListViewHeadlineSearchImageName_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchImageName_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Heading for the description search column; like its two neighbours it is a plain string with
    ''' no tooltip counterpart.
    ''' </summary>
    <Category("Main Image")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Bild-Beschreibung' an.")>
    Public Overridable Property ListViewHeadlineSearchImageDescription_1Normal As String
        Get
            Return ListViewHeadlineSearchImageDescription_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchImageDescription_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Heading for the display-order search column, the last of the three list-view headings.
    ''' </summary>
    <Category("Main Image")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Bild-Anzeigereihenfolge' an.")>
    Public Overridable Property ListViewHeadlineSearchImageOrder_1Normal As String
        Get
            Return ListViewHeadlineSearchImageOrder_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchImageOrder_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Message text for the message box shown when an image material record is deleted; only the
    ''' text is kept here, with no buttons, icon or default answer defined alongside it.
    ''' </summary>
    <Category("Main Image")>
    <Description("Hier geben Sie die Nachricht einer Message-Box für das Löschen eines Bild-Materialsatzes ein.")>
    Public Overridable Property MessageBoxDataSetImageDelete As String
        Get
            ' Without a default wording in the getter, an unset message comes back as Nothing.
            Return MessageBoxDataSetImageDelete_Private
        End Get
        Set(value As String)
            MessageBoxDataSetImageDelete_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Opens the Main_Customer_SubDistributor group. It mirrors the image group's layout: a
    ''' headline and a register headline, each with a tooltip, then caption and tooltip pairs for
    ''' the individual fields.
    ''' </summary>
    <Category("Main_Customer_SubDistributor")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Lieferantinformation des Kunden' an.")>
    Public Overridable Property LabelHeadlineMainCustomerSubDistributor_1Normal As String
        Get
            Return LabelHeadlineMainCustomerSubDistributor_1Normal_Private
        End Get
        Set(value As String)
            LabelHeadlineMainCustomerSubDistributor_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the supplier-information headline, independent of the caption above.
    ''' </summary>
    <Category("Main_Customer_SubDistributor")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Lieferantinformation des Kunden' an.")>
    Public Overridable Property LabelHeadlineMainCustomerSubDistributor_3ToolTipNormal As String
        Get
            Return LabelHeadlineMainCustomerSubDistributor_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelHeadlineMainCustomerSubDistributor_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Heading for the register of supplier information already entered for the customer, kept
    ''' apart from the main headline.
    ''' </summary>
    <Category("Main_Customer_SubDistributor")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Angelegte Lieferantinformationen des Kunden' an.")>
    Public Overridable Property LabelHeadlineMainCustomerSubDistributorRegister_1Normal As String
        Get
            Return LabelHeadlineMainCustomerSubDistributorRegister_1Normal_Private
        End Get
        Set(value As String)
            LabelHeadlineMainCustomerSubDistributorRegister_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip partner of the register heading; both pass values straight through to their own
    ''' _Private fields.
    ''' </summary>
    <Category("Main_Customer_SubDistributor")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Angelegte Lieferantinformationen des Kunden' an.")>
    Public Overridable Property LabelHeadlineMainCustomerSubDistributorRegister_3ToolTipNormal As String
        Get
            Return LabelHeadlineMainCustomerSubDistributorRegister_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelHeadlineMainCustomerSubDistributorRegister_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The per-field String labels start here, with a caption and a tooltip per field; the sequence
    ''' is interrupted by two Text properties for the assortment limit before continuing with
    ''' currency.
    ''' </summary>
    <Category("Main_Customer_SubDistributor")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Lieferant' an.")>
    Public Overridable Property LabelMainCustomerSubDistributorDistributor_1Normal As String
        Get
            Return LabelMainCustomerSubDistributorDistributor_1Normal_Private
        End Get
        Set(value As String)
            LabelMainCustomerSubDistributorDistributor_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the supplier field label.
    ''' </summary>
    <Category("Main_Customer_SubDistributor")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Lieferant' an.")>
    Public Overridable Property LabelMainCustomerSubDistributorDistributor_3ToolTipNormal As String
        Get
            Return LabelMainCustomerSubDistributorDistributor_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelMainCustomerSubDistributorDistributor_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the agent field; agent and supplier are separate properties, so each label can
    ''' be translated on its own.
    ''' </summary>
    <Category("Main_Customer_SubDistributor")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Vertreter' an.")>
    Public Overridable Property LabelMainCustomerSubDistributorAgent_1Normal As String
        Get
            Return LabelMainCustomerSubDistributorAgent_1Normal_Private
        End Get
        Set(value As String)
            LabelMainCustomerSubDistributorAgent_1Normal_Private = value
        End Set
    End Property

    <Category("Main_Customer_SubDistributor")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Vertreter' an.")>
    Public Overridable Property LabelMainCustomerSubDistributorAgent_3ToolTipNormal As String
        Get
            Return LabelMainCustomerSubDistributorAgent_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelMainCustomerSubDistributorAgent_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the customer-number field; only the label text is stored, not any number format.
    ''' </summary>
    <Category("Main_Customer_SubDistributor")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Kunden-Nummer' an.")>
    Public Overridable Property LabelMainCustomerSubDistributorNumber_1Normal As String
        Get
            Return LabelMainCustomerSubDistributorNumber_1Normal_Private
        End Get
        Set(value As String)
            LabelMainCustomerSubDistributorNumber_1Normal_Private = value
        End Set
    End Property

    <Category("Main_Customer_SubDistributor")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Kunden-Nummer' an.")>
    Public Overridable Property LabelMainCustomerSubDistributorNumber_3ToolTipNormal As String
        Get
            Return LabelMainCustomerSubDistributorNumber_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelMainCustomerSubDistributorNumber_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the category field, a separate property from the price-category label further
    ''' down, so each can carry its own wording.
    ''' </summary>
    <Category("Main_Customer_SubDistributor")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Kategorie' an.")>
    Public Overridable Property LabelMainCustomerSubDistributorCategory_1Normal As String
        Get
            Return LabelMainCustomerSubDistributorCategory_1Normal_Private
        End Get
        Set(value As String)
            LabelMainCustomerSubDistributorCategory_1Normal_Private = value
        End Set
    End Property

    <Category("Main_Customer_SubDistributor")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Kategorie' an.")>
    Public Overridable Property LabelMainCustomerSubDistributorCategory_3ToolTipNormal As String
        Get
            Return LabelMainCustomerSubDistributorCategory_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelMainCustomerSubDistributorCategory_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the customer-type field, paired with the tooltip below.
    ''' </summary>
    <Category("Main_Customer_SubDistributor")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Kunden-Art' an.")>
    Public Overridable Property LabelMainCustomerSubDistributorCustomerCharacter_1Normal As String
        Get
            Return LabelMainCustomerSubDistributorCustomerCharacter_1Normal_Private
        End Get
        Set(value As String)
            LabelMainCustomerSubDistributorCustomerCharacter_1Normal_Private = value
        End Set
    End Property

    <Category("Main_Customer_SubDistributor")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Kunden-Art' an.")>
    Public Overridable Property LabelMainCustomerSubDistributorCustomerCharacter_3ToolTipNormal As String
        Get
            Return LabelMainCustomerSubDistributorCustomerCharacter_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelMainCustomerSubDistributorCustomerCharacter_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the customer-since field; it carries label text only, and no date formatting
    ''' happens in this property.
    ''' </summary>
    <Category("Main_Customer_SubDistributor")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Kunden seit' an.")>
    Public Overridable Property LabelMainCustomerSubDistributorSince_1Normal As String
        Get
            Return LabelMainCustomerSubDistributorSince_1Normal_Private
        End Get
        Set(value As String)
            LabelMainCustomerSubDistributorSince_1Normal_Private = value
        End Set
    End Property

    <Category("Main_Customer_SubDistributor")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Kunden seit' an.")>
    Public Overridable Property LabelMainCustomerSubDistributorSince_3ToolTipNormal As String
        Get
            Return LabelMainCustomerSubDistributorSince_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelMainCustomerSubDistributorSince_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the payment-type field, the first of three related term labels (payment,
    ''' delivery, dispatch), each with its own tooltip.
    ''' </summary>
    <Category("Main_Customer_SubDistributor")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Zahlung-Art' an.")>
    Public Overridable Property LabelMainCustomerSubDistributorPaymentPractice_1Normal As String
        Get
            Return LabelMainCustomerSubDistributorPaymentPractice_1Normal_Private
        End Get
        Set(value As String)
            LabelMainCustomerSubDistributorPaymentPractice_1Normal_Private = value
        End Set
    End Property

    <Category("Main_Customer_SubDistributor")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Zahlung-Art' an.")>
    Public Overridable Property LabelMainCustomerSubDistributorPaymentPractice_3ToolTipNormal As String
        Get
            Return LabelMainCustomerSubDistributorPaymentPractice_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelMainCustomerSubDistributorPaymentPractice_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the delivery-type field.
    ''' </summary>
    <Category("Main_Customer_SubDistributor")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Liefer-Art' an.")>
    Public Overridable Property LabelMainCustomerSubDistributorDeliveryCondition_1Normal As String
        Get
            Return LabelMainCustomerSubDistributorDeliveryCondition_1Normal_Private
        End Get
        Set(value As String)
            LabelMainCustomerSubDistributorDeliveryCondition_1Normal_Private = value
        End Set
    End Property

    <Category("Main_Customer_SubDistributor")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Liefer-Art' an.")>
    Public Overridable Property LabelMainCustomerSubDistributorDeliveryCondition_3ToolTipNormal As String
        Get
            Return LabelMainCustomerSubDistributorDeliveryCondition_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelMainCustomerSubDistributorDeliveryCondition_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the dispatch-type field, the last of the three term labels.
    ''' </summary>
    <Category("Main_Customer_SubDistributor")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Versand-Art' an.")>
    Public Overridable Property LabelMainCustomerSubDistributorDispatch_1Normal As String
        Get
            Return LabelMainCustomerSubDistributorDispatch_1Normal_Private
        End Get
        Set(value As String)
            LabelMainCustomerSubDistributorDispatch_1Normal_Private = value
        End Set
    End Property

    <Category("Main_Customer_SubDistributor")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Versand-Art' an.")>
    Public Overridable Property LabelMainCustomerSubDistributorDispatch_3ToolTipNormal As String
        Get
            Return LabelMainCustomerSubDistributorDispatch_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelMainCustomerSubDistributorDispatch_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the limit field; since it stores text only, any number or currency format shown
    ''' next to the value is not controlled here.
    ''' </summary>
    <Category("Main_Customer_SubDistributor")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Limit' an.")>
    Public Overridable Property LabelMainCustomerSubDistributorLimit_1Normal As String
        Get
            Return LabelMainCustomerSubDistributorLimit_1Normal_Private
        End Get
        Set(value As String)
            LabelMainCustomerSubDistributorLimit_1Normal_Private = value
        End Set
    End Property

    <Category("Main_Customer_SubDistributor")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Limit' an.")>
    Public Overridable Property LabelMainCustomerSubDistributorLimit_3ToolTipNormal As String
        Get
            Return LabelMainCustomerSubDistributorLimit_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelMainCustomerSubDistributorLimit_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the field naming who assigned the limit, kept separate from the limit caption
    ''' itself.
    ''' </summary>
    <Category("Main_Customer_SubDistributor")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Limit vergeben von' an.")>
    Public Overridable Property LabelMainCustomerSubDistributorLimitAssignedBy_1Normal As String
        Get
            Return LabelMainCustomerSubDistributorLimitAssignedBy_1Normal_Private
        End Get
        Set(value As String)
            LabelMainCustomerSubDistributorLimitAssignedBy_1Normal_Private = value
        End Set
    End Property

    <Category("Main_Customer_SubDistributor")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Limit vergeben von' an.")>
    Public Overridable Property LabelMainCustomerSubDistributorLimitAssignedBy_3ToolTipNormal As String
        Get
            Return LabelMainCustomerSubDistributorLimitAssignedBy_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelMainCustomerSubDistributorLimitAssignedBy_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the price-category field.
    ''' </summary>
    <Category("Main_Customer_SubDistributor")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Preis-Kategorie' an.")>
    Public Overridable Property LabelMainCustomerSubDistributorPriceCategory_1Normal As String
        Get
            Return LabelMainCustomerSubDistributorPriceCategory_1Normal_Private
        End Get
        Set(value As String)
            LabelMainCustomerSubDistributorPriceCategory_1Normal_Private = value
        End Set
    End Property

    <Category("Main_Customer_SubDistributor")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Preis-Kategorie' an.")>
    Public Overridable Property LabelMainCustomerSubDistributorPriceCategory_3ToolTipNormal As String
        Get
            Return LabelMainCustomerSubDistributorPriceCategory_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelMainCustomerSubDistributorPriceCategory_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the product-listing field, the last String pair before the two Text
    ''' assortment-limit properties.
    ''' </summary>
    <Category("Main_Customer_SubDistributor")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Artikel-Listung' an.")>
    Public Overridable Property LabelMainCustomerSubDistributorProductListing_1Normal As String
        Get
            Return LabelMainCustomerSubDistributorProductListing_1Normal_Private
        End Get
        Set(value As String)
            LabelMainCustomerSubDistributorProductListing_1Normal_Private = value
        End Set
    End Property

    <Category("Main_Customer_SubDistributor")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Artikel-Listung' an.")>
    Public Overridable Property LabelMainCustomerSubDistributorProductListing_3ToolTipNormal As String
        Get
            Return LabelMainCustomerSubDistributorProductListing_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelMainCustomerSubDistributorProductListing_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Text-typed label among the String pairs: readers get a Text object rather than a String, and
    ''' being auto-implemented it has no _Private field behind it.
    ''' </summary>
    <Category("Main_Customer_SubDistributor")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Kunde - Lieferantinfo - Sortiment-Begrenzung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_SubDistributor_AssortmentLimit As Text

    ''' <summary>
    ''' Info companion of the assortment-limit label, using the same Text and content-serialization
    ''' pattern.
    ''' </summary>
    <Category("Main_Customer_BillingAdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Kunde - Lieferantinfo - Sortiment-Begrenzung Info' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_SubDistributor_AssortmentLimitInfo As Text

    ''' <summary>
    ''' String caption pairs resume here with the currency label, again backed by _Private fields.
    ''' </summary>
    <Category("Main_Customer_SubDistributor")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Währung' an.")>
    Public Overridable Property LabelMainCustomerSubDistributorCurrency_1Normal As String
        Get
            Return LabelMainCustomerSubDistributorCurrency_1Normal_Private
        End Get
        Set(value As String)
            LabelMainCustomerSubDistributorCurrency_1Normal_Private = value
        End Set
    End Property

    <Category("Main_Customer_SubDistributor")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Währung' an.")>
    Public Overridable Property LabelMainCustomerSubDistributorCurrency_3ToolTipNormal As String
        Get
            Return LabelMainCustomerSubDistributorCurrency_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelMainCustomerSubDistributorCurrency_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the allowance field.
    ''' </summary>
    <Category("Main_Customer_SubDistributor")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Rabatt' an.")>
    Public Overridable Property LabelMainCustomerSubDistributorAllowance_1Normal As String
        Get
            Return LabelMainCustomerSubDistributorAllowance_1Normal_Private
        End Get
        Set(value As String)
            LabelMainCustomerSubDistributorAllowance_1Normal_Private = value
        End Set
    End Property

    <Category("Main_Customer_SubDistributor")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Rabatt' an.")>
    Public Overridable Property LabelMainCustomerSubDistributorAllowance_3ToolTipNormal As String
        Get
            Return LabelMainCustomerSubDistributorAllowance_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelMainCustomerSubDistributorAllowance_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the lock field; the lock reason has its own caption and tooltip just below.
    ''' </summary>
    <Category("Main_Customer_SubDistributor")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Sperre' an.")>
    Public Overridable Property LabelMainCustomerSubDistributorLock_1Normal As String
        Get
            Return LabelMainCustomerSubDistributorLock_1Normal_Private
        End Get
        Set(value As String)
            LabelMainCustomerSubDistributorLock_1Normal_Private = value
        End Set
    End Property

    <Category("Main_Customer_SubDistributor")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Sperre' an.")>
    Public Overridable Property LabelMainCustomerSubDistributorLock_3ToolTipNormal As String
        Get
            Return LabelMainCustomerSubDistributorLock_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelMainCustomerSubDistributorLock_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the lock-reason field, the last String pair in this group.
    ''' </summary>
    <Category("Main_Customer_SubDistributor")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Sperrgrund' an.")>
    Public Overridable Property LabelMainCustomerSubDistributorLockInfo_1Normal As String
        Get
            Return LabelMainCustomerSubDistributorLockInfo_1Normal_Private
        End Get
        Set(value As String)
            LabelMainCustomerSubDistributorLockInfo_1Normal_Private = value
        End Set
    End Property

    <Category("Main_Customer_SubDistributor")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Sperrgrund' an.")>
    Public Overridable Property LabelMainCustomerSubDistributorLockInfo_3ToolTipNormal As String
        Get
            Return LabelMainCustomerSubDistributorLockInfo_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelMainCustomerSubDistributorLockInfo_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Every entry from here to the end is an auto-implemented Text property with content
    ''' serialization, covering the document note, three other-info fields and the contact date and
    ''' rhythm labels.
    ''' </summary>
    <Category("Main_Customer_SubDistributor")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Kunde - Lieferantinfo - Beleg-Merkmal' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MainCustomerSubDistributor_DocumentNote As Text

    ''' <summary>
    ''' First of three numbered other-info labels; each number has its own property, so another
    ''' field would need a new property rather than an index.
    ''' </summary>
    <Category("Main_Customer_SubDistributor")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Kunde - Lieferantinfo - Sonstige Info 1' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MainCustomerSubDistributor_OtherInfo1 As Text

    <Category("Main_Customer_SubDistributor")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Kunde - Lieferantinfo - Sonstige Info 2' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MainCustomerSubDistributor_OtherInfo2 As Text

    ''' <summary>
    ''' Third other-info label, same pattern as the first two.
    ''' </summary>
    <Category("Main_Customer_SubDistributor")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Kunde - Lieferantinfo - Sonstige Info 3' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MainCustomerSubDistributor_OtherInfo3 As Text

    ''' <summary>
    ''' Contact start and end dates have separate label properties, so each can get its own wording.
    ''' </summary>
    <Category("Main_Customer_SubDistributor")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Kunde - Lieferantinfo - Kontakt-Startdatum' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MainCustomerSubDistributor_ContactStartDate As Text

    <Category("Main_Customer_SubDistributor")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Kunde - Lieferantinfo - Kontakt-Enddatum' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MainCustomerSubDistributor_ContactEndDate As Text

    ''' <summary>
    ''' Label for the contact rhythm; the description gives the unit as days, but the property only
    ''' carries label text and converts no units.
    ''' </summary>
    <Category("Main_Customer_SubDistributor")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Kunde - Lieferantinfo - Kontakt-Rhythmus (Tage)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MainCustomerSubDistributor_ContactFrequency As Text

End Class
