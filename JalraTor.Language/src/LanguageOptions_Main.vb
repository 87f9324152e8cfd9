' Holds the localisable captions and messages for the main screen: cost-allocation status
' messages, company additional-info buttons, labels, text fields and messages, and address buttons
' and labels. Every member here is an overridable auto-property with no initializer and no logic,
' so each starts at its type's default until something assigns it, and values move in and out only
' through the property accessors. The System.ComponentModel attributes control how a property grid
' or designer presents and persists them. Category groups properties into named nodes, Description
' supplies German help text, and DesignerSerializationVisibility.Content makes the designer
' persist the contents of Text and TextType objects. The class also implements iLanguage_KanBan.
Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Main"



#Region "SetCostAllocation"

    ''' <summary>
    ''' The first of three plain String messages for the cost-allocation step: the completion
    ''' message, the error state caption and the error message. None of the three carries a
    ''' DesignerSerializationVisibility attribute, so the designer applies its default Visible
    ''' serialization, which writes a String's value directly.
    ''' </summary>
    <ComponentModel.Category("Main")>
    <ComponentModel.Description("Hier geben Sie die Meldung für 'Vorgang abgeschlossen' an.")>
    Public Overridable Property Main_SetCostAllocation_MsgDone As String

    ''' <summary>
    ''' Per its description this is the short caption for an error state, kept apart from the longer
    ''' error message in the next property, so the two can be translated independently.
    ''' </summary>
    <ComponentModel.Category("Main")>
    <ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Fehler' an.")>
    Public Overridable Property Main_SetCostAllocation_StateError As String

    ''' <summary>
    ''' Error message text for cost allocation; like its two siblings it stays Nothing until
    ''' assigned, so code reading it must handle an unset value.
    ''' </summary>
    <ComponentModel.Category("Main")>
    <ComponentModel.Description("Hier geben Sie die Meldung für 'Fehler' an.")>
    Public Overridable Property Main_SetCostAllocation_MsgError As String

#End Region

