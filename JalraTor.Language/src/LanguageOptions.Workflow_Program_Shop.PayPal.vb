' Collects the wording for several screens as designer-editable properties of LanguageOptions: an
' address-comparison dialog, the options for document takeover in the workflow program, the shop's
' PayPal settings and the commission buttons and headings for article types. Every member is an
' auto-implemented Overridable property with no logic, and the members share no state. Each
' carries three System.ComponentModel attributes. Category chooses the heading it is grouped under
' in a PropertyGrid. Description supplies the German help text shown there.
' DesignerSerializationVisibility.Content tells a designer serializer to write out the members of
' the object the property holds rather than treat it as a replaceable reference. None of these
' properties has an Implements clause, so none of them fulfils a member of iLanguage_KanBan.
' Because they are Overridable, a derived language class can replace the wording of any single
' entry.
Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

    ''' <summary>
    ''' Opens the Main_AddressCompare group, and the next three properties share that Category
    ''' string. Per their descriptions, the four members supply the info text for the default
    ''' shipping address, the headings over the new and the old address, and a question asking
    ''' whether to save as a new address. Changing the Category string on only some of them would
    ''' split the group into two headings in a PropertyGrid.
    ''' </summary>
    <System.ComponentModel.Category("Main_AddressCompare")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Adress-Vergleich - Info für Standard-Lieferadresse' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MainAddressCompare_AddressShippingInfo As Text

    ''' <summary>
    ''' The heading over the address that is being proposed, placed next to the heading for the
    ''' existing address in the next property.
    ''' </summary>
    <System.ComponentModel.Category("Main_AddressCompare")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Adress-Vergleich - Überschrift - Adresse-Neu' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MainAddressCompare_NewAddressHeadline As Text

    ''' <summary>
    ''' The counterpart heading for the address already on record, so the two columns of the
    ''' comparison get separate captions.
    ''' </summary>
    <System.ComponentModel.Category("Main_AddressCompare")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Adress-Vergleich - Überschrift - Adresse-Alt' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MainAddressCompare_OldAddressHeadline As Text

    ''' <summary>
    ''' Unlike its neighbours this member is a plain String, not Text, so it holds just the message
    ''' wording. Its Description, built by joining two literals with vbCrLf so the help text shows
    ''' on two lines, tells translators to write #return# wherever the message needs a line break.
    ''' Nothing in this property converts the marker: the string is stored exactly as entered.
    ''' </summary>
    <System.ComponentModel.Category("Main_AddressCompare")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Adress-Vergleich - Abfrage - Speichern als neue Adresse' ein." & vbCrLf & "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_AddressCompare_SaveAsNewAddress As String


    ''' <summary>
    ''' Starts the Workflow_Program group for document takeover (Beleg-Übernahme). Per its
    ''' Description, this label heads the choice of which kind of takeover is allowed, and the two
    ''' rad_ properties further down supply the captions of that choice.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Beleg-Übernahme - Art der zulässigen Übernahme' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DocumentAdministration_Character As Text

    ''' <summary>
    ''' Caption over the block of takeover options whose checkbox captions follow.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Beleg-Übernahme - Übernahmeoptionen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DocumentAdministration_Option As Text

    ''' <summary>
    ''' Despite the OptionInfo suffix in its name, its Description says it labels the order in which
    ''' takeovers happen. Go by that text when translating.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Beleg-Übernahme - Reichenfolge der Übernahmen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DocumentAdministration_OptionInfo As Text

    ''' <summary>
    ''' A general info label for the document-takeover settings, separate from the option-specific
    ''' captions around it.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Beleg-Übernahme - Info' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DocumentAdministration_Info As Text

    ''' <summary>
    ''' First of four checkbox captions with the same pattern. Each names one document type that may
    ''' be entered without taking it over from a previous document; this one is for orders. Keep all
    ''' four in the Workflow_Program category so they stay together in the grid.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Workflow - Programm - Beleg-Übernahme - Option - Auftrag ohne Übernahme eingeben' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Workflow_Program_DocumentAdministration_Option_OrderWithoutTakeover As Text

    ''' <summary>
    ''' The same option for delivery notes.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Workflow - Programm - Beleg-Übernahme - Option - Lieferschein ohne Übernahme eingeben' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Workflow_Program_DocumentAdministration_Option_DeliveryWithoutTakeover As Text

    ''' <summary>
    ''' The same option for invoices. The member name says Bill while the Description says Rechnung.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Workflow - Programm - Beleg-Übernahme - Option - Rechnung ohne Übernahme eingeben' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Workflow_Program_DocumentAdministration_Option_BillWithoutTakeover As Text

    ''' <summary>
    ''' The same option for credit notes, the last of the four checkbox captions.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Workflow - Programm - Beleg-Übernahme - Option - Gutschrift ohne Übernahme eingeben' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Workflow_Program_DocumentAdministration_Option_CreditWithoutTakeover As Text

    ''' <summary>
    ''' According to its Description, this radio-button caption is the choice that allows every kind
    ''' of entry. It pairs with the next property under the label from
    ''' lbl_Workflow_Program_DocumentAdministration_Character.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Workflow - Programm - Beleg-Übernahme - Art der zulässigen Übernahme/Eingabe - alle Eingaben erlauben' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Program_DocumentAdministration_All As Text

    ''' <summary>
    ''' The other half of the pair: only predefined entries, meaning takeovers, are allowed.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Workflow - Programm - Beleg-Übernahme - Art der zulässigen Übernahme/Eingabe - nur vorgegebene Eingaben erlauben' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Program_DocumentAdministration_TakeOver As Text

    ''' <summary>
    ''' Starts the Workflow_Program_Shop group, which runs down to the two access-type radio
    ''' captions and holds every PayPal caption in this class.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Paypal' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_ShopPayPal As Text

    ''' <summary>
    ''' Caption for the PayPal PLUS variant. It uses the same Category as the plain PayPal label, so
    ''' both appear under one heading.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Paypal' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_ShopPayPalPLUS As Text

    ''' <summary>
    ''' Labels the choice of access type. The captions for the two possible values are
    ''' rad_Workflow_Program_ShopPayPal_AccessType_API and
    ''' rad_Workflow_Program_ShopPayPal_AccessType_RESTAPI further down.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Paypal - Zugriffs-Art' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_ShopPayPal_AccessType As Text

    ''' <summary>
    ''' The first of four labels for the classic API fields: user name, password, signature and
    ''' application ID. These properties hold caption wording only, not the credential values
    ''' themselves.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Paypal - Benutzername' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_ShopPaypal_APIUsername As Text

    ''' <summary>
    ''' The label for the API password field. As with the user name, only the caption text lives
    ''' here.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Paypal - Passwort' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_ShopPaypal_APIPassword As Text

    ''' <summary>
    ''' The label for the API signature field.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Paypal - Signatur' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_ShopPaypal_APISignature As Text

    ''' <summary>
    ''' The label for the application ID, the last field of the classic API set.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Paypal - Applikations-ID' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_ShopPaypal_ApplicationId As Text

    ''' <summary>
    ''' Starts the four REST API labels, which split client ID and secret by environment. This one
    ''' is the sandbox client ID.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Paypal - Sandbox - Client-ID' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_ShopPaypal_RESTAPI_SandboxClientId As Text

    ''' <summary>
    ''' The label for the sandbox secret.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Paypal - Sandbox - Secret' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_ShopPaypal_RESTAPI_SandboxSecret As Text

    ''' <summary>
    ''' The label for the live client ID, matching the sandbox one above.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Paypal - Live - Client-ID' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_ShopPaypal_RESTAPI_LiveClientId As Text

    ''' <summary>
    ''' The label for the live secret, the last of the REST API labels.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Paypal - Live - Secret' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_ShopPaypal_RESTAPI_LiveSecret As Text


    ''' <summary>
    ''' The label for the PayPal icon or logo setting, kept in the same shop category as the
    ''' credential labels.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Paypal - Icon (Logo)' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_ShopPaypal_Icon As Text


    ''' <summary>
    ''' From here on the txt_ members hold, per their descriptions, the caption of the text field
    ''' itself rather than of the label beside it, so each field has both a lbl_ and a txt_ entry.
    ''' The names mix ShopPayPal and ShopPaypal. Visual Basic identifiers ignore case, so a new
    ''' property that differs from an existing one only in that casing would clash with it.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - PayPal - Benutzername' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_ShopPayPal_APIUsername As Text

    ''' <summary>
    ''' The text-field caption for the classic API password.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - PayPal - Passwort' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_ShopPayPal_APIPassword As Text


    ''' <summary>
    ''' The text-field caption for the classic API signature.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - PayPal - Signatur' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_ShopPayPal_APISignature As Text

    ''' <summary>
    ''' The text-field caption for the application ID. It completes the classic API text fields,
    ''' matching the four lbl_ entries above.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - PayPal - Applikations-Id' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_ShopPayPal_ApplicationId As Text


    ''' <summary>
    ''' The text-field caption for the REST API sandbox client ID, the first of four that mirror the
    ''' REST labels above.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - Paypal - Sandbox - Client-ID' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_ShopPaypal_RESTAPI_SandboxClientId As Text

    ''' <summary>
    ''' The text-field caption for the sandbox secret.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - Paypal - Sandbox - Secret' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_ShopPaypal_RESTAPI_SandboxSecret As Text

    ''' <summary>
    ''' The text-field caption for the live client ID.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - Paypal - Live - Client-ID' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_ShopPaypal_RESTAPI_LiveClientId As Text

    ''' <summary>
    ''' The text-field caption for the live secret.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - Paypal - Live - Secret' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_ShopPaypal_RESTAPI_LiveSecret As Text


    ''' <summary>
    ''' The radio-button caption for classic API access. Together with the next property it names
    ''' the two values under lbl_Workflow_Program_ShopPayPal_AccessType, which match the two sets of
    ''' credential captions above.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der RadioButton für 'Workflow-Programm - Shop - Paypal - Zugriffs-Art - API' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Program_ShopPayPal_AccessType_API As Text

    ''' <summary>
    ''' The radio-button caption for REST API access, the alternative to the classic API entry.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der RadioButton für 'Workflow-Programm - Shop - Paypal - Zugriffs-Art - RESTAPI' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Program_ShopPayPal_AccessType_RESTAPI As Text

    ''' <summary>
    ''' The button captions for commission by agency and by agent are typed TextType, not Text like
    ''' most members here. Code that reads them must use TextType's members.
    ''' </summary>
    <System.ComponentModel.Category("MainType_ArticleProvision")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Stammsatz-Art - Artikel-Art - Provision - Agentur' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_MainType_ArticleProvision_Agency As TextType

    ''' <summary>
    ''' The agent counterpart of the agency button. It uses the same TextType type and the same
    ''' MainType_ArticleProvision category.
    ''' </summary>
    <System.ComponentModel.Category("MainType_ArticleProvision")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Stammsatz-Art - Artikel-Art - Provision - Vertreter' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_MainType_ArticleProvision_Agent As TextType


    ''' <summary>
    ''' The Category here is MainTypeArticle_Provision, a different string from
    ''' MainType_ArticleProvision on the two buttons above, so a PropertyGrid lists the headings and
    ''' the buttons under two separate groups. These four labels pair up as a main heading and a
    ''' list heading, once for agency and once for agent commission.
    ''' </summary>
    <System.ComponentModel.Category("MainTypeArticle_Provision")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Type - Agentur-Provision - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MainTypeArticle_Provision_Agency_Headline As Text

    ''' <summary>
    ''' The heading over the list of agency commissions, as distinct from the page heading in the
    ''' previous property.
    ''' </summary>
    <System.ComponentModel.Category("MainTypeArticle_Provision")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Type - Agentur-Provision - Überschrift der Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MainTypeArticle_Provision_Agency_Headline_Register As Text

    ''' <summary>
    ''' The main heading for agent commission, the counterpart of the agency heading.
    ''' </summary>
    <System.ComponentModel.Category("MainTypeArticle_Provision")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Type - Vertreter-Provision - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MainTypeArticle_Provision_Agent_Headline As Text

    ''' <summary>
    ''' The heading over the list of agent commissions, completing the two heading pairs in the
    ''' MainTypeArticle_Provision group.
    ''' </summary>
    <System.ComponentModel.Category("MainTypeArticle_Provision")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Type - Vertreter-Provision - Überschrift der Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MainTypeArticle_Provision_Agent_Headline_Register As Text

End Class
