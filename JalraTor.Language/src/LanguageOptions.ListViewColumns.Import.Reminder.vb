' Declares part of LanguageOptions as a set of localisable captions for list-view columns,
' list-view placeholder items, radio buttons, check boxes and remote-backup labels. Each caption
' is an Overridable property, so a derived language class can supply its own text. Every property
' carries a CategoryAttribute and a Description, which a PropertyGrid uses to group the entries
' and to show the German help text while the options are edited. String properties are either
' auto-implemented or read and write a matching field whose name ends in _Private, while the
' Text-typed properties are auto-implemented. No property here validates, defaults or transforms
' its value, so whatever is assigned, including Nothing, is returned unchanged.
Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan
#Region "Public Property lsv_clmControl_NewItem"

    ''' <summary>
    ''' The five AdditionalSelection captions are auto-implemented, so each holds Nothing until a
    ''' value is assigned, and reading one before then gives Nothing rather than an empty string. A
    ''' PropertyGrid groups properties by the exact category string, so a new caption for the same
    ''' list view must use exactly "AdditionalSelection" to appear beside these; a differently
    ''' spelled category opens a separate group.
    ''' </summary>
    <CategoryAttribute("AdditionalSelection"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Nachselektion - Newsletter - Ort' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_AdditionalSelection_Newsletter_City As String

    ''' <summary>
    ''' Salutation, Title, FirstName and LastName follow the same pattern as City, and each is an
    ''' independent slot. Nothing in this code ties the order of these declarations to the order of
    ''' columns in a list view.
    ''' </summary>
    <CategoryAttribute("AdditionalSelection"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Nachselektion - Newsletter - Anrede' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_AdditionalSelection_Newsletter_Salutation As String

    <CategoryAttribute("AdditionalSelection"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Nachselektion - Newsletter - Titel' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_AdditionalSelection_Newsletter_Title As String

    <CategoryAttribute("AdditionalSelection"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Nachselektion - Newsletter - Vorname' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_AdditionalSelection_Newsletter_FirstName As String

    <CategoryAttribute("AdditionalSelection"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Nachselektion - Newsletter - Nachname' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_AdditionalSelection_Newsletter_LastName As String

#End Region
#Region "Public Property lsv_clmControl_Import"

    ''' <summary>
    ''' The Import captions form their own PropertyGrid group. Like the AdditionalSelection set,
    ''' they are auto-implemented String properties, so a derived language class that overrides one
    ''' replaces only that caption and inherits the rest.
    ''' </summary>
    <CategoryAttribute("Import"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Import ID' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Import_Id As String

    <CategoryAttribute("Import"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Import Ident-Number' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Import_IdentNumber As String

    <CategoryAttribute("Import"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Import Ident-Number' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Import_Matchcode As String

    <CategoryAttribute("Import"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Import U.St.Id.Nr.' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Import_SalesTaxNumber As String

    ''' <summary>
    ''' Billing and delivery address captions come as two parallel sets of City, PostCode, Street
    ''' and State, four members each. A field added to one address kind needs a matching property in
    ''' the other to keep that symmetry.
    ''' </summary>
    <CategoryAttribute("Import"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Import Ort (Rechnungsadresse)' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Import_BillingAddress_City As String

    <CategoryAttribute("Import"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Import PLZ (Rechnungsadresse)' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Import_BillingAddress_PostCode As String

    <CategoryAttribute("Import"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Import Straße (Rechnungsadresse)' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Import_BillingAddress_Street As String

    <CategoryAttribute("Import"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Import Land (Rechnungsadresse)' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Import_BillingAddress_State As String

    <CategoryAttribute("Import"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Import Ort (Lieferadresse)' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Import_DeliveryAddress_City As String

    <CategoryAttribute("Import"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Import PLZ (Lieferadresse)' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Import_DeliveryAddress_PostCode As String

    <CategoryAttribute("Import"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Import Straße (Lieferadresse)' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Import_DeliveryAddress_Street As String

    <CategoryAttribute("Import"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Import Land (Lieferadresse)' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Import_DeliveryAddress_State As String

    ''' <summary>
    ''' The description of this assignment column says that entries starting with Kun mean customer
    ''' and entries starting with Liefer mean supplier. That mapping exists only in the help text;
    ''' this property stores just the caption and classifies nothing.
    ''' </summary>
    <CategoryAttribute("Import"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Import Zuordnung (Kun...=Kunde, Liefer...=Lieferant' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Import_Code As String

    <CategoryAttribute("Import"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Import Zahlungs-Art' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Import_PaymentPractice As String

#End Region
#Region "ListViewItem-Texte"

    ''' <summary>
    ''' Unlike the column captions, the ListViewItem texts use explicit accessors over a field named
    ''' with a _Private suffix. The getter returns that field untouched, and the setter stores any
    ''' value, including Nothing or an empty string, without checks. These properties omit
    ''' DesignerSerializationVisibility, so the default Visible setting applies and a designer
    ''' serializes the string value itself.
    ''' </summary>
    <CategoryAttribute("ListViewItem"),
    Description("Hier geben Sie die Bezeichnung für List-View Item im Bereich 'Kein Datensatz' an.")>
    Public Overridable Property ListViewItemNoRecordFound_1Normal As String
        Get
            Return ListViewItemNoRecordFound_1Normal_Private
        End Get
        Set(value As String)
            ListViewItemNoRecordFound_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Searching, ToManyResults and NoRecordFound are three status texts whose descriptions cover
    ''' no record, a search in progress and too many results. Each has its own field, so changing
    ''' one never affects the others.
    ''' </summary>
    <CategoryAttribute("ListViewItem"),
    Description("Hier geben Sie die Bezeichnung für List-View Item im Bereich 'Suche' an.")>
    Public Overridable Property ListViewItemSearching_1Normal As String
        Get
            Return ListViewItemSearching_1Normal_Private
        End Get
        Set(value As String)
            ListViewItemSearching_1Normal_Private = value
        End Set
    End Property

    <CategoryAttribute("ListViewItem"),
    Description("Hier geben Sie die Bezeichnung für List-View Item im Bereich 'zu viele Ergebnisse' an.")>
    Public Overridable Property ListViewItemToManyResults_1Normal As String
        Get
            Return ListViewItemToManyResults_1Normal_Private
        End Get
        Set(value As String)
            ListViewItemToManyResults_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Each Reminder text maps one-to-one to a field with the same name plus _Private, so adding a
    ''' new text needs both the property and its field. Because the property is Overridable, a
    ''' derived class may override both accessors and never touch that field.
    ''' </summary>
    <CategoryAttribute("ListViewItem"),
    Description("Hier geben Sie die Bezeichnung für List-View Item im Bereich 'Wiedervorlage-Sachbearbeiter - ohne Zuordnung' an.")>
    Public Overridable Property ListViewItemReminderAdministrator_1Normal As String
        Get
            Return ListViewItemReminderAdministrator_1Normal_Private
        End Get
        Set(value As String)
            ListViewItemReminderAdministrator_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Event, CommercialAgency, Billing, Ordering, Document and DocumentPositionModel are six
    ''' separate properties, each labelling a different selection source according to its
    ''' description. No index or enum links them, so a caller has to choose the property by name.
    ''' </summary>
    <CategoryAttribute("ListViewItem"),
    Description("Hier geben Sie die Bezeichnung für List-View Item im Bereich 'Wiedervorlage- Auswahl der Ereignisse' an.")>
    Public Overridable Property ListViewItemReminderIdentifierEvent_1Normal As String
        Get
            Return ListViewItemReminderIdentifierEvent_1Normal_Private
        End Get
        Set(value As String)
            ListViewItemReminderIdentifierEvent_1Normal_Private = value
        End Set
    End Property

    <CategoryAttribute("ListViewItem"),
    Description("Hier geben Sie die Bezeichnung für List-View Item im Bereich 'Wiedervorlage- Auswahl der Handelsvertreter-Belege' an.")>
    Public Overridable Property ListViewItemReminderIdentifierCommercialAgency_1Normal As String
        Get
            Return ListViewItemReminderIdentifierCommercialAgency_1Normal_Private
        End Get
        Set(value As String)
            ListViewItemReminderIdentifierCommercialAgency_1Normal_Private = value
        End Set
    End Property

    <CategoryAttribute("ListViewItem"),
    Description("Hier geben Sie die Bezeichnung für List-View Item im Bereich 'Wiedervorlage- Auswahl der Faktura-Belege' an.")>
    Public Overridable Property ListViewItemReminderIdentifierBilling_1Normal As String
        Get
            Return ListViewItemReminderIdentifierBilling_1Normal_Private
        End Get
        Set(value As String)
            ListViewItemReminderIdentifierBilling_1Normal_Private = value
        End Set
    End Property

    <CategoryAttribute("ListViewItem"),
    Description("Hier geben Sie die Bezeichnung für List-View Item im Bereich 'Wiedervorlage- Auswahl der Bestell-Belege' an.")>
    Public Overridable Property ListViewItemReminderIdentifierOrdering_1Normal As String
        Get
            Return ListViewItemReminderIdentifierOrdering_1Normal_Private
        End Get
        Set(value As String)
            ListViewItemReminderIdentifierOrdering_1Normal_Private = value
        End Set
    End Property

    <CategoryAttribute("ListViewItem"),
    Description("Hier geben Sie die Bezeichnung für List-View Item im Bereich 'Wiedervorlage- Auswahl der Belege' an.")>
    Public Overridable Property ListViewItemReminderIdentifierDocument_1Normal As String
        Get
            Return ListViewItemReminderIdentifierDocument_1Normal_Private
        End Get
        Set(value As String)
            ListViewItemReminderIdentifierDocument_1Normal_Private = value
        End Set
    End Property

    <CategoryAttribute("ListViewItem"),
    Description("Hier geben Sie die Bezeichnung für List-View Item im Bereich 'Wiedervorlage- Auswahl der Musterstück-Rückgabedatum' an.")>
    Public Overridable Property ListViewItemReminderIdentifierDocumentPositionModel_1Normal As String
        Get
            Return ListViewItemReminderIdentifierDocumentPositionModel_1Normal_Private
        End Get
        Set(value As String)
            ListViewItemReminderIdentifierDocumentPositionModel_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The three AddressCharacter texts give a translator one slot each for the standard visitor,
    ''' billing and shipping address. They share the ListViewItem category with the placeholder and
    ''' reminder texts above.
    ''' </summary>
    <CategoryAttribute("ListViewItem"),
    Description("Hier geben Sie die Bezeichnung für List-View Item im Bereich 'Report-Nachselektion Stammsatzlisten - Anzeige der Standard-Besuchsadresse' an.")>
    Public Overridable Property ListViewItemAddressCharacterStandardVisitorAddress_1Normal As String
        Get
            Return ListViewItemAddressCharacterStandardVisitorAddress_1Normal_Private
        End Get
        Set(value As String)
            ListViewItemAddressCharacterStandardVisitorAddress_1Normal_Private = value
        End Set
    End Property

    <CategoryAttribute("ListViewItem"),
    Description("Hier geben Sie die Bezeichnung für List-View Item im Bereich 'Report-Nachselektion Stammsatzlisten - Anzeige der Standard-Rechnungsadresse' an.")>
    Public Overridable Property ListViewItemAddressCharacterStandardBillingAddress_1Normal As String
        Get
            Return ListViewItemAddressCharacterStandardBillingAddress_1Normal_Private
        End Get
        Set(value As String)
            ListViewItemAddressCharacterStandardBillingAddress_1Normal_Private = value
        End Set
    End Property

    <CategoryAttribute("ListViewItem"),
    Description("Hier geben Sie die Bezeichnung für List-View Item im Bereich 'Report-Nachselektion Stammsatzlisten - Anzeige der Standard-Lieferadresse' an.")>
    Public Overridable Property ListViewItemAddressCharacterStandardShippingAddress_1Normal As String
        Get
            Return ListViewItemAddressCharacterStandardShippingAddress_1Normal_Private
        End Get
        Set(value As String)
            ListViewItemAddressCharacterStandardShippingAddress_1Normal_Private = value
        End Set
    End Property

#End Region
#Region "RadioButton-Bezeichnungen"

    ''' <summary>
    ''' Radio-button texts come in pairs that share a prefix: the _1Normal member is the caption and
    ''' the _3ToolTipNormal member is the tooltip for the same button. The two halves of a pair use
    ''' independent fields, so updating a caption leaves its tooltip unchanged and a translation
    ''' must set both.
    ''' </summary>
    <CategoryAttribute("RadioButton"),
    Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'alle Wiedervorlagen' an.")>
    Public Overridable Property RadioButtonSearchReminderAll_1Normal As String
        Get
            Return RadioButtonSearchReminderAll_1Normal_Private
        End Get
        Set(value As String)
            RadioButtonSearchReminderAll_1Normal_Private = value
        End Set
    End Property

    <CategoryAttribute("RadioButton"),
    Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'alle Wiedervorlagen' an.")>
    Public Overridable Property RadioButtonSearchReminderAll_3ToolTipNormal As String
        Get
            Return RadioButtonSearchReminderAll_3ToolTipNormal_Private
        End Get
        Set(value As String)
            RadioButtonSearchReminderAll_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Due pairs with All as two alternative reminder filters; their descriptions distinguish all
    ''' reminders from reminders due by date. Only the texts are kept here; nothing in this code
    ''' chooses between the two.
    ''' </summary>
    <CategoryAttribute("RadioButton"),
    Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'nur fällige Wiedervorlagen laut Datum' an.")>
    Public Overridable Property RadioButtonSearchReminderDue_1Normal As String
        Get
            Return RadioButtonSearchReminderDue_1Normal_Private
        End Get
        Set(value As String)
            RadioButtonSearchReminderDue_1Normal_Private = value
        End Set
    End Property

    <CategoryAttribute("RadioButton"),
    Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'nur fällige Wiedervorlagen laut Datum' an.")>
    Public Overridable Property RadioButtonSearchReminderDue_3ToolTipNormal As String
        Get
            Return RadioButtonSearchReminderDue_3ToolTipNormal_Private
        End Get
        Set(value As String)
            RadioButtonSearchReminderDue_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Letter, EMail and Fax are the serial-function choices, each with a caption and a tooltip.
    ''' That makes six properties over six separate fields, and none of them falls back to another
    ''' when left unset.
    ''' </summary>
    <CategoryAttribute("RadioButton"),
    Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Serien-Funktion - Auswahl Serien-Brief' an.")>
    Public Overridable Property RadioButtonSearchFilterSerialFunctionLetter_1Normal As String
        Get
            Return RadioButtonSearchFilterSerialFunctionLetter_1Normal_Private
        End Get
        Set(value As String)
            RadioButtonSearchFilterSerialFunctionLetter_1Normal_Private = value
        End Set
    End Property

    <CategoryAttribute("RadioButton"),
    Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Serien-Funktion - Auswahl Serien-Brief' an.")>
    Public Overridable Property RadioButtonSearchFilterSerialFunctionLetter_3ToolTipNormal As String
        Get
            Return RadioButtonSearchFilterSerialFunctionLetter_3ToolTipNormal_Private
        End Get
        Set(value As String)
            RadioButtonSearchFilterSerialFunctionLetter_3ToolTipNormal_Private = value
        End Set
    End Property

    <CategoryAttribute("RadioButton"),
    Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Serien-Funktion - Auswahl Serien E-Mail' an.")>
    Public Overridable Property RadioButtonSearchFilterSerialFunctionEMail_1Normal As String
        Get
            Return RadioButtonSearchFilterSerialFunctionEMail_1Normal_Private
        End Get
        Set(value As String)
            RadioButtonSearchFilterSerialFunctionEMail_1Normal_Private = value
        End Set
    End Property

    <CategoryAttribute("RadioButton"),
    Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Serien-Funktion - Auswahl Serien E-Mail' an.")>
    Public Overridable Property RadioButtonSearchFilterSerialFunctionEMail_3ToolTipNormal As String
        Get
            Return RadioButtonSearchFilterSerialFunctionEMail_3ToolTipNormal_Private
        End Get
        Set(value As String)
            RadioButtonSearchFilterSerialFunctionEMail_3ToolTipNormal_Private = value
        End Set
    End Property

    <CategoryAttribute("RadioButton"),
    Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Serien-Funktion - Auswahl Serien-Fax' an.")>
    Public Overridable Property RadioButtonSearchFilterSerialFunctionFax_1Normal As String
        Get
            Return RadioButtonSearchFilterSerialFunctionFax_1Normal_Private
        End Get
        Set(value As String)
            RadioButtonSearchFilterSerialFunctionFax_1Normal_Private = value
        End Set
    End Property

    <CategoryAttribute("RadioButton"),
    Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Serien-Funktion - Auswahl Serien-Fax' an.")>
    Public Overridable Property RadioButtonSearchFilterSerialFunctionFax_3ToolTipNormal As String
        Get
            Return RadioButtonSearchFilterSerialFunctionFax_3ToolTipNormal_Private
        End Get
        Set(value As String)
            RadioButtonSearchFilterSerialFunctionFax_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The priority captions switch to the Text type with auto-implemented storage and content
    ''' serialization, so each stays Nothing until an instance is assigned. The six levels None,
    ''' Normal, Low, Middle, High and Directly are separate properties, and no order or numeric
    ''' value between them is expressed here.
    ''' </summary>
    <CategoryAttribute("RadioButton"),
    Description("Hier geben Sie die Beschriftung der RadioButton für 'Radio-Button - Priorität - keine' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Priority_None As Text

    <CategoryAttribute("RadioButton"),
    Description("Hier geben Sie die Beschriftung der RadioButton für 'Radio-Button - Priorität - Normal' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Priority_Normal As Text

    <CategoryAttribute("RadioButton"),
    Description("Hier geben Sie die Beschriftung der RadioButton für 'Radio-Button - Priorität - Niedrig' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Priority_Low As Text

    <CategoryAttribute("RadioButton"),
    Description("Hier geben Sie die Beschriftung der RadioButton für 'Radio-Button - Priorität - Mittel' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Priority_Middle As Text

    <CategoryAttribute("RadioButton"),
    Description("Hier geben Sie die Beschriftung der RadioButton für 'Radio-Button - Priorität - Hoch' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Priority_High As Text

    <CategoryAttribute("RadioButton"),
    Description("Hier geben Sie die Beschriftung der RadioButton für 'Radio-Button - Priorität - Sofort' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Priority_Directly As Text

#End Region
#Region "CheckBox-Bezeichnungen"

    ''' <summary>
    ''' The check-box captions cover five document kinds: offer, order, delivery note, bill and
    ''' credit note. Each is its own Text property that stays Nothing until an instance is assigned,
    ''' so a reader should expect Nothing for any caption a language class leaves unset.
    ''' </summary>
    <CategoryAttribute("CheckBox"),
    Description("Hier geben Sie die Beschriftung der Checkbox für 'Angebot' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Offering As Text

    <CategoryAttribute("CheckBox"),
    Description("Hier geben Sie die Beschriftung der Checkbox für 'Auftrag' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Order As Text

    <CategoryAttribute("CheckBox"),
    Description("Hier geben Sie die Beschriftung der Checkbox für 'Lieferschein' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Delivery As Text

    <CategoryAttribute("CheckBox"),
    Description("Hier geben Sie die Beschriftung der Checkbox für 'Rechnung' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Bill As Text

    <CategoryAttribute("CheckBox"),
    Description("Hier geben Sie die Beschriftung der Checkbox für 'Gutschrift' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Credit As Text

#End Region

    '--------------------------------------------------------------------------
    ' Remote-backup
    '--------------------------------------------------------------------------

    <CategoryAttribute("RemoteBackup"),
    Description("Hier geben Sie die Beschriftung für die Schaltfläche '' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property LabelHeadline_RemoteBackup As Text

    ''' <summary>
    ''' The two RemoteBackup properties share one category and follow the same auto-implemented Text
    ''' pattern as the check boxes. The headline and the current-task caption are independent, so
    ''' setting one does not fill the other.
    ''' </summary>
    <CategoryAttribute("RemoteBackup"),
    Description("Hier geben Sie die Beschriftung für die Schaltfläche '' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Label_RemoteBackup_CaptionCurrentTask As Text

End Class
