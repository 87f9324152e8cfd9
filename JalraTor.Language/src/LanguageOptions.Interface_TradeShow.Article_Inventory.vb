Imports CSDatabaseLanguage.Components.ModuleLanguage.DatabaseLanguageExtension
Imports CSStringOperations
Imports CSLanguageEnumeration

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Workflow_Program_CustomerPortal"
    ''' <summary>
    ''' The three captions in this region label the contract display choices named in their
    ''' descriptions: active contracts, active and future contracts, and all contracts. The property
    ''' grid groups entries by the exact category text, so a category spelled even slightly
    ''' differently shows up as a separate group.
    ''' </summary>
    <ComponentModel.Category("Workflow_Program_CustomerPortal")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Workflow - Programm - Voreinstellung - Verträge - Anzeige - aktive Verträge' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Program_CustomerPortal_Agreement_Show_Active As Text
        Get
            ' The getter returns the stored reference as it is and creates nothing on demand, so a
            ' caption that was never set reads as Nothing.
            Return _rad_Workflow_Program_CustomerPortal_Agreement_Show_Active
        End Get
        Set(value As Text)
            ' The value is stored as given. There is no check for Nothing or an empty caption, and
            ' no change notification is raised.
            _rad_Workflow_Program_CustomerPortal_Agreement_Show_Active = value
        End Set
    End Property

    <ComponentModel.Category("Workflow_Program_CustomerPortal")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Workflow - Programm - Voreinstellung - Verträge - Anzeige - aktive und zukünftige Verträge' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Program_CustomerPortal_Agreement_Show_ActiveFuture As Text
        Get
            ' The getter returns the field exactly as last assigned. If no caption was ever stored
            ' for the active-and-future choice, a caller reads Nothing and gets no fallback
            ' wording.
            Return _rad_Workflow_Program_CustomerPortal_Agreement_Show_ActiveFuture
        End Get
        Set(value As Text)
            ' The assignment replaces only this option's caption. The Active and All captions keep
            ' their own fields and are not touched.
            _rad_Workflow_Program_CustomerPortal_Agreement_Show_ActiveFuture = value
        End Set
    End Property

    ''' <summary>
    ''' All three contract display captions share the category text Workflow_Program_CustomerPortal,
    ''' so the property grid lists this All entry beside the Active and ActiveFuture entries.
    ''' </summary>
    <ComponentModel.Category("Workflow_Program_CustomerPortal")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Workflow - Programm - Voreinstellung - Verträge - Anzeige - alle Verträge' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Program_CustomerPortal_Agreement_Show_All As Text
        Get
            ' Two reads with no assignment in between return the same stored value, because
            ' nothing is rebuilt or recomputed in the getter.
            Return _rad_Workflow_Program_CustomerPortal_Agreement_Show_All
        End Get
        Set(value As Text)
            ' No validation runs here. Assigning Nothing clears this caption, and the next read of
            ' the property returns Nothing.
            _rad_Workflow_Program_CustomerPortal_Agreement_Show_All = value
        End Set
    End Property
#End Region

