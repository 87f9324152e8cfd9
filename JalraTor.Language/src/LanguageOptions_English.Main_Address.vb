' Declares captions for the document-position fields and the main address screen: its buttons,
' headlines, labels, text fields and checkboxes. Each caption is an auto-implemented property that
' overrides a member of LanguageOptions. Each keeps its value in its own backing field in this
' class and never calls the base accessors. Three attributes on each property control how a
' PropertyGrid or designer treats it: Category sets its group, Description sets its help text and
' DesignerSerializationVisibility sets how it is saved. The file contains no logic.
Imports System.ComponentModel

Partial Public Class LanguageOptions_English
    Inherits LanguageOptions

    ''' <summary>
    ''' This property is grouped under Main_Document_Position, as are the next six, even though the
    ''' rest of this part is address captions. The grid groups properties by this attribute, not by
    ''' the file they are in. With Content visibility, the designer saves this property by writing
    ''' the inner values of the Text object through the getter, not by replacing the object. So the
    ''' getter must return an instance when that saved code runs.
    ''' </summary>
    <Category("Main_Document_Position"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Lager' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Document_Position_Stock() As Text

    ''' <summary>
    ''' Because this property overrides a base member, its name and its type Text must stay exactly
    ''' as the base declares them. Renaming it, or changing its type, stops it from overriding and
    ''' the build fails.
    ''' </summary>
    <Category("Main_Document_Position"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Kommissionslager (bei Lieferschein wenn Kommissionskunde)' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Document_Position_StockCommission() As Text

    ''' <summary>
    ''' The expected delivery date and the expected delivery calendar week are separate properties.
    ''' This lets a screen label a date field and a week field differently, and changing one caption
    ''' leaves the other as it was.
    ''' </summary>
    <Category("Main_Document_Position"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - ggf. abweichendes Lieferdatum' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Document_Position_ExpectedDeliveryDate() As Text

    <Category("Main_Document_Position"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - ggf. abweichende Liefer-KW' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Document_Position_ExpectedDeliveryCalendarWeek() As Text

    ''' <summary>
    ''' The Description strings are German text. The grid shows them in its help pane when a
    ''' property is selected, whatever language this class holds. They do not change any caption at
    ''' runtime.
    ''' </summary>
    <Category("Main_Document_Position"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Positions-Information' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Document_Position_PositionInfo() As Text

    <Category("Main_Document_Position"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - E.K.-Preis' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Document_Position_BasePrice() As Text

    <Category("Main_Document_Position"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Leistungsverzeichnis-Nummer' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Document_Position_PerformanceDirectoryNumber() As Text

    ''' <summary>
    ''' This button caption and the next three are typed TextType, while every label, text field and
    ''' checkbox in this part uses Text. A new button override must copy the type its base member
    ''' declares, not the type of its neighbours.
    ''' </summary>
    <Category("Main_Address"),
    Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Adresse - Besuchsadresse' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_Main_Address_Visitor() As TextType

    <Category("Main_Address"),
    Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Adresse - Lieferadresse' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_Main_Address_Shipping() As TextType

    <Category("Main_Address"),
    Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Adresse - Rechnungsadresse' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_Main_Address_Billing() As TextType

    <Category("Main_Address"),
    Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Adresse - Ansprechpartner' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_Main_Address_ContactPerson() As TextType

    ''' <summary>
    ''' Only three properties in this part are grouped under Main_Address_FastInput: this headline,
    ''' the address identifier label at 97 and the customer checkbox at 247. The grid therefore
    ''' lists them apart from the other address captions.
    ''' </summary>
    <Category("Main_Address_FastInput"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Adresse - Kurzeingabe - Überschrift' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Address_FastInput_Headline() As Text

    ''' <summary>
    ''' There is one headline property for each address kind: visitor, shipping, billing and contact
    ''' person. These are separate from the button captions at 42–57, so a button and the headline
    ''' it shows can carry different text.
    ''' </summary>
    <Category("Main_Address"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Adresse - Besuchsadresse - Überschrift' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Address_Visitor_Headline() As Text

    <Category("Main_Address"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Adresse - Lieferadresse - Überschrift' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Address_Shipping_Headline() As Text

    <Category("Main_Address"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Adresse - Rechnungsadresse - Überschrift' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Address_Billing_Headline() As Text

    <Category("Main_Address"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Adresse - Ansprechpartner - Überschrift' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Address_ContactPerson_Headline() As Text

    ''' <summary>
    ''' The company headline and the person headline at 92 are two captions for two separate
    ''' sections of the address view.
    ''' </summary>
    <Category("Main_Address"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Adresse - Firma - Überschrift' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Address_Company_Headline() As Text

    ''' <summary>
    ''' This property's Description is word-for-word the same as the one at 82. In the grid's help
    ''' pane, only the property names show which headline is selected.
    ''' </summary>
    <Category("Main_Address"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Adresse - Ansprechpartner - Überschrift' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Address_Person_Headline() As Text

    <Category("Main_Address_FastInput"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Adresse - Adress-Kennung' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Address_AddressIdentifier() As Text

    ''' <summary>
    ''' The lbl_ and txt_ properties for the same item are independent. For example,
    ''' lbl_Main_Address_Company1 here and txt_Main_Address_Company1 at 162 can hold different text,
    ''' and editing one does not update the other.
    ''' </summary>
    <Category("Main_Address"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Adresse - Firmenname 1' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Address_Company1() As Text

    <Category("Main_Address"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Adresse - Firmenname 2' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Address_Company2() As Text

    <Category("Main_Address"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Adresse - Firmenname 3' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Address_Company3() As Text

    ''' <summary>
    ''' This one label covers two fields, state and language. Their own captions are
    ''' txt_Main_Address_State at 192 and txt_Main_Address_Language at 197.
    ''' </summary>
    <Category("Main_Address"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Adresse - Land / Sprache' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Address_StateLanguage() As Text

    ''' <summary>
    ''' This one label covers three field captions: postcode at 202, city at 207 and district at
    ''' 212. The spelling Destrict is part of the overridden name and must match the base.
    ''' </summary>
    <Category("Main_Address"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Adresse - PLZ / Ort / Ortsteil' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Address_PostcodeCityDestrict() As Text

    ''' <summary>
    ''' This label groups street, house number and house-number addon, which have their own captions
    ''' at 217, 222 and 227.
    ''' </summary>
    <Category("Main_Address"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Adresse - Straße / Hausnummer / Hausnummer-Zusatz' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Address_StreetNumberAddon() As Text

    <Category("Main_Address"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Adresse - Bundesland' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Address_FederalState() As Text

    ''' <summary>
    ''' This label is for salutation and title, but in this part only txt_Main_Address_Title at 177
    ''' has a matching field caption.
    ''' </summary>
    <Category("Main_Address"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Adresse - Ansprechpartner - Anrede/Titel' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Address_SalutationTitle() As Text

    <Category("Main_Address"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Adresse - Ansprechpartner - Nachname' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Address_Lastname() As Text

    <Category("Main_Address"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Adresse - Ansprechpartner - Vorname' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Address_Firstname() As Text

    ''' <summary>
    ''' The spelling Avialability is part of both this override and txt_Main_Address_Avialability at
    ''' 237. Overrides are matched by name, so correcting the spelling here alone would break the
    ''' link to the base member.
    ''' </summary>
    <Category("Main_Address"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Adresse - Erreichbarkeit' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Address_Avialability() As Text

    ''' <summary>
    ''' Among the billing-address captions in this part, only this label refers to the automatic
    ''' invoice-sending setting. It has no txt_ counterpart here.
    ''' </summary>
    <Category("Main_Address"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Adresse - Rechnungsadresse - Einstellung zum automatischen Rechnungsversand' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Address_BillingAddress_Invoicing() As Text

    ''' <summary>
    ''' The txt_ properties from here to 237 hold the captions of the individual input fields. The
    ''' labels above them are the ones that can span several fields.
    ''' </summary>
    <Category("Main_Address"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Adresse - Firmenname 1' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Address_Company1() As Text

    <Category("Main_Address"),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Adresse - Firmenname 2' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Address_Company2() As Text

    <Category("Main_Address"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Adresse - Firmenname 3' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Address_Company3() As Text

    ''' <summary>
    ''' The title, last name and first name fields belong to the contact person. Their labels are at
    ''' 137, 142 and 147.
    ''' </summary>
    <Category("Main_Address"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Adresse - Titel (Ansprechpartner)' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Address_Title() As Text

    <Category("Main_Address"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Adresse - Nachname (Ansprechpartner)' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Address_LastName() As Text

    <Category("Main_Address"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Adresse - Vorname (Ansprechpartner)' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Address_FirstName() As Text

    ''' <summary>
    ''' State and language get separate field captions even though one combined label sits over
    ''' both.
    ''' </summary>
    <Category("Main_Address"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Adresse - Land' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Address_State() As Text

    <Category("Main_Address"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Adresse - Sprache' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Address_Language() As Text

    ''' <summary>
    ''' The postcode, city and district captions each belong to one field beneath the shared label
    ''' at 122.
    ''' </summary>
    <Category("Main_Address"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Adresse - PLZ' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Address_Postcode() As Text

    <Category("Main_Address"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Adresse - Ort' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Address_City() As Text

    <Category("Main_Address"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Adresse - Ortsteil' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Address_District() As Text

    <Category("Main_Address"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Adresse - Straße' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Address_Street() As Text

    <Category("Main_Address"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Adresse - Hausnummer' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Address_HouseNumber() As Text

    <Category("Main_Address"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Adresse - Hausnummer-Zusatz' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Address_HouseNumberAddon() As Text

    ''' <summary>
    ''' This property pairs with lbl_Main_Address_FederalState at 132. The two are separate
    ''' overrides, so each must be set on its own.
    ''' </summary>
    <Category("Main_Address"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Adresse - Bundesland' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Address_FederalState() As Text

    <Category("Main_Address"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Adresse - Erreichbarkeit' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Address_Avialability() As Text

    ''' <summary>
    ''' Checkbox captions in this part are typed Text, like the labels, not TextType like the
    ''' buttons.
    ''' </summary>
    <Category("Main_Address"),
    Description("Hier geben Sie die Beschriftung der Checkbox für 'Haupt - Adresse - Markierung' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property chk_Main_Address_Marking() As Text

    ''' <summary>
    ''' This name has MainAddress with no underscore, unlike every other address property here. A
    ''' search for "Main_Address" will not find it, and the base declaration must use the same
    ''' spelling.
    ''' </summary>
    <Category("Main_Address_FastInput"),
    Description("Hier geben Sie die Beschriftung der Checkbox für 'Haupt - Adresse - Kurzeingabe - Adress-Kennung - Kunde' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property chk_MainAddress_FastInput_AddressIdentifier_Customer() As Text

End Class
