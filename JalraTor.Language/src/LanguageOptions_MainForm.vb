Imports System.ComponentModel

Partial Public Class LanguageOptions

    'Hauptinfo - Adresse
    'lbl
    'Bundesland
    <CategoryAttribute("Main_Address"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Haupt - Adresse - Bundesland' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Address_FederalState As Text
    'GLN (Globale Lokationsnummer)
    <CategoryAttribute("Main_Address"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Haupt - Adresse - GLN (Globale Lokationsnummer)' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Address_GLN As Text
    'Ansprechpartner - Anrede/Titel
    <CategoryAttribute("Main_Address"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Haupt - Adresse - Ansprechpartner - Anrede/Titel' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Address_SalutationTitle As Text
    'Ansprechpartner - Nachname
    <CategoryAttribute("Main_Address"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Haupt - Adresse - Ansprechpartner - Nachname' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Address_Lastname As Text
    'Ansprechpartner - Vorname
    <CategoryAttribute("Main_Address"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Haupt - Adresse - Ansprechpartner - Vorname' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Address_Firstname As Text
    'Erreichbarkeit
    <CategoryAttribute("Main_Address"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Haupt - Adresse - Erreichbarkeit' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Address_Avialability As Text
    'Rechnungsadresse - Einstellung zum automatischen Rechnungsversand
    <CategoryAttribute("Main_Address"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Haupt - Adresse - Rechnungsadresse - Einstellung zum automatischen Rechnungsversand' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Address_BillingAddress_Invoicing As Text
    'Rechnungsadresse - Bankverbindung
    <CategoryAttribute("Main_Address"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Haupt - Adresse - Rechnungsadresse - Bankverbindung' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Address_BillingAddress_BankConnection As Text
    'txt
    'Firmenname 1
    <CategoryAttribute("Main_Address"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Adresse - Firmenname 1' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Address_Company1 As Text
    'Firmenname 2
    <CategoryAttribute("Main_Address"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Adresse - Firmenname 2' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Address_Company2 As Text
    'Firmenname 3
    <CategoryAttribute("Main_Address"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Adresse - Firmenname 3' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Address_Company3 As Text
    'Titel (Ansprechpartner)
    <CategoryAttribute("Main_Address"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Adresse - Titel (Ansprechpartner)' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Address_Title As Text
    'Nachname (Ansprechpartner)
    <CategoryAttribute("Main_Address"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Adresse - Nachname (Ansprechpartner)' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Address_LastName As Text
    'Vorname (Ansprechpartner)
    <CategoryAttribute("Main_Address"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Adresse - Vorname (Ansprechpartner)' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Address_FirstName As Text
    'Land
    <CategoryAttribute("Main_Address"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Adresse - Land' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Address_State As Text
    'Sprache
    <CategoryAttribute("Main_Address"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Adresse - Sprache' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Address_Language As Text
    'PLZ
    <CategoryAttribute("Main_Address"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Adresse - PLZ' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Address_Postcode As Text
    'Ort
    <CategoryAttribute("Main_Address"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Adresse - Ort' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Address_City As Text
    'Ortsteil
    <CategoryAttribute("Main_Address"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Adresse - Ortsteil' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Address_District As Text
    'Straße
    <CategoryAttribute("Main_Address"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Adresse - Straße' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Address_Street As Text
    'Hausnummer
    <CategoryAttribute("Main_Address"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Adresse - Hausnummer' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Address_HouseNumber As Text
    'Hausnummer-Zusatz
    <CategoryAttribute("Main_Address"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Adresse - Hausnummer-Zusatz' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Address_HouseNumberAddon As Text
    'Bundesland
    <CategoryAttribute("Main_Address"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Adresse - Bundesland' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Address_FederalState As Text
    'Landkreis
    <CategoryAttribute("Main_Address"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Adresse - Landkreis' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Address_PostCodeCounties As Text
    'Regierungsbezirk
    <CategoryAttribute("Main_Address"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Adresse - Regierungsbezirk' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Address_PostCodeGovernmentDistrict As Text
    'Erreichbarkeit
    <CategoryAttribute("Main_Address"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Adresse - Erreichbarkeit' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Address_Avialability As Text
    'GLN (Globale Lokationsnummer)
    <CategoryAttribute("Main_Address"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Adresse - GLN (Globale Lokationsnummer)' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Address_GLN As Text
    'Rechnungsadresse - Bankverbindung
    <CategoryAttribute("Main_Address"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Adresse - Rechnungsadresse - Bankverbindung' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Address_BillingAddress_BankConnection As Text
    'chk
    'Markierung
    <CategoryAttribute("Main_Address"),
    DescriptionAttribute("Hier geben Sie die Beschriftung der Checkbox für 'Haupt - Adresse - Markierung' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Main_Address_Marking As Text
    'Kurzeingabe - Adress-Kennung - Kunde
    <CategoryAttribute("Main_Address_FastInput"),
    DescriptionAttribute("Hier geben Sie die Beschriftung der Checkbox für 'Haupt - Adresse - Kurzeingabe - Adress-Kennung - Kunde' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_MainAddress_FastInput_AddressIdentifier_Customer As Text
    'Kurzeingabe - Adress-Kennung - Lieferant
    <CategoryAttribute("Main_Address_FastInput"),
    DescriptionAttribute("Hier geben Sie die Beschriftung der Checkbox für 'Haupt - Adresse - Kurzeingabe - Adress-Kennung - Lieferant' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_MainAddress_FastInput_AddressIdentifier_Distributor As Text
    'Kurzeingabe - Adress-Kennung - Vertreter
    <CategoryAttribute("Main_Address_FastInput"),
    DescriptionAttribute("Hier geben Sie die Beschriftung der Checkbox für 'Haupt - Adresse - Kurzeingabe - Adress-Kennung - Vertreter' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_MainAddress_FastInput_AddressIdentifier_Agent As Text
    'Kurzeingabe - Adress-Kennung - Verband
    <CategoryAttribute("Main_Address_FastInput"),
    DescriptionAttribute("Hier geben Sie die Beschriftung der Checkbox für 'Haupt - Adresse - Kurzeingabe - Adress-Kennung - Verband' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_MainAddress_FastInput_AddressIdentifier_Association As Text
    'Kurzeingabe - Adress-Kennung - Mitarbeiter
    <CategoryAttribute("Main_Address_FastInput"),
    DescriptionAttribute("Hier geben Sie die Beschriftung der Checkbox für 'Haupt - Adresse - Kurzeingabe - Adress-Kennung - Mitarbeiter' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_MainAddress_FastInput_AddressIdentifier_User As Text
    'Kurzeingabe - Adress-Kennung - Hersteller
    <CategoryAttribute("Main_Address_FastInput"),
    DescriptionAttribute("Hier geben Sie die Beschriftung der Checkbox für 'Haupt - Adresse - Kurzeingabe - Adress-Kennung - Hersteller' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_MainAddress_FastInput_AddressIdentifier_Producer As Text
    'Kurzeingabe - Adress-Kennung - Objekt
    <CategoryAttribute("Main_Address_FastInput"),
    DescriptionAttribute("Hier geben Sie die Beschriftung der Checkbox für 'Haupt - Adresse - Kurzeingabe - Adress-Kennung - Objekt' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_MainAddress_FastInput_AddressIdentifier_Object As Text
    'rad
    'Rechnungsadresse - Einstellung zum automatischen Rechnungsversand - Kein
    <CategoryAttribute("Main_Address"),
    DescriptionAttribute("Hier geben Sie die Beschriftung der RadioButton für 'Haupt - Adresse - Rechnungsadresse - Einstellung zum automatischen Rechnungsversand - Kein' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Main_Address_BillingAddress_Invoicing_None As Text
    'Rechnungsadresse - Einstellung zum automatischen Rechnungsversand - Postversand
    <CategoryAttribute("Main_Address"),
    DescriptionAttribute("Hier geben Sie die Beschriftung der RadioButton für 'Haupt - Adresse - Rechnungsadresse - Einstellung zum automatischen Rechnungsversand - Postversand' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Main_Address_BillingAddress_Invoicing_Post As Text
    'Rechnungsadresse - Einstellung zum automatischen Rechnungsversand - ePost
    <CategoryAttribute("Main_Address"),
    DescriptionAttribute("Hier geben Sie die Beschriftung der RadioButton für 'Haupt - Adresse - Rechnungsadresse - Einstellung zum automatischen Rechnungsversand - ePost' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Main_Address_BillingAddress_Invoicing_ePost As Text
    'Rechnungsadresse - Einstellung zum automatischen Rechnungsversand - Mail (pdf)
    <CategoryAttribute("Main_Address"),
    DescriptionAttribute("Hier geben Sie die Beschriftung der RadioButton für 'Haupt - Adresse - Rechnungsadresse - Einstellung zum automatischen Rechnungsversand - Mail (pdf)' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Main_Address_BillingAddress_Invoicing_Mail As Text
    'Rechnungsadresse - Einstellung zum automatischen Rechnungsversand - EDI (pdf)
    <CategoryAttribute("Main_Address"),
    DescriptionAttribute("Hier geben Sie die Beschriftung der RadioButton für 'Haupt - Adresse - Rechnungsadresse - Einstellung zum automatischen Rechnungsversand - EDI (pdf)' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Main_Address_BillingAddress_Invoicing_EDI As Text
    'clm
    'Haupt-ID
    <CategoryAttribute("Main_Address"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Adresse - Haupt-ID' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Address_MainIdKey As String
    'Adress-ID
    <CategoryAttribute("Main_Address"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Adresse - Adress-ID' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Address_AddressIdKey As String
    'Adress-Art
    <CategoryAttribute("Main_Address"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Adresse - Adress-Art' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Address_AddressType As String
    'Firmenname 1
    <CategoryAttribute("Main_Address"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Adresse - Firmenname 1' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Address_Company1 As String
    'Firmenname 2
    <CategoryAttribute("Main_Address"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Adresse - Firmenname 2' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Address_Company2 As String
    'Firmenname 3
    <CategoryAttribute("Main_Address"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Adresse - Firmenname 3' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Address_Company3 As String

End Class