#Region "Interface"

    ''' <summary>
    ''' This region holds the label, checkbox and radio button captions of the trade-show exchange
    ''' screen. The prefixes lbl_, chk_ and rad_ match the control kind named in each description.
    ''' The description is the help text the property grid shows for the selected entry, and it
    ''' stays German whichever language is being edited.
    ''' </summary>
    <ComponentModel.Category("Interface")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'System - Schnittstellen - Messe - Überschrift' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_TradeShow_Headline As Text
        Get
            ' The headline getter supplies no default text. A headline that was never set reaches
            ' any caller as Nothing.
            Return _lbl_Interface_TradeShow_Headline
        End Get
        Set(value As Text)
            ' A new headline replaces the old one without raising any event. Code that read the
            ' old caption earlier keeps it until it reads this property again.
            _lbl_Interface_TradeShow_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' The export info label has its own property and backing field, separate from the headline.
    ''' Each language can therefore word the two captions differently, even though both sit in the
    ''' Interface category.
    ''' </summary>
    <ComponentModel.Category("Interface")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'System - Schnittstellen - Messe - Überschrift' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_TradeShow_Export_Info As Text
        Get
            ' The getter returns _lbl_Interface_TradeShow_Export_Info unchanged, with no link to
            ' the headline's value.
            Return _lbl_Interface_TradeShow_Export_Info
        End Get
        Set(value As Text)
            ' Only the export info field is overwritten. The headline stored in
            ' _lbl_Interface_TradeShow_Headline stays as it was.
            _lbl_Interface_TradeShow_Export_Info = value
        End Set
    End Property

    ''' <summary>
    ''' There is one selection label per exchanged entity: customers, distributors, agents, users
    ''' and articles. Each has matching radio button captions further down.
    ''' </summary>
    <ComponentModel.Category("Interface")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'System - Schnittstellen - Messe - Auswahl Kunden' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_TradeShow_SelectCustomer As Text
        Get
            ' The customer selection label is read straight from its own field. It is not combined
            ' with the customer radio button captions that follow later in this region.
            Return _lbl_Interface_TradeShow_SelectCustomer
        End Get
        Set(value As Text)
            ' Setting this label leaves rad_Interface_TradeShow_SelectCustomer_All and
            ' rad_Interface_TradeShow_SelectCustomer_Marked as they were, because every caption
            ' has a field of its own.
            _lbl_Interface_TradeShow_SelectCustomer = value
        End Set
    End Property

    ''' <summary>
    ''' The distributor selection label heads the two rad_Interface_TradeShow_SelectDistributor_*
    ''' captions further down. Its description names suppliers (Lieferanten) for the entity called
    ''' Distributor in the property names.
    ''' </summary>
    <ComponentModel.Category("Interface")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'System - Schnittstellen - Messe - Auswahl Lieferanten' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_TradeShow_SelectDistributor As Text
        Get
            ' The getter hands back the stored distributor label without checking it for Nothing
            ' or for empty text.
            Return _lbl_Interface_TradeShow_SelectDistributor
        End Get
        Set(value As Text)
            ' The value is stored as given. An empty caption is kept as empty and is not replaced
            ' by any default.
            _lbl_Interface_TradeShow_SelectDistributor = value
        End Set
    End Property

    ''' <summary>
    ''' The property is Overridable, so a derived language class can replace its getter. Callers
    ''' that want the effective caption should read the property rather than
    ''' _lbl_Interface_TradeShow_SelectAgent.
    ''' </summary>
    <ComponentModel.Category("Interface")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'System - Schnittstellen - Messe - Auswahl Vertreter' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_TradeShow_SelectAgent As Text
        Get
            ' The getter returns the agent label field directly.
            Return _lbl_Interface_TradeShow_SelectAgent
        End Get
        Set(value As Text)
            ' Assigning here changes only the agent label. The
            ' rad_Interface_TradeShow_SelectAgent_All and _Marked captions are kept separately.
            _lbl_Interface_TradeShow_SelectAgent = value
        End Set
    End Property

    ''' <summary>
    ''' The user selection label's description names employees (Mitarbeiter), and it is the heading
    ''' over the single rad_Interface_TradeShow_SelectUser_All caption.
    ''' </summary>
    <ComponentModel.Category("Interface")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'System - Schnittstellen - Messe - Auswahl Mitarbeiter' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_TradeShow_SelectUser As Text
        Get
            ' Reading returns the stored user label as it is, Nothing included.
            Return _lbl_Interface_TradeShow_SelectUser
        End Get
        Set(value As Text)
            ' The label is stored without a change notification, like every other setter in this
            ' class.
            _lbl_Interface_TradeShow_SelectUser = value
        End Set
    End Property

    ''' <summary>
    ''' DesignerSerializationVisibility.Content makes the Windows Forms designer serialize the
    ''' members of the Text object held here, rather than the property's reference itself. The same
    ''' attribute is on every property in this class.
    ''' </summary>
    <ComponentModel.Category("Interface")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'System - Schnittstellen - Messe - Auswahl Artikel' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_TradeShow_SelectArticle As Text
        Get
            ' The article label getter returns its field unchanged.
            Return _lbl_Interface_TradeShow_SelectArticle
        End Get
        Set(value As Text)
            ' Replacing the article label leaves the three article radio button captions (All,
            ' Marked and SelectedDistributor) as they are.
            _lbl_Interface_TradeShow_SelectArticle = value
        End Set
    End Property

    ''' <summary>
    ''' This label heads the available-stock options. The three
    ''' chk_Interface_TradeShow_AvailableStock_* captions below belong under it.
    ''' </summary>
    <ComponentModel.Category("Interface")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'System - Schnittstellen - Messe - Berechnung des verfügbaren Bestandes' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_TradeShow_AvailableStock As Text
        Get
            ' The getter returns the stock heading from its field. It holds no link to the
            ' checkbox captions listed under it.
            Return _lbl_Interface_TradeShow_AvailableStock
        End Get
        Set(value As Text)
            ' Setting the heading does not change the three
            ' chk_Interface_TradeShow_AvailableStock_* captions.
            _lbl_Interface_TradeShow_AvailableStock = value
        End Set
    End Property

    ''' <summary>
    ''' Each checkbox caption is its own property, so a translation can change one option's wording
    ''' without touching the others.
    ''' </summary>
    <ComponentModel.Category("Interface")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Schnittstelle - Import - Statistik-Werte mit übergeben' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Interface_TradeShow_WithStatistic As Text
        Get
            ' The statistics checkbox caption is read straight from its field. Its description
            ' places it under the import and speaks of passing statistic values along.
            Return _chk_Interface_TradeShow_WithStatistic
        End Get
        Set(value As Text)
            ' The caption is stored as given, with no check for Nothing.
            _chk_Interface_TradeShow_WithStatistic = value
        End Set
    End Property

    ''' <summary>
    ''' According to the descriptions, the three stock checkboxes are worded as actual stock, minus
    ''' order stock and plus booking stock. Only the wording is held here.
    ''' </summary>
    <ComponentModel.Category("Interface")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Schnittstelle - Import - Verfügbarer Bestand aus IST-Bestand' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Interface_TradeShow_AvailableStock_Actual As Text
        Get
            ' The getter returns the actual-stock caption unchanged.
            Return _chk_Interface_TradeShow_AvailableStock_Actual
        End Get
        Set(value As Text)
            ' Assigning here affects only the actual-stock checkbox wording. The Order and Booking
            ' captions keep their own fields.
            _chk_Interface_TradeShow_AvailableStock_Actual = value
        End Set
    End Property

    ''' <summary>
    ''' The order checkbox's description words the option as available stock minus order stock. Only
    ''' that wording is stored here.
    ''' </summary>
    <ComponentModel.Category("Interface")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Schnittstelle - Import - Verfügbarer Bestand abzüglich Auftrags-Bestand' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Interface_TradeShow_AvailableStock_Order As Text
        Get
            ' Reading returns the stored order-stock caption, or Nothing if none was set.
            Return _chk_Interface_TradeShow_AvailableStock_Order
        End Get
        Set(value As Text)
            ' The new caption overwrites the old one, and no other field is touched.
            _chk_Interface_TradeShow_AvailableStock_Order = value
        End Set
    End Property

    ''' <summary>
    ''' The booking checkbox's description words the option as available stock plus ordered stock
    ''' (Bestell-Bestand). It completes the trio under lbl_Interface_TradeShow_AvailableStock.
    ''' </summary>
    <ComponentModel.Category("Interface")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Schnittstelle - Import - Verfügbarer Bestand zuzüglich Bestell-Bestand' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Interface_TradeShow_AvailableStock_Booking As Text
        Get
            ' The getter returns the booking caption field directly.
            Return _chk_Interface_TradeShow_AvailableStock_Booking
        End Get
        Set(value As Text)
            ' The value is stored without validation or notification.
            _chk_Interface_TradeShow_AvailableStock_Booking = value
        End Set
    End Property

    ''' <summary>
    ''' The radio button captions come in All and Marked pairs per entity. Customers, distributors,
    ''' agents and articles have both. Users have only the All entry. Articles have a third option
    ''' further down.
    ''' </summary>
    <ComponentModel.Category("Interface")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'System - Schnittstellen - Messe - Kunden-Auswahl - Alle Kunden' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Interface_TradeShow_SelectCustomer_All As Text
        Get
            ' The getter returns the All-customers caption. Its Marked partner is read from a
            ' different field.
            Return _rad_Interface_TradeShow_SelectCustomer_All
        End Get
        Set(value As Text)
            ' Setting the All caption leaves rad_Interface_TradeShow_SelectCustomer_Marked
            ' unchanged, so the pair can be worded independently.
            _rad_Interface_TradeShow_SelectCustomer_All = value
        End Set
    End Property

    <ComponentModel.Category("Interface")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'System - Schnittstellen - Messe - Kunden-Auswahl - Markierte Kunden' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Interface_TradeShow_SelectCustomer_Marked As Text
        Get
            ' Reading returns the Marked-customers caption as stored, with no fallback to the All
            ' caption when it is Nothing.
            Return _rad_Interface_TradeShow_SelectCustomer_Marked
        End Get
        Set(value As Text)
            ' The assignment overwrites only _rad_Interface_TradeShow_SelectCustomer_Marked.
            _rad_Interface_TradeShow_SelectCustomer_Marked = value
        End Set
    End Property

    <ComponentModel.Category("Interface")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'System - Schnittstellen - Messe - Lieferanten-Auswahl - Alle Lieferanten' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Interface_TradeShow_SelectDistributor_All As Text
        Get
            ' The getter returns the All-distributors caption field.
            Return _rad_Interface_TradeShow_SelectDistributor_All
        End Get
        Set(value As Text)
            ' Only the All-distributors caption changes. Its Marked counterpart keeps its own
            ' value.
            _rad_Interface_TradeShow_SelectDistributor_All = value
        End Set
    End Property

    <ComponentModel.Category("Interface")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'System - Schnittstellen - Messe - Lieferanten-Auswahl - Markierte Lieferanten' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Interface_TradeShow_SelectDistributor_Marked As Text
        Get
            ' Reading returns the Marked-distributors caption unchanged.
            Return _rad_Interface_TradeShow_SelectDistributor_Marked
        End Get
        Set(value As Text)
            ' The value is stored as given, so an empty string stays empty.
            _rad_Interface_TradeShow_SelectDistributor_Marked = value
        End Set
    End Property

    <ComponentModel.Category("Interface")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'System - Schnittstellen - Messe - Vertreter-Auswahl - Alle Vertreter' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Interface_TradeShow_SelectAgent_All As Text
        Get
            ' The getter returns the All-agents caption from its field.
            Return _rad_Interface_TradeShow_SelectAgent_All
        End Get
        Set(value As Text)
            ' Setting this caption does not affect rad_Interface_TradeShow_SelectAgent_Marked.
            _rad_Interface_TradeShow_SelectAgent_All = value
        End Set
    End Property

    <ComponentModel.Category("Interface")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'System - Schnittstellen - Messe - Vertreter-Auswahl - Markierte Vertreter' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Interface_TradeShow_SelectAgent_Marked As Text
        Get
            ' Reading returns the Marked-agents caption, which is Nothing if it was never set.
            Return _rad_Interface_TradeShow_SelectAgent_Marked
        End Get
        Set(value As Text)
            ' The assignment replaces the Marked-agents caption and raises no event.
            _rad_Interface_TradeShow_SelectAgent_Marked = value
        End Set
    End Property

    ''' <summary>
    ''' This is the only user selection caption. No Marked counterpart exists for users in this
    ''' class.
    ''' </summary>
    <ComponentModel.Category("Interface")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'System - Schnittstellen - Messe - Benutzer-Auswahl - Alle Mitarbeiter' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Interface_TradeShow_SelectUser_All As Text
        Get
            ' The getter returns the single user selection caption from its field.
            Return _rad_Interface_TradeShow_SelectUser_All
        End Get
        Set(value As Text)
            ' The value is stored unchecked. Assigning Nothing leaves the user selection option
            ' without a caption.
            _rad_Interface_TradeShow_SelectUser_All = value
        End Set
    End Property

    <ComponentModel.Category("Interface")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'System - Schnittstellen - Messe - Artikel-Auswahl - Alle Artikel' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Interface_TradeShow_SelectArticle_All As Text
        Get
            ' The getter returns the All-articles caption. It is the first of three article
            ' options, the others being Marked and SelectedDistributor.
            Return _rad_Interface_TradeShow_SelectArticle_All
        End Get
        Set(value As Text)
            ' Setting this caption leaves the other two article captions unchanged.
            _rad_Interface_TradeShow_SelectArticle_All = value
        End Set
    End Property

    <ComponentModel.Category("Interface")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'System - Schnittstellen - Messe - Artikel-Auswahl - Markierte Artikel' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Interface_TradeShow_SelectArticle_Marked As Text
        Get
            ' Reading returns the Marked-articles caption as stored.
            Return _rad_Interface_TradeShow_SelectArticle_Marked
        End Get
        Set(value As Text)
            ' The assignment overwrites only _rad_Interface_TradeShow_SelectArticle_Marked.
            _rad_Interface_TradeShow_SelectArticle_Marked = value
        End Set
    End Property

    ''' <summary>
    ''' This third article option's description restricts the choice to articles of the distributors
    ''' being transferred. The property holds only its caption.
    ''' </summary>
    <ComponentModel.Category("Interface")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'System - Schnittstellen - Messe - Artikel-Auswahl - Nur Artikel von übertragenen Lieferanten' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Interface_TradeShow_SelectArticle_SelectedDistributor As Text
        Get
            ' The getter returns the distributor-restricted article caption from its field,
            ' without any lookup of distributors.
            Return _rad_Interface_TradeShow_SelectArticle_SelectedDistributor
        End Get
        Set(value As Text)
            ' Storing the caption has no effect on which articles are chosen. The value is text
            ' only and is saved as given.
            _rad_Interface_TradeShow_SelectArticle_SelectedDistributor = value
        End Set
    End Property

#End Region

#Region "Article_Inventory"

    ''' <summary>
    ''' This region holds the column headings of the imported trade-show order list. Unlike the
    ''' other regions, these are plain String properties rather than Text, so each holds a single
    ''' caption. Their category is Article_Inventory, so the grid lists them there and not under
    ''' Interface.
    ''' </summary>
    <ComponentModel.Category("Article_Inventory")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'System - Schnittstellen - Messe - Import - Beleg-ID' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_TradeShow_Import_DocumentIdKey As String
        Get
            ' Nothing passes through unchanged, and an empty string is returned as empty. Neither
            ' is replaced by a default heading.
            Return _lsv_clm_Interface_TradeShow_Import_DocumentIdKey
        End Get
        Set(value As String)
            ' The assignment is stored as given, with no trimming, length limit or Nothing check.
            _lsv_clm_Interface_TradeShow_Import_DocumentIdKey = value
        End Set
    End Property

    ''' <summary>
    ''' The document number heading is the readable partner of
    ''' lsv_clm_Interface_TradeShow_Import_DocumentIdKey. The two are separate strings, so the key
    ''' column and the number column can carry different headings.
    ''' </summary>
    <ComponentModel.Category("Article_Inventory")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'System - Schnittstellen - Messe - Import - Beleg-Nummer' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_TradeShow_Import_DocumentNumber As String
        Get
            ' The getter returns the stored heading as is, whether it is Nothing, empty or text.
            Return _lsv_clm_Interface_TradeShow_Import_DocumentNumber
        End Get
        Set(value As String)
            ' The string is kept exactly as assigned. For example, assigning "No. " keeps the
            ' trailing space, and the getter later returns "No. " with it.
            _lsv_clm_Interface_TradeShow_Import_DocumentNumber = value
        End Set
    End Property

    ''' <summary>
    ''' ID and name headings come in pairs. The IdKey property names the key column, and the
    ''' property without that suffix names the readable column. This holds for documents, agents,
    ''' distributors, customers, payment practices and delivery conditions.
    ''' </summary>
    <ComponentModel.Category("Article_Inventory")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'System - Schnittstellen - Messe - Import - Vertreter-ID' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_TradeShow_Import_AgentIdKey As String
        Get
            ' The getter returns the agent key column heading unchanged.
            Return _lsv_clm_Interface_TradeShow_Import_AgentIdKey
        End Get
        Set(value As String)
            ' Setting the key heading does not change lsv_clm_Interface_TradeShow_Import_Agent,
            ' the name column heading.
            _lsv_clm_Interface_TradeShow_Import_AgentIdKey = value
        End Set
    End Property

    <ComponentModel.Category("Article_Inventory")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'System - Schnittstellen - Messe - Import - Vertreter' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_TradeShow_Import_Agent As String
        Get
            ' Reading returns the agent name heading from its field.
            Return _lsv_clm_Interface_TradeShow_Import_Agent
        End Get
        Set(value As String)
            ' The heading is stored with no trimming or length limit.
            _lsv_clm_Interface_TradeShow_Import_Agent = value
        End Set
    End Property

    <ComponentModel.Category("Article_Inventory")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'System - Schnittstellen - Messe - Import - Lieferant-ID' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_TradeShow_Import_DistributorIdKey As String
        Get
            ' The getter returns the distributor key column heading directly.
            Return _lsv_clm_Interface_TradeShow_Import_DistributorIdKey
        End Get
        Set(value As String)
            ' Only the distributor key heading changes. The readable distributor heading stays as
            ' it was.
            _lsv_clm_Interface_TradeShow_Import_DistributorIdKey = value
        End Set
    End Property

    <ComponentModel.Category("Article_Inventory")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'System - Schnittstellen - Messe - Import - Lieferant' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_TradeShow_Import_Distributor As String
        Get
            ' Reading returns the distributor name heading as stored.
            Return _lsv_clm_Interface_TradeShow_Import_Distributor
        End Get
        Set(value As String)
            ' The value is stored unchecked, so Nothing clears the heading.
            _lsv_clm_Interface_TradeShow_Import_Distributor = value
        End Set
    End Property

    ''' <summary>
    ''' Customers have two key columns. This one is described as the main customer ID, and
    ''' lsv_clm_Interface_TradeShow_Import_CustomerIdKey as the customer ID, so each needs its own
    ''' heading.
    ''' </summary>
    <ComponentModel.Category("Article_Inventory")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'System - Schnittstellen - Messe - Import - Kunde Haupt-ID' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_TradeShow_Import_Customer_MainIdKey As String
        Get
            ' The getter returns the main customer ID heading, which is distinct from the plain
            ' customer ID heading.
            Return _lsv_clm_Interface_TradeShow_Import_Customer_MainIdKey
        End Get
        Set(value As String)
            ' Assigning here leaves lsv_clm_Interface_TradeShow_Import_CustomerIdKey untouched,
            ' even if both headings happen to be given the same text.
            _lsv_clm_Interface_TradeShow_Import_Customer_MainIdKey = value
        End Set
    End Property

    <ComponentModel.Category("Article_Inventory")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'System - Schnittstellen - Messe - Import - Kunde-ID' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_TradeShow_Import_CustomerIdKey As String
        Get
            ' Reading returns the customer ID heading from its own field.
            Return _lsv_clm_Interface_TradeShow_Import_CustomerIdKey
        End Get
        Set(value As String)
            ' The heading is stored as given, without checks.
            _lsv_clm_Interface_TradeShow_Import_CustomerIdKey = value
        End Set
    End Property

    <ComponentModel.Category("Article_Inventory")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'System - Schnittstellen - Messe - Import - Kunde' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_TradeShow_Import_Customer As String
        Get
            ' The getter returns the readable customer name heading.
            Return _lsv_clm_Interface_TradeShow_Import_Customer
        End Get
        Set(value As String)
            ' Setting the name heading does not affect either customer key heading.
            _lsv_clm_Interface_TradeShow_Import_Customer = value
        End Set
    End Property

    ''' <summary>
    ''' This heading belongs to the column whose description marks a customer as new. It is separate
    ''' from the customer ID and name columns.
    ''' </summary>
    <ComponentModel.Category("Article_Inventory")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'System - Schnittstellen - Messe - Import - Neukunde' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_TradeShow_Import_NewCustomer As String
        Get
            ' Reading returns the new-customer heading unchanged.
            Return _lsv_clm_Interface_TradeShow_Import_NewCustomer
        End Get
        Set(value As String)
            ' The value is stored without trimming, so any whitespace in it is kept.
            _lsv_clm_Interface_TradeShow_Import_NewCustomer = value
        End Set
    End Property

    ''' <summary>
    ''' The document date and delivery date headings are separate properties, so each column can be
    ''' labelled independently. Only the caption is held here, not any date format.
    ''' </summary>
    <ComponentModel.Category("Article_Inventory")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'System - Schnittstellen - Messe - Import - Beleg-Datum' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_TradeShow_Import_DocumentDate As String
        Get
            ' The getter returns the document date heading from its field.
            Return _lsv_clm_Interface_TradeShow_Import_DocumentDate
        End Get
        Set(value As String)
            ' Changing this heading leaves lsv_clm_Interface_TradeShow_Import_DeliveryDate as it
            ' was.
            _lsv_clm_Interface_TradeShow_Import_DocumentDate = value
        End Set
    End Property

    <ComponentModel.Category("Article_Inventory")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'System - Schnittstellen - Messe - Import - Liefer-Datum' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_TradeShow_Import_DeliveryDate As String
        Get
            ' Reading returns the delivery date heading as stored.
            Return _lsv_clm_Interface_TradeShow_Import_DeliveryDate
        End Get
        Set(value As String)
            ' The assignment is not validated, so an empty string is kept as empty.
            _lsv_clm_Interface_TradeShow_Import_DeliveryDate = value
        End Set
    End Property

    ''' <summary>
    ''' The payment practice headings follow the same ID and name pairing as the delivery condition
    ''' headings below.
    ''' </summary>
    <ComponentModel.Category("Article_Inventory")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'System - Schnittstellen - Messe - Import - Zahlungsart-ID' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_TradeShow_Import_PaymentPracticeIdKey As String
        Get
            ' The getter returns the payment practice key heading. Its readable partner is
            ' lsv_clm_Interface_TradeShow_Import_PaymentPractice.
            Return _lsv_clm_Interface_TradeShow_Import_PaymentPracticeIdKey
        End Get
        Set(value As String)
            ' Only the key heading is replaced, and the name heading keeps its value.
            _lsv_clm_Interface_TradeShow_Import_PaymentPracticeIdKey = value
        End Set
    End Property

    ''' <summary>
    ''' The readable payment practice heading is stored apart from its key heading, so each column
    ''' gets its own text.
    ''' </summary>
    <ComponentModel.Category("Article_Inventory")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'System - Schnittstellen - Messe - Import - Zahlungsart' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_TradeShow_Import_PaymentPractice As String
        Get
            ' Reading returns the payment practice name heading unchanged.
            Return _lsv_clm_Interface_TradeShow_Import_PaymentPractice
        End Get
        Set(value As String)
            ' The value is stored as given.
            _lsv_clm_Interface_TradeShow_Import_PaymentPractice = value
        End Set
    End Property

    ''' <summary>
    ''' The delivery condition key heading has a description that names the delivery method
    ''' (Lieferart). Its readable partner follows directly below.
    ''' </summary>
    <ComponentModel.Category("Article_Inventory")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'System - Schnittstellen - Messe - Import - Lieferart-ID' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_TradeShow_Import_DeliveryConditionIdKey As String
        Get
            ' The getter returns the delivery condition key heading from its field.
            Return _lsv_clm_Interface_TradeShow_Import_DeliveryConditionIdKey
        End Get
        Set(value As String)
            ' Setting this heading does not change
            ' lsv_clm_Interface_TradeShow_Import_DeliveryCondition.
            _lsv_clm_Interface_TradeShow_Import_DeliveryConditionIdKey = value
        End Set
    End Property

    ''' <summary>
    ''' The readable delivery condition heading completes the last ID and name pair in this region.
    ''' </summary>
    <ComponentModel.Category("Article_Inventory")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'System - Schnittstellen - Messe - Import - Lieferart' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_TradeShow_Import_DeliveryCondition As String
        Get
            ' Reading returns the stored delivery condition heading, or Nothing if none was set.
            Return _lsv_clm_Interface_TradeShow_Import_DeliveryCondition
        End Get
        Set(value As String)
            ' The assignment replaces the heading with no notification.
            _lsv_clm_Interface_TradeShow_Import_DeliveryCondition = value
        End Set
    End Property

    ''' <summary>
    ''' The note column heading has no ID partner. It is a single free-text heading.
    ''' </summary>
    <ComponentModel.Category("Article_Inventory")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'System - Schnittstellen - Messe - Import - Notiz' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_TradeShow_Import_Notice As String
        Get
            ' The getter returns the note heading unchanged.
            Return _lsv_clm_Interface_TradeShow_Import_Notice
        End Get
        Set(value As String)
            ' The value is stored unchecked, like every other heading in this region.
            _lsv_clm_Interface_TradeShow_Import_Notice = value
        End Set
    End Property

    ''' <summary>
    ''' The Valuta heading is the last column caption in the Article_Inventory category. Like the
    ''' note heading, it has no ID partner.
    ''' </summary>
    <ComponentModel.Category("Article_Inventory")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'System - Schnittstellen - Messe - Import - Valuta' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_TradeShow_Import_Valuta As String
        Get
            ' Reading returns the stored Valuta heading as it is, Nothing included.
            Return _lsv_clm_Interface_TradeShow_Import_Valuta
        End Get
        Set(value As String)
            ' The heading is saved exactly as assigned, with no trimming or default substitution.
            _lsv_clm_Interface_TradeShow_Import_Valuta = value
        End Set
    End Property

#End Region

End Class
