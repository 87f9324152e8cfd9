' Supplies the English-language overrides for the address quick-entry checkboxes, the
' billing-address invoicing radio buttons, the address list-view column headers, two address
' validation messages and the dashboard start-page labels. Each property overrides a member of
' LanguageOptions and only reads or writes its own underscore-prefixed backing field, so the class
' holds state but applies no logic of its own. Category and Description attributes group and
' explain each entry when the object is shown in a property grid, and the category names match the
' regions. Callers holding a LanguageOptions reference reach these values through virtual
' dispatch; no call order is needed, and a getter returns whatever the last setter stored.
Partial Public Class LanguageOptions_English
    Inherits LanguageOptions

#Region "Text"

#Region "Main_Address_FastInput"

    ''' <summary>
    ''' Caption of the quick-entry checkbox that marks an address as supplier. Unlike the list-view
    ''' and message entries further down, it is typed Text rather than String. The Content
    ''' serialization visibility tells designer serialization to persist the members of that Text
    ''' object rather than treat the property as one value to assign.
    ''' </summary>
    <System.ComponentModel.Category("Main_Address_FastInput")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Haupt - Adresse - Kurzeingabe - Adress-Kennung - Lieferant' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property chk_MainAddress_FastInput_AddressIdentifier_Distributor As Text
        Get
            ' Returns the backing field exactly as stored; nothing is built, trimmed or translated
            ' at read time, so the caption is whatever the field currently holds.
            Return Me._chk_MainAddress_FastInput_AddressIdentifier_Distributor
        End Get
        Set(value As Text)
            ' Accepts any value without a check, so Nothing or an empty caption is stored and
            ' later handed back unchanged by the getter above.
            Me._chk_MainAddress_FastInput_AddressIdentifier_Distributor = value
        End Set
    End Property

    ''' <summary>
    ''' Caption of the quick-entry checkbox for the agent identifier. It has its own backing field,
    ''' so replacing it leaves the supplier, association and other identifier captions untouched.
    ''' </summary>
    <System.ComponentModel.Category("Main_Address_FastInput")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Haupt - Adresse - Kurzeingabe - Adress-Kennung - Vertreter' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property chk_MainAddress_FastInput_AddressIdentifier_Agent As Text
        Get
            ' Same pass-through read as the supplier caption; the returned Text is the one last
            ' assigned.
            Return Me._chk_MainAddress_FastInput_AddressIdentifier_Agent
        End Get
        Set(value As Text)
            Me._chk_MainAddress_FastInput_AddressIdentifier_Agent = value
        End Set
    End Property

    ''' <summary>
    ''' Caption of the quick-entry checkbox for the association identifier; it follows the same
    ''' Text-typed, content-serialized pattern as the other checkbox captions in this region.
    ''' </summary>
    <System.ComponentModel.Category("Main_Address_FastInput")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Haupt - Adresse - Kurzeingabe - Adress-Kennung - Verband' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property chk_MainAddress_FastInput_AddressIdentifier_Association As Text
        Get
            Return Me._chk_MainAddress_FastInput_AddressIdentifier_Association
        End Get
        Set(value As Text)
            Me._chk_MainAddress_FastInput_AddressIdentifier_Association = value
        End Set
    End Property

    ''' <summary>
    ''' The Description names this the employee (Mitarbeiter) identifier checkbox, while the
    ''' property itself is called User; callers must use the property name as it stands, since the
    ''' override binds by that name.
    ''' </summary>
    <System.ComponentModel.Category("Main_Address_FastInput")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Haupt - Adresse - Kurzeingabe - Adress-Kennung - Mitarbeiter' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property chk_MainAddress_FastInput_AddressIdentifier_User As Text
        Get
            Return Me._chk_MainAddress_FastInput_AddressIdentifier_User
        End Get
        Set(value As Text)
            Me._chk_MainAddress_FastInput_AddressIdentifier_User = value
        End Set
    End Property

    ''' <summary>
    ''' Caption of the quick-entry checkbox for the manufacturer (Hersteller) identifier, stored and
    ''' returned without any change.
    ''' </summary>
    <System.ComponentModel.Category("Main_Address_FastInput")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Haupt - Adresse - Kurzeingabe - Adress-Kennung - Hersteller' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property chk_MainAddress_FastInput_AddressIdentifier_Producer As Text
        Get
            Return Me._chk_MainAddress_FastInput_AddressIdentifier_Producer
        End Get
        Set(value As Text)
            Me._chk_MainAddress_FastInput_AddressIdentifier_Producer = value
        End Set
    End Property

    ''' <summary>
    ''' Caption of the quick-entry checkbox for the object identifier; it is the last of the
    ''' address-identifier checkboxes in this region.
    ''' </summary>
    <System.ComponentModel.Category("Main_Address_FastInput")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Haupt - Adresse - Kurzeingabe - Adress-Kennung - Objekt' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property chk_MainAddress_FastInput_AddressIdentifier_Object As Text
        Get
            Return Me._chk_MainAddress_FastInput_AddressIdentifier_Object
        End Get
        Set(value As Text)
            Me._chk_MainAddress_FastInput_AddressIdentifier_Object = value
        End Set
    End Property

#End Region

#Region "Main_Address"

    ''' <summary>
    ''' First of the billing-address invoicing radio buttons, the option for no automatic invoice
    ''' dispatch. Like the checkbox captions it is Text-typed and content-serialized; each radio
    ''' caption has its own field, so setting one never alters the others.
    ''' </summary>
    <System.ComponentModel.Category("Main_Address")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der RadioButton für 'Haupt - Adresse - Rechnungsadresse - Einstellung zum automatischen Rechnungsversand - Kein' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property rad_Main_Address_BillingAddress_Invoicing_None As Text
        Get
            ' Plain read of the stored caption; no default is substituted when the field holds
            ' Nothing.
            Return Me._rad_Main_Address_BillingAddress_Invoicing_None
        End Get
        Set(value As Text)
            Me._rad_Main_Address_BillingAddress_Invoicing_None = value
        End Set
    End Property

    ''' <summary>
    ''' Radio caption for sending invoices by post.
    ''' </summary>
    <System.ComponentModel.Category("Main_Address")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der RadioButton für 'Haupt - Adresse - Rechnungsadresse - Einstellung zum automatischen Rechnungsversand - Postversand' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property rad_Main_Address_BillingAddress_Invoicing_Post As Text
        Get
            Return Me._rad_Main_Address_BillingAddress_Invoicing_Post
        End Get
        Set(value As Text)
            Me._rad_Main_Address_BillingAddress_Invoicing_Post = value
        End Set
    End Property

    ''' <summary>
    ''' Radio caption for the ePost invoicing option; the property name keeps the lower-case e as
    ''' used by callers.
    ''' </summary>
    <System.ComponentModel.Category("Main_Address")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der RadioButton für 'Haupt - Adresse - Rechnungsadresse - Einstellung zum automatischen Rechnungsversand - ePost' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property rad_Main_Address_BillingAddress_Invoicing_ePost As Text
        Get
            Return Me._rad_Main_Address_BillingAddress_Invoicing_ePost
        End Get
        Set(value As Text)
            Me._rad_Main_Address_BillingAddress_Invoicing_ePost = value
        End Set
    End Property

    ''' <summary>
    ''' Radio caption for sending invoices by mail as PDF, per the Description. The plausibility
    ''' message further down in this region concerns a failed check on this same mail invoicing
    ''' setting.
    ''' </summary>
    <System.ComponentModel.Category("Main_Address")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der RadioButton für 'Haupt - Adresse - Rechnungsadresse - Einstellung zum automatischen Rechnungsversand - Mail (pdf)' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property rad_Main_Address_BillingAddress_Invoicing_Mail As Text
        Get
            Return Me._rad_Main_Address_BillingAddress_Invoicing_Mail
        End Get
        Set(value As Text)
            Me._rad_Main_Address_BillingAddress_Invoicing_Mail = value
        End Set
    End Property

    ''' <summary>
    ''' Radio caption for the EDI (PDF) invoicing option, the last of the five invoicing choices
    ''' declared here.
    ''' </summary>
    <System.ComponentModel.Category("Main_Address")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der RadioButton für 'Haupt - Adresse - Rechnungsadresse - Einstellung zum automatischen Rechnungsversand - EDI (pdf)' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property rad_Main_Address_BillingAddress_Invoicing_EDI As Text
        Get
            Return Me._rad_Main_Address_BillingAddress_Invoicing_EDI
        End Get
        Set(value As Text)
            Me._rad_Main_Address_BillingAddress_Invoicing_EDI = value
        End Set
    End Property

    ''' <summary>
    ''' Header text of the main-ID list-view column. From here on the list-view and message entries
    ''' are plain Strings, yet they still carry Content serialization visibility like the Text-typed
    ''' captions above.
    ''' </summary>
    <System.ComponentModel.Category("Main_Address")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Adresse - Haupt-ID' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Main_Address_MainIdKey As String
        Get
            ' Returns the stored header string unchanged; an empty string gives an empty column
            ' header text.
            Return Me._lsv_clm_Main_Address_MainIdKey
        End Get
        Set(value As String)
            Me._lsv_clm_Main_Address_MainIdKey = value
        End Set
    End Property

    ''' <summary>
    ''' Header text of the address-ID list-view column, kept separate from the main-ID column above.
    ''' </summary>
    <System.ComponentModel.Category("Main_Address")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Adresse - Adress-ID' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Main_Address_AddressIdKey As String
        Get
            Return Me._lsv_clm_Main_Address_AddressIdKey
        End Get
        Set(value As String)
            Me._lsv_clm_Main_Address_AddressIdKey = value
        End Set
    End Property

    ''' <summary>
    ''' Header text of the address-type list-view column.
    ''' </summary>
    <System.ComponentModel.Category("Main_Address")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Adresse - Adress-Art' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Main_Address_AddressType As String
        Get
            Return Me._lsv_clm_Main_Address_AddressType
        End Get
        Set(value As String)
            Me._lsv_clm_Main_Address_AddressType = value
        End Set
    End Property

    ''' <summary>
    ''' Header text of the first company-name column; the three company-name columns each have their
    ''' own property and field, numbered 1 to 3.
    ''' </summary>
    <System.ComponentModel.Category("Main_Address")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Adresse - Firmenname 1' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Main_Address_Company1 As String
        Get
            Return Me._lsv_clm_Main_Address_Company1
        End Get
        Set(value As String)
            Me._lsv_clm_Main_Address_Company1 = value
        End Set
    End Property

    ''' <summary>
    ''' Header text of the second company-name column.
    ''' </summary>
    <System.ComponentModel.Category("Main_Address")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Adresse - Firmenname 2' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Main_Address_Company2 As String
        Get
            Return Me._lsv_clm_Main_Address_Company2
        End Get
        Set(value As String)
            Me._lsv_clm_Main_Address_Company2 = value
        End Set
    End Property

    ''' <summary>
    ''' Header text of the third company-name column.
    ''' </summary>
    <System.ComponentModel.Category("Main_Address")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Adresse - Firmenname 3' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Main_Address_Company3 As String
        Get
            Return Me._lsv_clm_Main_Address_Company3
        End Get
        Set(value As String)
            Me._lsv_clm_Main_Address_Company3 = value
        End Set
    End Property

    ''' <summary>
    ''' Header text of the last-name column; the first-name header is a separate property just
    ''' below.
    ''' </summary>
    <System.ComponentModel.Category("Main_Address")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Adresse - Nachname' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Main_Address_Lastname As String
        Get
            Return Me._lsv_clm_Main_Address_Lastname
        End Get
        Set(value As String)
            Me._lsv_clm_Main_Address_Lastname = value
        End Set
    End Property

    ''' <summary>
    ''' Header text of the first-name column.
    ''' </summary>
    <System.ComponentModel.Category("Main_Address")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Adresse - Vorname' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Main_Address_Firstname As String
        Get
            Return Me._lsv_clm_Main_Address_Firstname
        End Get
        Set(value As String)
            Me._lsv_clm_Main_Address_Firstname = value
        End Set
    End Property

    ''' <summary>
    ''' Header text of the title column.
    ''' </summary>
    <System.ComponentModel.Category("Main_Address")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Adresse - Titel' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Main_Address_Title As String
        Get
            Return Me._lsv_clm_Main_Address_Title
        End Get
        Set(value As String)
            Me._lsv_clm_Main_Address_Title = value
        End Set
    End Property

    ''' <summary>
    ''' Header text of the postcode column.
    ''' </summary>
    <System.ComponentModel.Category("Main_Address")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Adresse - PLZ' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Main_Address_Postcode As String
        Get
            Return Me._lsv_clm_Main_Address_Postcode
        End Get
        Set(value As String)
            Me._lsv_clm_Main_Address_Postcode = value
        End Set
    End Property

    ''' <summary>
    ''' Header text of the plain city column; the next property is a separate header for the city
    ''' with its addition.
    ''' </summary>
    <System.ComponentModel.Category("Main_Address")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Adresse - Ort' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Main_Address_City As String
        Get
            Return Me._lsv_clm_Main_Address_City
        End Get
        Set(value As String)
            Me._lsv_clm_Main_Address_City = value
        End Set
    End Property

    ''' <summary>
    ''' Header text of the column for the city with addition (Ort mit Zusatz), as the Description
    ''' states; the property name CitySearchEntry is used as it stands.
    ''' </summary>
    <System.ComponentModel.Category("Main_Address")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Adresse - Ort (mit Zusatz)' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Main_Address_CitySearchEntry As String
        Get
            Return Me._lsv_clm_Main_Address_CitySearchEntry
        End Get
        Set(value As String)
            Me._lsv_clm_Main_Address_CitySearchEntry = value
        End Set
    End Property

    ''' <summary>
    ''' Header text of the district column.
    ''' </summary>
    <System.ComponentModel.Category("Main_Address")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Adresse - Ortsteil' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Main_Address_District As String
        Get
            Return Me._lsv_clm_Main_Address_District
        End Get
        Set(value As String)
            Me._lsv_clm_Main_Address_District = value
        End Set
    End Property

    ''' <summary>
    ''' Header text of the street column; house number and its add-on have their own headers below.
    ''' </summary>
    <System.ComponentModel.Category("Main_Address")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Adresse - Straße' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Main_Address_Street As String
        Get
            Return Me._lsv_clm_Main_Address_Street
        End Get
        Set(value As String)
            Me._lsv_clm_Main_Address_Street = value
        End Set
    End Property

    ''' <summary>
    ''' Header text of the house-number column.
    ''' </summary>
    <System.ComponentModel.Category("Main_Address")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Adresse - Hausnummer' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Main_Address_HouseNumber As String
        Get
            Return Me._lsv_clm_Main_Address_HouseNumber
        End Get
        Set(value As String)
            Me._lsv_clm_Main_Address_HouseNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Header text of the house-number add-on column, the last list-view header in this region.
    ''' </summary>
    <System.ComponentModel.Category("Main_Address")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Adresse - Hausnummerzusatz' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Main_Address_HouseNumberAddOn As String
        Get
            Return Me._lsv_clm_Main_Address_HouseNumberAddOn
        End Get
        Set(value As String)
            Me._lsv_clm_Main_Address_HouseNumberAddOn = value
        End Set
    End Property

    ''' <summary>
    ''' Message text for a failed plausibility check on the billing address when invoicing by mail
    ''' is chosen. The Description string starts its quoted name with two apostrophes; that is shown
    ''' text only and has no effect on the stored message.
    ''' </summary>
    <System.ComponentModel.Category("Main_Address")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für ''Haupt - Adresse - Plausibilitätsprüfung - Rechnungsadresse - Rechnung per Mail - fehlgeschlagen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_MainAddress_BillingAddress_Plausibility_Invoicing_Mail As String
        Get
            ' Returns the message exactly as stored; no formatting or insertion of values happens
            ' here.
            Return Me._msg_MainAddress_BillingAddress_Plausibility_Invoicing_Mail
        End Get
        Set(value As String)
            Me._msg_MainAddress_BillingAddress_Plausibility_Invoicing_Mail = value
        End Set
    End Property

    ''' <summary>
    ''' Message text shown when quick entry is used without selecting an address identifier. The
    ''' Description is joined from two literals with vbNewLine, so the property grid help shows the
    ''' #return# line-break hint on its own second line.
    ''' </summary>
    <System.ComponentModel.Category("Main_Address")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht ein für ''Haupt - Adresse - Kurzeingabe - Fehlende Auswahl der Adress-Identifikation' ein" & vbNewLine &
                                       "Platzhalter #return# - für Umbruch.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_MainAddress_FastInput_MainIdentifierNotSelect As String
        Get
            ' Returns the raw string, so any #return# placeholder stays in the text; turning it
            ' into a real line break is left to whoever shows the message.
            Return Me._msg_MainAddress_FastInput_MainIdentifierNotSelect
        End Get
        Set(value As String)
            ' Stores the message as given, placeholder included; no check ensures the placeholder
            ' is present or well formed.
            Me._msg_MainAddress_FastInput_MainIdentifierNotSelect = value
        End Set
    End Property

