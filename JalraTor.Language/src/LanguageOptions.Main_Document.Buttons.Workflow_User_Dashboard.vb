' Declares, in one part of the partial LanguageOptions class, a flat set of auto-implemented,
' overridable properties that hold captions for the workflow user dashboard controls and for the
' document-screen buttons, plus one message string. There is no logic here: each property only
' stores a value, which stays at its type's default until something assigns it, and a derived
' class can override any single entry. The System.ComponentModel attributes serve a designer or
' property grid: Category groups the entries, Description supplies the German help text shown for
' the selected entry, and Content visibility tells the designer serializer to write out the
' value's inner properties instead of assigning a new object. None of these properties carries an
' Implements clause, so none of them fulfils a member of the iLanguage_KanBan interface declared
' here.
Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan


#Region " *** --- Workflow - User --- *** "

    ' ###########################################################################################################################################
    ' # 
    ' # Workflow - User -
    ' # 
    ' ###########################################################################################################################################

#Region " *** --- Workflow - User - Dashboards --- *** "

    ' ***************************************************************************************************************
    ' * Workflow - User - Dashboards -
    ' ***************************************************************************************************************

    ' ***************************************************************************************************************
    ' * Workflow - User - Dashboards - Nachlauf - Dashboard
    ' ***************************************************************************************************************
    ' "Workflow - User - Dashboard - Nachlauf"

    <Category("Workflow_User")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - User - Dashboard - Nachlauf' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_User_Dashboard_Trailing As Language.Text

    ''' <summary>
    ''' Like every entry in this file, this is an auto-implemented property with no validation, so
    ''' any value, including an empty caption, is stored as given. The Workflow_User category string
    ''' must match its neighbours exactly, because the property grid groups by that text and a
    ''' different spelling would open a separate group.
    ''' </summary>
    <Category("Workflow_User")>
    <Description("Hier geben Sie die Beschriftung (Überschrift) des Textfeldes für 'Workflow - User - Dashboard - Prüfung der Bankverbindung - ab Anzahl' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_User_Dashboard_CheckBankConnection_FromCount As Language.Text

    ''' <summary>
    ''' The chk_ prefix and the Description both mark this as a checkbox caption. The property holds
    ''' only the text, and nothing in this file stores the checked state.
    ''' </summary>
    <Category("Workflow_User")>
    <Description("Hier geben Sie die Beschriftung der Checkbox für 'Workflow - User - Dashboard - Ticket - Anzeige Ticket-Art - Alle' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Workflow_User_Dashboard_Ticket_TicketTypeAll As Language.Text

    ''' <summary>
    ''' The designer serializer writes these properties by name, so renaming any of them breaks
    ''' previously generated designer code that assigns it. Add new captions as new properties
    ''' instead of renaming existing ones.
    ''' </summary>
    <Category("Workflow_User")>
    <Description("Hier geben Sie die Beschriftung der Checkbox für 'Workflow - User - Dashboard - Anzeige aktivieren' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Workflow_User_Dashboard_Show As Language.Text

    ''' <summary>
    ''' The four Reminder_Selection entries starting here are separate captions, one for each
    ''' selection option in the Description texts. Nothing in this class ties them together or
    ''' limits which of them are filled.
    ''' </summary>
    <Category("Workflow_User")>
    <Description("Hier geben Sie die Beschriftung der Checkbox für 'Workflow - User - Dashboard - Wiedervorlagen - Auswahl - Eigene Wiedervorlagen anzeigen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Workflow_User_Dashboard_Reminder_Selection_Own As Language.Text

    <Category("Workflow_User")>
    <Description("Hier geben Sie die Beschriftung der Checkbox für 'Workflow - User - Dashboard - Wiedervorlagen - Auswahl - Wiedervorlagen der eigenen Mitarbeitergruppe anzeigen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Workflow_User_Dashboard_Reminder_Selection_Group As Language.Text


    ''' <summary>
    ''' Translate by the Description: Other labels the reminders that belong to other users, while
    ''' AllOther on the next entry labels the unassigned ones.
    ''' </summary>
    <Category("Workflow_User")>
    <Description("Hier geben Sie die Beschriftung der Checkbox für 'Workflow - User - Dashboard - Wiedervorlagen - Auswahl - Fremde Wiedervorlagen anzeigen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Workflow_User_Dashboard_Reminder_Selection_Other As Language.Text

    <Category("Workflow_User")>
    <Description("Hier geben Sie die Beschriftung der Checkbox für 'Workflow - User - Dashboard - Wiedervorlagen - Auswahl - Nicht zugeordnete Wiedervorlagen anzeigen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Workflow_User_Dashboard_Reminder_Selection_AllOther As Language.Text

    ''' <summary>
    ''' The name ContactRhytmus is used as written here, and callers must spell it the same way
    ''' because VB resolves the member by that identifier at compile time.
    ''' </summary>
    <Category("Workflow_User")>
    <Description("Hier geben Sie die Beschriftung der Checkbox für 'Workflow - User - Dashboard - Kontakt-Rhytmus - Auswahl der Datensätze' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Workflow_User_Dashboard_ContactRhytmus_View As Language.Text

    ' "Workflow - User - Dashboard - Kopfdaten"

    <Category("Workflow_User")>
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Workflow - User - Dashboard - Vertrag - Anzeige-Art - Nachlauf")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_User_Dashboard_Agreement_ShowType_Backlash As Language.Text

    ''' <summary>
    ''' The Description, not the name, states what this option means. Polling labels the combined
    ''' processing-plus-trailing view, while the entry above labels the trailing view alone.
    ''' </summary>
    <Category("Workflow_User")>
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Workflow - User - Dashboard - Vertrag - Anzeige-Art - Bearbeitung + Nachlauf")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_User_Dashboard_Agreement_ShowType_Polling As Language.Text

    ''' <summary>
    ''' This entry and the next caption the two date choices for the agreement view, start date and
    ''' signing date. Each is independent storage, so filling one does not set the other.
    ''' </summary>
    <Category("Workflow_User")>
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Workflow - User - Dashboard - Vertrag - Anzeige-Art - Datum - Start-Datum")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_User_Dashboard_Agreement_ShowDateType_Start As Language.Text

    <Category("Workflow_User")>
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Workflow - User - Dashboard - Vertrag - Anzeige-Art - Datum - Abschluss-Datum")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_User_Dashboard_Agreement_ShowDateType_Sign As Language.Text

    ''' <summary>
    ''' None, Compact and Full caption the three display modes given in their Descriptions. Because
    ''' these are plain properties, keeping exactly one matching radio button selected is up to
    ''' whatever hosts the buttons, not this class.
    ''' </summary>
    <Category("Workflow_User")>
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Workflow - User - Dashboard - Anzeige ausgeschaltet")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_User_Dashboard_DisplayType_None As Language.Text

    <Category("Workflow_User")>
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Workflow - User - Dashboard - Anzeige kompakt")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_User_Dashboard_DisplayType_Compact As Language.Text

    <Category("Workflow_User")>
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Workflow - User - Dashboard - Anzeige komplett")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_User_Dashboard_DisplayType_Full As Language.Text

    ' ***************************************************************************************************************
    ' * Workflow - User - Dashboards - Wiedervorlage - Dashboard
    ' ***************************************************************************************************************
    ' "Workflow - User - Dashboard - Wiedervorlagen"

    <Category("Workflow_User")>
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Workflow - User - Dashboard - Sortierung aufsteigend")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_User_Dashboard_Sort_Ascending As Language.Text

    ''' <summary>
    ''' Unlike the two sort-type entries that follow, Ascending and Descending have no reminder part
    ''' in their names. Any caller therefore reads the same caption whichever list it sorts.
    ''' </summary>
    <Category("Workflow_User")>
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Workflow - User - Dashboard - Sortierung absteigend")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_User_Dashboard_Sort_Descending As Language.Text

    <Category("Workflow_User")>
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Workflow - User - Dashboard - Wiedervorlage - Sortierung - Wiedervorlage-Datum")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_User_Dashboard_Reminder_Sort_Type_Date As Language.Text

    ''' <summary>
    ''' Date and Priority caption the two sort keys for reminders. As with the direction entries,
    ''' the class does not store which key is chosen.
    ''' </summary>
    <Category("Workflow_User")>
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Workflow - User - Dashboard - Wiedervorlage - Sortierung - Priorität")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_User_Dashboard_Reminder_Sort_Type_Priority As Language.Text

    ' ***************************************************************************************************************
    ' * Workflow - User - Dashboards - Bestand - Dashboard
    ' ***************************************************************************************************************

    <Category("Workflow_User")>
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Workflow - User - Dashboard - Bestandanzeige - Art - IST-Bestand")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_User_Dashboard_StockType_StockCurrent As Language.Text

    ''' <summary>
    ''' StockCurrent and AvailableInventory caption the two stock views named in their Descriptions,
    ''' actual stock and available stock.
    ''' </summary>
    <Category("Workflow_User")>
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Workflow - User - Dashboard - Bestandanzeige - Art - Verfügbarer Bestand")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_User_Dashboard_StockType_AvailableInventory As Language.Text

    ''' <summary>
    ''' This entry breaks the pattern in three ways: it is a plain String rather than a caption
    ''' object, it sits under the Article category so the property grid shows it away from the
    ''' Workflow_User group, and it starts as Nothing until assigned. Its Description asks for the
    ''' #return# placeholder where a line break belongs, and the property stores that token exactly
    ''' as typed.
    ''' </summary>
    <Category("Article")>
    <Description("Hier geben Sie die Nachricht für 'Workflow - Mitarbeiter - Dashboard - Ungültige Eingabe - Tageseingabe muss höher sein' ein." & vbNewLine &
             "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Workflow_User_Dashboard_InvalidInput As String

#End Region

#Region " *** --- Workflow - User - Beleg --- *** "
    ' ###########################################################################################################################################
    ' # 
    ' # Workflow - User - Beleg -
    ' # 
    ' ###########################################################################################################################################

    ' ***************************************************************************************************************
    ' * Workflow - User - Beleg - Belegreiter -
    ' ***************************************************************************************************************

    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Beleg - Besuchsadresse' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_Document_AddressVisitor As TextType

    ''' <summary>
    ''' From here on the button captions use TextType instead of Language.Text, and they are grouped
    ''' under Main_Document. Code that reads them, or that moves a caption between the dashboard and
    ''' document groups, must handle that different type.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Beleg - Lieferadresse' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_Document_AddressShipping As TextType

    ''' <summary>
    ''' The visitor, shipping, billing and contact-person address buttons each get their own entry,
    ''' so each can be worded separately.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Beleg - Rechnungsadresse' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_Document_AddressBilling As TextType

    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Beleg - Ansprechpartner' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_Document_AddressContactPerson As TextType

    ''' <summary>
    ''' Header, Footer and DocumentText are separate captions for the head-text, foot-text and
    ''' document-text buttons listed in their Descriptions.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Beleg - Kopftext' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_Document_Header As TextType

    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Beleg - Fusstext' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_Document_Footer As TextType

    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Beleg - Belegtext' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_Document_DocumentText As TextType

    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Beleg - Verband' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_Document_Association As TextType

    ''' <summary>
    ''' Agent2 to Agent4 are numbered captions, each its own property. Adding another agent button
    ''' means declaring a further property with the same three attributes.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Beleg - Vertreter 2' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_Document_Agent2 As TextType

    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Beleg - Vertreter 3' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_Document_Agent3 As TextType

    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Beleg - Vertreter 4' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_Document_Agent4 As TextType

    ''' <summary>
    ''' Saison is kept as written, and callers must use that spelling. Project and Object below
    ''' follow the same shape.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Beleg - Saison' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_Document_Saison As TextType

    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Beleg - Projekt' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_Document_Project As TextType

    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Beleg - Objekt' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_Document_Object As TextType

    ''' <summary>
    ''' Per its Description, this labels the button for the expected delivery period, which is a
    ''' time range rather than a single date.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Beleg - voraussichtlicher Lieferzeitraum' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_Document_ExpectedDelivery As TextType

    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Beleg - Wiedervorlage' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_Document_Reminder As TextType

    ''' <summary>
    ''' DeliveryCondition and Dispatch are distinct entries. Per their Descriptions, the first
    ''' captions the delivery-type button and the second the shipping-method button.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Beleg - Liefer-Art' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_Document_DeliveryCondition As TextType

    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Beleg - Versand-Art' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_Document_Dispatch As TextType

    ''' <summary>
    ''' Per its Description, BriefCase captions the documents button, so translators should match
    ''' the Description wording rather than the name.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Beleg - Dokumente' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_Document_BriefCase As TextType

    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Beleg - Container' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_Document_Container As TextType

    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Beleg - Umlagen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_Document_CostAllocation As TextType

    ''' <summary>
    ''' Per its Description, DocumentLink captions the takeover (Übernahme) button.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Beleg - Übernahme' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_Document_DocumentLink As TextType

    ''' <summary>
    ''' This is the last entry in both regions. As an Overridable auto-property it can be replaced
    ''' in a derived class, and then the override decides which caption the start button shows and
    ''' the base storage is bypassed.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Beleg - Automatische Rechnungserstellung - Start' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_Document_ControlBilling_Start As TextType

#End Region

#End Region

End Class
