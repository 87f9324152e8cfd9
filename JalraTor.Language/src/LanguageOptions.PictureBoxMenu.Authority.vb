' Supplies the localizable texts for picture-box button tooltips, picture-box context-menu
' entries, the selection-box caption, access-right labels, message-box templates and fixed
' captions as string properties of LanguageOptions. Each property reads and writes one backing
' field with no validation, trimming or change notification, so whatever is assigned, including
' Nothing or an empty string, is exactly what later reads return. The Category and Description
' attributes from System.ComponentModel sort and explain the properties when an instance is edited
' in a PropertyGrid or designer. Every property is Overridable, so a derived class can replace the
' text of a single entry while inheriting all the others.
Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan


#Region "Properties One:"

    ''' <summary>
    ''' Properties ending in _3ToolTipNormal hold the tooltip text for one picture-box button. The
    ''' Category string decides which group a categorized PropertyGrid shows the entry under, so
    ''' even a spelling change in "Menu" would split these entries into a separate group. None of
    ''' these properties has an Implements clause, so in Visual Basic they do not satisfy members of
    ''' iLanguage_KanBan merely by sharing a name with them.
    ''' </summary>
    <Category("Menu"), Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Eingabe-Assistant für Suchauswahl' an.")>
    Public Overridable Property PictureBoxSearchAssistant_3ToolTipNormal As String
        Get
            ' Returns the field unchanged; the getter substitutes no fallback text, so any default
            ' has to come from whatever initializes the field.
            Return _PictureBoxSearchAssistant_3ToolTipNormal
        End Get
        Set(value As String)
            ' Stores the value as given; an empty string is kept as empty rather than replaced,
            ' and whether an empty tooltip is hidden depends on the code that reads it.
            _PictureBoxSearchAssistant_3ToolTipNormal = value
        End Set
    End Property

    ''' <summary>
    ''' The Description text is what a PropertyGrid shows in its help pane when this entry is
    ''' selected; it does not affect the stored value or the tooltip itself.
    ''' </summary>
    <Category("Menu"), Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Zusatzinfo-Ansprechpartner' an.")>
    Public Overridable Property PictureBoxContactPersonAdditionalInfo_3ToolTipNormal As String
        Get
            Return _PictureBoxContactPersonAdditionalInfo_3ToolTipNormal
        End Get
        Set(value As String)
            _PictureBoxContactPersonAdditionalInfo_3ToolTipNormal = value
        End Set
    End Property

    ''' <summary>
    ''' Because the property is Overridable, a derived class that overrides it must keep this exact
    ''' name and the String type, so renaming it here breaks the compile of such a class.
    ''' </summary>
    <Category("Menu"), Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Ansprechpartner Unterschrift' an.")>
    Public Overridable Property PictureBoxContactPersonSignature_3ToolTipNormal As String
        Get
            Return _PictureBoxContactPersonSignature_3ToolTipNormal
        End Get
        Set(value As String)
            _PictureBoxContactPersonSignature_3ToolTipNormal = value
        End Set
    End Property

    ''' <summary>
    ''' The two AdressDaten entries, notice here and information next, are separate fields, so
    ''' setting one never changes the other.
    ''' </summary>
    <Category("Menu"), Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'AdressDaten - Notiz' an.")>
    Public Overridable Property PictureBoxAddressNotice_3ToolTipNormal As String
        Get
            Return _PictureBoxAddressNotice_3ToolTipNormal
        End Get
        Set(value As String)
            _PictureBoxAddressNotice_3ToolTipNormal = value
        End Set
    End Property

    ''' <summary>
    ''' Like every entry in this region, the setter accepts Nothing without complaint, and a later
    ''' Get returns Nothing, not an empty string.
    ''' </summary>
    <Category("Menu"), Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'AdressDaten - Informationen' an.")>
    Public Overridable Property PictureBoxAddressInfo_3ToolTipNormal As String
        Get
            Return _PictureBoxAddressInfo_3ToolTipNormal
        End Get
        Set(value As String)
            _PictureBoxAddressInfo_3ToolTipNormal = value
        End Set
    End Property

    <Category("Menu"), Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'AdressDaten - Photo' an.")>
    Public Overridable Property PictureBoxPicture_3ToolTipNormal As String
        Get
            ' Read-only in effect for a grid only if the setter were removed; as written the grid
            ' can edit this text directly because both accessors are public.
            Return _PictureBoxPicture_3ToolTipNormal
        End Get
        Set(value As String)
            _PictureBoxPicture_3ToolTipNormal = value
        End Set
    End Property

    <Category("Menu"), Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Auswahl für Ausdruck übernehmen' an.")>
    Public Overridable Property PictureBoxPrintChoiceTransfer_3ToolTipNormal As String
        Get
            Return _PictureBoxPrintChoiceTransfer_3ToolTipNormal
        End Get
        Set(value As String)
            _PictureBoxPrintChoiceTransfer_3ToolTipNormal = value
        End Set
    End Property

    ''' <summary>
    ''' Holds only the tooltip caption; the setter starts or stops no sound, it just stores text.
    ''' </summary>
    <Category("Menu"), Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Start der Sound-Wiedergabe' an.")>
    Public Overridable Property PictureBoxAudio_3ToolTipNormal As String
        Get
            Return _PictureBoxAudio_3ToolTipNormal
        End Get
        Set(value As String)
            _PictureBoxAudio_3ToolTipNormal = value
        End Set
    End Property

    ''' <summary>
    ''' Copy and paste tooltips follow as a pair; each has its own field, so translating one does
    ''' not translate the other.
    ''' </summary>
    <Category("Menu"), Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Kopie des Datensatzes' an.")>
    Public Overridable Property PictureBoxCopy_3ToolTipNormal As String
        Get
            Return _PictureBoxCopy_3ToolTipNormal
        End Get
        Set(value As String)
            _PictureBoxCopy_3ToolTipNormal = value
        End Set
    End Property

    <Category("Menu"), Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Einfügen des kopierten Datensatzes' an.")>
    Public Overridable Property PictureBoxPaste_3ToolTipNormal As String
        Get
            Return _PictureBoxPaste_3ToolTipNormal
        End Get
        Set(value As String)
            _PictureBoxPaste_3ToolTipNormal = value
        End Set
    End Property

    <Category("Menu"), Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'MORE Besuchsbericht anzeigen' an.")>
    Public Overridable Property PictureBoxMOREOpenVisit_3ToolTipNormal As String
        Get
            Return _PictureBoxMOREOpenVisit_3ToolTipNormal
        End Get
        Set(value As String)
            _PictureBoxMOREOpenVisit_3ToolTipNormal = value
        End Set
    End Property

    ''' <summary>
    ''' Each tooltip entry follows the same pattern: Category "Menu", a Description naming the
    ''' button, and a pass-through getter and setter over a field with the same name plus a leading
    ''' underscore.
    ''' </summary>
    <Category("Menu"), Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Karte anzeigen' an.")>
    Public Overridable Property PictureBoxShowMap_3ToolTipNormal As String
        Get
            Return _PictureBoxShowMap_3ToolTipNormal
        End Get
        Set(value As String)
            _PictureBoxShowMap_3ToolTipNormal = value
        End Set
    End Property

    ''' <summary>
    ''' The button is named only 'CS' in the Description, so the grid offers the editor no further
    ''' hint about this entry.
    ''' </summary>
    <Category("Menu"), Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'CS' an.")>
    Public Overridable Property PictureBoxCs_3ToolTipNormal As String
        Get
            Return _PictureBoxCs_3ToolTipNormal
        End Get
        Set(value As String)
            _PictureBoxCs_3ToolTipNormal = value
        End Set
    End Property

    ''' <summary>
    ''' The three PictureBox_mnu_ properties hold context-menu item captions rather than tooltips;
    ''' they lack the _3ToolTipNormal suffix but share the "Menu" category, so they are listed in
    ''' the same grid group as the tooltips.
    ''' </summary>
    <Category("Menu"), Description("Hier geben Sie die Beschriftung für das Context-Menü 'Kopieren des angezeigten Bildes' an.")>
    Public Overridable Property PictureBox_mnu_Copy As String
        Get
            Return _PictureBox_mnu_Copy
        End Get
        Set(value As String)
            _PictureBox_mnu_Copy = value
        End Set
    End Property

    <Category("Menu"), Description("Hier geben Sie die Beschriftung für das Context-Menü 'Einfügen eines kopierten Bildes' an.")>
    Public Overridable Property PictureBox_mnu_Paste As String
        Get
            Return _PictureBox_mnu_Paste
        End Get
        Set(value As String)
            _PictureBox_mnu_Paste = value
        End Set
    End Property

    ''' <summary>
    ''' The Description text ends its quoted label with a period; it is shown verbatim in the grid
    ''' and has no effect on the stored caption.
    ''' </summary>
    <Category("Menu"), Description("Hier geben Sie die Beschriftung für das Context-Menü 'Auf dem Desktop speichern.' an.")>
    Public Overridable Property PictureBox_mnu_SaveOnDesktop As String
        Get
            Return _PictureBox_mnu_SaveOnDesktop
        End Get
        Set(value As String)
            _PictureBox_mnu_SaveOnDesktop = value
        End Set
    End Property

    <Category("Menu"), Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'TeamViewer' an.")>
    Public Overridable Property PictureBoxTeamViewer_3ToolTipNormal As String
        Get
            Return _PictureBoxTeamViewer_3ToolTipNormal
        End Get
        Set(value As String)
            _PictureBoxTeamViewer_3ToolTipNormal = value
        End Set
    End Property

    ''' <summary>
    ''' Stores only the tooltip wording; assigning it triggers no billing logic, since the setter
    ''' does nothing beyond the field assignment.
    ''' </summary>
    <Category("Menu"), Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Automatische Rechnungsstellung' an.")>
    Public Overridable Property PictureBoxAutoBill_3ToolTipNormal As String
        Get
            Return _PictureBoxAutoBill_3ToolTipNormal
        End Get
        Set(value As String)
            _PictureBoxAutoBill_3ToolTipNormal = value
        End Set
    End Property

    <Category("Menu"), Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Provisionshistorie' an.")>
    Public Overridable Property PictureBoxProvisionHistory_3ToolTipNormal As String
        Get
            Return _PictureBoxProvisionHistory_3ToolTipNormal
        End Get
        Set(value As String)
            _PictureBoxProvisionHistory_3ToolTipNormal = value
        End Set
    End Property

    <Category("Menu"), Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Transfer' an.")>
    Public Overridable Property PictureBoxTransfer_3ToolTipNormal As String
        Get
            Return _PictureBoxTransfer_3ToolTipNormal
        End Get
        Set(value As String)
            _PictureBoxTransfer_3ToolTipNormal = value
        End Set
    End Property

    <Category("Menu"), Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Zufallswert ermitteln' an.")>
    Public Overridable Property PictureBoxRandom_3ToolTipNormal As String
        Get
            Return _PictureBoxRandom_3ToolTipNormal
        End Get
        Set(value As String)
            _PictureBoxRandom_3ToolTipNormal = value
        End Set
    End Property

    ''' <summary>
    ''' Last of the "Menu" entries; any new tooltip text should reuse the same Category string
    ''' exactly so it is grouped with these.
    ''' </summary>
    <Category("Menu"), Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Passwort-Zeichen ausblenden' an.")>
    Public Overridable Property PictureBoxPasswordChar_3ToolTipNormal As String
        Get
            Return _PictureBoxPasswordChar_3ToolTipNormal
        End Get
        Set(value As String)
            _PictureBoxPasswordChar_3ToolTipNormal = value
        End Set
    End Property

    ''' <summary>
    ''' Only property in the "SelectionBox" category, so a categorized grid shows it as a group with
    ''' a single entry.
    ''' </summary>
    <Category("SelectionBox"), Description("Hier geben Sie die Beschriftung für die Selektionsboxen an.")>
    Public Overridable Property SelectionBox_Title As String
        Get
            Return _SelectionBox_Title
        End Get
        Set(value As String)
            _SelectionBox_Title = value
        End Set
    End Property

    ''' <summary>
    ''' The Authority entries hold labels for access rights only; the setter stores text, and
    ''' nothing here grants, checks or stores a right itself.
    ''' </summary>
    <Category("Authority"), Description("Hier geben Sie die Beschriftung für die Zugriffsberechtigung 'Workflow - Mitarbeiter - Berechtigung' an.")>
    Public Overridable Property Authority_Workflow_Authority As String
        Get
            Return _Authority_Workflow_Authority
        End Get
        Set(value As String)
            _Authority_Workflow_Authority = value
        End Set
    End Property

    ''' <summary>
    ''' The three Authority_MasterData_User_Show_ labels use underscores in their names, unlike the
    ''' _2Titel entries that follow, so code looking them up by name must use each spelling exactly.
    ''' </summary>
    <Category("Authority"), Description("Hier geben Sie die Beschriftung für die Zugriffsberechtigung 'Mitarbeiter - Beschränkung - nur eigene Daten anzeigen' an.")>
    Public Overridable Property Authority_MasterData_User_Show_OnlyOwn As String
        Get
            Return _Authority_MasterData_User_Show_OnlyOwn
        End Get
        Set(value As String)
            _Authority_MasterData_User_Show_OnlyOwn = value
        End Set
    End Property

    <Category("Authority"), Description("Hier geben Sie die Beschriftung für die Zugriffsberechtigung 'Mitarbeiter - Beschränkung - nur Daten der eigenen Mitarbeitergruppe anzeigen' an.")>
    Public Overridable Property Authority_MasterData_User_Show_OnlyOwnGroup As String
        Get
            Return _Authority_MasterData_User_Show_OnlyOwnGroup
        End Get
        Set(value As String)
            _Authority_MasterData_User_Show_OnlyOwnGroup = value
        End Set
    End Property

    ''' <summary>
    ''' Its Description concerns hiding commission data, yet the property is a plain label string;
    ''' no boolean or restriction value is kept here.
    ''' </summary>
    <Category("Authority"), Description("Hier geben Sie die Beschriftung für die Zugriffsberechtigung 'Mitarbeiter - Beschränkung - Keine Provision anzeigen' an.")>
    Public Overridable Property Authority_MasterData_User_Show_NoCommission As String
        Get
            Return _Authority_MasterData_User_Show_NoCommission
        End Get
        Set(value As String)
            _Authority_MasterData_User_Show_NoCommission = value
        End Set
    End Property

    ''' <summary>
    ''' The _2Titel properties from here down to AuthorityTicket_2Titel hold group headings for
    ''' access rights, such as general, options, other, event, reminder and history, each in its own
    ''' field.
    ''' </summary>
    <Category("Authority"), Description("Hier geben Sie die Beschriftung für die Zugriffsberechtigung 'Allgemein' an.")>
    Public Overridable Property AuthorityAbstract_2Titel As String
        Get
            Return _AuthorityAbstract_2Titel
        End Get
        Set(value As String)
            _AuthorityAbstract_2Titel = value
        End Set
    End Property

    <Category("Authority"), Description("Hier geben Sie die Beschriftung für die Zugriffsberechtigung 'Optionen' an.")>
    Public Overridable Property AuthorityOption_2Titel As String
        Get
            Return _AuthorityOption_2Titel
        End Get
        Set(value As String)
            _AuthorityOption_2Titel = value
        End Set
    End Property

    <Category("Authority"), Description("Hier geben Sie die Beschriftung für die Zugriffsberechtigung 'Sonstiges' an.")>
    Public Overridable Property AuthorityOther_2Titel As String
        Get
            Return _AuthorityOther_2Titel
        End Get
        Set(value As String)
            _AuthorityOther_2Titel = value
        End Set
    End Property

    <Category("Authority"), Description("Hier geben Sie die Beschriftung für die Zugriffsberechtigung 'Ereignis' an.")>
    Public Overridable Property AuthorityEvent_2Titel As String
        Get
            Return _AuthorityEvent_2Titel
        End Get
        Set(value As String)
            _AuthorityEvent_2Titel = value
        End Set
    End Property

    <Category("Authority"), Description("Hier geben Sie die Beschriftung für die Zugriffsberechtigung 'Wiedervorlage' an.")>
    Public Overridable Property AuthorityReminder_2Titel As String
        Get
            Return _AuthorityReminder_2Titel
        End Get
        Set(value As String)
            _AuthorityReminder_2Titel = value
        End Set
    End Property

    <Category("Authority"), Description("Hier geben Sie die Beschriftung für die Zugriffsberechtigung 'Historie' an.")>
    Public Overridable Property AuthorityHistory_2Titel As String
        Get
            Return _AuthorityHistory_2Titel
        End Get
        Set(value As String)
            _AuthorityHistory_2Titel = value
        End Set
    End Property

    ''' <summary>
    ''' The document-related headings that follow, commercial-agency document, billing document,
    ''' payment receipt and its release, are independent strings, so a heading can be changed
    ''' without touching its neighbours.
    ''' </summary>
    <Category("Authority"), Description("Hier geben Sie die Beschriftung für die Zugriffsberechtigung 'Handelsvertreter-Beleg' an.")>
    Public Overridable Property AuthorityDocumentCommercialAgency_2Titel As String
        Get
            Return _AuthorityDocumentCommercialAgency_2Titel
        End Get
        Set(value As String)
            _AuthorityDocumentCommercialAgency_2Titel = value
        End Set
    End Property

    <Category("Authority"), Description("Hier geben Sie die Beschriftung für die Zugriffsberechtigung 'Faktura-Beleg' an.")>
    Public Overridable Property AuthorityDocumentBilling_2Titel As String
        Get
            Return _AuthorityDocumentBilling_2Titel
        End Get
        Set(value As String)
            _AuthorityDocumentBilling_2Titel = value
        End Set
    End Property

    <Category("Authority"), Description("Hier geben Sie die Beschriftung für die Zugriffsberechtigung 'Zahlungseingang' an.")>
    Public Overridable Property AuthorityDocumentPaymentReceipt_2Titel As String
        Get
            Return _AuthorityDocumentPaymentReceipt_2Titel
        End Get
        Set(value As String)
            _AuthorityDocumentPaymentReceipt_2Titel = value
        End Set
    End Property

    ''' <summary>
    ''' Labels the permission to release documents under payment receipt; it is distinct from
    ''' AuthorityDocumentPaymentReceipt_2Titel, and both must be filled for both labels to show
    ''' text.
    ''' </summary>
    <Category("Authority"), Description("Hier geben Sie die Beschriftung für die Zugriffsberechtigung 'Zahlungseingang - Freigabe von Belegen' an.")>
    Public Overridable Property AuthorityDocumentPaymentReceipt_ReleaseAllowed_2Titel As String
        Get
            Return _AuthorityDocumentPaymentReceipt_ReleaseAllowed_2Titel
        End Get
        Set(value As String)
            _AuthorityDocumentPaymentReceipt_ReleaseAllowed_2Titel = value
        End Set
    End Property

    <Category("Authority"), Description("Hier geben Sie die Beschriftung für die Zugriffsberechtigung 'Warenzugang' an.")>
    Public Overridable Property AuthorityInwardGoodsMovement_2Titel As String
        Get
            Return _AuthorityInwardGoodsMovement_2Titel
        End Get
        Set(value As String)
            _AuthorityInwardGoodsMovement_2Titel = value
        End Set
    End Property

    <Category("Authority"), Description("Hier geben Sie die Beschriftung für die Zugriffsberechtigung 'Ticket-System' an.")>
    Public Overridable Property AuthorityTicket_2Titel As String
        Get
            Return _AuthorityTicket_2Titel
        End Get
        Set(value As String)
            _AuthorityTicket_2Titel = value
        End Set
    End Property

    ''' <summary>
    ''' The value is a template: per the Description, #return# marks a line break and #AnzahlDs# the
    ''' number of found records. The getter returns the raw template, so substitution is up to the
    ''' reader; for example, storing "Found #AnzahlDs# records" returns exactly that string with the
    ''' marker intact. A translation must keep the markers spelled exactly. The Description joins
    ''' text with vbCrLf, which is allowed in an attribute because the concatenation of constants is
    ''' itself a constant expression, and it shows as two lines in the grid help pane.
    ''' </summary>
    <Category("Messages"), Description("Hier geben Sie die Nachricht einer Message-Box ein für die Information der gefundenen Stammsatz-Datensätze gefolgt von der Anzahl der Datensätze." & vbCrLf & "#return# für Umbruch  |  #AnzahlDs# für Anzahl der gefundenen Datensätze")>
    Public Overridable Property MessageBoxMainRecordsFound As String
        Get
            Return _MessageBoxMainRecordsFound
        End Get
        Set(value As String)
            _MessageBoxMainRecordsFound = value
        End Set
    End Property

    ''' <summary>
    ''' Same template markers as the main-record message, kept in a separate field so the newsletter
    ''' wording can differ from it.
    ''' </summary>
    <Category("Messages"), Description("Hier geben Sie die Nachricht einer Message-Box ein für die Information der gefundenen Newsletter-Datensätze gefolgt von der Anzahl der Datensätze." & vbCrLf & "#return# für Umbruch  |  #AnzahlDs# für Anzahl der gefundenen Datensätze")>
    Public Overridable Property MessageBoxNewsletterRecordsFound As String
        Get
            Return _MessageBoxNewsletterRecordsFound
        End Get
        Set(value As String)
            _MessageBoxNewsletterRecordsFound = value
        End Set
    End Property

    ''' <summary>
    ''' Uses #filter# instead of a count marker; per the Description it stands for the chosen filter
    ''' kind, and like the other markers it is stored unreplaced.
    ''' </summary>
    <Category("Messages"), Description("Hier geben Sie die Abfrage einer Message-Box ein, ob die Filterung von White- oder Blackbox vorab durchgeführt werden soll." & vbCrLf & "#return# für Umbruch  |  #filter# für ausgewählte Filterart")>
    Public Overridable Property MessageBoxNewsletterFilter As String
        Get
            Return _MessageBoxNewsletterFilter
        End Get
        Set(value As String)
            _MessageBoxNewsletterFilter = value
        End Set
    End Property

    ''' <summary>
    ''' Takes two count markers, #AnzahlVt# and #AnzahlDs#; since the property only stores the
    ''' template, the translator may place them in any order, or use one twice, without this code
    ''' caring.
    ''' </summary>
    <Category("Messages"), Description("Hier geben Sie die Nachricht einer Message-Box ein für die Information der gefundenen Stammsatz-Datensätze gefolgt von der Anzahl der Datensätze." & vbCrLf & "#return# für Umbruch  |  #AnzahlVt# für Anzahl der gefundenen Vertreter  |  #AnzahlDs# für Anzahl der gefundenen Datensätze")>
    Public Overridable Property MessageBoxProvisionRecordsFound As String
        Get
            Return _MessageBoxProvisionRecordsFound
        End Get
        Set(value As String)
            _MessageBoxProvisionRecordsFound = value
        End Set
    End Property

    ''' <summary>
    ''' Its Description lists no placeholders, so the stored text is a fixed message; any marker
    ''' written into it is returned literally.
    ''' </summary>
    <Category("Messages"), Description("Hier geben Sie die Nachricht einer Message-Box ein für die fehlende Information der zu suchenden Stammsätze (Kunden, Lieferanten, Vertreter o.a.).")>
    Public Overridable Property MessageBoxNoAddressCharacterChoice As String
        Get
            Return _MessageBoxNoAddressCharacterChoice
        End Get
        Set(value As String)
            _MessageBoxNoAddressCharacterChoice = value
        End Set
    End Property

    ''' <summary>
    ''' A fixed message with no listed markers, shown when a selection finds no records according to
    ''' its Description.
    ''' </summary>
    <Category("Messages"), Description("Hier geben Sie die Nachricht einer Message-Box ein für die Information das keine Datensätze für die getroffene Auswahl gefunden wurden.")>
    Public Overridable Property MessageBoxNoRecordsFound As String
        Get
            Return _MessageBoxNoRecordsFound
        End Get
        Set(value As String)
            _MessageBoxNoRecordsFound = value
        End Set
    End Property

    ''' <summary>
    ''' The "Caption" entries hold fixed descriptive names; a categorized grid gathers them under
    ''' one heading regardless of their position in the class.
    ''' </summary>
    <Category("Caption"), Description("Hier geben Sie die namentliche Beschreibung für den Programm-Administrator ein.")>
    Public Overridable Property CaptionAdmin As String
        Get
            Return _CaptionAdmin
        End Get
        Set(value As String)
            _CaptionAdmin = value
        End Set
    End Property

    ''' <summary>
    ''' This caption and the two that follow describe cases where no supplier, agent or association
    ''' was chosen, while the three after them name deleted ones; each case has its own field.
    ''' </summary>
    <Category("Caption"), Description("Hier geben Sie die namentliche Beschreibung für 'Lieferantauswähl nicht getroffen - erfolgt über Artikel' ein.")>
    Public Overridable Property CaptionDistributorOverArticle As String
        Get
            Return _CaptionDistributorOverArticle
        End Get
        Set(value As String)
            _CaptionDistributorOverArticle = value
        End Set
    End Property

    <Category("Caption"), Description("Hier geben Sie die namentliche Beschreibung für 'Vertreterauswahl nicht getroffen' ein.")>
    Public Overridable Property CaptionNoAgent As String
        Get
            Return _CaptionNoAgent
        End Get
        Set(value As String)
            _CaptionNoAgent = value
        End Set
    End Property

    <Category("Caption"), Description("Hier geben Sie die namentliche Beschreibung für 'Verbandauswahl nicht getroffen' ein.")>
    Public Overridable Property CaptionNoAssociation As String
        Get
            Return _CaptionNoAssociation
        End Get
        Set(value As String)
            _CaptionNoAssociation = value
        End Set
    End Property

    <Category("Caption"), Description("Hier geben Sie die namentliche Beschreibung für 'Lieferant wurde gelöscht' ein.")>
    Public Overridable Property CaptionDistributorDeleted As String
        Get
            ' Returns whatever was last assigned; if nothing was ever assigned, the result is the
            ' field's initial value.
            Return _CaptionDistributorDeleted
        End Get
        Set(value As String)
            _CaptionDistributorDeleted = value
        End Set
    End Property

    <Category("Caption"), Description("Hier geben Sie die namentliche Beschreibung für 'Vertreter wurde gelöscht' ein.")>
    Public Overridable Property CaptionAgentDeleted As String
        Get
            Return _CaptionAgentDeleted
        End Get
        Set(value As String)
            _CaptionAgentDeleted = value
        End Set
    End Property

    <Category("Caption"), Description("Hier geben Sie die namentliche Beschreibung für 'Verband wurde gelöscht' ein.")>
    Public Overridable Property CaptionAssociationDeleted As String
        Get
            Return _CaptionAssociationDeleted
        End Get
        Set(value As String)
            _CaptionAssociationDeleted = value
        End Set
    End Property

    ''' <summary>
    ''' Category "Messages" appears again after the Caption block; a categorized PropertyGrid still
    ''' merges these entries into the same Messages group, because grouping follows the Category
    ''' string, not the declaration order.
    ''' </summary>
    <Category("Messages"), Description("Hier geben Sie die Nachricht ein für eine bereits erfolgte anmeldung des ausgewählten Users.")>
    Public Overridable Property MessageLoginSameUser As String
        Get
            Return _MessageLoginSameUser
        End Get
        Set(value As String)
            _MessageLoginSameUser = value
        End Set
    End Property

    <Category("Messages"), Description("Hier geben Sie die Nachricht ein für das Überschreiten der maximalen Benutzeranzahl.")>
    Public Overridable Property MessageLoginCrossMaxUser As String
        Get
            Return _MessageLoginCrossMaxUser
        End Get
        Set(value As String)
            _MessageLoginCrossMaxUser = value
        End Set
    End Property

    ''' <summary>
    ''' Per the Description, this template takes #return#, #name# and #nr#. The very long name must
    ''' be matched exactly by any override, and the getter returns the markers unreplaced.
    ''' </summary>
    <Category("Messages"), Description("Hier geben Sie die Nachricht ein für das Überschreiten der maximalen Benutzeranzahl." & vbCrLf & "Platzhalter #return# - für Umbruch, #name# für Name der Warengruppe, #nr# für Name der Warengruppe")>
    Public Overridable Property Message_CheckDeleteRecordForRecordAssociatedWithMaterialGroupSubMaterialGroup As String
        Get
            Return _Message_CheckDeleteRecordForRecordAssociatedWithMaterialGroupSubMaterialGroup
        End Get
        Set(value As String)
            _Message_CheckDeleteRecordForRecordAssociatedWithMaterialGroupSubMaterialGroup = value
        End Set
    End Property

    ''' <summary>
    ''' Holds the same three markers as the previous entry but in its own field, so the two messages
    ''' can be worded differently.
    ''' </summary>
    <Category("Messages"), Description("Hier geben Sie die Nachricht ein für das Überschreiten der maximalen Benutzeranzahl." & vbCrLf & "Platzhalter #return# - für Umbruch, #name# für Name der Warengruppe, #nr# für Name der Warengruppe")>
    Public Overridable Property Message_CheckDeleteRecordForRecordAssociatedWithArticleMaterialGroupSubMaterialGroup As String
        Get
            Return _Message_CheckDeleteRecordForRecordAssociatedWithArticleMaterialGroupSubMaterialGroup
        End Get
        Set(value As String)
            _Message_CheckDeleteRecordForRecordAssociatedWithArticleMaterialGroupSubMaterialGroup = value
        End Set
    End Property

    ''' <summary>
    ''' The largest template in this file: per its Description it accepts #return# plus one count
    ''' marker per related record kind, such as customer, supplier, agent, article, event and
    ''' various documents. Nothing here checks that the markers are present or spelled right; a
    ''' misspelled marker simply stays in the returned text, and a left-out marker means that count
    ''' is not shown.
    ''' </summary>
    <Category("Messages"), Description("Hier geben Sie die Nachricht ein für das Überschreiten der maximalen Benutzeranzahl." & vbCrLf & "Platzhalter #return# - für Umbruch, #KonstProgrammDs# für Anzahl der ProgrammWorkflow-Datensätze, #KonstUserDs# für Anzahl der BenutzerWorkflow-Datensätze, #KonstComputerDs# für Anzahl der C.T.I-Gruppen-Datensätze, #CtiGruppeDs# für Anzahl der ComputerWorkflow-Datensätze, #KundeDs# für Anzahl der Kunden-Datensätze, #KundeLieferantInfoDs# für Anzahl der Kunden-Lieferantinfo-Datensätze, #LieferantDs# für Anzahl der Lieferant-Datensätze, #VertreterDs# für Anzahl der Vertreter-Datensätze, #VerbandDs# für Anzahl der Verband-Datensätze, #MitarbeiterDs# für Anzahl der Mitarbeiter-Datensätze, #ArtikelDs# für Anzahl der Artikel-Datensätze, #EreignisDs# für Anzahl der Ereignis-Datensätze, #WiedervorlageDs# für Anzahl der Wiedervorlage-Datensätze, #BelegFktDs# für Anzahl der Faktura-Beleg-Datensätze, #BestellHVDs# für Anzahl der HV-Beleg-Datensätze, #BelegBstDs# für Anzahl der Bestell-Beleg-Datensätze")>
    Public Overridable Property Message_CheckDeleteForRecordAssociatedWith As String
        Get
            ' Returns the template unchanged, markers included; callers that fill in counts work
            ' on the string this getter returns, not on the field.
            Return _Message_CheckDeleteForRecordAssociatedWith
        End Get
        Set(value As String)
            ' Stores the template as given, without checking for markers; Nothing or an empty
            ' string is accepted and read back unchanged.
            _Message_CheckDeleteForRecordAssociatedWith = value
        End Set
    End Property

#End Region 'Properties One

End Class