#End Region

#Region "Dashboard"

    ''' <summary>
    ''' Start-page headline. Dashboard entries carry no DesignerSerializationVisibility attribute,
    ''' so the library default of Visible applies to them instead of Content.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung auf der Startseite 'Dashboard - Überschrift' ein.")>
    Public Overrides Property Dashboard_Headline As String
        Get
            Return Me._Dashboard_Headline
        End Get
        Set(value As String)
            Me._Dashboard_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Text shown on the start page while data is loading.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung auf der Startseite 'Dashboard - Wird geladen' ein.")>
    Public Overrides Property Dashboard_Loading As String
        Get
            Return Me._Dashboard_Loading
        End Get
        Set(value As String)
            Me._Dashboard_Loading = value
        End Set
    End Property

    ''' <summary>
    ''' Time-span label for today; it sits with the tomorrow, yesterday and day-count labels that
    ''' follow.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Heute' ein.")>
    Public Overrides Property Dashboard_TimeSpan_Today As String
        Get
            Return Me._Dashboard_TimeSpan_Today
        End Get
        Set(value As String)
            Me._Dashboard_TimeSpan_Today = value
        End Set
    End Property

    ''' <summary>
    ''' Time-span label for tomorrow; the property name is spelled Tomorow and callers must use it
    ''' that way.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Morgen' ein.")>
    Public Overrides Property Dashboard_TimeSpan_Tomorow As String
        Get
            Return Me._Dashboard_TimeSpan_Tomorow
        End Get
        Set(value As String)
            Me._Dashboard_TimeSpan_Tomorow = value
        End Set
    End Property

    ''' <summary>
    ''' Time-span label for yesterday. Its Description names the item in English while the
    ''' surrounding ones use German terms; only the property grid help shows this.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Yesterday' ein.")>
    Public Overrides Property Dashboard_TimeSpan_Yesterday As String
        Get
            Return Me._Dashboard_TimeSpan_Yesterday
        End Get
        Set(value As String)
            Me._Dashboard_TimeSpan_Yesterday = value
        End Set
    End Property

    ''' <summary>
    ''' Label for a point some days ahead. The getter returns the stored text unchanged, so no day
    ''' count is put into it here.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - In x Tagen' ein.")>
    Public Overrides Property Dashboard_TimeSpan_InXDays As String
        Get
            Return Me._Dashboard_TimeSpan_InXDays
        End Get
        Set(value As String)
            Me._Dashboard_TimeSpan_InXDays = value
        End Set
    End Property

    ''' <summary>
    ''' Label for a point some days back; as with the days-ahead label, any number of days is not
    ''' inserted by this property.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Seit x Tagen' ein.")>
    Public Overrides Property Dashboard_TimeSpan_XDaysAgo As String
        Get
            Return Me._Dashboard_TimeSpan_XDaysAgo
        End Get
        Set(value As String)
            Me._Dashboard_TimeSpan_XDaysAgo = value
        End Set
    End Property

    ''' <summary>
    ''' Status label for due items.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Fällig' ein.")>
    Public Overrides Property Dashboard_TimeSpan_Due As String
        Get
            Return Me._Dashboard_TimeSpan_Due
        End Get
        Set(value As String)
            Me._Dashboard_TimeSpan_Due = value
        End Set
    End Property

    ''' <summary>
    ''' Status label for planned items; the property name Planed is used as spelled.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Geplant' ein.")>
    Public Overrides Property Dashboard_TimeSpan_Planed As String
        Get
            Return Me._Dashboard_TimeSpan_Planed
        End Get
        Set(value As String)
            Me._Dashboard_TimeSpan_Planed = value
        End Set
    End Property

    ''' <summary>
    ''' Status label for items not yet started, the last of the time-span and status labels.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Noch nicht begonnen' ein.")>
    Public Overrides Property Dashboard_TimeSpan_StillNotStarted As String
        Get
            Return Me._Dashboard_TimeSpan_StillNotStarted
        End Get
        Set(value As String)
            Me._Dashboard_TimeSpan_StillNotStarted = value
        End Set
    End Property

    ''' <summary>
    ''' Heading over today's birthdays on the start page.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Geburtstage - Heutige - Überschrift' ein.")>
    Public Overrides Property Dashboard_Birthday_Today_Headline As String
        Get
            Return Me._Dashboard_Birthday_Today_Headline
        End Get
        Set(value As String)
            Me._Dashboard_Birthday_Today_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Heading over birthdays coming up in some days; the text is returned as stored, without a day
    ''' count.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Geburtstage - In x Tagen - Überschrift' ein.")>
    Public Overrides Property Dashboard_Birthday_InXDays_Headline As String
        Get
            Return Me._Dashboard_Birthday_InXDays_Headline
        End Get
        Set(value As String)
            Me._Dashboard_Birthday_InXDays_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Text shown when the birthday section has no entries.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Geburtstage - Keine vorhanden' ein.")>
    Public Overrides Property Dashboard_Birthday_NoEntry As String
        Get
            Return Me._Dashboard_Birthday_NoEntry
        End Get
        Set(value As String)
            Me._Dashboard_Birthday_NoEntry = value
        End Set
    End Property

    ''' <summary>
    ''' Heading over today's reminders (Wiedervorlagen).
    ''' </summary>
    <System.ComponentModel.Category("Dashboard")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Wiedervorlagen - Heutige - Überschrift' ein.")>
    Public Overrides Property Dashboard_Reminder_Today_Headline As String
        Get
            Return Me._Dashboard_Reminder_Today_Headline
        End Get
        Set(value As String)
            Me._Dashboard_Reminder_Today_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Heading over reminders due in some days.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Wiedervorlagen - In x Tagen - Überschrift' ein.")>
    Public Overrides Property Dashboard_Reminder_InXDays_Headline As String
        Get
            Return Me._Dashboard_Reminder_InXDays_Headline
        End Get
        Set(value As String)
            Me._Dashboard_Reminder_InXDays_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Text shown when the reminder section has no entries.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Wiedervorlagen - Keine vorhanden' ein.")>
    Public Overrides Property Dashboard_Reminder_NoEntry As String
        Get
            Return Me._Dashboard_Reminder_NoEntry
        End Get
        Set(value As String)
            Me._Dashboard_Reminder_NoEntry = value
        End Set
    End Property

    ''' <summary>
    ''' Heading of the events section. The Description calls it today's events while the property
    ''' name says Latest; the name is what callers bind to.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Ereignisse - Heutige - Überschrift' ein.")>
    Public Overrides Property Dashboard_Event_Latest_Headline As String
        Get
            Return Me._Dashboard_Event_Latest_Headline
        End Get
        Set(value As String)
            Me._Dashboard_Event_Latest_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Text shown when the event section has no entries.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Ereignisse - Keine vorhanden' ein.")>
    Public Overrides Property Dashboard_Event_NoEntry As String
        Get
            Return Me._Dashboard_Event_NoEntry
        End Get
        Set(value As String)
            Me._Dashboard_Event_NoEntry = value
        End Set
    End Property

    ''' <summary>
    ''' Text shown when the documents (Belege) section has no entries; no heading property for that
    ''' section is declared in this region.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Belege - Keine vorhanden' ein.")>
    Public Overrides Property Dashboard_Document_NoEntry As String
        Get
            Return Me._Dashboard_Document_NoEntry
        End Get
        Set(value As String)
            Me._Dashboard_Document_NoEntry = value
        End Set
    End Property

    ''' <summary>
    ''' Heading over today's inward goods movements.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Warenzugänge - Heutige - Überschrift' ein.")>
    Public Overrides Property Dashboard_InwardGoodsMovement_Today_Headline As String
        Get
            Return Me._Dashboard_InwardGoodsMovement_Today_Headline
        End Get
        Set(value As String)
            Me._Dashboard_InwardGoodsMovement_Today_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Text shown when the inward goods movement section has no entries.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Warenzugänge - Keine vorhanden' ein.")>
    Public Overrides Property Dashboard_InwardGoodsMovement_NoEntry As String
        Get
            Return Me._Dashboard_InwardGoodsMovement_NoEntry
        End Get
        Set(value As String)
            Me._Dashboard_InwardGoodsMovement_NoEntry = value
        End Set
    End Property

    ''' <summary>
    ''' Label for a delivery note (Lieferschein) among the inward goods movements, the last
    ''' dashboard entry here; like every property in this class it only reads and writes its own
    ''' backing field.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Warenzugänge - Lieferschein' ein.")>
    Public Overrides Property Dashboard_InwardGoodsMovement_Delivery As String
        Get
            Return Me._Dashboard_InwardGoodsMovement_Delivery
        End Get
        Set(value As String)
            Me._Dashboard_InwardGoodsMovement_Delivery = value
        End Set
    End Property

#End Region

#End Region

End Class
