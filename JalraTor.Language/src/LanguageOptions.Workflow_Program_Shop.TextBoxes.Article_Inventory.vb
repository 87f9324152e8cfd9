' Declares, as one part of the partial LanguageOptions class, the caption properties for the shop
' workflow's text boxes, two list-view help and tooltip strings, and the radio-button captions for
' stock display, variant display, shop type, customer access and document type. Each property
' carries attributes that let a PropertyGrid-style editor group it by its Category string and show
' its Description. Where set, DesignerSerializationVisibility.Content makes designer code write
' the members of the Text object instead of assigning a new reference. The first seven Text
' setters refuse Nothing and keep the previous caption, while the auto-implemented, list-view and
' radio-button properties store any value, Nothing included.
Imports System.ComponentModel

Partial Public Class LanguageOptions
Implements iLanguage_KanBan

#Region "Workflow-Program-Shop"
    ''' <summary>
    ''' Category puts this entry in the Workflow_Program_Shop group of a property grid. With Content
    ''' serialization, designer code reads the object through the getter and sets that object's own
    ''' members instead of assigning a new Text to the property. The member is Overridable, so a
    ''' derived language class can replace the whole accessor pair.
    ''' </summary>
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - Standard Telefon Type (Kunden-Neueingabe)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_Shop_StandardPhoneType As Text
        Get
            ' Because the setter compares with Is Nothing, Text must be a reference type. The
            ' getter therefore hands out the stored instance itself, and changing its members
            ' changes the caption held here.
            Return _txt_Workflow_Program_Shop_StandardPhoneType
        End Get
        Set(newValue As Text)
            ' If Nothing is assigned, the setter exits and keeps the old caption without raising
            ' an error. For example, if a caption was set first and Nothing is assigned after it,
            ' a later read still returns the first caption.
            If newValue Is Nothing Then Exit Property
            ' Stores the caller's reference as it is. Changes made afterwards through the caller's
            ' variable therefore show up in this property as well.
            _txt_Workflow_Program_Shop_StandardPhoneType = newValue
        End Set
    End Property
    ''' <summary>
    ''' This follows the same guarded pattern as the phone-type caption; only the backing field and
    ''' the Description text differ.
    ''' </summary>
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - Standard Telefax Type (Kunden-Neueingabe)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_Shop_StandardFaxType As Text
        Get
            Return _txt_Workflow_Program_Shop_StandardFaxType
        End Get
        Set(newValue As Text)
            ' Nothing is ignored here too, so this setter cannot clear the fax-type caption back
            ' to Nothing once it holds an object.
            If newValue Is Nothing Then Exit Property
            _txt_Workflow_Program_Shop_StandardFaxType = newValue
        End Set
    End Property
    ''' <summary>
    ''' This is the e-mail-type caption of the same group and has the same null guard.
    ''' </summary>
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - Standard E-Mail Type (Kunden-Neueingabe)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_Shop_StandardEMailType As Text
        Get
            Return _txt_Workflow_Program_Shop_StandardEMailType
        End Get
        Set(newValue As Text)
            ' The guard returns before the assignment, so the backing field keeps its previous
            ' reference when Nothing comes in.
            If newValue Is Nothing Then Exit Property
            _txt_Workflow_Program_Shop_StandardEMailType = newValue
        End Set
    End Property
    ''' <summary>
    ''' This is the mobile-type caption. It is the last of the four contact-type captions whose
    ''' Descriptions name new-customer entry.
    ''' </summary>
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - Standard Handy Type (Kunden-Neueingabe)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_Shop_StandardMobileType As Text
        Get
            Return _txt_Workflow_Program_Shop_StandardMobileType
        End Get
        Set(newValue As Text)
            ' A caller that has to know whether an assignment took effect must read the property
            ' back, because the setter gives no signal when it skips Nothing.
            If newValue Is Nothing Then Exit Property
            _txt_Workflow_Program_Shop_StandardMobileType = newValue
        End Set
    End Property
    ''' <summary>
    ''' This is the document-note caption, guarded against Nothing like the contact-type captions
    ''' above.
    ''' </summary>
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - Standard Beleg-Merkmal' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_Shop_StandardDocumentNote As Text
        Get
            Return _txt_Workflow_Program_Shop_StandardDocumentNote
        End Get
        Set(newValue As Text)
            ' The same early exit applies: assigning Nothing has no effect on this field.
            If newValue Is Nothing Then Exit Property
            _txt_Workflow_Program_Shop_StandardDocumentNote = newValue
        End Set
    End Property
    ''' <summary>
    ''' This is the delivery-type caption, and it uses the same guarded setter.
    ''' </summary>
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - Standard Liefer-Art' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_Shop_StandardDeliveryCondition As Text
        Get
            Return _txt_Workflow_Program_Shop_StandardDeliveryCondition
        End Get
        Set(newValue As Text)
            ' A null assignment is dropped here. Code that loads captions can therefore pass
            ' Nothing for an absent entry without erasing the current label.
            If newValue Is Nothing Then Exit Property
            _txt_Workflow_Program_Shop_StandardDeliveryCondition = newValue
        End Set
    End Property
    ''' <summary>
    ''' This is the payment-type caption and the last property with a null-guarded setter in this
    ''' group.
    ''' </summary>
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - Standard Zahlung-Art' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_Shop_StandardPaymentPractice As Text
        Get
            Return _txt_Workflow_Program_Shop_StandardPaymentPractice
        End Get
        Set(newValue As Text)
            ' This is the final setter that filters Nothing. Every later Text property in this
            ' file stores whatever value it is given.
            If newValue Is Nothing Then Exit Property
            _txt_Workflow_Program_Shop_StandardPaymentPractice = newValue
        End Set
    End Property
    ''' <summary>
    ''' This property is auto-implemented. With no accessor bodies it keeps its own hidden field,
    ''' accepts Nothing without a guard and holds Nothing until something assigns it.
    ''' </summary>
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - FTP - Server' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_Shop_FTP_Server As Text
    ''' <summary>
    ''' This is the caption for the FTP account-name box, auto-implemented like the server caption.
    ''' </summary>
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - FTP - Benutzername' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_Shop_FTP_Account As Text
    ''' <summary>
    ''' According to its Description, this holds the label text for the password box and not a
    ''' password value.
    ''' </summary>
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - FTP - Passwort' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_Shop_FTP_Password As Text
    ''' <summary>
    ''' This is the caption for the text box of the e-mail sent when an item is back in stock. It
    ''' has no null guard, unlike the default-type captions.
    ''' </summary>
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - Informationsanfrage wenn Artikel wieder verfügbar - E-Mail Text der Information' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_Shop_InfoInventoryAvailableText As Text
    ''' <summary>
    ''' The keyword and description captions that follow are separate auto-implemented properties,
    ''' each with its own hidden field.
    ''' </summary>
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - Keywords zur Suchoptimierung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_Shop_Keywords As Text
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - Beschreibung zur Suchoptimierung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_Shop_Description As Text
    ''' <summary>
    ''' This is the label for the minimum order value box. It holds only the label and does no
    ''' numeric checking.
    ''' </summary>
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - Mindest-Bestellwert' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_Shop_MinSum As Text
    ''' <summary>
    ''' The red, yellow and green threshold captions are three independent properties, and nothing
    ''' here links their order or their values.
    ''' </summary>
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - Rote Ampel anzeigen ab Menge...' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_Shop_StockShowTrafficRedFromLot As Text
    ''' <summary>
    ''' This is the yellow traffic-light threshold caption. It stores any value, Nothing included.
    ''' </summary>
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - Gelbe Ampel anzeigen ab Menge...' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_Shop_StockShowTrafficYellowFromLot As Text
    ''' <summary>
    ''' This is the green traffic-light threshold caption, the last of the three threshold labels.
    ''' </summary>
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - Grüne Ampel anzeigen ab Menge...' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_Shop_StockShowTrafficGreenFromLot As Text
    ''' <summary>
    ''' The info captions for the three traffic-light colours pair with the threshold captions above
    ''' by colour name only. No code connects them.
    ''' </summary>
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - Rote Ampel - Info' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_Shop_StockShowTrafficRedInfo As Text
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - Gelbe Ampel - Info' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_Shop_StockShowTrafficYellowInfo As Text
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - Grüne Ampel - Info' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_Shop_StockShowTrafficGreenInfo As Text
    ''' <summary>
    ''' This is the caption for the control that resets the active filter.
    ''' </summary>
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - Eingestellten Filter zurücksetzen - Text' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_Shop_FilterDelete As Text
    ''' <summary>
    ''' The additional-filter name and description captions follow and are auto-implemented.
    ''' </summary>
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - Zusatzfilter - Filter-Name' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_Shop_AdditionalFilterName As Text
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - Zusatzfilter - Filter-Beschreibung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_Shop_AdditionalFilterDescription As Text
    ''' <summary>
    ''' The three captions for the NEW-item display cover the picture, the period in days and the
    ''' picture size in pixels. Each holds a label, not the number or image itself.
    ''' </summary>
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - Bild für Artikel NEU-Anzeige' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_Shop_ArticleNewShow As Text
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - Artikel NEU-Anzeige - Dauer in Tagen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_Shop_ArticleNewShowPeriod As Text
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - Artikel NEU-Anzeige - Bildgröße (Pixel)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_Shop_ArticleNewShowPicSize As Text
    ''' <summary>
    ''' The inactive-from and inactive-till captions label two date fields. Nothing here checks that
    ''' one comes before the other.
    ''' </summary>
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - Inaktiv geschaltet von (Datum)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_Shop_Inactive_From As Text
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - Inaktiv geschaltet bis (Datum)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_Shop_Inactive_Till As Text
    ''' <summary>
    ''' This is the caption for the information text shown while the shop is switched inactive.
    ''' </summary>
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - Inaktiv geschaltet - Informationstext' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_Shop_Inactive_Info As Text
    ''' <summary>
    ''' These are the favourite-display captions, one for the display text and one for the favourite
    ''' count.
    ''' </summary>
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - Artikel Favorit-Anzeige - Text für Favoriten-Anzeige' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_Shop_Favourite_Text As Text
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - Artikel Favorit-Anzeige - Anzeige Favorit-Anzahl' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_Shop_Favourite_Count As Text
    ''' <summary>
    ''' This is the promotional-text caption, the last Text property in the Workflow_Program_Shop
    ''' region.
    ''' </summary>
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - Werbetext' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_Shop_PromotionalText As Text
    ''' <summary>
    ''' This property is a plain String instead of Text and has no DesignerSerializationVisibility
    ''' attribute, so the designer handles it as an ordinary value. The Description calls it help
    ''' text for list-view items.
    ''' </summary>
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie den Hilfetext für List-View Elemente im Bereich 'Selektion für die Angabe der möglichen Zahlungsbedingungen für Neu-Kunden' an.")>
    Public Overridable Property ListView_WorkflowProgramShopSelectionPaymentPracticeNewCustomer_1Normal As String
        Get
            ' Reads the field whose name ends in _Private. The 1Normal suffix is part of the
            ' member name and is used as it stands.
            Return ListView_WorkflowProgramShopSelectionPaymentPracticeNewCustomer_1Normal_Private
        End Get
        Set(newValue As String)
            ' There is no null guard here, so Nothing replaces the stored help text.
            ListView_WorkflowProgramShopSelectionPaymentPracticeNewCustomer_1Normal_Private = newValue
        End Set
    End Property
    ''' <summary>
    ''' This is the tooltip counterpart of the help text above. It is also a String and is stored in
    ''' its own _Private field.
    ''' </summary>
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die ToolTip Beschriftung für List-View Elemente im Bereich 'Selektion für die Angabe der möglichen Zahlungsbedingungen für Neu-Kunden' an.")>
    Public Overridable Property ListView_WorkflowProgramShopSelectionPaymentPracticeNewCustomer_3ToolTipNormal As String
        Get
            Return ListView_WorkflowProgramShopSelectionPaymentPracticeNewCustomer_3ToolTipNormal_Private
        End Get
        Set(newValue As String)
            ' Like the help-text setter, this stores any string, including Nothing.
            ListView_WorkflowProgramShopSelectionPaymentPracticeNewCustomer_3ToolTipNormal_Private = newValue
        End Set
    End Property
#End Region
#Region "Article_Inventory"
    ''' <summary>
    ''' The radio-button captions start here. Their Category is Article_Inventory, so a property
    ''' grid lists them in a separate group from the Workflow_Program_Shop entries. The attribute is
    ''' written with the full name DesignerSerializationVisibilityAttribute, which VB resolves to
    ''' the same attribute as the short form used above.
    ''' </summary>
    <Category("Article_Inventory")>
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Workflow-Programm - Shop - Art der Bestand-Anzeige - Menge' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Program_Shop_StockShow_Lot As Text
        Get
            Return _rad_Workflow_Program_Shop_StockShow_Lot
        End Get
        Set(newValue As Text)
            ' Radio-button setters have no null check, unlike the first seven text-box captions.
            ' Assigning Nothing replaces the caption, and the getter then returns Nothing.
            _rad_Workflow_Program_Shop_StockShow_Lot = newValue
        End Set
    End Property
    ''' <summary>
    ''' This caption pairs with the quantity caption as the second choice for how stock is
    ''' displayed.
    ''' </summary>
    <Category("Article_Inventory")>
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Workflow-Programm - Shop - Art der Bestand-Anzeige - Ampel' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Program_Shop_StockShow_TrafficLight As Text
        Get
            Return _rad_Workflow_Program_Shop_StockShow_TrafficLight
        End Get
        Set(newValue As Text)
            _rad_Workflow_Program_Shop_StockShow_TrafficLight = newValue
        End Set
    End Property
    ''' <summary>
    ''' This is the first of two captions for how item variants are displayed.
    ''' </summary>
    <Category("Article_Inventory")>
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Workflow-Programm - Shop - Art der Artikel-Varianten Anzeige - Artikel-Varianten' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Program_Shop_ArticleVariantShow_Variant As Text
        Get
            Return _rad_Workflow_Program_Shop_ArticleVariantShow_Variant
        End Get
        Set(newValue As Text)
            _rad_Workflow_Program_Shop_ArticleVariantShow_Variant = newValue
        End Set
    End Property
    ''' <summary>
    ''' This is the second variant-display choice, the variant-note option. Its setter is unguarded
    ''' like the others.
    ''' </summary>
    <Category("Article_Inventory")>
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Workflow-Programm - Shop - Art der Artikel-Varianten Anzeige - Varianten-Merkmal' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Program_Shop_ArticleVariantShow_VariantNote As Text
        Get
            Return _rad_Workflow_Program_Shop_ArticleVariantShow_VariantNote
        End Get
        Set(newValue As Text)
            _rad_Workflow_Program_Shop_ArticleVariantShow_VariantNote = newValue
        End Set
    End Property
    ''' <summary>
    ''' The B2B and B2C captions label the two shop-type choices. Each has its own backing field.
    ''' </summary>
    <Category("Article_Inventory")>
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Workflow-Programm - Shop - Shop-Art - B2B' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Program_Shop_ShopType_B2B As Text
        Get
            Return _rad_Workflow_Program_Shop_ShopType_B2B
        End Get
        Set(newValue As Text)
            _rad_Workflow_Program_Shop_ShopType_B2B = newValue
        End Set
    End Property
    ''' <summary>
    ''' This is the B2C shop-type caption. Assigning it does not touch the B2B caption.
    ''' </summary>
    <Category("Article_Inventory")>
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Workflow-Programm - Shop - Shop-Art - B2C' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Program_Shop_ShopType_B2C As Text
        Get
            Return _rad_Workflow_Program_Shop_ShopType_B2C
        End Get
        Set(newValue As Text)
            _rad_Workflow_Program_Shop_ShopType_B2C = newValue
        End Set
    End Property
    ''' <summary>
    ''' This is the caption for the customer-access choice that is open to everyone.
    ''' </summary>
    <Category("Article_Inventory")>
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Workflow-Programm - Shop - Shop-Kundenart  - frei' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Program_Shop_ShopCustomerType_Free As Text
        Get
            Return _rad_Workflow_Program_Shop_ShopCustomerType_Free
        End Get
        Set(newValue As Text)
            _rad_Workflow_Program_Shop_ShopCustomerType_Free = newValue
        End Set
    End Property
    ''' <summary>
    ''' This is the caption for the customer-access choice limited to logged-in customers, paired
    ''' with the open choice above.
    ''' </summary>
    <Category("Article_Inventory")>
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Workflow-Programm - Shop - Shop-Kundenart  - Nur für angemeldete Kunden' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Program_Shop_ShopCustomerType_Login As Text
        Get
            Return _rad_Workflow_Program_Shop_ShopCustomerType_Login
        End Get
        Set(newValue As Text)
            _rad_Workflow_Program_Shop_ShopCustomerType_Login = newValue
        End Set
    End Property
    ''' <summary>
    ''' This is the document-type caption for recording shop activity as an order. Like every
    ''' radio-button caption here, it stores the assigned reference unchanged.
    ''' </summary>
    <Category("Article_Inventory")>
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Workflow-Programm - Shop - Kundenaktivität - als Bestellung (Auftrag)' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Program_Shop_DocumentType_Order As Text
        Get
            Return _rad_Workflow_Program_Shop_DocumentType_Order
        End Get
        Set(newValue As Text)
            _rad_Workflow_Program_Shop_DocumentType_Order = newValue
        End Set
    End Property
#End Region

End Class
