Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan


#Region "Main_Agreement"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - PLZ (für Impressum)' ein.
    ''' </summary>
    <Category("Main_Agreement"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - PLZ (für Impressum)' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Agreement_InternetInfo_ImprintPostCode As Text
        Get
            ' Returns the stored Text object itself, not a copy. Text has to be a reference type,
            ' or the IsNot Nothing test in the setter would not compile. With
            ' DesignerSerializationVisibility.Content the designer writes into the members of this
            ' very object instead of assigning a new one. So the instance handed out here is the
            ' one that gets edited and saved.
            Return _txt_Main_Agreement_InternetInfo_ImprintPostCode
        End Get
        Set(value As Text)
            ' Nothing is dropped without an error and the previous caption stays, so a property
            ' grid or loader that passes Nothing cannot clear this entry. The guard covers
            ' assignments only and does not set the field's starting value. A non-Nothing value is
            ' stored as the same reference, so one Text assigned to two captions is shared and an
            ' edit to it shows in both. The property is Overridable, so a derived class can
            ' replace this rule.
            If value IsNot Nothing Then _txt_Main_Agreement_InternetInfo_ImprintPostCode = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - Ort (für Impressum)' ein.
    ''' </summary>
    <Category("Main_Agreement"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - Ort (für Impressum)' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Agreement_InternetInfo_ImprintCity As Text
        Get
            ' The city and post-code captions live in separate fields, so changing one never
            ' changes the other.
            Return _txt_Main_Agreement_InternetInfo_ImprintCity
        End Get
        Set(value As Text)
            ' Like every explicit setter in this region, this one ignores Nothing, so the city
            ' caption can be replaced but never removed through this property.
            If value IsNot Nothing Then _txt_Main_Agreement_InternetInfo_ImprintCity = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - Strasse (für Impressum)' ein.
    ''' </summary>
    <Category("Main_Agreement"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - Strasse (für Impressum)' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Agreement_InternetInfo_ImprintStreet As Text
        Get
            ' House number and house-number add-on have their own properties below, so this
            ' caption is for the street alone.
            Return _txt_Main_Agreement_InternetInfo_ImprintStreet
        End Get
        Set(value As Text)
            ' A Nothing value leaves the street caption as it was.
            If value IsNot Nothing Then _txt_Main_Agreement_InternetInfo_ImprintStreet = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - Hausnummer (für Impressum)' ein.
    ''' </summary>
    <Category("Main_Agreement"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - Hausnummer (für Impressum)' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Agreement_InternetInfo_ImprintHouseNumber As Text
        Get
            ' Hands out the house-number caption by reference, so edits made through it land in
            ' the stored caption.
            Return _txt_Main_Agreement_InternetInfo_ImprintHouseNumber
        End Get
        Set(value As Text)
            ' Keeps the earlier house-number caption when Nothing arrives.
            If value IsNot Nothing Then _txt_Main_Agreement_InternetInfo_ImprintHouseNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - Hausnummer-Zusatz (für Impressum)' ein.
    ''' </summary>
    <Category("Main_Agreement"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - Hausnummer-Zusatz (für Impressum)' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Agreement_InternetInfo_ImprintHouseNumberAddOn As Text
        Get
            ' The add-on caption is separate from the house-number caption, and each has to be
            ' assigned on its own.
            Return _txt_Main_Agreement_InternetInfo_ImprintHouseNumberAddOn
        End Get
        Set(value As Text)
            ' Nothing is ignored, so assigning Nothing cannot blank the add-on caption.
            If value IsNot Nothing Then _txt_Main_Agreement_InternetInfo_ImprintHouseNumberAddOn = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - Telefonnummer (für Impressum)' ein.
    ''' </summary>
    <Category("Main_Agreement"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - Telefonnummer (für Impressum)' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Agreement_InternetInfo_ImprintPhone As Text
        Get
            ' Phone and fax captions sit side by side but are stored independently.
            Return _txt_Main_Agreement_InternetInfo_ImprintPhone
        End Get
        Set(value As Text)
            ' Any non-Nothing Text replaces the phone caption outright; nothing of the old object
            ' is merged in.
            If value IsNot Nothing Then _txt_Main_Agreement_InternetInfo_ImprintPhone = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - Telefaxnummer (für Impressum)' ein.
    ''' </summary>
    <Category("Main_Agreement"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - Telefaxnummer (für Impressum)' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Agreement_InternetInfo_ImprintFax As Text
        Get
            ' Returns the fax caption object, shared with any other property that was given the
            ' same instance.
            Return _txt_Main_Agreement_InternetInfo_ImprintFax
        End Get
        Set(value As Text)
            ' A Nothing value keeps the current fax caption.
            If value IsNot Nothing Then _txt_Main_Agreement_InternetInfo_ImprintFax = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - E-Mailadresse (für Impressum)' ein.
    ''' </summary>
    <Category("Main_Agreement"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - E-Mailadresse (für Impressum)' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Agreement_InternetInfo_ImprintEMail As Text
        Get
            ' This imprint e-mail caption is distinct from the mailbox address caption further
            ' down, and neither one feeds the other.
            Return _txt_Main_Agreement_InternetInfo_ImprintEMail
        End Get
        Set(value As Text)
            ' Skips Nothing, so the imprint e-mail caption survives a Nothing assignment.
            If value IsNot Nothing Then _txt_Main_Agreement_InternetInfo_ImprintEMail = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - Gesellschafts-Art (für Impressum)' ein.
    ''' </summary>
    <Category("Main_Agreement"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - Gesellschafts-Art (für Impressum)' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Agreement_InternetInfo_ImprintCorporationForm As Text
        Get
            ' Returns the corporation-form caption as stored.
            Return _txt_Main_Agreement_InternetInfo_ImprintCorporationForm
        End Get
        Set(value As Text)
            ' The corporation-form caption is only replaced by a non-Nothing Text.
            If value IsNot Nothing Then _txt_Main_Agreement_InternetInfo_ImprintCorporationForm = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - Funktion der 1. eingetragenen Person  (für Impressum)' ein.
    ''' </summary>
    <Category("Main_Agreement"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - Funktion der 1. eingetragenen Person  (für Impressum)' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Agreement_InternetInfo_ImprintFunction1 As Text
        Get
            ' Function1 and Owner1 are a pair by number only; setting one leaves the other
            ' untouched.
            Return _txt_Main_Agreement_InternetInfo_ImprintFunction1
        End Get
        Set(value As Text)
            ' Nothing is ignored for the first function caption.
            If value IsNot Nothing Then _txt_Main_Agreement_InternetInfo_ImprintFunction1 = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - 1. eingetragene Person (Eigentümer der Internetseite) (für Impressum)' ein.
    ''' </summary>
    <Category("Main_Agreement"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - 1. eingetragene Person (Eigentümer der Internetseite) (für Impressum)' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Agreement_InternetInfo_ImprintOwner1 As Text
        Get
            ' Owner1 is stored apart from Function1, so a caption given to one does not appear on
            ' the other.
            Return _txt_Main_Agreement_InternetInfo_ImprintOwner1
        End Get
        Set(value As Text)
            ' Keeps the first owner caption when Nothing is assigned.
            If value IsNot Nothing Then _txt_Main_Agreement_InternetInfo_ImprintOwner1 = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - Funktion der 2. eingetragenen Person  (für Impressum)' ein.
    ''' </summary>
    <Category("Main_Agreement"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - Funktion der 2. eingetragenen Person  (für Impressum)' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Agreement_InternetInfo_ImprintFunction2 As Text
        Get
            ' Function2 mirrors Function1 but has its own field, so both can carry different
            ' wording.
            Return _txt_Main_Agreement_InternetInfo_ImprintFunction2
        End Get
        Set(value As Text)
            ' Nothing is ignored for the second function caption.
            If value IsNot Nothing Then _txt_Main_Agreement_InternetInfo_ImprintFunction2 = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - 2. eingetragene Person (Eigentümer der Internetseite) (für Impressum)' ein.
    ''' </summary>
    <Category("Main_Agreement"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - 2. eingetragene Person (Eigentümer der Internetseite) (für Impressum)' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Agreement_InternetInfo_ImprintOwner2 As Text
        Get
            ' Owner2 is independent of Owner1; copying wording between them means assigning both.
            Return _txt_Main_Agreement_InternetInfo_ImprintOwner2
        End Get
        Set(value As Text)
            ' Keeps the second owner caption when Nothing is assigned.
            If value IsNot Nothing Then _txt_Main_Agreement_InternetInfo_ImprintOwner2 = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - Inhaltlich verantwortliche Person (für Impressum)' ein.
    ''' </summary>
    <Category("Main_Agreement"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - Inhaltlich verantwortliche Person (für Impressum)' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Agreement_InternetInfo_ImprintResponsiblePerson As Text
        Get
            ' Returns the caption for the person responsible for content, which is separate from
            ' both owner captions.
            Return _txt_Main_Agreement_InternetInfo_ImprintResponsiblePerson
        End Get
        Set(value As Text)
            ' A Nothing value leaves this caption unchanged.
            If value IsNot Nothing Then _txt_Main_Agreement_InternetInfo_ImprintResponsiblePerson = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - Register-Gericht (für Impressum)' ein.
    ''' </summary>
    <Category("Main_Agreement"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - Register-Gericht (für Impressum)' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Agreement_InternetInfo_ImprintRegisterJustice As Text
        Get
            ' The register-court and register-number captions are separate properties, each set on
            ' its own.
            Return _txt_Main_Agreement_InternetInfo_ImprintRegisterJustice
        End Get
        Set(value As Text)
            ' Ignores Nothing for the register-court caption.
            If value IsNot Nothing Then _txt_Main_Agreement_InternetInfo_ImprintRegisterJustice = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - Register-Nummer (für Impressum)' ein.
    ''' </summary>
    <Category("Main_Agreement"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - Register-Nummer (für Impressum)' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Agreement_InternetInfo_ImprintRegisterNumber As Text
        Get
            ' Returns the register-number caption object by reference.
            Return _txt_Main_Agreement_InternetInfo_ImprintRegisterNumber
        End Get
        Set(value As Text)
            ' Ignores Nothing for the register-number caption.
            If value IsNot Nothing Then _txt_Main_Agreement_InternetInfo_ImprintRegisterNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - U.St.Id.Nr. (für Impressum)' ein.
    ''' </summary>
    <Category("Main_Agreement"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - U.St.Id.Nr. (für Impressum)' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Agreement_InternetInfo_ImprintSalesTaxIdentificationNumber As Text
        Get
            ' The sales-tax identification caption and the tax-number caption below are separate
            ' and never fall back to each other.
            Return _txt_Main_Agreement_InternetInfo_ImprintSalesTaxIdentificationNumber
        End Get
        Set(value As Text)
            ' Only a non-Nothing Text replaces this caption.
            If value IsNot Nothing Then _txt_Main_Agreement_InternetInfo_ImprintSalesTaxIdentificationNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - Steuernummer (für Impressum)' ein.
    ''' </summary>
    <Category("Main_Agreement"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - Steuernummer (für Impressum)' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Agreement_InternetInfo_ImprintTaxNumber As Text
        Get
            ' Returns the tax-number caption as stored.
            Return _txt_Main_Agreement_InternetInfo_ImprintTaxNumber
        End Get
        Set(value As Text)
            ' Ignores Nothing for the tax-number caption.
            If value IsNot Nothing Then _txt_Main_Agreement_InternetInfo_ImprintTaxNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - Aufsichtsbehörde (für Impressum)' ein.
    ''' </summary>
    <Category("Main_Agreement"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - Aufsichtsbehörde (für Impressum)' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Agreement_InternetInfo_ImprintRegulatoryAuthority As Text
        Get
            ' Returns the regulatory-authority caption object by reference.
            Return _txt_Main_Agreement_InternetInfo_ImprintRegulatoryAuthority
        End Get
        Set(value As Text)
            ' A Nothing value leaves the regulatory-authority caption in place.
            If value IsNot Nothing Then _txt_Main_Agreement_InternetInfo_ImprintRegulatoryAuthority = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - Sonstiges (für Impressum)' ein.
    ''' </summary>
    <Category("Main_Agreement"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - Sonstiges (für Impressum)' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Agreement_InternetInfo_ImprintOthers As Text
        Get
            ' The catch-all imprint caption is just one more independent entry; it does not
            ' collect the others.
            Return _txt_Main_Agreement_InternetInfo_ImprintOthers
        End Get
        Set(value As Text)
            ' Ignores Nothing for the catch-all caption.
            If value IsNot Nothing Then _txt_Main_Agreement_InternetInfo_ImprintOthers = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - Internet - Datenschutz - Datenschutzbeauftragter - Name' ein.
    ''' </summary>
    <Category("Main_Agreement"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - Internet - Datenschutz - Datenschutzbeauftragter - Name' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Agreement_InternetInfo_Privacy_DataSecurityOfficer_LastName As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - Internet - Datenschutz - Datenschutzbeauftragter - Vorname' ein.
    ''' </summary>
    <Category("Main_Agreement"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - Internet - Datenschutz - Datenschutzbeauftragter - Vorname' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Agreement_InternetInfo_Privacy_DataSecurityOfficer_FirstName As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - Internet - Datenschutz - Datenschutzbeauftragter - Zusatz' ein.
    ''' </summary>
    <Category("Main_Agreement"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - Internet - Datenschutz - Datenschutzbeauftragter - Zusatz' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Agreement_InternetInfo_Privacy_DataSecurityOfficer_Addon As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - Internet - Datenschutz - Datenschutzbeauftragter - Land' ein.
    ''' </summary>
    <Category("Main_Agreement"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - Internet - Datenschutz - Datenschutzbeauftragter - Land' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Agreement_InternetInfo_Privacy_DataSecurityOfficer_State As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - Internet - Datenschutz - Datenschutzbeauftragter - PLZ' ein.
    ''' </summary>
    <Category("Main_Agreement"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - Internet - Datenschutz - Datenschutzbeauftragter - PLZ' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Agreement_InternetInfo_Privacy_DataSecurityOfficer_Postcode As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - Internet - Datenschutz - Datenschutzbeauftragter - Ort' ein.
    ''' </summary>
    <Category("Main_Agreement"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - Internet - Datenschutz - Datenschutzbeauftragter - Ort' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Agreement_InternetInfo_Privacy_DataSecurityOfficer_City As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - Internet - Datenschutz - Datenschutzbeauftragter - Straße/Nummer/Zusatz' ein.
    ''' </summary>
    <Category("Main_Agreement"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - Internet - Datenschutz - Datenschutzbeauftragter - Straße/Nummer/Zusatz' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Agreement_InternetInfo_Privacy_DataSecurityOfficer_Street As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - Internet - Datenschutz - Datenschutzbeauftragter - Hausnummer' ein.
    ''' </summary>
    <Category("Main_Agreement"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - Internet - Datenschutz - Datenschutzbeauftragter - Hausnummer' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Agreement_InternetInfo_Privacy_DataSecurityOfficer_Housenumber As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - Internet - Datenschutz - Datenschutzbeauftragter - Hausnummer-Zusatz' ein.
    ''' </summary>
    <Category("Main_Agreement"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - Internet - Datenschutz - Datenschutzbeauftragter - Hausnummer-Zusatz' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Agreement_InternetInfo_Privacy_DataSecurityOfficer_HousenumberAddon As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - Internet - Datenschutz - Datenschutzbeauftragter - Telefon-Nummer' ein.
    ''' </summary>
    <Category("Main_Agreement"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - Internet - Datenschutz - Datenschutzbeauftragter - Telefon-Nummer' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Agreement_InternetInfo_Privacy_DataSecurityOfficer_Phone As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - Internet - Datenschutz - Datenschutzbeauftragter - E-Mail Adresse' ein.
    ''' </summary>
    <Category("Main_Agreement"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - Internet - Datenschutz - Datenschutzbeauftragter - E-Mail Adresse' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Agreement_InternetInfo_Privacy_DataSecurityOfficer_EMail As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - Internet - E-Mail - Postfachgröße max.' ein.
    ''' </summary>
    <Category("Main_Agreement"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - Internet - E-Mail - Postfachgröße max.' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Agreement_InternetInfo_EMail_MailboxSizeMax As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - E-Mail - Passwort' ein.
    ''' </summary>
    <Category("Main_Agreement"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - E-Mail - Passwort' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Agreement_InternetInfo_EMailPassword As Text
        Get
            ' The privacy-officer and mailbox-size captions above are auto-implemented and take
            ' Nothing when it is assigned. From this property on, the explicit setter refuses
            ' Nothing again. This property holds a caption object only, not a password value.
            Return _txt_Main_Agreement_InternetInfo_EMailPassword
        End Get
        Set(value As Text)
            ' Nothing is ignored, so the caption for the mailbox password field cannot be cleared
            ' this way.
            If value IsNot Nothing Then _txt_Main_Agreement_InternetInfo_EMailPassword = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - E-Mail - E-Mailadresse' ein.
    ''' </summary>
    <Category("Main_Agreement"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - E-Mail - E-Mailadresse' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Agreement_InternetInfo_EMailAddress As Text
        Get
            ' The mailbox address caption is separate from the imprint e-mail caption.
            Return _txt_Main_Agreement_InternetInfo_EMailAddress
        End Get
        Set(value As Text)
            ' Keeps the current mailbox address caption when Nothing arrives.
            If value IsNot Nothing Then _txt_Main_Agreement_InternetInfo_EMailAddress = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - E-Mail - Server' ein.
    ''' </summary>
    <Category("Main_Agreement"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - E-Mail - Server' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Agreement_InternetInfo_EMailServer As Text
        Get
            ' Returns the mail-server caption object by reference.
            Return _txt_Main_Agreement_InternetInfo_EMailServer
        End Get
        Set(value As Text)
            ' Ignores Nothing for the mail-server caption.
            If value IsNot Nothing Then _txt_Main_Agreement_InternetInfo_EMailServer = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - E-Mail - Weiterleitung an' ein.
    ''' </summary>
    <Category("Main_Agreement"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - E-Mail - Weiterleitung an' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Agreement_InternetInfo_EMailForwardingAddress As Text
        Get
            ' The forwarding-address caption is stored apart from the mailbox address caption.
            Return _txt_Main_Agreement_InternetInfo_EMailForwardingAddress
        End Get
        Set(value As Text)
            ' A Nothing value leaves the forwarding caption unchanged.
            If value IsNot Nothing Then _txt_Main_Agreement_InternetInfo_EMailForwardingAddress = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - Sub-Domain - Domain-Name' ein.
    ''' </summary>
    <Category("Main_Agreement"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - Sub-Domain - Domain-Name' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Agreement_InternetInfo_SubDomainName As Text
        Get
            ' The sub-domain name and sub-domain IP captions are separate, as are the matching
            ' shop captions below.
            Return _txt_Main_Agreement_InternetInfo_SubDomainName
        End Get
        Set(value As Text)
            ' Ignores Nothing for the sub-domain name caption.
            If value IsNot Nothing Then _txt_Main_Agreement_InternetInfo_SubDomainName = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - Sub-Domain - IP-Adresse' ein.
    ''' </summary>
    <Category("Main_Agreement"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - Sub-Domain - IP-Adresse' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Agreement_InternetInfo_SubDomainIP As Text
        Get
            ' Returns the sub-domain IP caption by reference.
            Return _txt_Main_Agreement_InternetInfo_SubDomainIP
        End Get
        Set(value As Text)
            ' Ignores Nothing for the sub-domain IP caption.
            If value IsNot Nothing Then _txt_Main_Agreement_InternetInfo_SubDomainIP = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - Sub-User - Account' ein.
    ''' </summary>
    <Category("Main_Agreement"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - Sub-User - Account' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Agreement_InternetInfo_SubUser_Account As Text
        Get
            ' The sub-user account and password captions are set independently.
            Return _txt_Main_Agreement_InternetInfo_SubUser_Account
        End Get
        Set(value As Text)
            ' Keeps the sub-user account caption when Nothing is assigned.
            If value IsNot Nothing Then _txt_Main_Agreement_InternetInfo_SubUser_Account = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - Sub-User - Passwort' ein.
    ''' </summary>
    <Category("Main_Agreement"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - Sub-User - Passwort' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Agreement_InternetInfo_SubUser_Password As Text
        Get
            ' This holds the caption object for the sub-user password field, not a password.
            Return _txt_Main_Agreement_InternetInfo_SubUser_Password
        End Get
        Set(value As Text)
            ' Ignores Nothing for the sub-user password caption.
            If value IsNot Nothing Then _txt_Main_Agreement_InternetInfo_SubUser_Password = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - Shop - Domain-Name' ein.
    ''' </summary>
    <Category("Main_Agreement"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - Shop - Domain-Name' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Agreement_InternetInfo_ShopDomainName As Text
        Get
            ' The shop domain caption is separate from the sub-domain name caption even though
            ' both refer to a domain name.
            Return _txt_Main_Agreement_InternetInfo_ShopDomainName
        End Get
        Set(value As Text)
            ' Ignores Nothing for the shop domain caption.
            If value IsNot Nothing Then _txt_Main_Agreement_InternetInfo_ShopDomainName = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - Shop - IP-Adresse' ein.
    ''' </summary>
    <Category("Main_Agreement"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - Shop - IP-Adresse' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Agreement_InternetInfo_ShopIP As Text
        Get
            ' Returns the shop IP caption object by reference.
            Return _txt_Main_Agreement_InternetInfo_ShopIP
        End Get
        Set(value As Text)
            ' Ignores Nothing for the shop IP caption.
            If value IsNot Nothing Then _txt_Main_Agreement_InternetInfo_ShopIP = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - Shop - FTP-Passwort' ein.
    ''' </summary>
    <Category("Main_Agreement"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - Shop - FTP-Passwort' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Agreement_InternetInfo_ShopFtpPassword As Text
        Get
            ' This holds the caption object for the FTP password field, not an FTP password.
            Return _txt_Main_Agreement_InternetInfo_ShopFtpPassword
        End Get
        Set(value As Text)
            ' A Nothing value leaves the FTP-password caption in place.
            If value IsNot Nothing Then _txt_Main_Agreement_InternetInfo_ShopFtpPassword = value
        End Set
    End Property

#End Region

End Class
