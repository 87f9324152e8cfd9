' Declares overridable, auto-implemented Text properties on LanguageOptions that hold captions for
' the labels, text box and radio buttons of the workflow program security settings, and headings
' for the document-copy defaults. Every property carries the same three attributes. Category
' groups it under a heading in a PropertyGrid, and Description supplies the German help line shown
' beneath the grid. DesignerSerializationVisibility.Content tells the designer serializer to write
' the members of the Text object rather than assign a new reference. No logic runs here, and each
' property keeps the default value of Text until a caller assigns it or a derived class overrides
' it.
Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

    ''' <summary>
    ''' The Category string is compared literally when PropertyGrid builds its groups, so every
    ''' security entry must spell 'Workflow_Program_Savety' identically or it ends up under a
    ''' separate heading. Property names should also stay as declared, because designer-serialized
    ''' code and callers refer to them by name.
    ''' </summary>
    <Category("Workflow_Program_Savety"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Sicherheit - Passwort - Überschrift' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_Savety_Password_Headline As Text

    ''' <summary>
    ''' Caption for the security level choice as a whole; the five rad_..._SecurityLevel_*
    ''' properties below hold the captions of its individual options.
    ''' </summary>
    <Category("Workflow_Program_Savety"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Sicherheit - Sicherheitsstufe' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_Savety_SecurityLevel As Text

    ''' <summary>
    ''' User and agent headlines are separate properties so that each heading can be translated on
    ''' its own, even where both read alike in one language.
    ''' </summary>
    <Category("Workflow_Program_Savety"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Sicherheit - Mitarbeiter - Überschrift' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_Savety_User_Headline As Text

    ''' <summary>
    ''' Like every entry here it is Overridable, so a derived language class can replace the getter
    ''' and setter to supply its own caption without touching this declaration.
    ''' </summary>
    <Category("Workflow_Program_Savety"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Sicherheit - Vertreter - Überschrift' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_Savety_Agent_Headline As Text

    ''' <summary>
    ''' The automatic heading belongs with the AutomaticRythm label, the txt_ rhythm entry and the
    ''' four rad_..._Automatic_* options (none, month, week, day), which together caption one
    ''' interval setting.
    ''' </summary>
    <Category("Workflow_Program_Savety"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Sicherheit - Automatik' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_Savety_Automatic As Text

    <Category("Workflow_Program_Savety"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Sicherheit - Automatik - Rythmus' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_Savety_AutomaticRythm As Text

    ''' <summary>
    ''' Heading for the two-factor section; its type and validity sub-settings each have their own
    ''' label and a set of radio captions further down.
    ''' </summary>
    <Category("Workflow_Program_Savety"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Sicherheit - Zwei Faktor Authentifizierung - Überschrift' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_Savety_TFA_Headline As Text

    <Category("Workflow_Program_Savety"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Sicherheit - Zwei Faktor Authentifizierung - Authentifizierung - Art' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_Savety_TFA_Type As Text

    ''' <summary>
    ''' The name reads TFA_AValidity while the matching radio captions use TFA_Validity_*, so code
    ''' that looks up these captions by name must use each spelling exactly as declared.
    ''' </summary>
    <Category("Workflow_Program_Savety"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Sicherheit - Zwei Faktor Authentifizierung - Authentifizierung - Gültigkeit' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_Savety_TFA_AValidity As Text

    ''' <summary>
    ''' Unlike the lbl_ and rad_ entries, the Description marks this one as the caption of a text
    ''' field, the rhythm entry that sits with the automatic options.
    ''' </summary>
    <Category("Workflow_Program_Savety"),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Sicherheit - Automatik - Rythmus' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_Savety_AutomaticRythm As Text

    ''' <summary>
    ''' The security level captions are declared in the order VeryWeak, Weak, Medium, VeryStrong,
    ''' Strong. Nothing in this class maps a caption to a numeric level, so any such link rests only
    ''' on the property name.
    ''' </summary>
    <Category("Workflow_Program_Savety"),
     Description("Hier geben Sie die Beschriftung der RadioButton für 'Workflow - Programm - Sicherheit - Sicherheitsstufe - sehr schwach' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Program_Savety_SecurityLevel_VeryWeak As Text

    <Category("Workflow_Program_Savety"),
     Description("Hier geben Sie die Beschriftung der RadioButton für 'Workflow - Programm - Sicherheit - Sicherheitsstufe - schwach' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Program_Savety_SecurityLevel_Weak As Text

    <Category("Workflow_Program_Savety"),
     Description("Hier geben Sie die Beschriftung der RadioButton für 'Workflow - Programm - Sicherheit - Sicherheitsstufe - mittel' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Program_Savety_SecurityLevel_Medium As Text

    ''' <summary>
    ''' VeryStrong is declared before Strong. Only the name tells the two apart, which matters if a
    ''' level list is ever built from these properties by reflection.
    ''' </summary>
    <Category("Workflow_Program_Savety"),
     Description("Hier geben Sie die Beschriftung der RadioButton für 'Workflow - Programm - Sicherheit - Sicherheitsstufe - sehr stark' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Program_Savety_SecurityLevel_VeryStrong As Text

    <Category("Workflow_Program_Savety"),
     Description("Hier geben Sie die Beschriftung der RadioButton für 'Workflow - Programm - Sicherheit - Sicherheitsstufe - stark' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Program_Savety_SecurityLevel_Strong As Text

    ''' <summary>
    ''' The automatic suffixes are lowercase (none, month, week, day), while the TFA suffixes below
    ''' are capitalised; name-based lookups must keep each casing as it stands.
    ''' </summary>
    <Category("Workflow_Program_Savety"),
     Description("Hier geben Sie die Beschriftung der RadioButton für 'Workflow - Programm - Sicherheit - Automatik - keine' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Program_Savety_Automatic_none As Text

    <Category("Workflow_Program_Savety"),
     Description("Hier geben Sie die Beschriftung der RadioButton für 'Workflow - Programm - Sicherheit - Automatik - Monat(e)' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Program_Savety_Automatic_month As Text

    <Category("Workflow_Program_Savety"),
     Description("Hier geben Sie die Beschriftung der RadioButton für 'Workflow - Programm - Sicherheit - Automatik - Woche(n)' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Program_Savety_Automatic_week As Text

    <Category("Workflow_Program_Savety"),
     Description("Hier geben Sie die Beschriftung der RadioButton für 'Workflow - Programm - Sicherheit - Automatik - Tag(e)' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Program_Savety_Automatic_day As Text

    ''' <summary>
    ''' The four two-factor type captions are None, Mail, APP and SMS; adding a further type means
    ''' one more property here with the same three attributes.
    ''' </summary>
    <Category("Workflow_Program_Savety"),
     Description("Hier geben Sie die Beschriftung der RadioButton für 'Workflow - Programm - Sicherheit - Zwei Faktor Authentifizierung - Authentifizierung - Art - keine' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Program_Savety_TFA_Type_None As Text

    <Category("Workflow_Program_Savety"),
     Description("Hier geben Sie die Beschriftung der RadioButton für 'Workflow - Programm - Sicherheit - Zwei Faktor Authentifizierung - Authentifizierung - Art - Mail' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Program_Savety_TFA_Type_Mail As Text

    <Category("Workflow_Program_Savety"),
     Description("Hier geben Sie die Beschriftung der RadioButton für 'Workflow - Programm - Sicherheit - Zwei Faktor Authentifizierung - Authentifizierung - Art - APP' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Program_Savety_TFA_Type_APP As Text

    <Category("Workflow_Program_Savety"),
     Description("Hier geben Sie die Beschriftung der RadioButton für 'Workflow - Programm - Sicherheit - Zwei Faktor Authentifizierung - Authentifizierung - Art - SMS' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Program_Savety_TFA_Type_SMS As Text

    ''' <summary>
    ''' The validity options are Continuous, Monthly and Yearly. There is no weekly or daily
    ''' caption, unlike the automatic rhythm options.
    ''' </summary>
    <Category("Workflow_Program_Savety"),
     Description("Hier geben Sie die Beschriftung der RadioButton für 'Workflow - Programm - Sicherheit - Zwei Faktor Authentifizierung - Authentifizierung - Gültigkeit - Dauerhaft' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Program_Savety_TFA_Validity_Continuous As Text

    <Category("Workflow_Program_Savety"),
     Description("Hier geben Sie die Beschriftung der RadioButton für 'Workflow - Programm - Sicherheit - Zwei Faktor Authentifizierung - Authentifizierung - Gültigkeit - Monatlich' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Program_Savety_TFA_Validity_Monthly As Text

    <Category("Workflow_Program_Savety"),
     Description("Hier geben Sie die Beschriftung der RadioButton für 'Workflow - Programm - Sicherheit - Zwei Faktor Authentifizierung - Authentifizierung - Gültigkeit - Jährlich' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Program_Savety_TFA_Validity_Yearly As Text

    ''' <summary>
    ''' From here on the Category changes to 'Workflow_Program', so these document-copy headlines
    ''' appear under a different PropertyGrid heading from the security captions above, even though
    ''' they are declared alongside them. The CommercialAgency group covers offering, order,
    ''' delivery, bill and credit.
    ''' </summary>
    <Category("Workflow_Program"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Beleg-Kopie - Handelsvertretung - Angebot - Überschrift' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultReportDocumentCopyInlay_CommercialAgency_Offering_Headline As Text

    ''' <summary>
    ''' Each CommercialAgency headline has a Billing twin with the same document suffix. A renamed
    ''' document kind therefore needs matching changes in both groups to keep the pairs aligned.
    ''' </summary>
    <Category("Workflow_Program"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Beleg-Kopie - Handelsvertretung - Auftrag - Überschrift' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultReportDocumentCopyInlay_CommercialAgency_Order_Headline As Text

    <Category("Workflow_Program"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Beleg-Kopie - Handelsvertretung - Lieferschein - Überschrift' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultReportDocumentCopyInlay_CommercialAgency_Delivery_Headline As Text

    <Category("Workflow_Program"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Beleg-Kopie - Handelsvertretung - Rechnung - Überschrift' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultReportDocumentCopyInlay_CommercialAgency_Bill_Headline As Text

    <Category("Workflow_Program"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Beleg-Kopie - Handelsvertretung - Gutschrift - Überschrift' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultReportDocumentCopyInlay_CommercialAgency_Credit_Headline As Text

    ''' <summary>
    ''' The Billing group repeats the five CommercialAgency document kinds and then adds Request and
    ''' Booking, which its descriptions mark as supplier documents.
    ''' </summary>
    <Category("Workflow_Program"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Beleg-Kopie - Faktura - Angebot - Überschrift' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultReportDocumentCopyInlay_Billing_Offering_Headline As Text

    <Category("Workflow_Program"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Beleg-Kopie - Faktura - Auftrag - Überschrift' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultReportDocumentCopyInlay_Billing_Order_Headline As Text

    <Category("Workflow_Program"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Beleg-Kopie - Faktura - Lieferschein - Überschrift' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultReportDocumentCopyInlay_Billing_Delivery_Headline As Text

    <Category("Workflow_Program"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Beleg-Kopie - Faktura - Rechnung - Überschrift' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultReportDocumentCopyInlay_Billing_Bill_Headline As Text

    <Category("Workflow_Program"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Beleg-Kopie - Faktura - Gutschrift - Überschrift' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultReportDocumentCopyInlay_Billing_Credit_Headline As Text

    ''' <summary>
    ''' Request and Booking exist only under Billing and have no CommercialAgency counterpart, so
    ''' code that pairs the two groups by suffix must not expect them there.
    ''' </summary>
    <Category("Workflow_Program"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Beleg-Kopie - Faktura - Anfrage (Lieferant) - Überschrift' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultReportDocumentCopyInlay_Billing_Request_Headline As Text

    <Category("Workflow_Program"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Beleg-Kopie - Faktura - Bestellung (Lieferant) - Überschrift' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultReportDocumentCopyInlay_Billing_Booking_Headline As Text

    ''' <summary>
    ''' This is the only dunning entry, for the first dunning copy. It still carries the
    ''' DefaultReportDocumentCopyInlay prefix and the 'Workflow_Program' category, so it is grouped
    ''' and named with the document-copy headlines.
    ''' </summary>
    <Category("Workflow_Program"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Kopie Mahnung - 1. Mahnung - Überschrift' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultReportDocumentCopyInlay_Dunning1Copy_Headline As Text

End Class
