' Holds the user-interface wording for the imprint screens, the data-entry overview, one
' data-entry menu entry and the article default settings, each as a property backed by its own
' field. Every property carries Category, Description and DesignerSerializationVisibility.Content,
' so a PropertyGrid groups it under its category and shows the German editing hint, and the
' designer serializer writes the contents of Text, TextType and Menu values instead of treating
' them as a single reference. Getters return their field unchanged and setters write straight to
' it, except six label setters in the article defaults section, which ignore Nothing and keep the
' earlier value. No property reads or writes another, so they can be set in any order.
Imports System.ComponentModel
Imports JalraTor.Language.Language

''' <summary>
''' Klasse für Einstellungen der Sprachen
''' </summary>
Partial Public Class LanguageOptions
    Implements iLanguage_KanBan


#Region " Language Elements "


#Region " Imprint "

    ''' <summary>
    ''' Textfeld für 'Impressum - Matchcode'
    ''' </summary>
    <Category("Imprint")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Impressum - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Imprint_Matchcode As Text
        Get
            ' The getter returns whatever the field currently holds, so it yields Nothing when
            ' nothing has been stored; nothing in this accessor supplies a fallback caption.
            Return _txt_Imprint_Matchcode
        End Get
        Set(value As Text)
            ' Unlike the guarded setters under DefaultArticleInlay, this one accepts Nothing, so
            ' assigning Nothing clears the stored caption and the next read returns Nothing.
            _txt_Imprint_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' Textfeld für 'Impressum - Text'
    ''' </summary>
    <Category("Imprint")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Impressum - Text' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Imprint_Text As Text
        Get
            ' Read and write use the same field with no conversion, so a read straight after an
            ' assignment returns the value that was assigned.
            Return _txt_Imprint_Text
        End Get
        Set(value As Text)
            ' Because the property is Overridable, a derived class can replace this accessor pair;
            ' an override that does not call the base setter leaves this field untouched.
            _txt_Imprint_Text = value
        End Set
    End Property

    ''' <summary>
    ''' List-View für 'Impressum - Auflistung'
    ''' </summary>
    <Category("Imprint")>
    <Description("Hier geben Sie die Beschriftung des List-View für 'Impressum - Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_Imprint As Text
        Get
            ' The summary calls this a list view, but the type is Text, the same as the imprint
            ' text-field captions, so it goes through the same editing and serialization path.
            Return _lsv_Imprint
        End Get
        Set(value As Text)
            ' No validation runs here: an empty or Nothing value is stored as it is.
            _lsv_Imprint = value
        End Set
    End Property

    ''' <summary>
    ''' List-View-Column für 'Impressum - Matchcode'
    ''' </summary>
    <Category("Imprint")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Imprint - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Imprint_Matchcode As String
        Get
            ' This column caption is a plain String rather than Text, so it holds one string
            ' instead of the object type used by the imprint fields above it.
            Return _lsv_clm_Imprint_Matchcode
        End Get
        Set(value As String)
            ' The value is stored without trimming or checks, and an empty string stays distinct
            ' from Nothing.
            _lsv_clm_Imprint_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' Nachricht für 'Impressum - Löschen'
    ''' </summary>
    <Category("Imprint")>
    <Description("Hier geben Sie die Nachricht für 'Impressum - Löschen' ein." & vbCrLf & "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Imprint_Delete As String
        Get
            ' The Description announces the #return# placeholder, but the getter returns the text
            ' with the placeholder still in it, because nothing here substitutes line breaks.
            Return _msg_Imprint_Delete
        End Get
        Set(value As String)
            ' The setter does not inspect the content, so a message with literal line breaks
            ' instead of #return# is accepted as well.
            _msg_Imprint_Delete = value
        End Set
    End Property

    ''' <summary>
    ''' Nachricht für 'Impressum - Bereits Gelöscht'
    ''' </summary>
    <Category("Imprint")>
    <Description("Hier geben Sie die Nachricht für 'Impressum - Bereits Gelöscht' ein." & vbCrLf & "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Imprint_Killed As String
        Get
            ' The message comes back raw with #return#, #Zeit# and #Benutzer# intact; for example,
            ' storing "Gelöscht am #Zeit# von #Benutzer#" and reading it back returns exactly that
            ' string, so the display side has to fill in time and user.
            Return _msg_Imprint_Killed
        End Get
        Set(value As String)
            ' Placeholders are not checked on assignment, so a message that lacks #Zeit# or
            ' #Benutzer# is stored without complaint.
            _msg_Imprint_Killed = value
        End Set
    End Property

    ''' <summary>
    ''' Nachricht für 'Impressum - Bereits Vorhanden'
    ''' </summary>
    <Category("Imprint")>
    <Description("Hier geben Sie die Nachricht für 'Impressum - Bereits Vorhanden' ein." & vbCrLf & "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Imprint_DoubleRecord As String
        Get
            ' This message is returned raw like the other imprint messages; its Description lists
            ' only #return# as a placeholder.
            Return _msg_Imprint_DoubleRecord
        End Get
        Set(value As String)
            ' There is no Nothing guard, so assigning Nothing removes the duplicate-record message
            ' entirely.
            _msg_Imprint_DoubleRecord = value
        End Set
    End Property

#End Region

#Region " Dateneinträge "

    ''' <summary>
    ''' Schaltfläche 'Daten-Einträge - Weitere Information'
    ''' </summary>
    <Category("DataEntry")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Daten-Einträge - Weitere Information' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_DataEntry_MoreInfo As TextType
        Get
            ' This is the only property in the file typed TextType. Its Category attribute still
            ' places it with the DataEntry labels in the PropertyGrid, even though its type
            ' differs from theirs.
            Return _btn_DataEntry_MoreInfo
        End Get
        Set(value As TextType)
            ' The incoming TextType is stored directly; with Content serialization the designer
            ' writes the members of this value rather than the property as a whole.
            _btn_DataEntry_MoreInfo = value
        End Set
    End Property

    ''' <summary>
    ''' Label für 'Daten-Einträge - Workflow - Programm'
    ''' </summary>
    <Category("DataEntry")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Daten-Einträge - Workflow - Programm' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DataEntry_WorkflowProgram As Text
        Get
            ' The four Workflow labels (Program, Shop, User, Computer) share the same pattern but
            ' are independent, so changing one never affects the others.
            Return _lbl_DataEntry_WorkflowProgram
        End Get
        Set(value As Text)
            ' Nothing is accepted here and replaces any earlier caption.
            _lbl_DataEntry_WorkflowProgram = value
        End Set
    End Property

    ''' <summary>
    ''' Label für 'Daten-Einträge - Workflow - Shop'
    ''' </summary>
    <Category("DataEntry")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Daten-Einträge - Workflow - Shop' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DataEntry_WorkflowShop As Text
        Get
            ' The Category string "DataEntry" decides the designer grouping; the region title
            ' "Dateneinträge" is editor-only and has no runtime effect.
            Return _lbl_DataEntry_WorkflowShop
        End Get
        Set(value As Text)
            ' The assignment has no side effects beyond the field, so no change notification is
            ' raised and bound controls are not refreshed from here.
            _lbl_DataEntry_WorkflowShop = value
        End Set
    End Property

    ''' <summary>
    ''' Label für 'Daten-Einträge - Workflow - Mitarbeiter'
    ''' </summary>
    <Category("DataEntry")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Daten-Einträge - Workflow - Mitarbeiter' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DataEntry_WorkflowUser As Text
        Get
            ' Reading has no side effects, so callers may read this repeatedly without changing
            ' state.
            Return _lbl_DataEntry_WorkflowUser
        End Get
        Set(value As Text)
            _lbl_DataEntry_WorkflowUser = value
        End Set
    End Property

    ''' <summary>
    ''' Label für 'Daten-Einträge - Workflow - Computer'
    ''' </summary>
    <Category("DataEntry")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Daten-Einträge - Workflow - Computer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DataEntry_WorkflowComputer As Text
        Get
            ' The getter returns the field directly; there is no lazy creation, so the first read
            ' can return Nothing.
            Return _lbl_DataEntry_WorkflowComputer
        End Get
        Set(value As Text)
            _lbl_DataEntry_WorkflowComputer = value
        End Set
    End Property

    ''' <summary>
    ''' Label für 'Daten-Einträge - Konstanten'
    ''' </summary>
    <Category("DataEntry")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Daten-Einträge - Konstanten' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DataEntry_Constant As Text
        Get
            ' This Constant label is separate from the three Constant sub-labels (CtiGroup,
            ' Holiday, Variant) further down, and setting it does not flow into them.
            Return _lbl_DataEntry_Constant
        End Get
        Set(value As Text)
            _lbl_DataEntry_Constant = value
        End Set
    End Property

    ''' <summary>
    ''' Label für 'Daten-Einträge - Vertragsdaten'
    ''' </summary>
    <Category("DataEntry")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Daten-Einträge - Vertragsdaten' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DataEntry_Agreement As Text
        Get
            ' This label is returned as stored, with no formatting or lookup applied.
            Return _lbl_DataEntry_Agreement
        End Get
        Set(value As Text)
            _lbl_DataEntry_Agreement = value
        End Set
    End Property

    ''' <summary>
    ''' Label für 'Daten-Einträge - FiBu-Konten'
    ''' </summary>
    <Category("DataEntry")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Daten-Einträge - FiBu-Konten' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DataEntry_FibuAccouunt As Text
        Get
            ' The member name is used exactly as written. Renaming it changes the name the
            ' designer serializer writes, so settings serialized under the old name would no
            ' longer map to this property.
            Return _lbl_DataEntry_FibuAccouunt
        End Get
        Set(value As Text)
            _lbl_DataEntry_FibuAccouunt = value
        End Set
    End Property

    ''' <summary>
    ''' Label für 'Daten-Einträge - Konstanten - CTI-Gruppe'
    ''' </summary>
    <Category("DataEntry")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Daten-Einträge - Konstanten - CTI-Gruppe' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DataEntry_ConstantCtiGroup As Text
        Get
            ' This is one of the three Constant sub-labels. Each keeps its own field, so all three
            ' must be set separately.
            Return _lbl_DataEntry_ConstantCtiGroup
        End Get
        Set(value As Text)
            _lbl_DataEntry_ConstantCtiGroup = value
        End Set
    End Property

    ''' <summary>
    ''' Label für 'Daten-Einträge - Konstanten - Sondertage'
    ''' </summary>
    <Category("DataEntry")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Daten-Einträge - Konstanten - Sondertage' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DataEntry_ConstantHoliday As Text
        Get
            ' The Description calls it Sondertage and the name says Holiday; the getter returns
            ' only the stored Text and carries no date logic.
            Return _lbl_DataEntry_ConstantHoliday
        End Get
        Set(value As Text)
            _lbl_DataEntry_ConstantHoliday = value
        End Set
    End Property

    ''' <summary>
    ''' Label für 'Daten-Einträge - Konstanten - Varianten'
    ''' </summary>
    <Category("DataEntry")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Daten-Einträge - Konstanten - Varianten' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DataEntry_ConstantVariant As Text
        Get
            ' Its field is read back without any dependency on lbl_DataEntry_Constant.
            Return _lbl_DataEntry_ConstantVariant
        End Get
        Set(value As Text)
            _lbl_DataEntry_ConstantVariant = value
        End Set
    End Property

    ''' <summary>
    ''' Label für 'Daten-Einträge - Stammsatz - Lizenz'
    ''' </summary>
    <Category("DataEntry")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Daten-Einträge - Stammsatz - Lizenz' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DataEntry_MainLicence As Text
        Get
            ' The Main labels from Licence down to Article each map to one field, and none falls
            ' back to another when it is unset.
            Return _lbl_DataEntry_MainLicence
        End Get
        Set(value As Text)
            _lbl_DataEntry_MainLicence = value
        End Set
    End Property

    ''' <summary>
    ''' Label für 'Daten-Einträge - Stammsatz - Kunde'
    ''' </summary>
    <Category("DataEntry")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Daten-Einträge - Stammsatz - Kunden' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DataEntry_MainCustomer As Text
        Get
            ' The Description says 'Kunden' and the summary says 'Kunde'; the stored Text alone
            ' decides what is shown.
            Return _lbl_DataEntry_MainCustomer
        End Get
        Set(value As Text)
            _lbl_DataEntry_MainCustomer = value
        End Set
    End Property

    ''' <summary>
    ''' Label für 'Daten-Einträge - Stammsatz - Kunden-Lieferantinfo'
    ''' </summary>
    <Category("DataEntry")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Daten-Einträge - Stammsatz - Kunden-Lieferantinfo' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DataEntry_MainCustomerSubDistributor As Text
        Get
            ' The three customer sub-labels (SubDistributor, SubAgent, SubAssociation) are
            ' distinct from lbl_DataEntry_MainDistributor, MainAgent and MainAssociation, so
            ' setting one group leaves the other unchanged.
            Return _lbl_DataEntry_MainCustomerSubDistributor
        End Get
        Set(value As Text)
            _lbl_DataEntry_MainCustomerSubDistributor = value
        End Set
    End Property

    ''' <summary>
    ''' Label für 'Daten-Einträge - Stammsatz - Kunden-Vertreterinfo'
    ''' </summary>
    <Category("DataEntry")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Daten-Einträge - Stammsatz - Kunden-Vertreterinfo' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DataEntry_MainCustomerSubAgent As Text
        Get
            Return _lbl_DataEntry_MainCustomerSubAgent
        End Get
        Set(value As Text)
            _lbl_DataEntry_MainCustomerSubAgent = value
        End Set
    End Property

    ''' <summary>
    ''' Label für 'Daten-Einträge - Stammsatz - Kunden-Verbandinfo'
    ''' </summary>
    <Category("DataEntry")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Daten-Einträge - Stammsatz - Kunden-Verbandinfo' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DataEntry_MainCustomerSubAssociation As Text
        Get
            ' This value is returned unchanged; it has no link to lbl_DataEntry_MainAssociation.
            Return _lbl_DataEntry_MainCustomerSubAssociation
        End Get
        Set(value As Text)
            _lbl_DataEntry_MainCustomerSubAssociation = value
        End Set
    End Property

    ''' <summary>
    ''' Label für 'Daten-Einträge - Stammsatz - Lieferant'
    ''' </summary>
    <Category("DataEntry")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Daten-Einträge - Stammsatz - Lieferant' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DataEntry_MainDistributor As Text
        Get
            Return _lbl_DataEntry_MainDistributor
        End Get
        Set(value As Text)
            _lbl_DataEntry_MainDistributor = value
        End Set
    End Property

    ''' <summary>
    ''' Label für 'Daten-Einträge - Stammsatz - Vertreter'
    ''' </summary>
    <Category("DataEntry")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Daten-Einträge - Stammsatz - Vertreter' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DataEntry_MainAgent As Text
        Get
            ' The getter returns the field even when it is Nothing, the same as every unguarded
            ' property in this section.
            Return _lbl_DataEntry_MainAgent
        End Get
        Set(value As Text)
            _lbl_DataEntry_MainAgent = value
        End Set
    End Property

    ''' <summary>
    ''' Label für 'Daten-Einträge - Stammsatz - Verband'
    ''' </summary>
    <Category("DataEntry")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Daten-Einträge - Stammsatz - Verband' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DataEntry_MainAssociation As Text
        Get
            Return _lbl_DataEntry_MainAssociation
        End Get
        Set(value As Text)
            _lbl_DataEntry_MainAssociation = value
        End Set
    End Property

    ''' <summary>
    ''' Label für 'Daten-Einträge - Stammsatz - Mitarbeiter'
    ''' </summary>
    <Category("DataEntry")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Daten-Einträge - Stammsatz - Mitarbeiter' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DataEntry_MainUser As Text
        Get
            ' The summary names Mitarbeiter, which lbl_DataEntry_WorkflowUser also mentions, but
            ' the two properties keep separate fields.
            Return _lbl_DataEntry_MainUser
        End Get
        Set(value As Text)
            _lbl_DataEntry_MainUser = value
        End Set
    End Property

    ''' <summary>
    ''' Label für 'Daten-Einträge - Stammsatz - Hersteller'
    ''' </summary>
    <Category("DataEntry")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Daten-Einträge - Stammsatz - Hersteller' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DataEntry_MainProducer As Text
        Get
            Return _lbl_DataEntry_MainProducer
        End Get
        Set(value As Text)
            _lbl_DataEntry_MainProducer = value
        End Set
    End Property

    ''' <summary>
    ''' Label für 'Daten-Einträge - Stammsatz - Objekt'
    ''' </summary>
    <Category("DataEntry")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Daten-Einträge - Stammsatz - Objekt' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DataEntry_MainObject As Text
        Get
            ' This value is returned as stored; no default object text is produced here.
            Return _lbl_DataEntry_MainObject
        End Get
        Set(value As Text)
            _lbl_DataEntry_MainObject = value
        End Set
    End Property

    ''' <summary>
    ''' Label für 'Daten-Einträge - Stammsatz - Artikel'
    ''' </summary>
    <Category("DataEntry")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Daten-Einträge - Stammsatz - Artikel' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DataEntry_MainArticle As Text
        Get
            Return _lbl_DataEntry_MainArticle
        End Get
        Set(value As Text)
            _lbl_DataEntry_MainArticle = value
        End Set
    End Property

    ''' <summary>
    ''' Label für 'Daten-Einträge - Ereignis'
    ''' </summary>
    <Category("DataEntry")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Daten-Einträge - Ereignis' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DataEntry_Event As Text
        Get
            ' The Event label and the EventTemplate label below use separate fields; setting one
            ' does not initialise the other.
            Return _lbl_DataEntry_Event
        End Get
        Set(value As Text)
            _lbl_DataEntry_Event = value
        End Set
    End Property

    ''' <summary>
    ''' Label für 'Daten-Einträge - Ereignis-Vorlage'
    ''' </summary>
    <Category("DataEntry")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Daten-Einträge - Ereignis-Vorlage' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DataEntry_EventTemplate As Text
        Get
            Return _lbl_DataEntry_EventTemplate
        End Get
        Set(value As Text)
            _lbl_DataEntry_EventTemplate = value
        End Set
    End Property

    ''' <summary>
    ''' Label für 'Daten-Einträge - Kalender/Termine'
    ''' </summary>
    <Category("DataEntry")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Daten-Einträge - Kalender/Termine' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DataEntry_Calendar As Text
        Get
            ' The returned Text covers the combined caption Kalender/Termine as a single value.
            Return _lbl_DataEntry_Calendar
        End Get
        Set(value As Text)
            _lbl_DataEntry_Calendar = value
        End Set
    End Property

    ''' <summary>
    ''' Label für 'Daten-Einträge - Wiedervorlage'
    ''' </summary>
    <Category("DataEntry")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Daten-Einträge - Wiedervorlage' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DataEntry_Reminder As Text
        Get
            Return _lbl_DataEntry_Reminder
        End Get
        Set(value As Text)
            _lbl_DataEntry_Reminder = value
        End Set
    End Property

    ''' <summary>
    ''' Label für 'Daten-Einträge - Belege - Handelsvertretung'
    ''' </summary>
    <Category("DataEntry")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Daten-Einträge - Belege - Handelsvertretung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DataEntry_DocumentCommercialAgency As Text
        Get
            ' The three Document labels (CommercialAgency, Billing, Booking) are independent and
            ' each accepts Nothing.
            Return _lbl_DataEntry_DocumentCommercialAgency
        End Get
        Set(value As Text)
            _lbl_DataEntry_DocumentCommercialAgency = value
        End Set
    End Property

    ''' <summary>
    ''' Label für 'Daten-Einträge - Belege - Fakturation'
    ''' </summary>
    <Category("DataEntry")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Daten-Einträge - Belege - Fakturation' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DataEntry_DocumentBilling As Text
        Get
            Return _lbl_DataEntry_DocumentBilling
        End Get
        Set(value As Text)
            _lbl_DataEntry_DocumentBilling = value
        End Set
    End Property

    ''' <summary>
    ''' Label für 'Daten-Einträge - Belege - Bestellung'
    ''' </summary>
    <Category("DataEntry")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Daten-Einträge - Belege - Bestellung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DataEntry_DocumentBooking As Text
        Get
            ' The Description says Bestellung and the name says Booking; the stored Text alone
            ' determines the caption.
            Return _lbl_DataEntry_DocumentBooking
        End Get
        Set(value As Text)
            _lbl_DataEntry_DocumentBooking = value
        End Set
    End Property

    ''' <summary>
    ''' List-View-Columns für 'Daten-Einträge - Matchcode'
    ''' </summary>
    <Category("DataEntry")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Daten-Einträge - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_DataEntry_Matchcode As String
        Get
            ' Like lsv_clm_Imprint_Matchcode, this column caption is a String, so it is edited as
            ' one value, unlike the Text-typed labels.
            Return _lsv_clm_DataEntry_Matchcode
        End Get
        Set(value As String)
            _lsv_clm_DataEntry_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' List-View-Columns für 'Daten-Einträge - Anzahl der Datensätze'
    ''' </summary>
    <Category("DataEntry")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Daten-Einträge - Anzahl der Datensätze' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_DataEntry_Count As String
        Get
            ' The caption of the count column is returned as stored, and no record count is
            ' computed here.
            Return _lsv_clm_DataEntry_Count
        End Get
        Set(value As String)
            _lsv_clm_DataEntry_Count = value
        End Set
    End Property


#End Region

#Region " Menu "


    '''<summary>
    ''' Menu für 'Daten-Einträge - Anzeige der Datensätze'
    ''' </summary>
    <Category("Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Daten-Einträge - Anzeige der Datensätze' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_DataEntry_RecordShow As Menu
        Get
            ' This is the only property in the Menu category. Its Menu-typed value is serialized
            ' by content, like the Text properties.
            Return _mnu_DataEntry_RecordShow
        End Get
        Set(value As Menu)
            ' Assigning Nothing clears the menu caption, because no guard is applied.
            _mnu_DataEntry_RecordShow = value
        End Set
    End Property

#End Region


#Region " Voreinstellung Artikel "

    ''' <summary>
    ''' Label für 'Voreinstellung Artikel - Standard MWSt.-Satz'
    ''' </summary>
    <Category("DefaultArticleInlay")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Voreinstellung Artikel - Standard MWSt.-Satz' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DefaultArticleInlay_SalesTax As Text
        Get
            ' The getter returns either the field's value from before any assignment or the last
            ' non-Nothing value that was assigned, because the setter below discards Nothing.
            Return _lbl_DefaultArticleInlay_SalesTax
        End Get
        Set(value As Text)
            ' Nothing is ignored silently, without an exception. For example, assigning Text A and
            ' then Nothing leaves A in place, and the getter still returns A.
            If value IsNot Nothing Then
                ' Only a non-Nothing value reaches the field, so once it holds a Text it cannot be
                ' reset to Nothing through this property.
                _lbl_DefaultArticleInlay_SalesTax = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Label für 'Voreinstellung Artikel - Standard MEH'
    ''' </summary>
    <Category("DefaultArticleInlay")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Voreinstellung Artikel - Standard Mengeneinheit' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DefaultArticleInlay_QuantityUnit As Text
        Get
            ' This value behaves like the SalesTax label: it keeps the last non-Nothing
            ' assignment.
            Return _lbl_DefaultArticleInlay_QuantityUnit
        End Get
        Set(value As Text)
            ' The same Nothing guard applies, so a designer or loader that assigns Nothing here
            ' leaves the previous caption intact.
            If value IsNot Nothing Then
                _lbl_DefaultArticleInlay_QuantityUnit = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Label für 'Voreinstellung Artikel - Skontofähig'
    ''' </summary>
    <Category("DefaultArticleInlay")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Voreinstellung Artikel - Skontofähig' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DefaultArticleInlay_AllowedForCashDiscount As Text
        Get
            ' The getter returns the retained caption. An empty Text object is still non-Nothing,
            ' so it passes the guard and is returned.
            Return _lbl_DefaultArticleInlay_AllowedForCashDiscount
        End Get
        Set(value As Text)
            ' The guard checks only for Nothing, not for empty content, so an empty Text replaces
            ' the existing caption.
            If value IsNot Nothing Then
                _lbl_DefaultArticleInlay_AllowedForCashDiscount = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Label für 'Voreinstellung Artikel - Abschlagfähig'
    ''' </summary>
    <Category("DefaultArticleInlay")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Voreinstellung Artikel - Abschlagfähig' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DefaultArticleInlay_AllowedForReduction As Text
        Get
            Return _lbl_DefaultArticleInlay_AllowedForReduction
        End Get
        Set(value As Text)
            ' Assignments of Nothing are skipped here, in the same way as the other five guarded
            ' article labels.
            If value IsNot Nothing Then
                _lbl_DefaultArticleInlay_AllowedForReduction = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Label für 'Voreinstellung Artikel - Zuschlagfähig'
    ''' </summary>
    <Category("DefaultArticleInlay")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Voreinstellung Artikel - Zuschlagfähig' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DefaultArticleInlay_AllowedForAddition As Text
        Get
            Return _lbl_DefaultArticleInlay_AllowedForAddition
        End Get
        Set(value As Text)
            ' This is the last of the three Allowed labels. Each has its own field and its own
            ' guard, so one ignored Nothing does not affect the others.
            If value IsNot Nothing Then
                _lbl_DefaultArticleInlay_AllowedForAddition = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Label für 'Voreinstellung Artikel - Automatister Matchcode bestehend aus'
    ''' </summary>
    <Category("DefaultArticleInlay")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Voreinstellung Artikel - Matchcode bestehend aus' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DefaultArticleInlay_AutomaticMatchCode As Text
        Get
            Return _lbl_DefaultArticleInlay_AutomaticMatchCode
        End Get
        Set(value As Text)
            ' This is the sixth and last guarded setter in the section. A derived class overriding
            ' this property replaces the guard along with the storage.
            If value IsNot Nothing Then
                _lbl_DefaultArticleInlay_AutomaticMatchCode = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Label für 'Workflow - Artikel-Voreinstellung - Artikel-Art'
    ''' </summary>
    <Category("DefaultArticleInlay")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Artikel-Voreinstellung - Artikel-Art' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DefaultArticleInlay_DefaultMainType As Text
        Get
            ' This label shares the DefaultArticleInlay category, but its setter has no Nothing
            ' guard, unlike the six labels above.
            Return _lbl_DefaultArticleInlay_DefaultMainType
        End Get
        Set(value As Text)
            ' Assigning Nothing clears this caption, whereas the same assignment on
            ' lbl_DefaultArticleInlay_SalesTax would be ignored.
            _lbl_DefaultArticleInlay_DefaultMainType = value
        End Set
    End Property

    ''' <summary>
    ''' Label für 'Workflow - Artikel-Voreinstellung - Waren-Art'
    ''' </summary>
    <Category("DefaultArticleInlay")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Artikel-Voreinstellung - Waren-Art' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DefaultArticleInlay_DefaultProductType As Text
        Get
            ' The getter returns the field unchanged, and it may be Nothing after an unguarded
            ' assignment.
            Return _lbl_DefaultArticleInlay_DefaultProductType
        End Get
        Set(value As Text)
            ' The value is stored without a guard, so this property behaves differently from the
            ' guarded labels in the same designer group.
            _lbl_DefaultArticleInlay_DefaultProductType = value
        End Set
    End Property

    ''' <summary>
    ''' Label für 'Workflow - Artikel-Voreinstellung - Standard-Lager'
    ''' </summary>
    <Category("DefaultArticleInlay")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Artikel-Voreinstellung - Standard-Lager' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DefaultArticleInlay_DefaultStock As Text
        Get
            ' Returned as stored; this label does not depend on the other article default labels.
            Return _lbl_DefaultArticleInlay_DefaultStock
        End Get
        Set(value As Text)
            ' This is the last unguarded setter in the section, so Nothing is written straight
            ' through to the field.
            _lbl_DefaultArticleInlay_DefaultStock = value
        End Set
    End Property


#End Region


#End Region

End Class
