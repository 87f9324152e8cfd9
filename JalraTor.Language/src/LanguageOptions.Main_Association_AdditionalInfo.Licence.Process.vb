' Declares one part of a language option set, where each property holds a translatable caption,
' heading, tooltip or message for a screen area: licences, bank-connection search columns, an
' interface import, process mail settings and association additional info. The Category and
' Description attributes let a PropertyGrid group and explain each entry.
' DesignerSerializationVisibility.Content on the Text and TextType properties makes designer
' serialization write the members of the caption object rather than replace the reference. Storage
' comes in three kinds: auto-implemented properties, Text properties whose setter ignores Nothing,
' and String properties that pass straight through to a field. No property here carries an
' Implements clause, so none of them fills a member of iLanguage_KanBan by this declaration.
Option Explicit On
Option Infer Off
Option Strict On

Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

    ''' <summary>
    ''' Auto-implemented, with no initializer here, so the value stays Nothing until something
    ''' assigns it. Assigning Nothing later is stored as is, unlike the guarded Text properties
    ''' further down. Category "Licence" puts it in the same PropertyGrid group as the other licence
    ''' captions.
    ''' </summary>
    <Category("Licence")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lizenz-Zusatz - EDI-Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Licence_AdditionalInfo_EDIHeadline As Text

    ''' <summary>
    ''' Same auto-implemented pattern as the headline label above. The two are independent objects,
    ''' so filling one does not fill the other.
    ''' </summary>
    <Category("Licence")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lizenz-Zusatz - EDI-Kennung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Licence_AdditionalInfo_EDIIdentifier As Text

    ''' <summary>
    ''' Unlike the auto-implemented Text properties, this one keeps its own field and filters
    ''' Nothing in the setter. A caption object that has been assigned once cannot be cleared
    ''' through this property. The field has to keep exactly the name used in both accessors.
    ''' </summary>
    <Category("Licence")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Lizenz - Lizenz-Nummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Licence_Number As Text
        Get
            ' Returns the stored object itself rather than a copy, so a caller who changes its
            ' members changes the caption seen by every other reader.
            Return _txt_Licence_Number
        End Get
        Set(value As Text)
            ' Assigning Nothing is a silent no-op: there is no exception and no change. A reader
            ' after such an assignment still sees the previous caption object.
            If value IsNot Nothing Then _txt_Licence_Number = value
        End Set
    End Property

    ''' <summary>
    ''' Plain String without a DesignerSerializationVisibility attribute, so the default visibility
    ''' applies. The setter copies any value, including Nothing or an empty string, into the backing
    ''' field without checks.
    ''' </summary>
    <Category("Licence")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Lizenz-Kontoverbindung - Konto-Inhaber' an.")>
    Public Overridable Property ListViewHeadline_LicenceBankConnectionAccountHolder_1Normal As String
        Get
            ' The getter returns the field unchanged, so an empty or Nothing heading reaches the
            ' list view exactly as stored.
            Return ListViewHeadline_LicenceBankConnectionAccountHolder_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadline_LicenceBankConnectionAccountHolder_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Same pass-through pattern as the account-holder heading. Property and field names differ
    ''' only by the _Private suffix, so renaming one means renaming the other.
    ''' </summary>
    <Category("Licence")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Lizenz-Kontoverbindung - Konto-Nummer' an.")>
    Public Overridable Property ListViewHeadline_LicenceBankConnectionAccountNumber_1Normal As String
        Get
            Return ListViewHeadline_LicenceBankConnectionAccountNumber_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadline_LicenceBankConnectionAccountNumber_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Each bank column heading from here to the BIC entry follows the same unguarded String
    ''' pattern. Every column has its own field, so changing one heading never affects another.
    ''' </summary>
    <Category("Licence")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Lizenz-Kontoverbindung - Kreditinstitut BLZ' an.")>
    Public Overridable Property ListViewHeadline_LicenceBankConnetionBankCode_1Normal As String
        Get
            Return ListViewHeadline_LicenceBankConnetionBankCode_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadline_LicenceBankConnetionBankCode_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Pass-through like the bank-code heading; assigning Nothing stores Nothing for this column.
    ''' </summary>
    <Category("Licence")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Lizenz-Kontoverbindung - Kreditinstitut Name' an.")>
    Public Overridable Property ListViewHeadline_LicenceBankConnetionBankName_1Normal As String
        Get
            Return ListViewHeadline_LicenceBankConnetionBankName_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadline_LicenceBankConnetionBankName_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Pass-through; the setter does no trimming or validation of the postcode heading.
    ''' </summary>
    <Category("Licence")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Lizenz-Kontoverbindung - Kreditinstitut PLZ' an.")>
    Public Overridable Property ListViewHeadline_LicenceBankConnetionPostCode_1Normal As String
        Get
            Return ListViewHeadline_LicenceBankConnetionPostCode_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadline_LicenceBankConnetionPostCode_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Pass-through; the city heading is stored exactly as given.
    ''' </summary>
    <Category("Licence")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Lizenz-Kontoverbindung - Kreditinstitut Ort' an.")>
    Public Overridable Property ListViewHeadline_LicenceBankConnetionCity_1Normal As String
        Get
            Return ListViewHeadline_LicenceBankConnetionCity_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadline_LicenceBankConnetionCity_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Last of the bank-connection column headings, with the same unguarded String pattern.
    ''' </summary>
    <Category("Licence")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Lizenz-Kontoverbindung - Kreditinstitut BIC' an.")>
    Public Overridable Property ListViewHeadline_LicenceBankConnetionBIC_1Normal As String
        Get
            Return ListViewHeadline_LicenceBankConnetionBIC_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadline_LicenceBankConnetionBIC_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Auto-implemented and unguarded, like the EDI label at the top. Its Category "Licence" places
    ''' it in that group even though its name starts with Main.
    ''' </summary>
    <Category("Licence")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lizenz Zusatz - EDI-Kennung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Licence_AdditionalInfo_EDIIdentifier As Text

    ''' <summary>
    ''' The message-box text for deleting a licence bank connection is a plain String with no
    ''' placeholder handling here. Whatever is stored is what the message shows.
    ''' </summary>
    <Category("Licence")>
    <Description("Hier geben Sie die Nachricht einer Message-Box für das Löschen einer Lizenz-Bankverbindung ein.")>
    Public Overridable Property MessageBoxDataSetLicenceBankConnectionDelete As String
        Get
            Return MessageBoxDataSetLicenceBankConnectionDelete_Private
        End Get
        Set(value As String)
            MessageBoxDataSetLicenceBankConnectionDelete_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Typed as TextType rather than Text, auto-implemented and serialized by content. Its own
    ''' Category value, "LicenceInfo", gives it a separate group in the grid.
    ''' </summary>
    <Category("LicenceInfo")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Lizenz - Lizenz-Info' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_LicenceInfo As TextType