#Region "AdditionalInfo"

    ''' <summary>
    ''' The button caption is typed as TextType, while the labels and text fields below use Text.
    ''' Content visibility tells the designer to serialize the values inside the object rather than
    ''' an object reference, so edits made to nested values in a property grid are persisted.
    ''' </summary>
    <ComponentModel.Category("Main_AdditionalInfo")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Zusatz-Info' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_AdditionalInfo As TextType

    ''' <summary>
    ''' Category "Main_AdditionalInfo" gathers this headline and everything down to
    ''' msg_Main_AdditionalInfo_Delete under one property-grid node. The #Region nesting only folds
    ''' code in the editor and has no effect on that grouping.
    ''' </summary>
    <ComponentModel.Category("Main_AdditionalInfo")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Zusatzinformationen - Überschrift' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_AdditionalInfo_Headline As Text

    ''' <summary>
    ''' Each label from CorporationForm to CountUser has a txt_ property with the same suffix
    ''' further down: eleven pairs in all. When adding a field, add both members to keep the label
    ''' and text-field captions in step.
    ''' </summary>
    <ComponentModel.Category("Main_AdditionalInfo")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Zusatzinformationen - Gesellschaftsart' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_AdditionalInfo_CorporationForm As Text

    ''' <summary>
    ''' Owner1 is the first owner or managing director and Owner2 the further one, as the
    ''' descriptions say. The numbers order the two entries and do not count anything.
    ''' </summary>
    <ComponentModel.Category("Main_AdditionalInfo")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Zusatzinformationen - Inhaber / Geschäftsführer' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_AdditionalInfo_Owner1 As Text

    <ComponentModel.Category("Main_AdditionalInfo")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Zusatzinformationen - weiterer Inhaber / Geschäftsführer' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_AdditionalInfo_Owner2 As Text

    ''' <summary>
    ''' Despite the name, State is the country of the company seat, according to its description,
    ''' and not a status.
    ''' </summary>
    <ComponentModel.Category("Main_AdditionalInfo")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Zusatzinformationen - Firmensitz (Land)' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_AdditionalInfo_State As Text

    ''' <summary>
    ''' RegisterJustice is the caption for the register court, the court that keeps the company
    ''' register, per its description.
    ''' </summary>
    <ComponentModel.Category("Main_AdditionalInfo")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Zusatzinformationen - Register-Gericht' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_AdditionalInfo_RegisterJustice As Text

    <ComponentModel.Category("Main_AdditionalInfo")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Zusatzinformationen - Register-Nummer' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_AdditionalInfo_RegisterNumber As Text

    ''' <summary>
    ''' Caption for the sales tax identification number. It is kept separate from the plain tax
    ''' number in the next property, so each gets its own translation.
    ''' </summary>
    <ComponentModel.Category("Main_AdditionalInfo")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Zusatzinformationen - Umsatzsteuer Id.-Nr.' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_AdditionalInfo_SalesTaxIdentificationNumber As Text

    <ComponentModel.Category("Main_AdditionalInfo")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Zusatzinformationen - Steuernummer' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_AdditionalInfo_TaxNumber As Text

    ''' <summary>
    ''' The description spells out GLN as Global-Location-Number, so translators see the full term
    ''' even though the property name uses only the abbreviation.
    ''' </summary>
    <ComponentModel.Category("Main_AdditionalInfo")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Zusatzinformationen - GLN (Global-Location-Number)' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_AdditionalInfo_GLN As Text

    <ComponentModel.Category("Main_AdditionalInfo")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Zusatzinformationen - EORI-Nummer' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_AdditionalInfo_EORINumber As Text

    ''' <summary>
    ''' CountUser labels the number of employees, per its description, not a count of application
    ''' users.
    ''' </summary>
    <ComponentModel.Category("Main_AdditionalInfo")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Zusatzinformationen - Anzahl der Mitarbeiter' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_AdditionalInfo_CountUser As Text


    ''' <summary>
    ''' Text-field counterpart of lbl_Main_AdditionalInfo_CorporationForm. The descriptions of the
    ''' txt_ properties differ from the lbl_ ones only by naming a text field instead of a label.
    ''' </summary>
    <ComponentModel.Category("Main_AdditionalInfo")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Zusatzinformationen - Gesellschaftsart' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_AdditionalInfo_CorporationForm As Text

    ''' <summary>
    ''' Text-field captions for the first and further owner, matching the Owner1 and Owner2 labels
    ''' above.
    ''' </summary>
    <ComponentModel.Category("Main_AdditionalInfo")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Zusatzinformationen - Inhaber / Geschäftsführer' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_AdditionalInfo_Owner1 As Text

    <ComponentModel.Category("Main_AdditionalInfo")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Zusatzinformationen - weiterer Inhaber / Geschäftsführer' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_AdditionalInfo_Owner2 As Text

    ''' <summary>
    ''' Matches lbl_Main_AdditionalInfo_State, so it also refers to the country of the company seat.
    ''' </summary>
    <ComponentModel.Category("Main_AdditionalInfo")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Zusatzinformationen - Firmensitz (Land)' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_AdditionalInfo_State As Text

    <ComponentModel.Category("Main_AdditionalInfo")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Zusatzinformationen - Register-Gericht' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_AdditionalInfo_RegisterJustice As Text

    <ComponentModel.Category("Main_AdditionalInfo")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Zusatzinformationen - Register-Nummer' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_AdditionalInfo_RegisterNumber As Text

    ''' <summary>
    ''' Text-field caption for the sales tax identification number, paired with the label of the
    ''' same suffix.
    ''' </summary>
    <ComponentModel.Category("Main_AdditionalInfo")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Zusatzinformationen - Umsatzsteuer Id.-Nr.' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_AdditionalInfo_SalesTaxIdentificationNumber As Text

    <ComponentModel.Category("Main_AdditionalInfo")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Zusatzinformationen - Steuernummer' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_AdditionalInfo_TaxNumber As Text

    <ComponentModel.Category("Main_AdditionalInfo")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Zusatzinformationen - GLN (Global-Location-Number)' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_AdditionalInfo_GLN As Text

    <ComponentModel.Category("Main_AdditionalInfo")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Zusatzinformationen - EORI-Nummer' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_AdditionalInfo_EORINumber As Text

    ''' <summary>
    ''' Last of the eleven txt_ captions, paired with lbl_Main_AdditionalInfo_CountUser, the number
    ''' of employees.
    ''' </summary>
    <ComponentModel.Category("Main_AdditionalInfo")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Zusatzinformationen - Anzahl der Mitarbeiter' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_AdditionalInfo_CountUser As Text


    ''' <summary>
    ''' Deletion message for additional info. The Description uses vbNewLine to put a second help
    ''' line in the property grid, telling translators to write #return# where a line break belongs,
    ''' so the stored value itself stays on one line.
    ''' </summary>
    <ComponentModel.Category("Main_AdditionalInfo")>
    <ComponentModel.Description("Hier geben Sie die Nachricht für 'Haupt - Zusatzinformationen - Löschen' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_AdditionalInfo_Delete As String

#End Region

#Region "Main_User"

#Region "AdditionalInfo"

    ''' <summary>
    ''' The category "Main_User_AdditionalInfo" puts this message in its own property-grid group,
    ''' although its name has no User segment. Per its description it reports that a repeated PIN
    ''' does not match, and it follows the same #return# line-break convention.
    ''' </summary>
    <ComponentModel.Category("Main_User_AdditionalInfo")>
    <ComponentModel.Description("Hier geben Sie die Nachricht für 'PIN-Wiederholung stimmt nicht überein' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_AdditionalInfo_PinUnlike As String

#End Region

#End Region

#Region "Main_Address"


#Region "Address"

    ''' <summary>
    ''' The first of four address buttons, for visitor, shipping, billing and contact person. Like
    ''' the additional-info button they use TextType, and each has a matching _Headline label below.
    ''' </summary>
    <ComponentModel.Category("Main_Address")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Adresse - Besuchsadresse' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_Address_Visitor As TextType

    <ComponentModel.Category("Main_Address")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Adresse - Lieferadresse' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_Address_Shipping As TextType

    <ComponentModel.Category("Main_Address")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Adresse - Rechnungsadresse' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_Address_Billing As TextType

    <ComponentModel.Category("Main_Address")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Adresse - Ansprechpartner' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_Address_ContactPerson As TextType

    ''' <summary>
    ''' Category "Main_Address_FastInput" places this headline in a separate grid group from the
    ''' surrounding Main_Address properties, even though it sits inside the same region.
    ''' lbl_Main_Address_AddressIdentifier is the only other member of that group.
    ''' </summary>
    <ComponentModel.Category("Main_Address_FastInput")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Adresse - Kurzeingabe - Überschrift' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Address_FastInput_Headline As Text

    ''' <summary>
    ''' Headline labels for the four address kinds, in the same order as the buttons: visitor,
    ''' shipping, billing and contact person.
    ''' </summary>
    <ComponentModel.Category("Main_Address")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Adresse - Besuchsadresse - Überschrift' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Address_Visitor_Headline As Text

    <ComponentModel.Category("Main_Address")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Adresse - Lieferadresse - Überschrift' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Address_Shipping_Headline As Text

    <ComponentModel.Category("Main_Address")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Adresse - Rechnungsadresse - Überschrift' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Address_Billing_Headline As Text

    <ComponentModel.Category("Main_Address")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Adresse - Ansprechpartner - Überschrift' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Address_ContactPerson_Headline As Text

    ''' <summary>
    ''' The company and person headlines label the two kinds of address block, as distinct from the
    ''' four address-kind headlines above.
    ''' </summary>
    <ComponentModel.Category("Main_Address")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Adresse - Firma - Überschrift' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Address_Company_Headline As Text

    ''' <summary>
    ''' The description text of this person headline is the same as that of
    ''' lbl_Main_Address_ContactPerson_Headline, so only the property name tells the two apart in
    ''' the grid.
    ''' </summary>
    <ComponentModel.Category("Main_Address")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Adresse - Ansprechpartner - Überschrift' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Address_Person_Headline As Text

    ''' <summary>
    ''' Address identifier label, grouped with the fast-input headline under Main_Address_FastInput
    ''' rather than Main_Address.
    ''' </summary>
    <ComponentModel.Category("Main_Address_FastInput")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Adresse - Adress-Kennung' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Address_AddressIdentifier As Text

    ''' <summary>
    ''' Company1 to Company3 caption three separate company-name lines. The number is the line
    ''' position, not a count.
    ''' </summary>
    <ComponentModel.Category("Main_Address")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Adresse - Firmenname 1' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Address_Company1 As Text

    <ComponentModel.Category("Main_Address")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Adresse - Firmenname 2' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Address_Company2 As Text

    <ComponentModel.Category("Main_Address")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Adresse - Firmenname 3' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Address_Company3 As Text

    ''' <summary>
    ''' One label covers several fields at once, here country and language. The
    ''' postcode/city/district and street/number/addition labels below do the same.
    ''' </summary>
    <ComponentModel.Category("Main_Address")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Adresse - Land / Sprache' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Address_StateLanguage As Text

    ''' <summary>
    ''' PostcodeCityDestrict is the property name as declared. Code and serialized settings that
    ''' refer to it must use this exact spelling.
    ''' </summary>
    <ComponentModel.Category("Main_Address")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Adresse - PLZ / Ort / Ortsteil' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Address_PostcodeCityDestrict As Text

    ''' <summary>
    ''' Caption for street, house number and house-number addition together. This is the last
    ''' Main_Address label.
    ''' </summary>
    <ComponentModel.Category("Main_Address")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Adresse - Straße / Hausnummer / Hausnummer-Zusatz' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Address_StreetNumberAddon As Text

#End Region

#End Region

#End Region

End Class
