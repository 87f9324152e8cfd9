' Holds user-adjustable display texts for one part of the partial LanguageOptions class. These are
' a Galabau duplicate-record message, then the labels, list-view column captions and messages of
' the Excel address import/compare. After them come an Obtavan import-file label with a headline
' and tooltip, and a licence headline, tooltip and number label. Each property is an Overridable
' get/set pair over its own private field, so properties share no state and can be read or set in
' any order. No field has an initializer, so every value reads as Nothing until assigned. lbl_
' properties carry Text objects, while the others carry strings, and only two Text setters drop
' Nothing.
Imports System.ComponentModel

''' <summary>
''' Beinhaltet alle Sprachen mit Ihren Inhalten und Beschriftungen, wie vom Entwickler festgelegt.
''' Die Beschriftungen können vom Endanwender durch die Definitionsdatei geändert und/oder erweitert werden.
''' </summary>
Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Interface_CustomerIndividual_0000001_CS_Galabau"

    ''' <summary>
    ''' Text-Eigenschaft - Kunden-Schnittstelle (Name muss mit 'msg_' beginnen, z.B. 'msg_Interface_CustomerIndividual_0000001_CS_Galabau_DoubleRecord')
    ''' </summary>
    <CategoryAttribute("Interface_CustomerIndividual_0000001_CS_Galabau"),
    DescriptionAttribute("Hier geben Sie die Nachricht für 'Kostenstelle - Bereits Vorhanden' ein." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Platzhalter #return# - für Umbruch"),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Interface_CustomerIndividual_0000001_CS_Galabau_DoubleRecord As String
        Get
            ' The message comes back exactly as stored, with any #return# placeholder left as
            ' literal text. This getter does no substitution, so whatever turns the placeholder
            ' into a line break has to work on the returned string.
            Return _msg_Interface_CustomerIndividual_0000001_CS_Galabau_DoubleRecord
        End Get
        Set(ByVal value As String)
            ' Any string is stored without trimming or checks, so assigning Nothing or an empty
            ' string replaces the message outright. Because the property is Overridable, a derived
            ' language class can replace this plain store with its own logic.
            _msg_Interface_CustomerIndividual_0000001_CS_Galabau_DoubleRecord = value
        End Set
    End Property
    ''' <summary>
    ''' Without an initializer the field starts as Nothing, so a read before the first assignment
    ''' returns Nothing rather than an empty string. Callers that use members such as Length on the
    ''' result must allow for that.
    ''' </summary>
    Private _msg_Interface_CustomerIndividual_0000001_CS_Galabau_DoubleRecord As String

#End Region