#Region "Interface_CustomerIndividual_0001145_Melrizo"

    ''' <summary>
    ''' Guarded Text property: the setter keeps the current object whenever Nothing is assigned,
    ''' matching the licence-number text box above.
    ''' </summary>
    <Category("Interface_CustomerIndividual_0001145_Melrizo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstellen - Melrizo - Info zur Auswahl der Abgleich-Datei' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_CustomerIndividual_0001145_Melrizo_Document_ImportFileSelection As Text
        Get
            Return _lbl_Interface_CustomerIndividual_0001145_Melrizo_Document_ImportFileSelection
        End Get
        Set(value As Text)
            ' The Nothing check runs on every assignment, so only a non-Nothing Text can replace
            ' the stored caption.
            If value IsNot Nothing Then _lbl_Interface_CustomerIndividual_0001145_Melrizo_Document_ImportFileSelection = value
        End Set
    End Property

    ''' <summary>
    ''' Same guard pattern as the import-file selection label, with its own field.
    ''' </summary>
    <Category("Interface_CustomerIndividual_0001145_Melrizo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstellen - Melrizo - Doppelte Beleg-Kontrolle' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_CustomerIndividual_0001145_Melrizo_Document_ExistControl As Text
        Get
            ' Returns the field directly, so the getter can only yield Nothing if the field never
            ' received a value.
            Return _lbl_Interface_CustomerIndividual_0001145_Melrizo_Document_ExistControl
        End Get
        Set(value As Text)
            If value IsNot Nothing Then _lbl_Interface_CustomerIndividual_0001145_Melrizo_Document_ExistControl = value
        End Set
    End Property

    ''' <summary>
    ''' Headline text as a plain String. Unlike the two guarded labels above, it accepts Nothing and
    ''' empty strings.
    ''' </summary>
    <Category("Interface_CustomerIndividual_0001145_Melrizo")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Schnittstellen - Melrizo - Abgleich' an.")>
    Public Overridable Property LabelHeadline_Interface_CustomerIndividual_0001145_Melrizo_Document_Import_1Normal As String
        Get
            Return LabelHeadline_Interface_CustomerIndividual_0001145_Melrizo_Document_Import_1Normal_Private
        End Get
        Set(value As String)
            LabelHeadline_Interface_CustomerIndividual_0001145_Melrizo_Document_Import_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Holds the tooltip paired with the headline above. The two are kept in separate fields and
    ''' set independently, so updating the headline leaves the tooltip as it was.
    ''' </summary>
    <Category("Interface_CustomerIndividual_0001145_Melrizo")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Schnittstellen - Melrizo - Abgleich' an.")>
    Public Overridable Property LabelHeadline_Interface_CustomerIndividual_0001145_Melrizo_Document_Import_3ToolTipNormal As String
        Get
            Return LabelHeadline_Interface_CustomerIndividual_0001145_Melrizo_Document_Import_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelHeadline_Interface_CustomerIndividual_0001145_Melrizo_Document_Import_3ToolTipNormal_Private = value
        End Set
    End Property

#End Region

#Region "Prozess"

    ''' <summary>
    ''' Every property in this region is an auto-implemented Text with no setter guard. Each can be
    ''' Nothing, and assigning Nothing replaces the caption.
    ''' </summary>
    <Category("Process")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Prozess - Mail-Vorlage' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Process_MailTemplate As Text

    <Category("Process")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Prozess - Mailkopie in Ereignis anlegen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Process_MailEventCopy As Text

    ''' <summary>
    ''' The label for the mail-copy event type is separate from the mail-copy label above. Both have
    ''' to be filled for the pair to show text.
    ''' </summary>
    <Category("Process")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Prozess - Ereignis-Art für Mailkopie in Ereignis' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Process_MailEventCopyEventType As Text

    ''' <summary>
    ''' The label for the start value of delayed sending is independent of the two radio-button
    ''' captions below. Nothing here keeps the three consistent.
    ''' </summary>
    <Category("Process")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Prozess - Startangabe bei verzögertem Versand' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Process_StartDelayed_Start As Text

    ''' <summary>
    ''' The name has no lbl_ prefix, but it still holds a Text caption serialized by content, like
    ''' the labels around it.
    ''' </summary>
    <Category("Process")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Prozess - Mail - SMTP-Einstellung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Process_Mail_SMTP_Headline As Text

    ''' <summary>
    ''' A heading caption for mail-receipt settings that pairs with the SMTP heading above. The two
    ''' are stored independently.
    ''' </summary>
    <Category("Process")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Prozess - Mail - Einstellung Mailempfang' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Process_Mail_Receipt_Headline As Text

    ''' <summary>
    ''' The text-box caption for the mail template is separate from the label caption of the same
    ''' name stem.
    ''' </summary>
    <Category("Process")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Prozess - Mail-Vorlage' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Process_MailTemplate As Text

    ''' <summary>
    ''' Pairs with the event-type label above, as separate auto-implemented objects.
    ''' </summary>
    <Category("Process")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Prozess - Ereignis-Art für Mailkopie in Ereignis' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Process_MailEventCopyEventType As Text

    ''' <summary>
    ''' One of two radio-button captions for the start choice. Each caption is its own property, so
    ''' both need values.
    ''' </summary>
    <Category("Process")>
    <Description("Hier geben Sie die Beschriftung der RadioButton für 'Prozess - Start - sofort' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Process_Start_Now As Text

    ''' <summary>
    ''' The second radio-button caption. It shares no storage with the immediate-start caption.
    ''' </summary>
    <Category("Process")>
    <Description("Hier geben Sie die Beschriftung der RadioButton für 'Prozess - Start - zeitverzögert' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Process_Start_Delayed As Text

#End Region

#Region "Main_BankConnection"

    ''' <summary>
    ''' Auto-implemented TextType. Its Category places it under Main_BankConnection in the grid, not
    ''' under Main_Association_AdditionalInfo with the related captions below.
    ''' </summary>
    <Category("Main_BankConnection")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Verband-Zusatzinformation - Verbandzusatz' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_Association_AdditionalInfo_AdditionalInfoAssociation As TextType

#End Region

#Region "Main_Association_AdditionalInfo"

    ''' <summary>
    ''' Every property in this region is an auto-implemented Text serialized by content, with no
    ''' setter guard. Each starts as Nothing unless assigned.
    ''' </summary>
    <Category("Main_Association_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Verband-Zusatzinformation - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Association_AdditionalInfo_Headline As Text

    <Category("Main_Association_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Verband-Zusatzinformation - Verband-Art' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Association_AdditionalInfo_MainType As Text

    <Category("Main_Association_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Verband-Zusatzinformation - Verband-Nummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Association_AdditionalInfo_Number As Text

    ''' <summary>
    ''' The caption covering the password with its repetition is one label. Nothing here supplies a
    ''' second caption for the repeat field.
    ''' </summary>
    <Category("Main_Association_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Verband-Zusatzinformation - Passwort mit Wiederholung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Association_AdditionalInfo_Password As Text

    ''' <summary>
    ''' The password-update label and the info label that follows are separate captions and are
    ''' filled independently.
    ''' </summary>
    <Category("Main_Association_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Verband-Zusatzinformation - Passwort Aktualisierung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Association_AdditionalInfo_PasswordToUpdate As Text

    <Category("Main_Association_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Verband-Zusatzinformation - Passwort Aktualisierung - Info' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Association_AdditionalInfo_PasswordToUpdateInfo As Text

    <Category("Main_Association_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Verband-Zusatzinformation - Eintritt-Datum' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Association_AdditionalInfo_AssociationSince As Text

    <Category("Main_Association_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Verband-Zusatzinformation - Austritt-Datum' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Association_AdditionalInfo_AssociationTill As Text

    ''' <summary>
    ''' The three OtherInfo labels have identical Description text, so in a PropertyGrid they are
    ''' told apart only by their property names.
    ''' </summary>
    <Category("Main_Association_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Verband-Zusatzinformation - Sonstige Information' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Association_AdditionalInfo_OtherInfo1 As Text

    ''' <summary>
    ''' Second OtherInfo caption, independent of the first and third.
    ''' </summary>
    <Category("Main_Association_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Verband-Zusatzinformation - Sonstige Information' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Association_AdditionalInfo_OtherInfo2 As Text

    ''' <summary>
    ''' Third OtherInfo caption. It uses the same Category, so all three appear together in the
    ''' grid.
    ''' </summary>
    <Category("Main_Association_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Verband-Zusatzinformation - Sonstige Information' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Association_AdditionalInfo_OtherInfo3 As Text

    <Category("Main_Association_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Verband-Zusatzinformation - Kostenstelle' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Association_AdditionalInfo_CostCentre As Text

    <Category("Main_Association_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Verband-Zusatzinformation - Software-Benutzer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Association_AdditionalInfo_SoftwareUser As Text

    ''' <summary>
    ''' The access-to-all-data label is paired with an info label below, each as its own object.
    ''' </summary>
    <Category("Main_Association_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Verband-Zusatzinformation - Zugriff auf alle Daten' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Association_AdditionalInfo_AccessToAllData As Text

    <Category("Main_Association_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Verband-Zusatzinformation - Zugriff auf alle Daten - Info' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Association_AdditionalInfo_AccessToAllDataInfo As Text

    ''' <summary>
    ''' The group-manager and sales-manager captions are separate auto-implemented properties in the
    ''' same category.
    ''' </summary>
    <Category("Main_Association_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Verband-Zusatzinformation - Medias - Gruppenleiter' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Association_AdditionalInfo_Media_GroupManager As Text

    <Category("Main_Association_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Verband-Zusatzinformation - Medias - Vertriebsleiter' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Association_AdditionalInfo_Media_SalesManager As Text

    ''' <summary>
    ''' The text-box caption for the main type sits beside the label caption of the same stem and is
    ''' stored separately from it.
    ''' </summary>
    <Category("Main_Association_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Verband-Zusatzinformation - Verband-Type' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Association_AdditionalInfo_MainType As Text

    ''' <summary>
    ''' The text-box caption for the number pairs with the number label above. It is the last
    ''' caption in this region.
    ''' </summary>
    <Category("Main_Association_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Verband-Zusatzinformation - Personal-Nummer (Anmeldung an Kasse)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Association_AdditionalInfo_Number As Text

#End Region

End Class
