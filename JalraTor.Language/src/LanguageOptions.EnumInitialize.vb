Imports System.ComponentModel

Partial Class LanguageOptions
    Implements iLanguage_KanBan

#Region "TabPage 'Programm-Workflow'"
    ''' <summary>
    ''' Auto-implemented Overridable strings: each reads back as Nothing until a loader or a derived
    ''' language class assigns it, not as an empty string. The Category text is the group header in
    ''' the property grid, so every tab caption in this region has to carry exactly
    ''' "Workflow_Program" to be listed together. Any spelling difference starts a separate group.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung für das TabPage 'Programm-Workflow Voreinstellung-Kunde' an.")>
    <Category("Workflow_Program")>
    Public Overridable Property TabPage_WorkflowProgramDefaultCustomer_1Normal As String

    ''' <summary>
    ''' Shares the Category string of the customer caption above, so the grid places both in one
    ''' group. The Description text appears in the grid's help pane for the selected row. The
    ''' caption itself is the property value, not that text.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung für das TabPage 'Programm-Workflow Voreinstellung-Lieferant' an.")>
    <Category("Workflow_Program")>
    Public Overridable Property TabPage_WorkflowProgramDefaultDistributor_1Normal As String

    ''' <summary>
    ''' Within a group the property grid sorts entries alphabetically by name by default. The order
    ''' of the declarations in this region therefore does not set the order in which the captions
    ''' are listed.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung für das TabPage 'Programm-Workflow Voreinstellung-Hersteller' an.")>
    <Category("Workflow_Program")>
    Public Overridable Property TabPage_WorkflowProgramDefaultProducer_1Normal As String

    ''' <summary>
    ''' Like every auto-implemented entry here, the value sits in a compiler-generated backing
    ''' field. The getter returns exactly what the last assignment stored, including Nothing.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung für das TabPage 'Programm-Workflow Voreinstellung-Objekt' an.")>
    <Category("Workflow_Program")>
    Public Overridable Property TabPage_WorkflowProgramDefaultObject_1Normal As String

    ''' <summary>
    ''' A derived language class that overrides this entry replaces the getter and setter together.
    ''' Unless the override calls MyBase, the backing field in this class is no longer read or
    ''' written.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung für das TabPage 'Programm-Workflow Voreinstellung-Vertreter' an.")>
    <Category("Workflow_Program")>
    Public Overridable Property TabPage_WorkflowProgramDefaultAgent_1Normal As String

    <Description("Hier geben Sie die Beschriftung für das TabPage 'Programm-Workflow Voreinstellung-Verband' an.")>
    <Category("Workflow_Program")>
    Public Overridable Property TabPage_WorkflowProgramDefaultAssociation_1Normal As String

    ''' <summary>
    ''' Each tab caption is a separate property with its own storage. Filling one caption leaves all
    ''' the others at Nothing until they are assigned too.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung für das TabPage 'Programm-Workflow Voreinstellung-Mitarbeiter' an.")>
    <Category("Workflow_Program")>
    Public Overridable Property TabPage_WorkflowProgramDefaultUser_1Normal As String

    <Description("Hier geben Sie die Beschriftung für das TabPage 'Programm-Workflow Voreinstellung-Artikel' an.")>
    <Category("Workflow_Program")>
    Public Overridable Property TabPage_WorkflowProgramDefaultArticle_1Normal As String

    ''' <summary>
    ''' Unlike the Default entries above, this caption name has no Default segment. Code that reads
    ''' captions by property name must use the spelling exactly as declared here.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung für das TabPage 'Programm-Workflow Verhalten' an.")>
    <Category("Workflow_Program")>
    Public Overridable Property TabPage_WorkflowProgramBehavior_1Normal As String

    <Description("Hier geben Sie die Beschriftung für das TabPage 'Programm-Workflow Handelsvertretung' an.")>
    <Category("Workflow_Program")>
    Public Overridable Property TabPage_WorkflowProgramCommercialAgency_1Normal As String

    <Description("Hier geben Sie die Beschriftung für das TabPage 'Programm-Workflow Faktura' an.")>
    <Category("Workflow_Program")>
    Public Overridable Property TabPage_WorkflowProgramBilling_1Normal As String

    ''' <summary>
    ''' The surcharge and discount Description_ entries at the end of this region cover the same
    ''' billing topic. They are filed under CommunicationGroup, so the grid shows them apart from
    ''' this caption.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung für das TabPage 'Programm-Workflow Faktura-Rechnungsumlagen' an.")>
    <Category("Workflow_Program")>
    Public Overridable Property TabPage_WorkflowProgramBillingCostAllocation_1Normal As String

    <Description("Hier geben Sie die Beschriftung für das TabPage 'Programm-Workflow Kasse' an.")>
    <Category("Workflow_Program")>
    Public Overridable Property TabPage_WorkflowProgramBillingCash_1Normal As String

    <Description("Hier geben Sie die Beschriftung für das TabPage 'Programm-Workflow Report-Hintergrundbilder' an.")>
    <Category("Workflow_Program")>
    Public Overridable Property TabPage_WorkflowProgramReportBackGroundImage_1Normal As String

    ''' <summary>
    ''' This Shop caption and the InternetShop caption further down are independent properties.
    ''' Setting one does not fill the other, so a language class has to assign both.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung für das TabPage 'Programm-Workflow Einstellungen Shop' an.")>
    <Category("Workflow_Program")>
    Public Overridable Property TabPage_WorkflowProgramShop_1Normal As String

    <Description("Hier geben Sie die Beschriftung für das TabPage 'Programm-Workflow Einstellungen Phone-Server' an.")>
    <Category("Workflow_Program")>
    Public Overridable Property TabPage_WorkflowProgramPhoneServer_1Normal As String

    <Description("Hier geben Sie die Beschriftung für das TabPage 'Programm-Workflow Internet/Shop' an.")>
    <Category("Workflow_Program")>
    Public Overridable Property TabPage_WorkflowProgramInternetShop_1Normal As String

    <Description("Hier geben Sie die Beschriftung für das TabPage 'Programm-Workflow Voreinstellung Newsletter' an.")>
    <Category("Workflow_Program")>
    Public Overridable Property TabPage_WorkflowProgramDefaultNewsletter_1Normal As String

    ''' <summary>
    ''' Invoicing and the Credit entry that follows are separate captions with separate storage.
    ''' Neither falls back to the other when one is left unset.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung für das TabPage 'Programm-Workflow Voreinstellung Rechnungsversand' an.")>
    <Category("Workflow_Program")>
    Public Overridable Property TabPage_WorkflowProgramDefaultInvoicing_1Normal As String

    <Description("Hier geben Sie die Beschriftung für das TabPage 'Programm-Workflow Voreinstellung Gutschriftversand' an.")>
    <Category("Workflow_Program")>
    Public Overridable Property TabPage_WorkflowProgramDefaultCredit_1Normal As String

    <Description("Hier geben Sie die Beschriftung für das TabPage 'Programm-Workflow Voreinstellung Mahnlauf' an.")>
    <Category("Workflow_Program")>
    Public Overridable Property TabPage_WorkflowProgramDefaultDunning_1Normal As String

    <Description("Hier geben Sie die Beschriftung für das TabPage 'Programm-Workflow Voreinstellung EDI' an.")>
    <Category("Workflow_Program")>
    Public Overridable Property TabPage_WorkflowProgramDefaultEDI_1Normal As String

    <Description("Hier geben Sie die Beschriftung für das TabPage 'Programm-Workflow Voreinstellung Beleg-Kopien' an.")>
    <Category("Workflow_Program")>
    Public Overridable Property TabPage_WorkflowProgramDefaultReportDocumentCopy_1Normal As String

    ''' <summary>
    ''' This is the only caption in the group without the _1Normal ending. A search over this region
    ''' by that suffix skips it, so it has to be matched by its full name.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung für das TabPage 'Programm-Workflow Ebay' an.")>
    <Category("Workflow_Program")>
    Public Overridable Property TabPage_WorkflowProgramEbayConstant As String

    <Description("Hier geben Sie die Beschriftung für das TabPage 'Programm-Workflow Ticket-System' an.")>
    <Category("Workflow_Program")>
    Public Overridable Property TabPage_WorkflowProgramDefaultTicket_1Normal As String

    <Description("Hier geben Sie die Beschriftung für das TabPage 'Programm-Workflow Belege' an.")>
    <Category("Workflow_Program")>
    Public Overridable Property TabPage_WorkflowProgramDefaultDocument_1Normal As String

    ''' <summary>
    ''' The agreement caption is stored on its own. Leaving it unset gives Nothing for this tab only
    ''' and does not affect the other captions.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung für das TabPage 'Programm-Workflow Vertragsbearbeitung' an.")>
    <Category("Workflow_Program")>
    Public Overridable Property TabPage_WorkflowProgramDefaultAgreement_1Normal As String

    <Description("Hier geben Sie die Beschriftung für das TabPage 'Programm-Workflow Bestellungen' an.")>
    <Category("Workflow_Program")>
    Public Overridable Property TabPage_WorkflowProgramDefaultOrder_1Normal As String

    <Description("Hier geben Sie die Beschriftung für das TabPage 'Programm-Workflow Kalender' an.")>
    <Category("Workflow_Program")>
    Public Overridable Property TabPage_WorkflowProgramDefaultCalendar_1Normal As String

    <Description("Hier geben Sie die Beschriftung für das TabPage 'Programm-Workflow Automatische Wiedervorlagen' an.")>
    <Category("Workflow_Program")>
    Public Overridable Property TabPage_WorkflowProgramAutoReminder_1Normal As String

    ''' <summary>
    ''' The KanBan caption is grouped with the other workflow tabs by its Category string alone. It
    ''' is kept apart from the KanBan property regions further down in the class.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung für das TabPage 'Programm-Workflow KanBan' an.")>
    <Category("Workflow_Program")>
    Public Overridable Property TabPage_WorkflowProgramKanBan_1Normal As String

    <Description("Hier geben Sie die Beschriftung für das TabPage 'Programm-Workflow Mail-Einstellungen' an.")>
    <Category("Workflow_Program")>
    Public Overridable Property TabPage_WorkflowProgramDefaultSMTP_1Normal As String

    ''' <summary>
    ''' Access and Savety are two separate captions, even though both Description texts mention
    ''' security. Each therefore needs its own value.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung für das TabPage 'Programm-Workflow Zugriff/Sicherheit' an.")>
    <Category("Workflow_Program")>
    Public Overridable Property TabPage_WorkflowProgramDefaultAccess_1Normal As String

    <Description("Hier geben Sie die Beschriftung für das TabPage 'Programm-Workflow Sicherheit' an.")>
    <Category("Workflow_Program")>
    Public Overridable Property TabPage_WorkflowProgramDefaultSavety_1Normal As String

    ''' <summary>
    ''' Import is the last tab caption in this group. The entries after it hold message text, not
    ''' captions.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung für das TabPage 'Programm-Workflow Voreinstellung-Import' an.")>
    <Category("Workflow_Program")>
    Public Overridable Property TabPage_WorkflowProgramDefaultImport_1Normal As String

    ''' <summary>
    ''' This entry and the next hold message-box text rather than tab captions. They carry the same
    ''' Category string, so the grid lists them in the Workflow_Program group among the captions.
    ''' </summary>
    <Description("Hier geben Sie die Nachricht einer Message-Box für das Speichern von Programm-Workflow - Neustart erforderlich - ein.")>
    <Category("Workflow_Program")>
    Public Overridable Property Message_WorkflowProgramSaveInfo As String

    ''' <summary>
    ''' A second save message, described as the one for saving while two-factor authentication is
    ''' switched on. It has its own storage, so its wording is set independently of the plain save
    ''' message above.
    ''' </summary>
    <Description("Hier geben Sie die Nachricht einer Message-Box für das Speichern von Programm-Workflow - Zwei Faktor Authentifizierung eingeschaltet -  ein.")>
    <Category("Workflow_Program")>
    Public Overridable Property Message_WorkflowProgramSaveInfo_TFAMail As String

    ''' <summary>
    ''' These two entries are filed under "CommunicationGroup", so the property grid lists them
    ''' there and not with the Workflow_Program entries around them in this region. The Category
    ''' string alone decides which group an entry appears in.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Fakturation-Rechnungsumlagen - Zuschlag' an.")>
    <Category("CommunicationGroup")>
    Public Overridable Property Description_WorkflowProgramBillingCostAllocationAddition_1Normal As String

    ''' <summary>
    ''' Counterpart of the surcharge entry above. Both must be assigned for both description fields
    ''' to have text, because neither falls back to the other.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Fakturation-Rechnungsumlagen - Abschlag' an.")>
    <Category("CommunicationGroup")>
    Public Overridable Property Description_WorkflowProgramBillingCostAllocationReduction_1Normal As String
#End Region

#Region "Properties KanBan"
#Region "Button"
    ''' <summary>
    ''' With Content, designer serialization writes the properties inside the TextType instead of
    ''' assigning a new object reference. The instance the getter returns is therefore the one that
    ''' gets filled in. Being Overridable, a derived language class can supply its own TextType.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Workflow - Programm - Shop' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    <Category("Workflow_Program_Shop")>
    Public Overridable Property btn_Workflow_Program_Shop As TextType
        Get
            ' Returns the stored instance itself. Because the setter's Is Nothing test only
            ' compiles for a reference type, a caller that changes properties on the returned
            ' object changes the text held here.
            Return _btn_Workflow_Program_Shop
        End Get
        Set(value As TextType)
            ' An assignment of Nothing is ignored and the previous TextType stays, so this entry
            ' cannot be cleared through the setter. The String properties below have no such check
            ' and do store Nothing.
            If Not value Is Nothing Then
                ' Assignment replaces the stored reference. A caller still holding the previous
                ' TextType keeps a separate object, and changes to it no longer reach this
                ' property.
                _btn_Workflow_Program_Shop = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' From here the entries are String properties backed by explicit _Private members instead of
    ''' auto-properties. Get and set pass the value straight through, with no trimming, defaulting
    ''' or Nothing check. Labels come in pairs in the Workflow_Program_Shop group: the _1Normal
    ''' entry is the visible caption and the _3ToolTipNormal entry is its tooltip. Renaming one half
    ''' of a pair breaks that naming pattern.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Workflow Shop-Info' an.")>
    <Category("Workflow_Program_Shop")>
    Public Overridable Property LabelHeadline_WorkflowProgramShop_1Normal As String
        Get
            ' Returns the backing member unchanged, so whatever it was last given, including
            ' Nothing, reaches the caller as is.
            Return LabelHeadline_WorkflowProgramShop_1Normal_Private
        End Get
        Set(value As String)
            ' Overwrites the backing member directly. An override in a derived class that does not
            ' call MyBase leaves this member unchanged.
            LabelHeadline_WorkflowProgramShop_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Tooltip half of the headline pair above. It has its own backing member, so setting the
    ''' caption leaves the tooltip as it was.
    ''' </summary>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Workflow Shop-Info' an.")>
    <Category("Workflow_Program_Shop")>
    Public Overridable Property LabelHeadline_WorkflowProgramShop_3ToolTipNormal As String
        Get
            ' Gives back only the tooltip member. The caption getter above reads a different
            ' member, so the two values never mix.
            Return LabelHeadline_WorkflowProgramShop_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelHeadline_WorkflowProgramShop_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' The schema-search heading is separate from the Shop-Info heading above. Each label gets its
    ''' own text even where the wording overlaps.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Workflow - Suche nach Shop-Schema' an.")>
    <Category("Workflow_Program_Shop")>
    Public Overridable Property LabelHeadline_WorkflowProgramShopSchemaSearch_1Normal As String
        Get
            Return LabelHeadline_WorkflowProgramShopSchemaSearch_1Normal_Private
        End Get
        Set(value As String)
            ' Stores the value as given, like every setter in this region. Whitespace or Nothing
            ' is kept exactly as assigned.
            LabelHeadline_WorkflowProgramShopSchemaSearch_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Tooltip for the schema-search heading, paired with the entry above through the
    ''' _3ToolTipNormal ending.
    ''' </summary>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Workflow - Suche nach Shop-Schema' an.")>
    <Category("Workflow_Program_Shop")>
    Public Overridable Property LabelHeadline_WorkflowProgramShopSchemaSearch_3ToolTipNormal As String
        Get
            Return LabelHeadline_WorkflowProgramShopSchemaSearch_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelHeadline_WorkflowProgramShopSchemaSearch_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Heading for the list of shop schemas. The five ListViewItem entries that follow hold one
    ''' text each, numbered 1 to 5, so a sixth schema would need its own property here.
    ''' </summary>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Shop-Schema' an.")>
    <Category("Workflow_Program_Shop")>
    Public Overridable Property ListViewHeadline_WorkflowProgramShopSchema_1Normal As String
        Get
            ' The heading text is held apart from the five item texts below. Changing it does not
            ' rename any list entry.
            Return ListViewHeadline_WorkflowProgramShopSchema_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadline_WorkflowProgramShopSchema_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Each schema item is a numbered property with its own backing member. Items can therefore be
    ''' set one at a time, and an unset item reads as whatever its member holds.
    ''' </summary>
    <Description("Hier geben Sie die Bezeichnung für List-View Item im Bereich 'Workflow - Schop - Auswahl Schema 1' an.")>
    <Category("Workflow_Program_Shop")>
    Public Overridable Property ListViewItem_WorkflowProgramShopSchema1_1Normal As String
        Get
            Return ListViewItem_WorkflowProgramShopSchema1_1Normal_Private
        End Get
        Set(value As String)
            ListViewItem_WorkflowProgramShopSchema1_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' The number in the name is the only link between this property and schema 2. Nothing in the
    ''' code derives it from a position.
    ''' </summary>
    <Description("Hier geben Sie die Bezeichnung für List-View Item im Bereich 'Workflow - Schop - Auswahl Schema 2' an.")>
    <Category("Workflow_Program_Shop")>
    Public Overridable Property ListViewItem_WorkflowProgramShopSchema2_1Normal As String
        Get
            Return ListViewItem_WorkflowProgramShopSchema2_1Normal_Private
        End Get
        Set(value As String)
            ListViewItem_WorkflowProgramShopSchema2_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Same pattern for schema 3: a pass-through getter and setter over a dedicated backing member.
    ''' </summary>
    <Description("Hier geben Sie die Bezeichnung für List-View Item im Bereich 'Workflow - Schop - Auswahl Schema 3' an.")>
    <Category("Workflow_Program_Shop")>
    Public Overridable Property ListViewItem_WorkflowProgramShopSchema3_1Normal As String
        Get
            Return ListViewItem_WorkflowProgramShopSchema3_1Normal_Private
        End Get
        Set(value As String)
            ListViewItem_WorkflowProgramShopSchema3_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Schema 4 follows the same pattern. A caller fills the list entries by naming each numbered
    ''' property in turn.
    ''' </summary>
    <Description("Hier geben Sie die Bezeichnung für List-View Item im Bereich 'Workflow - Schop - Auswahl Schema 4' an.")>
    <Category("Workflow_Program_Shop")>
    Public Overridable Property ListViewItem_WorkflowProgramShopSchema4_1Normal As String
        Get
            Return ListViewItem_WorkflowProgramShopSchema4_1Normal_Private
        End Get
        Set(value As String)
            ListViewItem_WorkflowProgramShopSchema4_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Last of the numbered items. There is no indexer over the five entries, so code that walks
    ''' the schemas must reference schema 1 through schema 5 explicitly.
    ''' </summary>
    <Description("Hier geben Sie die Bezeichnung für List-View Item im Bereich 'Workflow - Schop - Auswahl Schema 5' an.")>
    <Category("Workflow_Program_Shop")>
    Public Overridable Property ListViewItem_WorkflowProgramShopSchema5_1Normal As String
        Get
            Return ListViewItem_WorkflowProgramShopSchema5_1Normal_Private
        End Get
        Set(value As String)
            ListViewItem_WorkflowProgramShopSchema5_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' The Label_ entries from here pair a caption with a tooltip, as the headline entries above
    ''' do. The Label_ and LabelHeadline_ prefixes keep ordinary labels and headings apart in the
    ''' grid's alphabetical listing.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Voreinstellung Shop' ein.")>
    <Category("Workflow_Program_Shop")>
    Public Overridable Property Label_WorkflowProgramShop_1Normal As String
        Get
            Return Label_WorkflowProgramShop_1Normal_Private
        End Get
        Set(value As String)
            Label_WorkflowProgramShop_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Tooltip for the shop default label. It stays at whatever its backing member holds until
    ''' assigned, independent of the caption.
    ''' </summary>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Voreinstellung Shop' ein.")>
    <Category("Workflow_Program_Shop")>
    Public Overridable Property Label_WorkflowProgramShop_3ToolTipNormal As String
        Get
            Return Label_WorkflowProgramShop_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_WorkflowProgramShop_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Caption for the shop-name label. Like the other shop labels, it holds only text, and the
    ''' getter and setter do no validation.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Shop - Shop-Name' ein.")>
    <Category("Workflow_Program_Shop")>
    Public Overridable Property Label_WorkflowProgramShopName_1Normal As String
        Get
            Return Label_WorkflowProgramShopName_1Normal_Private
        End Get
        Set(value As String)
            Label_WorkflowProgramShopName_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Tooltip partner of the shop-name caption. Both must be set for the label and its hover text
    ''' to carry wording.
    ''' </summary>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Shop - Shop-Name' ein.")>
    <Category("Workflow_Program_Shop")>
    Public Overridable Property Label_WorkflowProgramShopName_3ToolTipNormal As String
        Get
            Return Label_WorkflowProgramShopName_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_WorkflowProgramShopName_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' The label for the article-listing schema is distinct from the ListViewHeadline entry above.
    ''' One names the field, the other heads the list of choices.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Shop - Schema der Artikeellistung' ein.")>
    <Category("Workflow_Program_Shop")>
    Public Overridable Property Label_WorkflowProgramShopSchema_1Normal As String
        Get
            Return Label_WorkflowProgramShopSchema_1Normal_Private
        End Get
        Set(value As String)
            Label_WorkflowProgramShopSchema_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Tooltip for the schema label. Its setter stores the value directly, as the caption's setter
    ''' does.
    ''' </summary>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Shop - Schema der Artikeellistung' ein.")>
    <Category("Workflow_Program_Shop")>
    Public Overridable Property Label_WorkflowProgramShopSchema_3ToolTipNormal As String
        Get
            Return Label_WorkflowProgramShopSchema_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_WorkflowProgramShopSchema_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Holds only the label text for the maximum article icon size. The grid shows it under
    ''' Workflow_Program_Shop with the other shop labels.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Shop - Maximale Größe der Artikel-Icon:' ein.")>
    <Category("Workflow_Program_Shop")>
    Public Overridable Property Label_WorkflowProgramShopMaxSizeArticleIcon_1Normal As String
        Get
            Return Label_WorkflowProgramShopMaxSizeArticleIcon_1Normal_Private
        End Get
        Set(value As String)
            ' The last setter in this group. Like all the String setters in this region, it stores
            ' the value without a Nothing check, unlike the TextType button property.
            Label_WorkflowProgramShopMaxSizeArticleIcon_1Normal_Private = value
        End Set
    End Property
#End Region

#End Region

End Class
