' Holds the OfficeSync captions of LanguageOptions: label texts for Outlook sync contact and
' calendar fields, captions for an Outlook import dialog, and column headings for sync list views.
' Each entry pairs a private backing field with an Overridable read/write property that only
' stores and returns the value, with no validation, default or change notification. Category and
' Description attributes place every property in the OfficeSync group of a property grid with
' German help text. The Text-typed captions and the last two String headings are marked for
' content serialization, so designer code writes their inner values. Nothing depends on call
' order.
Imports System
Imports System.Xml.Serialization
Imports System.ComponentModel


Partial Public Class LanguageOptions
    Implements iLanguage_KanBan


    ''' <summary>
    ''' Backing store for the calendar caption label. It is the only calendar entry among the Text
    ''' captions; the rest are contact fields. This file gives it no initial value, so the getter
    ''' returns Nothing until something assigns it.
    ''' </summary>
    Private _Label_OutlookSync_CalendarCaptionFieldText As JalraTor.Language.Text
    ''' <summary>
    ''' Category puts the property in the OfficeSync group of a PropertyGrid. Description supplies
    ''' the German help line ("enter the label caption for 'Text'"). Content visibility tells the
    ''' designer code generator to write out the members of the assigned object rather than the
    ''' object itself.
    ''' </summary>
    <Category("OfficeSync"),
  Description("Hier geben Sie die Beschriftung des Labels für 'Text' ein."),
 System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Label_OutlookSync_CalendarCaptionFieldText() As JalraTor.Language.Text
        Get
            ' Returns the stored field directly. Nothing is created on demand, so callers must
            ' handle Nothing.
            Return _Label_OutlookSync_CalendarCaptionFieldText
        End Get
        Set(ByVal Value As JalraTor.Language.Text)
            ' Accepts any value, including Nothing, and replaces the previous one without a check
            ' or an event. Anything that displayed the old caption only sees the change when it
            ' reads the property again.
            _Label_OutlookSync_CalendarCaptionFieldText = Value
        End Set
    End Property


    ''' <summary>
    ''' Start of the thirteen contact caption labels, which run from Title to Street. Each has a
    ''' ListViewHeadline_OfficeSync_ property of the same field name further down, stored separately
    ''' as a String.
    ''' </summary>
    Private _Label_OutlookSync_ContactCaptionFieldTitle As JalraTor.Language.Text
    ''' <summary>
    ''' Overridable lets a derived class replace this getter or setter. Callers holding a
    ''' LanguageOptions reference then run the derived version, so a value read back may differ from
    ''' the one set here.
    ''' </summary>
    <Category("OfficeSync"),
  Description("Hier geben Sie die Beschriftung des Labels für 'Titel' ein."),
 System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Label_OutlookSync_ContactCaptionFieldTitle() As JalraTor.Language.Text
        Get
            ' There is no fallback to another caption. If this label is unset, Nothing comes back
            ' even when the Title list view heading holds a string.
            Return _Label_OutlookSync_ContactCaptionFieldTitle
        End Get
        Set(ByVal Value As JalraTor.Language.Text)
            _Label_OutlookSync_ContactCaptionFieldTitle = Value
        End Set
    End Property


    ''' <summary>
    ''' Backing field for the first-name label. The German word "Vorname" in the Description is
    ''' attribute metadata for the grid; it is never assigned to this field.
    ''' </summary>
    Private _Label_OutlookSync_ContactCaptionFieldFirstname As JalraTor.Language.Text
    <Category("OfficeSync"),
  Description("Hier geben Sie die Beschriftung des Labels für 'Vorname' ein."),
 System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Label_OutlookSync_ContactCaptionFieldFirstname() As JalraTor.Language.Text
        Get
            Return _Label_OutlookSync_ContactCaptionFieldFirstname
        End Get
        Set(ByVal Value As JalraTor.Language.Text)
            ' Storing a new value here leaves every other caption unchanged, because no property
            ' in this file writes to more than its own field.
            _Label_OutlookSync_ContactCaptionFieldFirstname = Value
        End Set
    End Property


    ''' <summary>
    ''' Backing field for the last-name label. Like its neighbours it is independent, so changing it
    ''' leaves the Lastname list view heading untouched.
    ''' </summary>
    Private _Label_OutlookSync_ContactCaptionFieldLastname As JalraTor.Language.Text
    <Category("OfficeSync"),
  Description("Hier geben Sie die Beschriftung des Labels für 'Nachname' ein."),
 System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Label_OutlookSync_ContactCaptionFieldLastname() As JalraTor.Language.Text
        Get
            Return _Label_OutlookSync_ContactCaptionFieldLastname
        End Get
        Set(ByVal Value As JalraTor.Language.Text)
            _Label_OutlookSync_ContactCaptionFieldLastname = Value
        End Set
    End Property


    ''' <summary>
    ''' Backing field for the company label. The German word "Firma" also appears in the Company
    ''' heading's Description, but the two values live in different fields and can differ.
    ''' </summary>
    Private _Label_OutlookSync_ContactCaptionFieldCompany As JalraTor.Language.Text
    <Category("OfficeSync"),
  Description("Hier geben Sie die Beschriftung des Labels für 'Firma' ein."),
 System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Label_OutlookSync_ContactCaptionFieldCompany() As JalraTor.Language.Text
        Get
            Return _Label_OutlookSync_ContactCaptionFieldCompany
        End Get
        Set(ByVal Value As JalraTor.Language.Text)
            _Label_OutlookSync_ContactCaptionFieldCompany = Value
        End Set
    End Property


    ''' <summary>
    ''' Backing field for the email label. Its Description and the Email heading's Description both
    ''' use the word "Email", which is the grid's only hint that they belong together.
    ''' </summary>
    Private _Label_OutlookSync_ContactCaptionFieldEmail As JalraTor.Language.Text
    <Category("OfficeSync"),
  Description("Hier geben Sie die Beschriftung des Labels für 'Email' ein."),
 System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Label_OutlookSync_ContactCaptionFieldEmail() As JalraTor.Language.Text
        Get
            Return _Label_OutlookSync_ContactCaptionFieldEmail
        End Get
        Set(ByVal Value As JalraTor.Language.Text)
            _Label_OutlookSync_ContactCaptionFieldEmail = Value
        End Set
    End Property


    ''' <summary>
    ''' Phone, Fax and Mobile are three separate entries. No shared property feeds all three, so
    ''' each must be set on its own.
    ''' </summary>
    Private _Label_OutlookSync_ContactCaptionFieldPhone As JalraTor.Language.Text
    <Category("OfficeSync"),
  Description("Hier geben Sie die Beschriftung des Labels für 'Telefon' ein."),
 System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Label_OutlookSync_ContactCaptionFieldPhone() As JalraTor.Language.Text
        Get
            Return _Label_OutlookSync_ContactCaptionFieldPhone
        End Get
        Set(ByVal Value As JalraTor.Language.Text)
            _Label_OutlookSync_ContactCaptionFieldPhone = Value
        End Set
    End Property


    ''' <summary>
    ''' Backing field for the fax label. It follows the same store-and-return pattern, with no
    ''' initial value in this file.
    ''' </summary>
    Private _Label_OutlookSync_ContactCaptionFieldFax As JalraTor.Language.Text
    <Category("OfficeSync"),
  Description("Hier geben Sie die Beschriftung des Labels für 'Fax' ein."),
 System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Label_OutlookSync_ContactCaptionFieldFax() As JalraTor.Language.Text
        Get
            Return _Label_OutlookSync_ContactCaptionFieldFax
        End Get
        Set(ByVal Value As JalraTor.Language.Text)
            _Label_OutlookSync_ContactCaptionFieldFax = Value
        End Set
    End Property


    ''' <summary>
    ''' Backing field for the mobile label. The Description word "Mobil" is German for mobile.
    ''' </summary>
    Private _Label_OutlookSync_ContactCaptionFieldMobile As JalraTor.Language.Text
    <Category("OfficeSync"),
  Description("Hier geben Sie die Beschriftung des Labels für 'Mobil' ein."),
 System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Label_OutlookSync_ContactCaptionFieldMobile() As JalraTor.Language.Text
        Get
            Return _Label_OutlookSync_ContactCaptionFieldMobile
        End Get
        Set(ByVal Value As JalraTor.Language.Text)
            _Label_OutlookSync_ContactCaptionFieldMobile = Value
        End Set
    End Property


    ''' <summary>
    ''' Backing field for the website label. Its Description uses "Homepage", while the matching
    ''' heading's Description says "Website", so a search of the grid by help text finds them under
    ''' different words.
    ''' </summary>
    Private _Label_OutlookSync_ContactCaptionFieldWebsite As JalraTor.Language.Text
    <Category("OfficeSync"),
  Description("Hier geben Sie die Beschriftung des Labels für 'Homepage' ein."),
 System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Label_OutlookSync_ContactCaptionFieldWebsite() As JalraTor.Language.Text
        Get
            Return _Label_OutlookSync_ContactCaptionFieldWebsite
        End Get
        Set(ByVal Value As JalraTor.Language.Text)
            _Label_OutlookSync_ContactCaptionFieldWebsite = Value
        End Set
    End Property


    ''' <summary>
    ''' Backing field for the birthday label, typed as Text like the others. The property holds only
    ''' a caption, never a date value.
    ''' </summary>
    Private _Label_OutlookSync_ContactCaptionFieldBirthday As JalraTor.Language.Text
    <Category("OfficeSync"),
  Description("Hier geben Sie die Beschriftung des Labels für 'Geburtstag' ein."),
 System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Label_OutlookSync_ContactCaptionFieldBirthday() As JalraTor.Language.Text
        Get
            Return _Label_OutlookSync_ContactCaptionFieldBirthday
        End Get
        Set(ByVal Value As JalraTor.Language.Text)
            _Label_OutlookSync_ContactCaptionFieldBirthday = Value
        End Set
    End Property


    ''' <summary>
    ''' "PLZ" in the Description is the German abbreviation for postal code. Postcode, City and
    ''' Street form the address part of the contact labels.
    ''' </summary>
    Private _Label_OutlookSync_ContactCaptionFieldPostcode As JalraTor.Language.Text
    <Category("OfficeSync"),
  Description("Hier geben Sie die Beschriftung des Labels für 'PLZ' ein."),
 System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Label_OutlookSync_ContactCaptionFieldPostcode() As JalraTor.Language.Text
        Get
            Return _Label_OutlookSync_ContactCaptionFieldPostcode
        End Get
        Set(ByVal Value As JalraTor.Language.Text)
            _Label_OutlookSync_ContactCaptionFieldPostcode = Value
        End Set
    End Property


    ''' <summary>
    ''' Backing field for the city label. Its Description gives the German "Stadt".
    ''' </summary>
    Private _Label_OutlookSync_ContactCaptionFieldCity As JalraTor.Language.Text
    <Category("OfficeSync"),
  Description("Hier geben Sie die Beschriftung des Labels für 'Stadt' ein."),
 System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Label_OutlookSync_ContactCaptionFieldCity() As JalraTor.Language.Text
        Get
            Return _Label_OutlookSync_ContactCaptionFieldCity
        End Get
        Set(ByVal Value As JalraTor.Language.Text)
            _Label_OutlookSync_ContactCaptionFieldCity = Value
        End Set
    End Property


    ''' <summary>
    ''' Street closes the group of thirteen contact labels that began with Title.
    ''' </summary>
    Private _Label_OutlookSync_ContactCaptionFieldStreet As JalraTor.Language.Text
    <Category("OfficeSync"),
  Description("Hier geben Sie die Beschriftung des Labels für 'Straße' ein."),
 System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Label_OutlookSync_ContactCaptionFieldStreet() As JalraTor.Language.Text
        Get
            Return _Label_OutlookSync_ContactCaptionFieldStreet
        End Get
        Set(ByVal Value As JalraTor.Language.Text)
            _Label_OutlookSync_ContactCaptionFieldStreet = Value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for the import-dialog prompt. Its Description gives a whole German sentence
    ''' ("please select a contact from the list to adjust the assignment"), so the value is a prompt
    ''' rather than a one-word caption.
    ''' </summary>
    Private _Label_OutlookImport_PleaseSelectContact As JalraTor.Language.Text
    <Category("OfficeSync"),
  Description("Hier geben Sie die Beschriftung des Labels für 'Bitte wählen Sie einen Kontakt aus der Liste aus um die Zuordnung anzupassen' ein."),
 System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Label_OutlookImport_PleaseSelectContact() As JalraTor.Language.Text
        Get
            Return _Label_OutlookImport_PleaseSelectContact
        End Get
        Set(ByVal Value As JalraTor.Language.Text)
            _Label_OutlookImport_PleaseSelectContact = Value
        End Set
    End Property


    ''' <summary>
    ''' Backing field for the header described as "add to the following main record". It belongs
    ''' with the captions that carry the Label_OutlookImport_ prefix, not with the contact field
    ''' labels.
    ''' </summary>
    Private _Label_OutlookImport_HeaderSyncObject As JalraTor.Language.Text
    <Category("OfficeSync"),
  Description("Hier geben Sie die Beschriftung des Labels für 'Zu folgendem Haupt-Datensatz hinzufügen' ein."),
 System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Label_OutlookImport_HeaderSyncObject() As JalraTor.Language.Text
        Get
            Return _Label_OutlookImport_HeaderSyncObject
        End Get
        Set(ByVal Value As JalraTor.Language.Text)
            _Label_OutlookImport_HeaderSyncObject = Value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for the matchcode caption. Its Description keeps the word "Matchcode"
    ''' unchanged.
    ''' </summary>
    Private _Label_OutlookImport_CaptionMatchcode As JalraTor.Language.Text
    <Category("OfficeSync"),
  Description("Hier geben Sie die Beschriftung des Labels für 'Matchcode' ein."),
 System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Label_OutlookImport_CaptionMatchcode() As JalraTor.Language.Text
        Get
            Return _Label_OutlookImport_CaptionMatchcode
        End Get
        Set(ByVal Value As JalraTor.Language.Text)
            _Label_OutlookImport_CaptionMatchcode = Value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for the main-type caption. Its Description reads "Kennung", German for
    ''' identifier or code.
    ''' </summary>
    Private _Label_OutlookImport_CaptionMainType As JalraTor.Language.Text
    <Category("OfficeSync"),
  Description("Hier geben Sie die Beschriftung des Labels für 'Kennung' ein."),
 System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Label_OutlookImport_CaptionMainType() As JalraTor.Language.Text
        Get
            Return _Label_OutlookImport_CaptionMainType
        End Get
        Set(ByVal Value As JalraTor.Language.Text)
            _Label_OutlookImport_CaptionMainType = Value
        End Set
    End Property

    ''' <summary>
    ''' This property shares the Description "Kennung" with CaptionMainType and CaptionNewMainType,
    ''' so all three read alike in the grid. Only the property name tells them apart.
    ''' </summary>
    Private _Label_OutlookImport_CaptionCommunicationTypes As JalraTor.Language.Text
    <Category("OfficeSync"),
  Description("Hier geben Sie die Beschriftung des Labels für 'Kennung' ein."),
 System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Label_OutlookImport_CaptionCommunicationTypes() As JalraTor.Language.Text
        Get
            Return _Label_OutlookImport_CaptionCommunicationTypes
        End Get
        Set(ByVal Value As JalraTor.Language.Text)
            _Label_OutlookImport_CaptionCommunicationTypes = Value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for the header "Neuer HauptDatensatz", German for new main record. It pairs by
    ''' name with CaptionNewMainType, which follows.
    ''' </summary>
    Private _Label_OutlookImport_HeaderNewMainType As JalraTor.Language.Text
    <Category("OfficeSync"),
  Description("Hier geben Sie die Beschriftung des Labels für 'Neuer HauptDatensatz' ein."),
 System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Label_OutlookImport_HeaderNewMainType() As JalraTor.Language.Text
        Get
            Return _Label_OutlookImport_HeaderNewMainType
        End Get
        Set(ByVal Value As JalraTor.Language.Text)
            _Label_OutlookImport_HeaderNewMainType = Value
        End Set
    End Property


    ''' <summary>
    ''' Backing field for the caption inside the new-main-record section. It is the third entry here
    ''' whose Description is "Kennung".
    ''' </summary>
    Private _Label_OutlookImport_CaptionNewMainType As JalraTor.Language.Text
    <Category("OfficeSync"),
  Description("Hier geben Sie die Beschriftung des Labels für 'Kennung' ein."),
 System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Label_OutlookImport_CaptionNewMainType() As JalraTor.Language.Text
        Get
            Return _Label_OutlookImport_CaptionNewMainType
        End Get
        Set(ByVal Value As JalraTor.Language.Text)
            _Label_OutlookImport_CaptionNewMainType = Value
        End Set
    End Property

    ''' <summary>
    ''' Three captions with the Label_OfficeSync_ prefix follow, for "Feld", "Outlook" and
    ''' "Portale". They are the only Text captions here that are tied neither to a single contact
    ''' field nor to the import dialog.
    ''' </summary>
    Private _Label_OfficeSync_CaptionField As JalraTor.Language.Text
    <Category("OfficeSync"),
  Description("Hier geben Sie die Beschriftung des Labels für 'Feld' ein."),
 System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Label_OfficeSync_CaptionField() As JalraTor.Language.Text
        Get
            Return _Label_OfficeSync_CaptionField
        End Get
        Set(ByVal Value As JalraTor.Language.Text)
            _Label_OfficeSync_CaptionField = Value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for the caption described as "Outlook". It is stored as Text like the import
    ''' captions, with the same content serialization.
    ''' </summary>
    Private _Label_OfficeSync_CaptionOutlook As JalraTor.Language.Text
    <Category("OfficeSync"),
  Description("Hier geben Sie die Beschriftung des Labels für 'Outlook' ein."),
 System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Label_OfficeSync_CaptionOutlook() As JalraTor.Language.Text
        Get
            Return _Label_OfficeSync_CaptionOutlook
        End Get
        Set(ByVal Value As JalraTor.Language.Text)
            _Label_OfficeSync_CaptionOutlook = Value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for the caption described as "Portale". It is the last Text-typed entry;
    ''' everything below is a String.
    ''' </summary>
    Private _Label_OfficeSync_CaptionPortale As JalraTor.Language.Text
    <Category("OfficeSync"),
  Description("Hier geben Sie die Beschriftung des Labels für 'Portale' ein."),
 System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Label_OfficeSync_CaptionPortale() As JalraTor.Language.Text
        Get
            Return _Label_OfficeSync_CaptionPortale
        End Get
        Set(ByVal Value As JalraTor.Language.Text)
            _Label_OfficeSync_CaptionPortale = Value
        End Set
    End Property

    'Überschriften

    Private _ListViewHeadline_OfficeSync_PosNr As String
    ''' <summary>
    ''' From here the list view headings are plain Strings without a DesignerSerializationVisibility
    ''' attribute, so the designer treats them with its default visibility. Each Description is
    ''' German help for one list view column header.
    ''' </summary>
    <Category("OfficeSync"),
   Description("Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik OfficeSync für 'PosNr' an.")>
    Public Overridable Property ListViewHeadline_OfficeSync_PosNr() As String
        Get
            ' Returns Nothing until assigned; nothing substitutes an empty string.
            Return _ListViewHeadline_OfficeSync_PosNr
        End Get
        Set(ByVal Value As String)
            _ListViewHeadline_OfficeSync_PosNr = Value
        End Set
    End Property

    Private _ListViewHeadline_OfficeSync_Action As String
    ''' <summary>
    ''' Backing property for the action column heading. Its Description gives the German "Aktion".
    ''' </summary>
    <Category("OfficeSync"),
   Description("Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik OfficeSync für 'Aktion' an.")>
    Public Overridable Property ListViewHeadline_OfficeSync_Action() As String
        Get
            Return _ListViewHeadline_OfficeSync_Action
        End Get
        Set(ByVal Value As String)
            _ListViewHeadline_OfficeSync_Action = Value
        End Set
    End Property

    ''' <summary>
    ''' ValuePortale and DatePortale form a value/date pair for the Portale side. ValueOffice and
    ''' DateOffice below form the same pair for the Office side, giving four independent headings.
    ''' </summary>
    Private _ListViewHeadline_OfficeSync_ValuePortale As String
    <Category("OfficeSync"),
   Description("Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik OfficeSync für 'Wert Portale' an.")>
    Public Overridable Property ListViewHeadline_OfficeSync_ValuePortale() As String
        Get
            Return _ListViewHeadline_OfficeSync_ValuePortale
        End Get
        Set(ByVal Value As String)
            _ListViewHeadline_OfficeSync_ValuePortale = Value
        End Set
    End Property

    Private _ListViewHeadline_OfficeSync_DatePortale As String
    <Category("OfficeSync"),
   Description("Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik OfficeSync für 'Datum Portale' an.")>
    Public Overridable Property ListViewHeadline_OfficeSync_DatePortale() As String
        Get
            Return _ListViewHeadline_OfficeSync_DatePortale
        End Get
        Set(ByVal Value As String)
            _ListViewHeadline_OfficeSync_DatePortale = Value
        End Set
    End Property

    Private _ListViewHeadline_OfficeSync_ValueOffice As String
    ''' <summary>
    ''' Heading for the Office-side value column. Its Description matches the one on ValueOffice2
    ''' further down.
    ''' </summary>
    <Category("OfficeSync"),
   Description("Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik OfficeSync für 'Wert Office' an.")>
    Public Overridable Property ListViewHeadline_OfficeSync_ValueOffice() As String
        Get
            Return _ListViewHeadline_OfficeSync_ValueOffice
        End Get
        Set(ByVal Value As String)
            _ListViewHeadline_OfficeSync_ValueOffice = Value
        End Set
    End Property

    Private _ListViewHeadline_OfficeSync_DateOffice As String
    ''' <summary>
    ''' Heading for the Office-side date column. It completes the Office value/date pair.
    ''' </summary>
    <Category("OfficeSync"),
   Description("Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik OfficeSync für 'Datum Office' an.")>
    Public Overridable Property ListViewHeadline_OfficeSync_DateOffice() As String
        Get
            Return _ListViewHeadline_OfficeSync_DateOffice
        End Get
        Set(ByVal Value As String)
            _ListViewHeadline_OfficeSync_DateOffice = Value
        End Set
    End Property

    Private _ListViewHeadline_OfficeSync_LinkedMain As String
    ''' <summary>
    ''' Heading described as "Zugeordneter Datensatz", German for assigned record.
    ''' </summary>
    <Category("OfficeSync"),
   Description("Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik OfficeSync für 'Zugeordneter Datensatz' an.")>
    Public Overridable Property ListViewHeadline_OfficeSync_LinkedMain() As String
        Get
            Return _ListViewHeadline_OfficeSync_LinkedMain
        End Get
        Set(ByVal Value As String)
            _ListViewHeadline_OfficeSync_LinkedMain = Value
        End Set
    End Property


    Private _ListViewHeadline_OfficeSync_LinkedByCustomerNumber As String
    ''' <summary>
    ''' This heading shares the Description "Zugeordneter Datensatz" with LinkedMain, so the grid
    ''' shows identical help text for both. Use the property name to pick the right one.
    ''' </summary>
    <Category("OfficeSync"),
   Description("Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik OfficeSync für 'Zugeordneter Datensatz' an.")>
    Public Overridable Property ListViewHeadline_OfficeSync_LinkedByCustomerNumber() As String
        Get
            Return _ListViewHeadline_OfficeSync_LinkedByCustomerNumber
        End Get
        Set(ByVal Value As String)
            _ListViewHeadline_OfficeSync_LinkedByCustomerNumber = Value
        End Set
    End Property

    Private _ListViewHeadline_OfficeSync_ValueOffice2 As String
    ''' <summary>
    ''' This second Office value heading repeats the Description "Wert Office" from ValueOffice, yet
    ''' it is stored in its own field, so the two can hold different strings.
    ''' </summary>
    <Category("OfficeSync"),
   Description("Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik OfficeSync für 'Wert Office' an.")>
    Public Overridable Property ListViewHeadline_OfficeSync_ValueOffice2() As String
        Get
            Return _ListViewHeadline_OfficeSync_ValueOffice2
        End Get
        Set(ByVal Value As String)
            _ListViewHeadline_OfficeSync_ValueOffice2 = Value
        End Set
    End Property


    Private _ListViewHeadline_OfficeSync_Error As String
    ''' <summary>
    ''' Error and ErrorType are separate headings, described as "Fehler" and "Fehler-Typ". Setting
    ''' one does not fill the other.
    ''' </summary>
    <Category("OfficeSync"),
   Description("Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik OfficeSync für 'Fehler' an.")>
    Public Overridable Property ListViewHeadline_OfficeSync_Error() As String
        Get
            Return _ListViewHeadline_OfficeSync_Error
        End Get
        Set(ByVal Value As String)
            _ListViewHeadline_OfficeSync_Error = Value
        End Set
    End Property

    Private _ListViewHeadline_OfficeSync_ErrorType As String
    <Category("OfficeSync"),
   Description("Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik OfficeSync für 'Fehler-Typ' an.")>
    Public Overridable Property ListViewHeadline_OfficeSync_ErrorType() As String
        Get
            Return _ListViewHeadline_OfficeSync_ErrorType
        End Get
        Set(ByVal Value As String)
            _ListViewHeadline_OfficeSync_ErrorType = Value
        End Set
    End Property

    Private _ListViewHeadline_OfficeSync_Check As String
    ''' <summary>
    ''' The Description calls this the "Checkbox" column. The property holds only the heading
    ''' string, not any checked state.
    ''' </summary>
    <Category("OfficeSync"),
   Description("Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik OfficeSync für 'Checkbox' an.")>
    Public Overridable Property ListViewHeadline_OfficeSync_Check() As String
        Get
            Return _ListViewHeadline_OfficeSync_Check
        End Get
        Set(ByVal Value As String)
            _ListViewHeadline_OfficeSync_Check = Value
        End Set
    End Property

    Private _ListViewHeadline_OfficeSync_State As String
    ''' <summary>
    ''' Heading for the status column. Its Description gives the German "Status".
    ''' </summary>
    <Category("OfficeSync"),
   Description("Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik OfficeSync für 'Status' an.")>
    Public Overridable Property ListViewHeadline_OfficeSync_State() As String
        Get
            Return _ListViewHeadline_OfficeSync_State
        End Get
        Set(ByVal Value As String)
            _ListViewHeadline_OfficeSync_State = Value
        End Set
    End Property

    Private _ListViewHeadline_OfficeSync_Main As String
    ''' <summary>
    ''' Heading described as "Zugeordnet", German for assigned. It is distinct from LinkedMain and
    ''' LinkedByCustomerNumber, which both describe an assigned record.
    ''' </summary>
    <Category("OfficeSync"),
   Description("Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik OfficeSync für 'Zugeordnet' an.")>
    Public Overridable Property ListViewHeadline_OfficeSync_Main() As String
        Get
            Return _ListViewHeadline_OfficeSync_Main
        End Get
        Set(ByVal Value As String)
            _ListViewHeadline_OfficeSync_Main = Value
        End Set
    End Property

    Private _ListViewHeadline_OfficeSync_Title As String
    ''' <summary>
    ''' The contact column headings begin here with Title. In this group Postcode, City and Street
    ''' are declared before Email, unlike the contact labels above, where they come last.
    ''' </summary>
    <Category("OfficeSync"),
   Description("Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik OfficeSync für 'Titel' an.")>
    Public Overridable Property ListViewHeadline_OfficeSync_Title() As String
        Get
            Return _ListViewHeadline_OfficeSync_Title
        End Get
        Set(ByVal Value As String)
            _ListViewHeadline_OfficeSync_Title = Value
        End Set
    End Property

    Private _ListViewHeadline_OfficeSync_Firstname As String
    ''' <summary>
    ''' Heading for the first-name column. It is stored as a String, while the first-name label
    ''' above is a Text.
    ''' </summary>
    <Category("OfficeSync"),
   Description("Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik OfficeSync für 'Vorname' an.")>
    Public Overridable Property ListViewHeadline_OfficeSync_Firstname() As String
        Get
            Return _ListViewHeadline_OfficeSync_Firstname
        End Get
        Set(ByVal Value As String)
            _ListViewHeadline_OfficeSync_Firstname = Value
        End Set
    End Property

    Private _ListViewHeadline_OfficeSync_Lastname As String
    <Category("OfficeSync"),
   Description("Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik OfficeSync für 'Nachname' an.")>
    Public Overridable Property ListViewHeadline_OfficeSync_Lastname() As String
        Get
            Return _ListViewHeadline_OfficeSync_Lastname
        End Get
        Set(ByVal Value As String)
            _ListViewHeadline_OfficeSync_Lastname = Value
        End Set
    End Property

    Private _ListViewHeadline_OfficeSync_Company As String
    ''' <summary>
    ''' Heading for the company column. Its Description gives "Firma", the same word as the company
    ''' label's Description.
    ''' </summary>
    <Category("OfficeSync"),
   Description("Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik OfficeSync für 'Firma' an.")>
    Public Overridable Property ListViewHeadline_OfficeSync_Company() As String
        Get
            Return _ListViewHeadline_OfficeSync_Company
        End Get
        Set(ByVal Value As String)
            _ListViewHeadline_OfficeSync_Company = Value
        End Set
    End Property

    Private _ListViewHeadline_OfficeSync_Postcode As String
    ''' <summary>
    ''' Heading for the postcode column. It opens the address headings that come before the
    ''' communication ones in this group.
    ''' </summary>
    <Category("OfficeSync"),
   Description("Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik OfficeSync für 'PLZ' an.")>
    Public Overridable Property ListViewHeadline_OfficeSync_Postcode() As String
        Get
            Return _ListViewHeadline_OfficeSync_Postcode
        End Get
        Set(ByVal Value As String)
            _ListViewHeadline_OfficeSync_Postcode = Value
        End Set
    End Property

    Private _ListViewHeadline_OfficeSync_City As String
    <Category("OfficeSync"),
   Description("Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik OfficeSync für 'Stadt' an.")>
    Public Overridable Property ListViewHeadline_OfficeSync_City() As String
        Get
            Return _ListViewHeadline_OfficeSync_City
        End Get
        Set(ByVal Value As String)
            _ListViewHeadline_OfficeSync_City = Value
        End Set
    End Property

    Private _ListViewHeadline_OfficeSync_Street As String
    <Category("OfficeSync"),
   Description("Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik OfficeSync für 'Straße' an.")>
    Public Overridable Property ListViewHeadline_OfficeSync_Street() As String
        Get
            Return _ListViewHeadline_OfficeSync_Street
        End Get
        Set(ByVal Value As String)
            _ListViewHeadline_OfficeSync_Street = Value
        End Set
    End Property

    Private _ListViewHeadline_OfficeSync_Email As String
    ''' <summary>
    ''' Heading for the email column. Email, Phone, Fax and Mobile follow in the same order as the
    ''' contact labels.
    ''' </summary>
    <Category("OfficeSync"),
   Description("Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik OfficeSync für 'Email' an.")>
    Public Overridable Property ListViewHeadline_OfficeSync_Email() As String
        Get
            Return _ListViewHeadline_OfficeSync_Email
        End Get
        Set(ByVal Value As String)
            _ListViewHeadline_OfficeSync_Email = Value
        End Set
    End Property

    Private _ListViewHeadline_OfficeSync_Phone As String
    <Category("OfficeSync"),
   Description("Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik OfficeSync für 'Telefon' an.")>
    Public Overridable Property ListViewHeadline_OfficeSync_Phone() As String
        Get
            Return _ListViewHeadline_OfficeSync_Phone
        End Get
        Set(ByVal Value As String)
            _ListViewHeadline_OfficeSync_Phone = Value
        End Set
    End Property

    Private _ListViewHeadline_OfficeSync_Fax As String
    <Category("OfficeSync"),
   Description("Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik OfficeSync für 'Fax' an.")>
    Public Overridable Property ListViewHeadline_OfficeSync_Fax() As String
        Get
            Return _ListViewHeadline_OfficeSync_Fax
        End Get
        Set(ByVal Value As String)
            _ListViewHeadline_OfficeSync_Fax = Value
        End Set
    End Property

    Private _ListViewHeadline_OfficeSync_Mobile As String
    <Category("OfficeSync"),
   Description("Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik OfficeSync für 'Mobil' an.")>
    Public Overridable Property ListViewHeadline_OfficeSync_Mobile() As String
        Get
            Return _ListViewHeadline_OfficeSync_Mobile
        End Get
        Set(ByVal Value As String)
            _ListViewHeadline_OfficeSync_Mobile = Value
        End Set
    End Property


    Private _ListViewHeadline_OfficeSync_Website As String
    ''' <summary>
    ''' Heading for the website column. Its Description says "Website" where the label's says
    ''' "Homepage".
    ''' </summary>
    <Category("OfficeSync"),
   Description("Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik OfficeSync für 'Website' an.")>
    Public Overridable Property ListViewHeadline_OfficeSync_Website() As String
        Get
            Return _ListViewHeadline_OfficeSync_Website
        End Get
        Set(ByVal Value As String)
            _ListViewHeadline_OfficeSync_Website = Value
        End Set
    End Property


    Private _ListViewHeadline_OfficeSync_Birthday As String
    ''' <summary>
    ''' Birthday is the last contact column heading. Like every String entry, it holds only text and
    ''' no date.
    ''' </summary>
    <Category("OfficeSync"),
   Description("Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik OfficeSync für 'Geburtstag' an.")>
    Public Overridable Property ListViewHeadline_OfficeSync_Birthday() As String
        Get
            Return _ListViewHeadline_OfficeSync_Birthday
        End Get
        Set(ByVal Value As String)
            _ListViewHeadline_OfficeSync_Birthday = Value
        End Set
    End Property

    ''' <summary>
    ''' This entry and the next drop the Label_ and ListViewHeadline_ prefixes and, unlike the other
    ''' Strings, carry Content visibility. Their Descriptions call them headings for the Outlook
    ''' version and for the calendar.
    ''' </summary>
    Private _OutlookSyncCaptionVersion As String
    <Category("OfficeSync"),
   Description("Hier geben Sie die Überschrift für Outlookversion ein"),
       DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookSyncCaptionVersion() As String
        Get
            Return _OutlookSyncCaptionVersion
        End Get
        Set(ByVal Value As String)
            _OutlookSyncCaptionVersion = Value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for the calendar heading. It is stored apart from the calendar caption label
    ''' at the top of the file, so the two are set and read independently.
    ''' </summary>
    Private _OutlookSyncCaptionCalendar As String
    <Category("OfficeSync"),
   Description("Hier geben Sie die Überschrift für Kalender ein"),
       DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookSyncCaptionCalendar() As String
        Get
            Return _OutlookSyncCaptionCalendar
        End Get
        Set(ByVal Value As String)
            ' Like every setter in this file, it only assigns the field and raises nothing.
            _OutlookSyncCaptionCalendar = Value
        End Set
    End Property


End Class