#Region "Interface_CustomerIndividual_0000001_CS_Excel"

    ''' <summary>
    ''' Label - Kunden-Schnittstelle (Name muss mit 'lbl_' beginnen, z.B. 'lbl_Interface_CustomerIndividual_0000001_CS_Excel_Headline')
    ''' </summary>
    <CategoryAttribute("Interface_CustomerIndividual_0000001_CS_Excel"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Schnittstelle - Adresse - CS - Excel - Adress-Import/Abgleich - Überschrift' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_CustomerIndividual_0000001_CS_Excel_Headline As Text
        Get
            ' The getter hands back the stored Text instance itself. Text must be a reference
            ' type, because the Obtavan and licence setters compare it with Is Nothing. So a
            ' caller that changes members of the returned object changes the headline that every
            ' later reader sees.
            Return _lbl_Interface_CustomerIndividual_0000001_CS_Excel_Headline
        End Get
        Set(ByVal value As Text)
            ' There is no Nothing check here, unlike the Obtavan file-selection and licence-number
            ' setters further down. Assigning Nothing therefore clears the headline, and later
            ' reads return Nothing.
            _lbl_Interface_CustomerIndividual_0000001_CS_Excel_Headline = value
        End Set
    End Property
    ''' <summary>
    ''' Every property in this region carries the same Category string, which a property grid uses
    ''' to list them together. A typo in one of those strings would put that property into a
    ''' separate group of its own.
    ''' </summary>
    Private _lbl_Interface_CustomerIndividual_0000001_CS_Excel_Headline As Text

    ''' <summary>
    ''' Label - Kunden-Schnittstelle (Name muss mit 'lbl_' beginnen, z.B. 'lbl_Interface_CustomerIndividual_0000001_CS_Excel_File')
    ''' </summary>
    <CategoryAttribute("Interface_CustomerIndividual_0000001_CS_Excel"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Schnittstelle - Adresse - CS - Excel - Adress-Import/Abgleich - Datei' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_CustomerIndividual_0000001_CS_Excel_File As Text
        Get
            ' This is the file-selection label of the Excel import/compare. The getter returns the
            ' field with no fallback, so a label that was never assigned reaches the reader as
            ' Nothing rather than as a default caption.
            Return _lbl_Interface_CustomerIndividual_0000001_CS_Excel_File
        End Get
        Set(ByVal value As Text)
            ' The reference is stored as given. If one Text object is assigned to this and another
            ' label property, both hold the same object, and editing it changes both captions.
            _lbl_Interface_CustomerIndividual_0000001_CS_Excel_File = value
        End Set
    End Property
    ''' <summary>
    ''' The field is Private, so a subclass that overrides the property cannot reach it and must
    ''' keep its own storage or call the base accessors.
    ''' </summary>
    Private _lbl_Interface_CustomerIndividual_0000001_CS_Excel_File As Text

    ''' <summary>
    ''' Label - Kunden-Schnittstelle (Name muss mit 'lbl_' beginnen, z.B. 'lbl_Interface_CustomerIndividual_0000001_CS_Excel_State')
    ''' </summary>
    <CategoryAttribute("Interface_CustomerIndividual_0000001_CS_Excel"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Schnittstelle - Adresse - CS - Excel - Adress-Import/Abgleich - Auswahl Land' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_CustomerIndividual_0000001_CS_Excel_State As Text
        Get
            ' This label is described as the country selection of the import. The read is a plain
            ' field return with no lazy creation, so repeated reads before any assignment keep
            ' returning Nothing.
            Return _lbl_Interface_CustomerIndividual_0000001_CS_Excel_State
        End Get
        Set(ByVal value As Text)
            ' Each assignment replaces the previous reference, and the earlier Text object is no
            ' longer held by this property.
            _lbl_Interface_CustomerIndividual_0000001_CS_Excel_State = value
        End Set
    End Property
    ''' <summary>
    ''' This is the backing field for the country-selection label and starts as Nothing.
    ''' </summary>
    Private _lbl_Interface_CustomerIndividual_0000001_CS_Excel_State As Text

    ''' <summary>
    ''' Label - Kunden-Schnittstelle (Name muss mit 'lbl_' beginnen, z.B. 'lbl_Interface_CustomerIndividual_0000001_CS_Excel_Selection')
    ''' </summary>
    <CategoryAttribute("Interface_CustomerIndividual_0000001_CS_Excel"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Schnittstelle - Adresse - CS - Excel - Adress-Import/Abgleich - Auswahl Selektion' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_CustomerIndividual_0000001_CS_Excel_Selection As Text
        Get
            ' This label is for the selection choice of the import/compare. The
            ' DescriptionAttribute text above is what a property grid shows when this property is
            ' picked, and it has no placeholders.
            Return _lbl_Interface_CustomerIndividual_0000001_CS_Excel_Selection
        End Get
        Set(ByVal value As Text)
            ' The value is stored unchecked, so Nothing is accepted and clears the label.
            _lbl_Interface_CustomerIndividual_0000001_CS_Excel_Selection = value
        End Set
    End Property
    Private _lbl_Interface_CustomerIndividual_0000001_CS_Excel_Selection As Text

    ''' <summary>
    ''' Label - Kunden-Schnittstelle (Name muss mit 'lbl_' beginnen, z.B. 'lbl_Interface_CustomerIndividual_0000001_CS_Excel_PhoneType')
    ''' </summary>
    <CategoryAttribute("Interface_CustomerIndividual_0000001_CS_Excel"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Schnittstelle - Adresse - CS - Excel - Adress-Import/Abgleich - Auswahl Telefon-Art' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_CustomerIndividual_0000001_CS_Excel_PhoneType As Text
        Get
            ' This is the label for choosing the phone type.
            ' DesignerSerializationVisibility.Content tells a designer serializer to write the
            ' contents of the returned object rather than treat the property as a simple value.
            Return _lbl_Interface_CustomerIndividual_0000001_CS_Excel_PhoneType
        End Get
        Set(ByVal value As Text)
            ' The value is stored as given, with the same unguarded pattern as the other Excel
            ' labels.
            _lbl_Interface_CustomerIndividual_0000001_CS_Excel_PhoneType = value
        End Set
    End Property
    Private _lbl_Interface_CustomerIndividual_0000001_CS_Excel_PhoneType As Text

    ''' <summary>
    ''' Label - Kunden-Schnittstelle (Name muss mit 'lbl_' beginnen, z.B. 'lbl_Interface_CustomerIndividual_0000001_CS_Excel_MobileType')
    ''' </summary>
    <CategoryAttribute("Interface_CustomerIndividual_0000001_CS_Excel"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Schnittstelle - Adresse - CS - Excel - Adress-Import/Abgleich - Auswahl Handy-Art' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_CustomerIndividual_0000001_CS_Excel_MobileType As Text
        Get
            ' This is the label for choosing the mobile type. Like its neighbours it has its own
            ' field, so setting the phone-type label leaves this one untouched.
            Return _lbl_Interface_CustomerIndividual_0000001_CS_Excel_MobileType
        End Get
        Set(ByVal value As Text)
            ' Assigning Nothing is allowed and makes later reads return Nothing.
            _lbl_Interface_CustomerIndividual_0000001_CS_Excel_MobileType = value
        End Set
    End Property
    Private _lbl_Interface_CustomerIndividual_0000001_CS_Excel_MobileType As Text

    ''' <summary>
    ''' Label - Kunden-Schnittstelle (Name muss mit 'lbl_' beginnen, z.B. 'lbl_Interface_CustomerIndividual_0000001_CS_Excel_FaxType')
    ''' </summary>
    <CategoryAttribute("Interface_CustomerIndividual_0000001_CS_Excel"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Schnittstelle - Adresse - CS - Excel - Adress-Import/Abgleich - Auswahl Telefax-Art' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_CustomerIndividual_0000001_CS_Excel_FaxType As Text
        Get
            ' This is the label for choosing the fax type. Its getter is a direct field read, so
            ' repeated calls return the same instance until the setter runs again.
            Return _lbl_Interface_CustomerIndividual_0000001_CS_Excel_FaxType
        End Get
        Set(ByVal value As Text)
            ' The value is stored unchecked; there is no guard against Nothing.
            _lbl_Interface_CustomerIndividual_0000001_CS_Excel_FaxType = value
        End Set
    End Property
    Private _lbl_Interface_CustomerIndividual_0000001_CS_Excel_FaxType As Text

    ''' <summary>
    ''' Label - Kunden-Schnittstelle (Name muss mit 'lbl_' beginnen, z.B. 'lbl_Interface_CustomerIndividual_0000001_CS_Excel_EMailType')
    ''' </summary>
    <CategoryAttribute("Interface_CustomerIndividual_0000001_CS_Excel"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Schnittstelle - Adresse - CS - Excel - Adress-Import/Abgleich - Auswahl EMail-Art' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_CustomerIndividual_0000001_CS_Excel_EMailType As Text
        Get
            ' This is the label for choosing the e-mail type. The stored object is returned
            ' unchanged every time.
            Return _lbl_Interface_CustomerIndividual_0000001_CS_Excel_EMailType
        End Get
        Set(ByVal value As Text)
            ' The setter accepts any Text reference, Nothing included.
            _lbl_Interface_CustomerIndividual_0000001_CS_Excel_EMailType = value
        End Set
    End Property
    Private _lbl_Interface_CustomerIndividual_0000001_CS_Excel_EMailType As Text

    ''' <summary>
    ''' Label - Kunden-Schnittstelle (Name muss mit 'lbl_' beginnen, z.B. 'lbl_Interface_CustomerIndividual_0000001_CS_Excel_InternetType')
    ''' </summary>
    <CategoryAttribute("Interface_CustomerIndividual_0000001_CS_Excel"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Schnittstelle - Adresse - CS - Excel - Adress-Import/Abgleich - Auswahl Internet-Art' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_CustomerIndividual_0000001_CS_Excel_InternetType As Text
        Get
            ' This is the label for choosing the internet type, the last of five type-selection
            ' labels on the address side. The 'AP' side that follows has only three, for phone,
            ' mobile and e-mail.
            Return _lbl_Interface_CustomerIndividual_0000001_CS_Excel_InternetType
        End Get
        Set(ByVal value As Text)
            ' The setter accepts Nothing as well as a Text object.
            _lbl_Interface_CustomerIndividual_0000001_CS_Excel_InternetType = value
        End Set
    End Property
    Private _lbl_Interface_CustomerIndividual_0000001_CS_Excel_InternetType As Text

    ''' <summary>
    ''' Label - Kunden-Schnittstelle (Name muss mit 'lbl_' beginnen, z.B. 'lbl_Interface_CustomerIndividual_0000001_CS_Excel_CPPhoneType')
    ''' </summary>
    <CategoryAttribute("Interface_CustomerIndividual_0000001_CS_Excel"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Schnittstelle - Adresse - CS - Excel - Adress-Import/Abgleich - Auswahl AP Telefon-Art' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_CustomerIndividual_0000001_CS_Excel_CPPhoneType As Text
        Get
            ' This is the label for the 'AP' phone-type selection. It is separate from the address
            ' phone-type label above, so each can carry different wording.
            Return _lbl_Interface_CustomerIndividual_0000001_CS_Excel_CPPhoneType
        End Get
        Set(ByVal value As Text)
            ' The value is stored as given, with no validation.
            _lbl_Interface_CustomerIndividual_0000001_CS_Excel_CPPhoneType = value
        End Set
    End Property
    Private _lbl_Interface_CustomerIndividual_0000001_CS_Excel_CPPhoneType As Text

    ''' <summary>
    ''' Label - Kunden-Schnittstelle (Name muss mit 'lbl_' beginnen, z.B. 'lbl_Interface_CustomerIndividual_0000001_CS_Excel_CPMobileType')
    ''' </summary>
    <CategoryAttribute("Interface_CustomerIndividual_0000001_CS_Excel"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Schnittstelle - Adresse - CS - Excel - Adress-Import/Abgleich - Auswahl AP Handy-Art' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_CustomerIndividual_0000001_CS_Excel_CPMobileType As Text
        Get
            ' This is the label for the 'AP' mobile-type selection. Each read returns the current
            ' field value directly.
            Return _lbl_Interface_CustomerIndividual_0000001_CS_Excel_CPMobileType
        End Get
        Set(ByVal value As Text)
            ' Assigning Nothing clears this label.
            _lbl_Interface_CustomerIndividual_0000001_CS_Excel_CPMobileType = value
        End Set
    End Property
    Private _lbl_Interface_CustomerIndividual_0000001_CS_Excel_CPMobileType As Text

    ''' <summary>
    ''' Label - Kunden-Schnittstelle (Name muss mit 'lbl_' beginnen, z.B. 'lbl_Interface_CustomerIndividual_0000001_CS_Excel_CPEMailType')
    ''' </summary>
    <CategoryAttribute("Interface_CustomerIndividual_0000001_CS_Excel"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Schnittstelle - Adresse - CS - Excel - Adress-Import/Abgleich - Auswahl AP EMail-Art' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_CustomerIndividual_0000001_CS_Excel_CPEMailType As Text
        Get
            ' This is the label for the 'AP' e-mail-type selection and the last Text property in
            ' this region. The col_ properties that follow hold plain strings instead.
            Return _lbl_Interface_CustomerIndividual_0000001_CS_Excel_CPEMailType
        End Get
        Set(ByVal value As Text)
            ' The value is stored unchecked, like the other lbl_ setters of this region.
            _lbl_Interface_CustomerIndividual_0000001_CS_Excel_CPEMailType = value
        End Set
    End Property
    Private _lbl_Interface_CustomerIndividual_0000001_CS_Excel_CPEMailType As Text

    ''' <summary>
    ''' List-View-Columns - Kundendaten (Name muss mit 'col_' beginnen, z.B. 'col_Interface_CustomerIndividual_0000001_CS_Excel_Group')
    ''' </summary>
    <CategoryAttribute("Interface_CustomerIndividual_0000001_CS_Excel"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstelle - Adresse - CS - Excel - Adress-Import/Abgleich - Gruppe' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property col_Interface_CustomerIndividual_0000001_CS_Excel_Group As String
        Get
            ' Column captions from here on are immutable Strings rather than Text objects. A
            ' caller cannot alter a caption through the value it reads, only by assigning the
            ' property again.
            Return _col_Interface_CustomerIndividual_0000001_CS_Excel_Group
        End Get
        Set(ByVal value As String)
            ' Any string is stored, including Nothing and an empty string, with no trimming.
            _col_Interface_CustomerIndividual_0000001_CS_Excel_Group = value
        End Set
    End Property
    Private _col_Interface_CustomerIndividual_0000001_CS_Excel_Group As String

    ''' <summary>
    ''' List-View-Columns - Kundendaten (Name muss mit 'col_' beginnen, z.B. 'col_Interface_CustomerIndividual_0000001_CS_Excel_Company1')
    ''' </summary>
    <CategoryAttribute("Interface_CustomerIndividual_0000001_CS_Excel"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstelle - Adresse - CS - Excel - Adress-Import/Abgleich - Firma Bezeichnung 1' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property col_Interface_CustomerIndividual_0000001_CS_Excel_Company1 As String
        Get
            ' This is the caption for the first company-name column. The three company columns are
            ' separate properties, so each can be set on its own, and any left unassigned reads as
            ' Nothing.
            Return _col_Interface_CustomerIndividual_0000001_CS_Excel_Company1
        End Get
        Set(ByVal value As String)
            ' The caption is stored verbatim.
            _col_Interface_CustomerIndividual_0000001_CS_Excel_Company1 = value
        End Set
    End Property
    Private _col_Interface_CustomerIndividual_0000001_CS_Excel_Company1 As String

    ''' <summary>
    ''' List-View-Columns - Kundendaten (Name muss mit 'col_' beginnen, z.B. 'col_Interface_CustomerIndividual_0000001_CS_Excel_Company2')
    ''' </summary>
    <CategoryAttribute("Interface_CustomerIndividual_0000001_CS_Excel"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstelle - Adresse - CS - Excel - Adress-Import/Abgleich - Firma Bezeichnung 2' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property col_Interface_CustomerIndividual_0000001_CS_Excel_Company2 As String
        Get
            ' This is the caption for the second company-name column. It is independent of the
            ' first and third, so a definition that fills only one of them leaves the others as
            ' Nothing.
            Return _col_Interface_CustomerIndividual_0000001_CS_Excel_Company2
        End Get
        Set(ByVal value As String)
            ' The caption is stored verbatim with no checks.
            _col_Interface_CustomerIndividual_0000001_CS_Excel_Company2 = value
        End Set
    End Property
    Private _col_Interface_CustomerIndividual_0000001_CS_Excel_Company2 As String

    ''' <summary>
    ''' List-View-Columns - Kundendaten (Name muss mit 'col_' beginnen, z.B. 'col_Interface_CustomerIndividual_0000001_CS_Excel_Company3')
    ''' </summary>
    <CategoryAttribute("Interface_CustomerIndividual_0000001_CS_Excel"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstelle - Adresse - CS - Excel - Adress-Import/Abgleich - Firma Bezeichnung 3' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property col_Interface_CustomerIndividual_0000001_CS_Excel_Company3 As String
        Get
            ' This is the caption for the third company-name column and the last of the three.
            Return _col_Interface_CustomerIndividual_0000001_CS_Excel_Company3
        End Get
        Set(ByVal value As String)
            ' The caption is stored verbatim with no checks.
            _col_Interface_CustomerIndividual_0000001_CS_Excel_Company3 = value
        End Set
    End Property
    Private _col_Interface_CustomerIndividual_0000001_CS_Excel_Company3 As String

    ''' <summary>
    ''' List-View-Columns - Kundendaten (Name muss mit 'col_' beginnen, z.B. 'col_Interface_CustomerIndividual_0000001_CS_Excel_Street')
    ''' </summary>
    <CategoryAttribute("Interface_CustomerIndividual_0000001_CS_Excel"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstelle - Adresse - CS - Excel - Adress-Import/Abgleich - Hausnummer' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property col_Interface_CustomerIndividual_0000001_CS_Excel_Street As String
        Get
            ' The caption is returned straight from its field. It keeps leading or trailing spaces
            ' exactly as they were assigned.
            Return _col_Interface_CustomerIndividual_0000001_CS_Excel_Street
        End Get
        Set(ByVal value As String)
            ' As with every col_ setter in this region, the value is stored without checks.
            _col_Interface_CustomerIndividual_0000001_CS_Excel_Street = value
        End Set
    End Property
    Private _col_Interface_CustomerIndividual_0000001_CS_Excel_Street As String

    ''' <summary>
    ''' List-View-Columns - Kundendaten (Name muss mit 'col_' beginnen, z.B. 'col_Interface_CustomerIndividual_0000001_CS_Excel_Housenumber')
    ''' </summary>
    <CategoryAttribute("Interface_CustomerIndividual_0000001_CS_Excel"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstelle - Adresse - CS - Excel - Adress-Import/Abgleich - Straße' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property col_Interface_CustomerIndividual_0000001_CS_Excel_Housenumber As String
        Get
            ' The caption is returned unchanged from its own field. Reading it has no effect on
            ' any other column caption.
            Return _col_Interface_CustomerIndividual_0000001_CS_Excel_Housenumber
        End Get
        Set(ByVal value As String)
            ' The caption is stored verbatim, and Nothing is accepted.
            _col_Interface_CustomerIndividual_0000001_CS_Excel_Housenumber = value
        End Set
    End Property
    Private _col_Interface_CustomerIndividual_0000001_CS_Excel_Housenumber As String

    ''' <summary>
    ''' List-View-Columns - Kundendaten (Name muss mit 'col_' beginnen, z.B. 'col_Interface_CustomerIndividual_0000001_CS_Excel_Postcode')
    ''' </summary>
    <CategoryAttribute("Interface_CustomerIndividual_0000001_CS_Excel"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstelle - Adresse - CS - Excel - Adress-Import/Abgleich - PLZ' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property col_Interface_CustomerIndividual_0000001_CS_Excel_Postcode As String
        Get
            ' This is the caption for the postcode column, returned as stored.
            Return _col_Interface_CustomerIndividual_0000001_CS_Excel_Postcode
        End Get
        Set(ByVal value As String)
            ' The caption is stored verbatim.
            _col_Interface_CustomerIndividual_0000001_CS_Excel_Postcode = value
        End Set
    End Property
    Private _col_Interface_CustomerIndividual_0000001_CS_Excel_Postcode As String

    ''' <summary>
    ''' List-View-Columns - Kundendaten (Name muss mit 'col_' beginnen, z.B. 'col_Interface_CustomerIndividual_0000001_CS_Excel_City')
    ''' </summary>
    <CategoryAttribute("Interface_CustomerIndividual_0000001_CS_Excel"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstelle - Adresse - CS - Excel - Adress-Import/Abgleich - Ort' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property col_Interface_CustomerIndividual_0000001_CS_Excel_City As String
        Get
            ' This is the caption for the city column. It reads Nothing until assigned, because
            ' the field has no initializer.
            Return _col_Interface_CustomerIndividual_0000001_CS_Excel_City
        End Get
        Set(ByVal value As String)
            ' The caption is stored verbatim.
            _col_Interface_CustomerIndividual_0000001_CS_Excel_City = value
        End Set
    End Property
    Private _col_Interface_CustomerIndividual_0000001_CS_Excel_City As String

    ''' <summary>
    ''' List-View-Columns - Kundendaten (Name muss mit 'col_' beginnen, z.B. 'col_Interface_CustomerIndividual_0000001_CS_Excel_Phone')
    ''' </summary>
    <CategoryAttribute("Interface_CustomerIndividual_0000001_CS_Excel"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstelle - Adresse - CS - Excel - Adress-Import/Abgleich - Telefon' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property col_Interface_CustomerIndividual_0000001_CS_Excel_Phone As String
        Get
            ' This is the caption for the phone column. It is independent of the phone-type label
            ' above, which is a Text object and not a string.
            Return _col_Interface_CustomerIndividual_0000001_CS_Excel_Phone
        End Get
        Set(ByVal value As String)
            ' The caption is stored verbatim.
            _col_Interface_CustomerIndividual_0000001_CS_Excel_Phone = value
        End Set
    End Property
    Private _col_Interface_CustomerIndividual_0000001_CS_Excel_Phone As String

    ''' <summary>
    ''' List-View-Columns - Kundendaten (Name muss mit 'col_' beginnen, z.B. 'col_Interface_CustomerIndividual_0000001_CS_Excel_Fax')
    ''' </summary>
    <CategoryAttribute("Interface_CustomerIndividual_0000001_CS_Excel"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstelle - Adresse - CS - Excel - Adress-Import/Abgleich - Telefax' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property col_Interface_CustomerIndividual_0000001_CS_Excel_Fax As String
        Get
            ' This is the caption for the fax column, returned as stored.
            Return _col_Interface_CustomerIndividual_0000001_CS_Excel_Fax
        End Get
        Set(ByVal value As String)
            ' The caption is stored verbatim.
            _col_Interface_CustomerIndividual_0000001_CS_Excel_Fax = value
        End Set
    End Property
    Private _col_Interface_CustomerIndividual_0000001_CS_Excel_Fax As String

    ''' <summary>
    ''' List-View-Columns - Kundendaten (Name muss mit 'col_' beginnen, z.B. 'col_Interface_CustomerIndividual_0000001_CS_Excel_Mobile')
    ''' </summary>
    <CategoryAttribute("Interface_CustomerIndividual_0000001_CS_Excel"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstelle - Adresse - CS - Excel - Adress-Import/Abgleich - Handy' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property col_Interface_CustomerIndividual_0000001_CS_Excel_Mobile As String
        Get
            ' This is the caption for the mobile column, returned as stored.
            Return _col_Interface_CustomerIndividual_0000001_CS_Excel_Mobile
        End Get
        Set(ByVal value As String)
            ' The caption is stored verbatim.
            _col_Interface_CustomerIndividual_0000001_CS_Excel_Mobile = value
        End Set
    End Property
    Private _col_Interface_CustomerIndividual_0000001_CS_Excel_Mobile As String

    ''' <summary>
    ''' List-View-Columns - Kundendaten (Name muss mit 'col_' beginnen, z.B. 'col_Interface_CustomerIndividual_0000001_CS_Excel_EMail')
    ''' </summary>
    <CategoryAttribute("Interface_CustomerIndividual_0000001_CS_Excel"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstelle - Adresse - CS - Excel - Adress-Import/Abgleich - E-Mail Adresse' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property col_Interface_CustomerIndividual_0000001_CS_Excel_EMail As String
        Get
            ' This is the caption for the e-mail address column, returned as stored.
            Return _col_Interface_CustomerIndividual_0000001_CS_Excel_EMail
        End Get
        Set(ByVal value As String)
            ' The caption is stored verbatim.
            _col_Interface_CustomerIndividual_0000001_CS_Excel_EMail = value
        End Set
    End Property
    Private _col_Interface_CustomerIndividual_0000001_CS_Excel_EMail As String

    ''' <summary>
    ''' List-View-Columns - Kundendaten (Name muss mit 'col_' beginnen, z.B. 'col_Interface_CustomerIndividual_0000001_CS_Excel_Internet')
    ''' </summary>
    <CategoryAttribute("Interface_CustomerIndividual_0000001_CS_Excel"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstelle - Adresse - CS - Excel - Adress-Import/Abgleich - Internet' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property col_Interface_CustomerIndividual_0000001_CS_Excel_Internet As String
        Get
            ' This is the caption for the internet column, the last of the address-side contact
            ' columns.
            Return _col_Interface_CustomerIndividual_0000001_CS_Excel_Internet
        End Get
        Set(ByVal value As String)
            ' The caption is stored verbatim.
            _col_Interface_CustomerIndividual_0000001_CS_Excel_Internet = value
        End Set
    End Property
    Private _col_Interface_CustomerIndividual_0000001_CS_Excel_Internet As String

    ''' <summary>
    ''' List-View-Columns - Kundendaten (Name muss mit 'col_' beginnen, z.B. 'col_Interface_CustomerIndividual_0000001_CS_Excel_CPSalutation')
    ''' </summary>
    <CategoryAttribute("Interface_CustomerIndividual_0000001_CS_Excel"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstelle - Adresse - CS - Excel - Adress-Import/Abgleich - Ansprechpartner Anrede' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property col_Interface_CustomerIndividual_0000001_CS_Excel_CPSalutation As String
        Get
            ' This is the caption for the contact-person salutation column, the first of four
            ' 'Ansprechpartner' columns.
            Return _col_Interface_CustomerIndividual_0000001_CS_Excel_CPSalutation
        End Get
        Set(ByVal value As String)
            ' The caption is stored verbatim.
            _col_Interface_CustomerIndividual_0000001_CS_Excel_CPSalutation = value
        End Set
    End Property
    Private _col_Interface_CustomerIndividual_0000001_CS_Excel_CPSalutation As String

    ''' <summary>
    ''' List-View-Columns - Kundendaten (Name muss mit 'col_' beginnen, z.B. 'col_Interface_CustomerIndividual_0000001_CS_Excel_CPTitle')
    ''' </summary>
    <CategoryAttribute("Interface_CustomerIndividual_0000001_CS_Excel"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstelle - Adresse - CS - Excel - Adress-Import/Abgleich - Ansprechpartner Titel' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property col_Interface_CustomerIndividual_0000001_CS_Excel_CPTitle As String
        Get
            ' This is the caption for the contact-person title column, returned as stored.
            Return _col_Interface_CustomerIndividual_0000001_CS_Excel_CPTitle
        End Get
        Set(ByVal value As String)
            ' The caption is stored verbatim.
            _col_Interface_CustomerIndividual_0000001_CS_Excel_CPTitle = value
        End Set
    End Property
    Private _col_Interface_CustomerIndividual_0000001_CS_Excel_CPTitle As String

    ''' <summary>
    ''' List-View-Columns - Kundendaten (Name muss mit 'col_' beginnen, z.B. 'col_Interface_CustomerIndividual_0000001_CS_Excel_CPLastName')
    ''' </summary>
    <CategoryAttribute("Interface_CustomerIndividual_0000001_CS_Excel"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstelle - Adresse - CS - Excel - Adress-Import/Abgleich - Ansprechpartner Nachname' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property col_Interface_CustomerIndividual_0000001_CS_Excel_CPLastName As String
        Get
            ' This is the caption for the contact-person last-name column, returned as stored.
            Return _col_Interface_CustomerIndividual_0000001_CS_Excel_CPLastName
        End Get
        Set(ByVal value As String)
            ' The caption is stored verbatim.
            _col_Interface_CustomerIndividual_0000001_CS_Excel_CPLastName = value
        End Set
    End Property
    Private _col_Interface_CustomerIndividual_0000001_CS_Excel_CPLastName As String

    ''' <summary>
    ''' List-View-Columns - Kundendaten (Name muss mit 'col_' beginnen, z.B. 'col_Interface_CustomerIndividual_0000001_CS_Excel_CPFirstName')
    ''' </summary>
    <CategoryAttribute("Interface_CustomerIndividual_0000001_CS_Excel"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstelle - Adresse - CS - Excel - Adress-Import/Abgleich - Ansprechpartner Vorname' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property col_Interface_CustomerIndividual_0000001_CS_Excel_CPFirstName As String
        Get
            ' This is the caption for the contact-person first-name column, the last column
            ' caption in this region.
            Return _col_Interface_CustomerIndividual_0000001_CS_Excel_CPFirstName
        End Get
        Set(ByVal value As String)
            ' The caption is stored verbatim.
            _col_Interface_CustomerIndividual_0000001_CS_Excel_CPFirstName = value
        End Set
    End Property
    Private _col_Interface_CustomerIndividual_0000001_CS_Excel_CPFirstName As String

    ''' <summary>
    ''' Text-Eigenschaft - Kunden-Schnittstelle (Name muss mit 'msg_' beginnen, z.B. 'msg_Interface_CustomerIndividual_0000001_CS_Excel_Delete')
    ''' </summary>
    <CategoryAttribute("Interface_CustomerIndividual_0000001_CS_Excel"),
    DescriptionAttribute("Hier geben Sie die Nachricht für 'Kostenstelle - Löschen' ein." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Platzhalter #return# - für Umbruch"),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Interface_CustomerIndividual_0000001_CS_Excel_Delete As String
        Get
            ' This message supports only the #return# placeholder. The getter returns the raw
            ' text, so the placeholder is still present in what the caller receives.
            Return _msg_Interface_CustomerIndividual_0000001_CS_Excel_Delete
        End Get
        Set(ByVal value As String)
            ' The message is stored as given; Nothing clears it.
            _msg_Interface_CustomerIndividual_0000001_CS_Excel_Delete = value
        End Set
    End Property
    Private _msg_Interface_CustomerIndividual_0000001_CS_Excel_Delete As String

    ''' <summary>
    ''' Text-Eigenschaft - Kunden-Schnittstelle (Name muss mit 'msg_' beginnen, z.B. 'msg_Interface_CustomerIndividual_0000001_CS_Excel_Killed')
    ''' </summary>
    <CategoryAttribute("Interface_CustomerIndividual_0000001_CS_Excel"),
    DescriptionAttribute("Hier geben Sie die Nachricht für 'Kostenstelle - Bereits Gelöscht' ein." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Interface_CustomerIndividual_0000001_CS_Excel_Killed As String
        Get
            ' This message can hold #return#, #Zeit# and #Benutzer#, and it is returned untouched.
            ' For example, a stored "Deleted #Zeit##return#by #Benutzer#" comes back with all
            ' three placeholders still in it, for the caller to replace.
            Return _msg_Interface_CustomerIndividual_0000001_CS_Excel_Killed
        End Get
        Set(ByVal value As String)
            ' The message is stored verbatim; the placeholders are neither checked nor replaced
            ' here.
            _msg_Interface_CustomerIndividual_0000001_CS_Excel_Killed = value
        End Set
    End Property
    Private _msg_Interface_CustomerIndividual_0000001_CS_Excel_Killed As String

    ''' <summary>
    ''' Text-Eigenschaft - Kunden-Schnittstelle (Name muss mit 'msg_' beginnen, z.B. 'msg_Interface_CustomerIndividual_0000001_CS_Excel_DoubleRecord')
    ''' </summary>
    <CategoryAttribute("Interface_CustomerIndividual_0000001_CS_Excel"),
    DescriptionAttribute("Hier geben Sie die Nachricht für 'Kostenstelle - Bereits Vorhanden' ein." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Platzhalter #return# - für Umbruch"),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Interface_CustomerIndividual_0000001_CS_Excel_DoubleRecord As String
        Get
            ' This has the same suffix as the Galabau duplicate-record message at the top, but it
            ' uses a separate field. Setting one never changes the other.
            Return _msg_Interface_CustomerIndividual_0000001_CS_Excel_DoubleRecord
        End Get
        Set(ByVal value As String)
            ' The message is stored as given, Nothing included.
            _msg_Interface_CustomerIndividual_0000001_CS_Excel_DoubleRecord = value
        End Set
    End Property
    Private _msg_Interface_CustomerIndividual_0000001_CS_Excel_DoubleRecord As String

#End Region

#Region "Interface_CustomerIndividual_0000340_Obtavan"

    ''' <summary>
    ''' Text-Eigenschaft - Kunden-Schnittstelle (Name muss mit 'lbl_' beginnen, z.B. 'lbl_Interface_CustomerIndividual_0000340_Obtavan_ImportFileSelection')
    ''' </summary>
    <CategoryAttribute("Interface_CustomerIndividual_0000340_Obtavan"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Schnittstellen - Obtavan - Info zur Auswahl der Abgleich-Datei' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_CustomerIndividual_0000340_Obtavan_ImportFileSelection As Text
        Get
            ' This is the Obtavan import-file selection label. Because the setter below never
            ' stores Nothing, this getter returns Nothing only before the first real assignment.
            Return _lbl_Interface_CustomerIndividual_0000340_Obtavan_ImportFileSelection
        End Get
        Set(ByVal value As Text)
            ' The Is Nothing guard turns a Nothing assignment into a no-op. After label A is set,
            ' assigning Nothing leaves A in place, so the label can only be replaced by another
            ' Text object.
            If Not value Is Nothing Then
                ' This line is reached only with a real object. The reference is kept as given, so
                ' later edits to that Text object through another reference show up here.
                _lbl_Interface_CustomerIndividual_0000340_Obtavan_ImportFileSelection = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' This is the backing field for the guarded Obtavan label. It is Nothing only until the first
    ''' non-Nothing assignment.
    ''' </summary>
    Private _lbl_Interface_CustomerIndividual_0000340_Obtavan_ImportFileSelection As Text

    ''' <summary>
    ''' Text-Eigenschaft - Kunden-Schnittstelle (Name muss mit 'LabelHeadline_' beginnen, z.B. 'LabelHeadline_Interface_CustomerIndividual_0000340_Obtavan_Import_1Normal')
    ''' </summary>
    <CategoryAttribute("Interface_CustomerIndividual_0000340_Obtavan"),
    DescriptionAttribute("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Schnittstellen - Obtavan - Abgleich' an.")>
    Public Overridable Property LabelHeadline_Interface_CustomerIndividual_0000340_Obtavan_Import_1Normal As String
        Get
            ' This headline pairs with the tooltip property below through the _1Normal and
            ' _3ToolTipNormal suffixes. It has no DesignerSerializationVisibility attribute, so a
            ' designer serializer applies the default visibility to it.
            Return LabelHeadline_Interface_CustomerIndividual_0000340_Obtavan_Import_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' This string setter has no guard, unlike the Text setter above, so assigning Nothing
            ' clears the headline.
            LabelHeadline_Interface_CustomerIndividual_0000340_Obtavan_Import_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' The backing field uses a _Private suffix instead of a leading underscore, and only the
    ''' accessors above touch it.
    ''' </summary>
    Private LabelHeadline_Interface_CustomerIndividual_0000340_Obtavan_Import_1Normal_Private As String

    ''' <summary>
    ''' Text-Eigenschaft - Kunden-Schnittstelle (Name muss mit 'LabelHeadline_' beginnen, z.B. 'LabelHeadline_Interface_CustomerIndividual_0000340_Obtavan_Import_3ToolTipNormal')
    ''' </summary>
    <CategoryAttribute("Interface_CustomerIndividual_0000340_Obtavan"),
    DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Schnittstellen - Obtavan - Abgleich' an.")>
    Public Overridable Property LabelHeadline_Interface_CustomerIndividual_0000340_Obtavan_Import_3ToolTipNormal As String
        Get
            ' This tooltip text uses its own field, so a headline can exist without a tooltip or
            ' the other way round. Each reads Nothing until assigned.
            Return LabelHeadline_Interface_CustomerIndividual_0000340_Obtavan_Import_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            ' The tooltip is stored verbatim; Nothing is accepted.
            LabelHeadline_Interface_CustomerIndividual_0000340_Obtavan_Import_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' This is the private store for the Obtavan tooltip text.
    ''' </summary>
    Private LabelHeadline_Interface_CustomerIndividual_0000340_Obtavan_Import_3ToolTipNormal_Private As String

#End Region

#Region "Licence"

    ''' <summary>
    ''' Text-Eigenschaft - Lizenz (Name muss mit 'LabelHeadline_' beginnen, z.B. 'LabelHeadline_LicenceBankConnectionSearch_1Normal')
    ''' </summary>
    <CategoryAttribute("Licence"),
    DescriptionAttribute("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Suche nach Bankverbindung des Lizenznehmersnehmers' an.")>
    Public Overridable Property LabelHeadline_LicenceBankConnectionSearch_1Normal As String
        Get
            ' This has no serialization attribute and uses a _Private backing field, the same
            ' pattern as the Obtavan headline. It returns Nothing until assigned.
            Return LabelHeadline_LicenceBankConnectionSearch_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' The headline for the licence bank-connection search stores any string, and Nothing
            ' clears it.
            LabelHeadline_LicenceBankConnectionSearch_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' This is the private store for the licence search headline, paired by suffix with the tooltip
    ''' field below.
    ''' </summary>
    Private LabelHeadline_LicenceBankConnectionSearch_1Normal_Private As String

    ''' <summary>
    ''' Text-Eigenschaft - Lizenz (Name muss mit 'LabelHeadline_' beginnen, z.B. 'LabelHeadline_LicenceBankConnectionSearch_3ToolTipNormal')
    ''' </summary>
    <CategoryAttribute("Licence"),
    DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Suche nach Bankverbindung des Lizenznehmersnehmers' an.")>
    Public Overridable Property LabelHeadline_LicenceBankConnectionSearch_3ToolTipNormal As String
        Get
            ' This is the tooltip for the licence bank-connection search. It is a plain field
            ' read, returning Nothing until a value is set.
            Return LabelHeadline_LicenceBankConnectionSearch_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            ' The tooltip is stored verbatim, with no guard against Nothing.
            LabelHeadline_LicenceBankConnectionSearch_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' This is the private store for the licence search tooltip.
    ''' </summary>
    Private LabelHeadline_LicenceBankConnectionSearch_3ToolTipNormal_Private As String

    ''' <summary>
    ''' Label - Lizenz (Name muss mit 'lbl_' beginnen, z.B. 'lbl_Licence_Number')
    ''' </summary>
    <CategoryAttribute("Licence"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Lizenz - Lizenz-Nummer' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Licence_Number As Text
        Get
            ' This is the licence-number label. Since its setter ignores Nothing, the getter
            ' returns Nothing only before the first real assignment.
            Return _lbl_Licence_Number
        End Get
        Set(ByVal value As Text)
            ' This setter has the same guard as the Obtavan file-selection label. After label X is
            ' set, assigning Nothing still leaves X as the value returned.
            If Not value Is Nothing Then
                ' A non-Nothing Text replaces the earlier reference, and that reference is then no
                ' longer held here.
                _lbl_Licence_Number = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' This is the backing field for the licence-number label. Once a real Text has been set, the
    ''' setter cannot reset it to Nothing.
    ''' </summary>
    Private _lbl_Licence_Number As Text

#End Region

End Class
